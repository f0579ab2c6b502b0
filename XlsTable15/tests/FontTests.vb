''' <summary>
''' Checks the Font dialog against the worksheet: a size set there goes onto the selected cells
''' only, and the CAD text height shown follows that size. A size out of range keeps the dialog open
''' with one message and leaves the sheet as it was.
''' </summary>
Public Class FontTests
    <Fact>
    Public Sub FontSizeChangesTheSelectionAndTheCadHeightFollows()
        RunProgram(Sub()
                       Sheet.Range("B2:C3").Select()
                       WhenShown(Of Frm_Font)(Sub(f)
                                                  f.Cmb_ExcelFontSize.Text = "20"
                                                  ' The CAD height is read after Leave is raised; for
                                                  ' size 20 it shows 13.8.
                                                  Raise(f.Cmb_ExcelFontSize, "Leave")
                                                  Assert.Equal("13.8", f.Txt_AcadFontSize.Text)
                                                  f.Cmd_OK.PerformClick()
                                              End Sub)
                       ClickButton("Font")
                       Assert.Equal(20.0, Sheet.Range("C3").Font.Size)
                       ' D3 lies outside B2:C3, so it keeps the sheet's size of 11.
                       Assert.Equal(11.0, Sheet.Range("D3").Font.Size)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SizeOutsideTheRangeIsRefusedAndCancelCloses()
        RunProgram(Sub()
                       WhenShown(Of Frm_Font)(Sub(f)
                                                  f.Cmb_ExcelFontSize.Text = "410"
                                                  f.Cmd_OK.PerformClick()
                                                  ' OK on a refused size leaves the dialog shown;
                                                  ' Cancel then closes it without writing anything.
                                                  Assert.True(f.Visible)
                                                  f.Cmd_Cancel.PerformClick()
                                              End Sub)
                       ClickButton("Font")
                       Assert.Equal({"The font size is too small."}, Messages)
                       Assert.Equal(11.0, Sheet.Range("A1").Font.Size)
                   End Sub)
    End Sub
End Class
