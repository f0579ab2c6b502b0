''' <summary>
''' Drives the width-and-height dialog through the Width And Height button. Sizes typed in CAD units
''' are converted to Excel's and applied to the selected cells only. The chosen unit option is kept
''' for the next opening. Sizes of zero or less are refused with one message, while the dialog stays
''' open and the sheet is untouched.
''' </summary>
Public Class WidthAndHeightTests
    <Fact>
    Public Sub CadSizesSetTheSelectionAndTheUnitIsKept()
        RunProgram(Sub()
                       Sheet.Range("B2:C3").Select()
                       WhenShown(Of Frm_WidthAndHeight)(Sub(f)
                                                            f.Opt_CAD.Checked = True
                                                            ' Choosing CAD units disables the Excel boxes.
                                                            Assert.False(f.Txt_ExcelWidth.Enabled)
                                                            f.Txt_CADWidth.Text = "30"
                                                            ' The width box is left before its conversion is
                                                            ' read, while the height box is read straight after
                                                            ' its text changes.
                                                            Raise(f.Txt_CADWidth, "Leave")
                                                            f.Txt_CADHeight.Text = "20.5"
                                                            ' A trailing decimal point is kept as typed.
                                                            f.Txt_CADHeight.Text = "20."
                                                            Assert.Equal("20.", f.Txt_CADHeight.Text)
                                                            f.Txt_CADHeight.Text = "20"
                                                            ' A CAD width of 30 becomes an Excel width of 4.37
                                                            ' and a CAD height of 20 stays 20; the second
                                                            ' opening checks the other direction, where 4.25
                                                            ' gives 29.25.
                                                            Assert.Equal("4.37", f.Txt_ExcelWidth.Text)
                                                            Assert.Equal("20", f.Txt_ExcelHeight.Text)
                                                            f.Cmd_Ok.PerformClick()
                                                        End Sub)
                       ClickButton("Width And Height")
                       ' C3 is inside the selection B2:C3 and takes the new sizes; D4 is outside
                       ' and keeps 8.43.
                       Assert.Equal(4.37, Sheet.Range("C3").ColumnWidth)
                       Assert.Equal(20.0, Sheet.Range("C3").RowHeight)
                       Assert.Equal(8.43, Sheet.Range("D4").ColumnWidth)
                       WhenShown(Of Frm_WidthAndHeight)(Sub(f)
                                                            ' The CAD option chosen at the first opening is
                                                            ' checked again at the next.
                                                            Assert.True(f.Opt_CAD.Checked)
                                                            f.Opt_Excel.Checked = True
                                                            f.Txt_ExcelWidth.Text = "4.25"
                                                            Raise(f.Txt_ExcelWidth, "Leave")
                                                            Assert.Equal("29.25", f.Txt_CADWidth.Text)
                                                            f.Cmd_Cancel.PerformClick()
                                                        End Sub)
                       ClickButton("Width And Height")
                   End Sub)
    End Sub

    ''' <summary>
    ''' Each case holds one bad size, 0 for the height or -1 for the width, and the message it must
    ''' raise.
    ''' </summary>
    <Theory>
    <InlineData("0", "10", "The height is too small.")>
    <InlineData("10", "-1", "The width is too small.")>
    Public Sub SizesOfZeroOrLessAreRefused(ByVal Height As String, ByVal Width As String, ByVal Message As String)
        RunProgram(Sub()
                       WhenShown(Of Frm_WidthAndHeight)(Sub(f)
                                                            f.Txt_ExcelHeight.Text = Height
                                                            f.Txt_ExcelWidth.Text = Width
                                                            f.Cmd_Ok.PerformClick()
                                                            ' OK with a refused size keeps the dialog open, so
                                                            ' Cancel is needed to close it.
                                                            Assert.True(f.Visible)
                                                            f.Cmd_Cancel.PerformClick()
                                                        End Sub)
                       ClickButton("Width And Height")
                       ' Exactly one message is shown.
                       Assert.Equal({Message}, Messages)
                       ' A1 is the selection after Workbooks.Add and keeps its 15 point height, so
                       ' nothing was applied.
                       Assert.Equal(15.0, Sheet.Range("A1").RowHeight)
                   End Sub)
    End Sub
End Class
