' The Excel stand-in's one window: the command bars' buttons on top, the active sheet below as an
' editable grid. The grid's selection is the application's Selection; typed text becomes the
' cell's value, and what the program sets on cells shows here.
Namespace Microsoft.Office.Interop.Excel
    ''' <summary>
    ''' Shows the active sheet in a fixed grid of 50 rows and 26 columns, far fewer than Excel's
    ''' 1,048,576 by 16,384, so values, sizes and selections outside it are kept by the sheet but
    ''' never shown. Borders and merged areas are never drawn here, unlike Excel's window.
    ''' </summary>
    Friend Class ExcelWindow
        Inherits Form

        Private Const RowCount As Integer = 50
        Private Const ColumnCount As Integer = 26
        Private ReadOnly App As Application
        Private ReadOnly Bar As New ToolStrip
        Private WithEvents Grid As New DataGridView
        Private WithEvents Sheet As Worksheet
        Private Syncing As Boolean

        Public Sub New(ByVal App As Application)
            Me.App = App
            Text = "Excel - Book1"
            Size = New Size(760, 520)
            Grid.Dock = DockStyle.Fill
            Grid.AllowUserToAddRows = False
            Grid.ColumnCount = ColumnCount
            For c As Integer = 0 To ColumnCount - 1
                Grid.Columns(c).HeaderText = ChrW(65 + c)
                Grid.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            Grid.RowCount = RowCount
            For r As Integer = 0 To RowCount - 1
                Grid.Rows(r).HeaderCell.Value = CStr(r + 1)
            Next
            Controls.Add(Grid)
            Controls.Add(Bar)
            Sheet = App.ActiveSheet
            Sheet_Changed(New Range(Sheet, 1, 1, RowCount, ColumnCount))
        End Sub

        Protected Overrides Sub OnShown(ByVal e As EventArgs)
            MyBase.OnShown(e)
            Bar.Items.Clear()
            For Each CommandBar As Microsoft.Office.Core.CommandBar In App.CommandBars.Bars
                For Each Button As Microsoft.Office.Core.CommandBarButton In CommandBar.Controls.Buttons
                    Dim Target As Microsoft.Office.Core.CommandBarButton = Button
                    ' As in Excel, an edit in the grid ends before a button runs.
                    Bar.Items.Add(Button.Caption, Nothing, Sub()
                                                               Grid.EndEdit()
                                                               Target.Execute()
                                                           End Sub)
                Next
            Next
            ShowSelection()
        End Sub

        ''' <summary>Shows the cells, widths and heights of an area that changed.</summary>
        Private Sub Sheet_Changed(ByVal Area As Range) Handles Sheet.Changed
            For c As Integer = Area.Column To Math.Min(Area.LastColumn, ColumnCount)
                Grid.Columns(c - 1).Width = CInt(Sheet.Cells(1, c).ColumnWidth * 7 + 5)
            Next
            For r As Integer = Area.Row To Math.Min(Area.LastRow, RowCount)
                Grid.Rows(r - 1).Height = Math.Max(CInt(Sheet.Cells(r, 1).RowHeight * 4 / 3), 3)
                For c As Integer = Area.Column To Math.Min(Area.LastColumn, ColumnCount)
                    Dim Data As CellData = Sheet.Cell(r, c, False)
                    Dim GridCell As DataGridViewCell = Grid(c - 1, r - 1)
                    Syncing = True
                    GridCell.Value = Sheet.Cells(r, c).Text
                    Syncing = False
                    GridCell.Style.Font = New System.Drawing.Font(SystemFonts.DefaultFont.FontFamily, CSng(Data.FontSize) * 0.75F)
                    GridCell.Style.Alignment = If(Data.HAlign = XlHAlign.xlHAlignRight, DataGridViewContentAlignment.MiddleRight, If(Data.HAlign = XlHAlign.xlHAlignCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.MiddleLeft))
                    If Data.Pattern <> XlPattern.xlPatternNone Then GridCell.Style.BackColor = ColorTranslator.FromOle(Data.FillColor)
                Next
            Next
        End Sub

        ''' <summary>Typed text becomes the cell's value, which reads it as Excel does.</summary>
        Private Sub Grid_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles Grid.CellValueChanged
            If Syncing Or e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
            Sheet.Cells(e.RowIndex + 1, e.ColumnIndex + 1).Value = CStr(If(Grid(e.ColumnIndex, e.RowIndex).Value, ""))
        End Sub

        Private Sub Grid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Grid.SelectionChanged
            If Syncing Or Grid.SelectedCells.Count = 0 Or Grid.CurrentCell Is Nothing Then Exit Sub
            Dim Cells As IEnumerable(Of DataGridViewCell) = Grid.SelectedCells.Cast(Of DataGridViewCell)()
            Dim Selected As New Range(Sheet, Cells.Min(Function(x) x.RowIndex) + 1, Cells.Min(Function(x) x.ColumnIndex) + 1, Cells.Max(Function(x) x.RowIndex) + 1, Cells.Max(Function(x) x.ColumnIndex) + 1)
            Syncing = True
            App.SetSelection(Selected, Sheet.Cells(Grid.CurrentCell.RowIndex + 1, Grid.CurrentCell.ColumnIndex + 1))
            Syncing = False
        End Sub

        ''' <summary>Selects in the grid what the program selected.</summary>
        Friend Sub ShowSelection()
            If Syncing Or App.Sel Is Nothing OrElse App.Sel.Row > RowCount OrElse App.Sel.Column > ColumnCount Then Exit Sub
            Syncing = True
            Grid.CurrentCell = Grid(App.Active.Column - 1, App.Active.Row - 1)
            Grid.ClearSelection()
            For r As Integer = App.Sel.Row To Math.Min(App.Sel.LastRow, RowCount)
                For c As Integer = App.Sel.Column To Math.Min(App.Sel.LastColumn, ColumnCount)
                    Grid(c - 1, r - 1).Selected = True
                Next
            Next
            Syncing = False
        End Sub
    End Class
End Namespace
