' Stand-in for user32's FindWindow and SendMessage, in-process: windows are this program's forms,
' and a message to the CAD stand-in's window is answered by it at once.
Public Module User32
    ''' <summary>The title of the CAD program's message window.</summary>
    Public Const CadWindowTitle As String = "{8f16750d-97df-4e1e-b002-1c4fce0bcebe}"

    ''' <summary>
    ''' An open window's handle by its title, or 0. The CAD window opens on first use when
    ''' XLSTABLE_CAD_DRAWING names a drawing file.
    ''' </summary>
    Public Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
        Dim Drawing As String = Environment.GetEnvironmentVariable("XLSTABLE_CAD_DRAWING")
        If lpWindowName = CadWindowTitle And Drawing <> "" And Not Application.OpenForms.OfType(Of CadWindow)().Any() Then
            Call New CadWindow(Drawing).Show()
        End If
        For Each Window As Form In Application.OpenForms
            If Window.Text = lpWindowName Then Return CInt(Window.Handle)
        Next
        Return 0
    End Function

    ''' <summary>Hands the message to the CAD window it is sent to; other windows answer 0.</summary>
    Public Function SendMessage(ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Long, ByVal lParam As Long) As Long
        Dim Cad As CadWindow = TryCast(Control.FromHandle(New IntPtr(hWnd)), CadWindow)
        If Cad Is Nothing Then Return 0
        Return Cad.Answer(wMsg, Control.FromHandle(New IntPtr(wParam)), Control.FromHandle(New IntPtr(lParam)))
    End Function
End Module
