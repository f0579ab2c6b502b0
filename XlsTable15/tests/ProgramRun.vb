Imports System.Runtime.ExceptionServices
Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs XlsTable15 as its Sub Main starts it, with the CAD stand-in on stubs/Cad/Sample.txt and no
''' saved settings, and plays a test's steps inside its message loop. Message boxes are closed as
''' they come, with their texts kept in Messages and the answer that Answer holds.
''' </summary>
Module ProgramRun
    ''' <summary>
    ''' Texts of the message boxes, in the order they were closed; each RunProgram clears it.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' The result given to every message box when it is closed; a test sets it before the click
    ''' that raises a prompt.
    ''' </summary>
    Public Answer As DialogResult
    ''' <summary>
    ''' Keeps the first exception from a test step or the watchdog and drops any later ones;
    ''' RunProgram rethrows it after Main returns.
    ''' </summary>
    Private Failure As Exception

    Public ReadOnly Property Sheet As Microsoft.Office.Interop.Excel.Worksheet
        Get
            Return oXL.XlsApp.ActiveSheet
        End Get
    End Property

    Public ReadOnly Property CadLog As String
        Get
            ' Single fails unless exactly one CAD window is open.
            Return Application.OpenForms.OfType(Of CadWindow)().Single().Controls("Txt_Log").Text
        End Get
    End Property

    Public Sub ClickButton(ByVal Caption As String)
        ' Runs the button's Click handler, which opens its dialog modally, so this returns only
        ' after the dialog closes.
        oXL.XlsApp.CommandBars("XlsTable15").Controls(Caption).Execute()
    End Sub

    Public Sub RunProgram(ByVal Steps As Action)
        Environment.SetEnvironmentVariable("XLSTABLE_CAD_DRAWING", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/Cad/Sample.txt"))
        ' Passing False lets the delete go through quietly when no settings exist yet.
        Registry.CurrentUser.DeleteSubKeyTree("Software\XlsTable15", False)
        ' The program's flags live in a module, so they keep the previous test's values unless
        ' they are reset here.
        bHasText = True : bHasBorder = True : bHasShading = True : bHasPattern = True
        bHasPicture = True : bHasChart = True : bHasAutoShape = True
        Messages.Clear()
        Answer = DialogResult.OK
        Failure = Nothing
        ' Forms timers tick on the UI thread from whichever loop is pumping, including a modal
        ' dialog's own loop, so message boxes get closed while a click still blocks.
        Dim Boxes As New Timer With {.Interval = 50}
        AddHandler Boxes.Tick, AddressOf CloseMessageBoxes
        Boxes.Start()
        Dim Watchdog As New Timer With {.Interval = 10000}
        AddHandler Watchdog.Tick, Sub()
                                      Watchdog.Stop()
                                      If Failure Is Nothing Then Failure = New TimeoutException("A dialog stayed open.")
                                      ' Closes modal dialogs newest first, so each nested
                                      ' ShowDialog returns before the one that opened it.
                                      For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).Reverse().ToList()
                                          Dialog.Close()
                                      Next
                                  End Sub
        Watchdog.Start()
        ' The steps start from a timer once Main's message loop is running. CloseAll in Finally
        ' lets Main return even when a step fails.
        Later(Sub()
                  Try
                      Steps()
                  Finally
                      CloseAll()
                  End Try
              End Sub)
        CommonModule.Main()
        Boxes.Dispose()
        Watchdog.Dispose()
        ' Rethrows with the original stack trace, so the test fails on the step's own error.
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub CloseAll()
        ' Takes a snapshot before closing, since closing changes OpenForms, and closes the newest
        ' forms first.
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Reverse().ToList()
            Open.Close()
        Next
    End Sub

    ''' <summary>Runs an action from the message loop, once the current one is waiting.</summary>
    Public Sub Later(ByVal Action As Action)
        Dim Once As New Timer With {.Interval = 100}
        AddHandler Once.Tick, Sub()
                                  ' The timer is disposed on its first tick, so the action runs
                                  ' once.
                                  Once.Dispose()
                                  Try
                                      Action()
                                  Catch ex As Exception
                                      If Failure Is Nothing Then Failure = ex
                                  End Try
                              End Sub
        Once.Start()
    End Sub

    ''' <summary>Runs an action on a dialog of type T when it shows; the dialog is closed after a failure.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal Action As Action(Of T))
        Dim Poll As New Timer With {.Interval = 50}
        AddHandler Poll.Tick, Sub()
                                  ' Only a visible form counts, so an instance that is hidden or
                                  ' not yet shown is skipped until a later tick.
                                  Dim Dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                  If Dialog Is Nothing Then Exit Sub
                                  ' Polling stops once the dialog is found, so each call handles
                                  ' one showing of it.
                                  Poll.Dispose()
                                  Try
                                      Dialog.Activate()
                                      ' Lets the dialog finish showing and take focus before the
                                      ' steps act on it.
                                      Application.DoEvents()
                                      Action(Dialog)
                                  Catch ex As Exception
                                      If Failure Is Nothing Then Failure = ex
                                      ' Closing the failed dialog ends its ShowDialog, so the test
                                      ' can go on to CloseAll.
                                      Dialog.Close()
                                  End Try
                              End Sub
        Poll.Start()
    End Sub

    Private Sub CloseMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each Box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            ' Reads the box's text by reflection from a private field, using the names its form
            ' type uses.
            Dim TextField As Reflection.FieldInfo = Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Messages.Add(CStr(TextField.GetValue(Box)))
            ' Setting DialogResult closes the modal box, and this value is what MessageBox.Show
            ' returns.
            Box.DialogResult = Answer
        Next
    End Sub
End Module

Module Events
    ''' <summary>Raises a control's event as a person's click, key or focus change would (OnClick, OnLeave...).</summary>
    Public Sub Raise(ByVal Target As Control, ByVal EventName As String, Optional ByVal Args As EventArgs = Nothing)
        ' Calls the protected On method by name, so the control's handlers run as they would for a
        ' real event; missing Args become EventArgs.Empty.
        Target.GetType().GetMethod("On" & EventName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {If(Args, EventArgs.Empty)})
    End Sub

    ''' <summary>Types a command into the CAD window's command line.</summary>
    Public Sub CadCommand(ByVal Command As String)
        Dim Line As Control = Application.OpenForms.OfType(Of CadWindow)().Single().Controls("Txt_Command")
        Line.Text = Command
        ' Raising KeyDown with Enter after setting the text sends the line the way a typed command
        ' would.
        Raise(Line, "KeyDown", New KeyEventArgs(Keys.Enter))
    End Sub
End Module
