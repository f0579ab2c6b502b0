Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Win32

''' <summary>
''' What the forms share: the registry functions on Microsoft.Win32.Registry, the program's
''' globals, the link to the CAD window, the table transfer and the program's start.
''' </summary>
Module CommonModule
    Public Const InstallRegPathSetupKey As String = "Software\XlsTable15\Setup"
    Public Const HKEY_CURRENT_USER As Integer = &H80000001
    Public Const KEY_QUERY_VALUE As Integer = &H1
    Public Const KEY_SET_VALUE As Integer = &H2
    Public Const KEY_READ As Integer = &H20019
    Public Const KEY_WRITE As Integer = &H20006
    Public Const REG_SZ As Integer = 1
    Public Const REG_OPTION_NON_VOLATILE As Integer = 0
    Public Const ERROR_SUCCESS As Integer = 0
    Private Const ERROR_FILE_NOT_FOUND As Integer = 2
    Public Const CadWindowTitle As String = "{8f16750d-97df-4e1e-b002-1c4fce0bcebe}"

    Public Structure SECURITY_ATTRIBUTES
        Public nLength As Integer
        Public lpSecurityDescriptor As Integer
        Public bInheritHandle As Integer
    End Structure

    Public Structure BlkTag
        Public BlockName As String
        Public TagArray() As String
    End Structure

    ' Lists for the Insert Function dialog, used from index 1.
    Public BlkTagArray(0) As BlkTag
    Public LayerArray() As String = {""}
    Public AreaEntsArray() As String = {"", "Circle", "Polyline"}
    Public LengthEntsArray() As String = {"", "Line", "Circle", "Polyline"}

    Public oXL As XlsHolder
    Public m_Frm_Msg As Frm_Msg

    ' What the table transfer takes along; saved settings may turn each off.
    Public bHasText As Boolean = True
    Public bHasBorder As Boolean = True
    Public bHasShading As Boolean = True
    Public bHasPattern As Boolean = True
    Public bHasPicture As Boolean = True
    Public bHasChart As Boolean = True
    Public bHasAutoShape As Boolean = True

    ' Registry keys opened through the functions below, by the handle they gave out.
    Private ReadOnly OpenKeys As New Dictionary(Of Integer, RegistryKey)
    Private NextKeyHandle As Integer = 1

    Private Function KeyHandle(ByVal Key As RegistryKey, ByRef phkResult As Integer) As Integer
        If Key Is Nothing Then Return ERROR_FILE_NOT_FOUND
        phkResult = NextKeyHandle
        NextKeyHandle += 1
        OpenKeys(phkResult) = Key
        Return ERROR_SUCCESS
    End Function

    Private Function BaseKey(ByVal hKey As Integer) As RegistryKey
        If hKey = HKEY_CURRENT_USER Then Return Registry.CurrentUser
        Return OpenKeys(hKey)
    End Function

    Public Function RegCreateKeyEx(ByVal hKey As Integer, ByVal lpSubKey As String, ByVal Reserved As Integer, ByVal lpClass As String, ByVal dwOptions As Integer, ByVal samDesired As Integer, ByRef lpSecurityAttributes As SECURITY_ATTRIBUTES, ByRef phkResult As Integer, ByRef lpdwDisposition As Integer) As Integer
        Return KeyHandle(BaseKey(hKey).CreateSubKey(lpSubKey), phkResult)
    End Function

    Public Function RegOpenKeyEx(ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
        Return KeyHandle(BaseKey(hKey).OpenSubKey(lpSubKey, (samDesired And KEY_SET_VALUE) <> 0), phkResult)
    End Function

    ''' <summary>Hands back the stored text itself in lpData, its length in lpcbData.</summary>
    Public Function RegQueryValueEx(ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByRef lpData As String, ByRef lpcbData As Integer) As Integer
        Dim Value As Object = OpenKeys(hKey).GetValue(lpValueName)
        If Value Is Nothing Then
            lpType = 0
            lpcbData = 0
            Return ERROR_FILE_NOT_FOUND
        End If
        lpData = CStr(Value)
        lpType = REG_SZ
        lpcbData = Len(lpData)
        Return ERROR_SUCCESS
    End Function

    ''' <summary>Stores lpData; Nothing, as Win32's null string, stores an empty value.</summary>
    Public Function RegSetValueEx(ByVal hKey As Integer, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal dwType As Integer, ByVal lpData As String, ByVal cbData As Integer) As Integer
        OpenKeys(hKey).SetValue(lpValueName, If(lpData, ""))
        Return ERROR_SUCCESS
    End Function

    Public Function RegCloseKey(ByVal hKey As Integer) As Integer
        OpenKeys(hKey).Close()
        OpenKeys.Remove(hKey)
        Return ERROR_SUCCESS
    End Function

    ''' <summary>The size of a string in bytes, two a character.</summary>
    Public Function LenB(ByVal Text As String) As Integer
        Return Len(Text) * 2
    End Function

    ''' <summary>Appends a dated line to the program's log file.</summary>
    Public Sub WriteErr(ByVal Message As String)
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "XlsTable15.log"), Now & " " & Message & vbCrLf)
    End Sub

    ''' <summary>
    ''' Sends a request in Frm_Msg's Txt_Function to the CAD window, with the reply going to
    ''' Txt_Result when Value is True, else to the list. Says whether a reply came back.
    ''' </summary>
    Public Function QueryResult(ByVal Msg As Integer, ByVal Value As Boolean) As Boolean
        m_Frm_Msg.Txt_Result.Text = ""
        m_Frm_Msg.List_Result.Items.Clear()
        Dim mainHandle As Integer = FindWindow(vbNullString, CadWindowTitle)
        If mainHandle = 0 Then Return False
        If Value Then
            SendMessage(mainHandle, Msg, CLng(m_Frm_Msg.Txt_Function.Handle), CLng(m_Frm_Msg.Txt_Result.Handle))
            Return m_Frm_Msg.Txt_Result.Text <> ""
        End If
        SendMessage(mainHandle, Msg, CLng(m_Frm_Msg.Txt_Function.Handle), CLng(m_Frm_Msg.Txt_List.Handle))
        Return m_Frm_Msg.List_Result.Items.Count > 0
    End Function

    ''' <summary>The arguments of a formula Name(a,b,...) that has Count of them, or Nothing.</summary>
    Private Function FormulaArgs(ByVal Formula As String, ByVal Name As String, ByVal Count As Integer) As String()
        Dim Head As String = Name & "("
        If StrComp(Strings.Left(Formula, Len(Head)), Head, CompareMethod.Text) <> 0 Or Strings.Right(Formula, 1) <> ")" Then Return Nothing
        Dim Args() As String = Split(Mid(Formula, Len(Head) + 1, Len(Formula) - Len(Head) - 1), ",")
        Return If(Args.Length = Count, Args, Nothing)
    End Function

    ''' <summary>Takes AttCount(block,layer,tag,value) apart.</summary>
    Public Function AttFormulaParse(ByVal Formula As String, ByRef Block As String, ByRef Layer As String, ByRef Tag As String, ByRef Value As String) As Boolean
        Dim Args() As String = FormulaArgs(Formula, "AttCount", 4)
        If Args Is Nothing Then Return False
        Block = Args(0) : Layer = Args(1) : Tag = Args(2) : Value = Args(3)
        Return True
    End Function

    ''' <summary>Takes BlockCount(block,layer) apart.</summary>
    Public Function BlockFormulaParse(ByVal Formula As String, ByRef Block As String, ByRef Layer As String) As Boolean
        Dim Args() As String = FormulaArgs(Formula, "BlockCount", 2)
        If Args Is Nothing Then Return False
        Block = Args(0) : Layer = Args(1)
        Return True
    End Function

    ''' <summary>Takes Area(entity,layer,factor) apart.</summary>
    Public Function AreaFormulaParse(ByVal Formula As String, ByRef Entity As String, ByRef Layer As String, ByRef Factor As String) As Boolean
        Return MeasureFormulaParse(Formula, "Area", Entity, Layer, Factor)
    End Function

    ''' <summary>Takes Length(entity,layer,factor) apart.</summary>
    Public Function LengthFormulaParse(ByVal Formula As String, ByRef Entity As String, ByRef Layer As String, ByRef Factor As String) As Boolean
        Return MeasureFormulaParse(Formula, "Length", Entity, Layer, Factor)
    End Function

    Private Function MeasureFormulaParse(ByVal Formula As String, ByVal Name As String, ByRef Entity As String, ByRef Layer As String, ByRef Factor As String) As Boolean
        Dim Args() As String = FormulaArgs(Formula, Name, 3)
        If Args Is Nothing Then Return False
        Entity = Args(0) : Layer = Args(1) : Factor = Args(2)
        Return True
    End Function

    ''' <summary>The selection when Flag is False, the active sheet's used range when it is True.</summary>
    Private Function TableRange(ByVal Flag As Boolean) As Range
        If Flag Then Return oXL.XlsApp.ActiveSheet.UsedRange
        Return oXL.XlsApp.Selection
    End Function

    ''' <summary>Gives General-aligned number and date cells a right alignment, as Excel shows them.</summary>
    Public Sub SetDateAndNumHAlign(ByVal bFlag As Boolean)
        Dim Table As Range = TableRange(bFlag)
        For r As Integer = 1 To Table.Rows.Count
            For c As Integer = 1 To Table.Columns.Count
                Dim Cell As Range = Table.Cells(r, c)
                Dim Value As Object = Cell.Value
                If Cell.HorizontalAlignment = XlHAlign.xlHAlignGeneral And (TypeOf Value Is Date Or (IsNumeric(Value) And Not TypeOf Value Is String)) Then
                    Cell.HorizontalAlignment = XlHAlign.xlHAlignRight
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the table (the selection, or the used range when Flag is True) with what the import
    ''' flags allow, and sends it to the CAD window, one item a line.
    ''' </summary>
    Public Sub TransAllDataToAcad(ByVal Flag As Boolean)
        Dim Table As Range = TableRange(Flag)
        Dim RowCount As Integer = Table.Rows.Count
        Dim ColumnCount As Integer = Table.Columns.Count
        Dim Prog As New Frm_Prog
        Dim Data As New System.Text.StringBuilder
        Prog.Lbl_RC.Text = RowCount & "  X " & ColumnCount
        Prog.ProgressBar.Maximum = RowCount
        Prog.Show()
        Data.AppendLine("TABLE " & RowCount & " " & ColumnCount)
        For c As Integer = 1 To ColumnCount
            Data.AppendLine("WIDTH " & c & " " & Table.Cells(1, c).ColumnWidth)
        Next
        For r As Integer = 1 To RowCount
            Data.AppendLine("HEIGHT " & r & " " & Table.Cells(r, 1).RowHeight)
            For c As Integer = 1 To ColumnCount
                Dim Cell As Range = Table.Cells(r, c)
                Dim Place As String = r & " " & c
                Dim Merged As Range = Cell.MergeArea
                If Cell.MergeCells And Merged.Row = Cell.Row And Merged.Column = Cell.Column Then
                    Data.AppendLine("MERGE " & Place & " " & Merged.Rows.Count & " " & Merged.Columns.Count)
                End If
                If bHasText And Cell.Text <> "" Then
                    Data.AppendLine("TEXT " & Place & " " & Cell.Font.Name & " " & Cell.Font.Size & " " & Cell.HorizontalAlignment & " " & Cell.Text)
                End If
                If bHasBorder Then
                    For Each Edge As XlBordersIndex In {XlBordersIndex.xlEdgeLeft, XlBordersIndex.xlEdgeTop, XlBordersIndex.xlEdgeRight, XlBordersIndex.xlEdgeBottom}
                        Dim Line As Border = Cell.Borders(Edge)
                        If Line.LineStyle <> XlLineStyle.xlLineStyleNone Then
                            Data.AppendLine("BORDER " & Place & " " & Edge.ToString().Substring(6) & " " & Line.Weight & " " & Line.Color)
                        End If
                    Next
                End If
                Dim Pattern As Integer = Cell.Interior.Pattern
                If bHasShading And Pattern <> XlPattern.xlPatternNone Then
                    Data.AppendLine("FILL " & Place & " " & Cell.Interior.Color)
                End If
                If bHasPattern And Pattern <> XlPattern.xlPatternNone And Pattern <> XlPattern.xlPatternSolid Then
                    Data.AppendLine("PATTERN " & Place & " " & Pattern)
                End If
            Next
            Prog.ProgressBar.Value = r
            Prog.Lbl_Percent.Text = r * 100 \ RowCount & "%"
            ' Under Mono a form's Refresh paints the form and the bar, not the labels.
            For Each Part As System.Windows.Forms.Control In Prog.Controls
                Part.Refresh()
            Next
        Next
        For Each Shape As Shape In Enumerable.Range(1, Table.Worksheet.Shapes.Count).Select(Function(i) Table.Worksheet.Shapes(i))
            If (Shape.Type = Microsoft.Office.Core.MsoShapeType.msoPicture And bHasPicture) Or (Shape.Type = Microsoft.Office.Core.MsoShapeType.msoChart And bHasChart) Or (Shape.Type = Microsoft.Office.Core.MsoShapeType.msoAutoShape And bHasAutoShape) Then
                Data.AppendLine(UCase(Shape.Type.ToString().Substring(3)) & " " & Shape.Left & " " & Shape.Top & " " & Shape.Width & " " & Shape.Height)
            End If
        Next
        m_Frm_Msg.Txt_Function.Text = Data.ToString()
        QueryResult(&H4CA, True)
        Prog.Close()
    End Sub

    ''' <summary>
    ''' Loads the import flags, starts Excel with the program's command bar, and runs the message
    ''' window, which registers with the CAD; closing it quits Excel and ends the program.
    ''' </summary>
    Public Sub Main()
        Frm_Setup_All.InitOptionData()
        oXL = New XlsHolder
        m_Frm_Msg = New Frm_Msg
        System.Windows.Forms.Application.Run(m_Frm_Msg)
    End Sub
End Module
