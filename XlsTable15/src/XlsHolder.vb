Imports Microsoft.Office.Core

''' <summary>
''' The Excel that the program works in: a new workbook, and a command bar whose buttons open the
''' program's dialogs modally.
''' </summary>
Friend Class XlsHolder
    Public XlsApp As Microsoft.Office.Interop.Excel.Application
    Private WithEvents Btn_Setup As CommandBarButton
    Private WithEvents Btn_Options As CommandBarButton
    Private WithEvents Btn_Font As CommandBarButton
    Private WithEvents Btn_WidthAndHeight As CommandBarButton
    Private WithEvents Btn_InsertFunc As CommandBarButton

    Public Sub New()
        XlsApp = CreateObject("Excel.Application")
        XlsApp.Workbooks.Add()
        Dim Bar As CommandBar = XlsApp.CommandBars.Add("XlsTable15")
        Btn_Setup = AddButton(Bar, "Setup")
        Btn_Options = AddButton(Bar, "Options")
        Btn_Font = AddButton(Bar, "Font")
        Btn_WidthAndHeight = AddButton(Bar, "Width And Height")
        Btn_InsertFunc = AddButton(Bar, "Insert Function")
        Bar.Visible = True
        XlsApp.Visible = True
    End Sub

    Private Function AddButton(ByVal Bar As CommandBar, ByVal Caption As String) As CommandBarButton
        AddButton = Bar.Controls.Add(MsoControlType.msoControlButton)
        AddButton.Caption = Caption
    End Function

    Private Sub Btn_Setup_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles Btn_Setup.Click
        Call New Frm_Setup_All().ShowDialog()
    End Sub

    Private Sub Btn_Options_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles Btn_Options.Click
        Call New Frm_Setup().ShowDialog()
        ' Frm_Setup ends by hiding itself, and under Mono a dialog that ends so leaves the other
        ' windows disabled.
        For Each Window As Form In System.Windows.Forms.Application.OpenForms
            Window.Enabled = True
        Next
    End Sub

    Private Sub Btn_Font_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles Btn_Font.Click
        Call New Frm_Font().ShowDialog()
    End Sub

    Private Sub Btn_WidthAndHeight_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles Btn_WidthAndHeight.Click
        Call New Frm_WidthAndHeight().ShowDialog()
    End Sub

    ''' <summary>Fills the layer and block lists from the CAD before the dialog opens.</summary>
    Private Sub Btn_InsertFunc_Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean) Handles Btn_InsertFunc.Click
        LayerArray = ListFromCad(&H4C6)
        Dim Blocks() As String = ListFromCad(&H4C7)
        ReDim BlkTagArray(UBound(Blocks))
        For i As Integer = 1 To UBound(Blocks)
            ' The block's name, then its tags: the tags stand from index 1, as the callers read them.
            BlkTagArray(i).TagArray = Split(Blocks(i), vbTab)
            BlkTagArray(i).BlockName = BlkTagArray(i).TagArray(0)
        Next
        Call New Frm_InsertFunc().ShowDialog()
    End Sub

    ''' <summary>The CAD's list reply to a message, from index 1.</summary>
    Private Function ListFromCad(ByVal Msg As Integer) As String()
        Dim Items As New List(Of String) From {""}
        If QueryResult(Msg, False) Then Items.AddRange(m_Frm_Msg.List_Result.Items.Cast(Of Object)().Select(Function(Item) CStr(Item)))
        Return Items.ToArray()
    End Function
End Class
