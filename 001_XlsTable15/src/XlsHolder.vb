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

    Public Sub New()
        XlsApp = CreateObject("Excel.Application")
        XlsApp.Workbooks.Add()
        Dim Bar As CommandBar = XlsApp.CommandBars.Add("XlsTable15")
        Btn_Setup = AddButton(Bar, "Setup")
        Btn_Options = AddButton(Bar, "Options")
        Btn_Font = AddButton(Bar, "Font")
        Btn_WidthAndHeight = AddButton(Bar, "Width And Height")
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
End Class
