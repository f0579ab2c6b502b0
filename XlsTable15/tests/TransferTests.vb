Imports Microsoft.Office.Interop.Excel

Public Class TransferTests
    ''' <summary>
    ''' Builds a 2-row, 3-column table at B2:D3 holding a text, a number and a date, with a merged
    ''' B3:C3, a top border on C2 and a fill on D2, then adds text in F6 and a chart.
    ''' </summary>
    Private Shared Sub FillTable()
        Sheet.Range("B2").Value = "Name"
        Sheet.Range("C2").Value = 12.5
        Sheet.Range("D2").Value = #12/15/2026#
        Sheet.Range("B3:C3").Merge()
        Sheet.Range("B3").Value = "Total"
        Sheet.Range("C2").Borders(XlBordersIndex.xlEdgeTop).LineStyle = XlLineStyle.xlContinuous
        ' &HFF00 is 65280, the value the log reports as FILL 1 3 65280; D2 is row 1, column 3
        ' counted from B2.
        Sheet.Range("D2").Interior.Color = &HFF00
        Sheet.Range("F6").Value = "Far"
        ' Only Left and Top are given, so the 360 and 216 expected in the log come from AddChart's
        ' default width and height.
        Sheet.Shapes.AddChart(Left:=10, Top:=10)
    End Sub

    <Fact>
    Public Sub XlsinSendsTheSelectionAndAlignsNumbersAndDates()
        RunProgram(Sub()
                       FillTable()
                       Sheet.Range("B2:D3").Select()
                       Dim Progress As String = Nothing
                       ' Progress keeps the first reading taken at a log change while a Frm_Prog
                       ' is open; with none open, FirstOrDefault gives Nothing and the next change
                       ' tries again.
                       AddHandler System.Windows.Forms.Application.OpenForms.OfType(Of CadWindow)().Single().Controls("Txt_Log").TextChanged,
                           Sub() If Progress Is Nothing Then Progress = System.Windows.Forms.Application.OpenForms.OfType(Of Frm_Prog)().Select(Function(p) p.Lbl_RC.Text & " " & p.Lbl_Percent.Text).FirstOrDefault()
                       CadCommand("XLSIN")
                       ' The selection is 2 rows by 3 columns, and the first reading already shows
                       ' 100%.
                       Assert.Equal("2  X 3 100%", Progress)
                       ' The transfer right-aligns the number in C2 and the date in D2 on the
                       ' sheet itself, and leaves the text in B2 general.
                       Assert.Equal(XlHAlign.xlHAlignRight, CType(Sheet.Range("C2").HorizontalAlignment, XlHAlign))
                       Assert.Equal(XlHAlign.xlHAlignRight, CType(Sheet.Range("D2").HorizontalAlignment, XlHAlign))
                       Assert.Equal(XlHAlign.xlHAlignGeneral, CType(Sheet.Range("B2").HorizontalAlignment, XlHAlign))
                       Dim Log As String = CadLog
                       Assert.Contains("TABLE 2 3", Log)
                       ' TEXT lines carry row, column, font, size, alignment and text; the
                       ' alignment is the XlHAlign value, 1 for general and -4152 for right.
                       Assert.Contains("TEXT 1 1 Calibri 11 1 Name", Log)
                       Assert.Contains("TEXT 1 2 Calibri 11 -4152 12.5", Log)
                       ' B3:C3 is table row 2, column 1, one row high and two columns wide.
                       Assert.Contains("MERGE 2 1 1 2", Log)
                       Assert.Contains("BORDER 1 2 Top 2 0", Log)
                       Assert.Contains("FILL 1 3 65280", Log)
                       Assert.Contains("CHART 10 10 360 216", Log)
                       ' F6 lies outside the selection, so its text is not sent.
                       Assert.DoesNotContain("Far", Log)
                       Assert.Equal(Sheet.Range("B2:D3").Text, Sheet.Range("B2").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub XlsinAllSendsTheUsedRangeWithWhatSetupAllows()
        RunProgram(Sub()
                       FillTable()
                       ' The actions for the setup form are given before the Setup click that
                       ' shows it; borders and charts are turned off and fill is left as it was.
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       f.Chk_Border.CheckState = CheckState.Unchecked
                                                       f.Chk_Chart.CheckState = CheckState.Unchecked
                                                       f.Cmd_Ok.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                       CadCommand("xlsin all")
                       Dim Log As String = CadLog
                       ' With F6 used, the used range is B2:F6, 5 rows by 5 columns, and F6 is its
                       ' row 5, column 5.
                       Assert.Contains("TABLE 5 5", Log)
                       Assert.Contains("TEXT 5 5 Calibri 11 1 Far", Log)
                       ' Borders and charts are left out as set up, while fills are still sent.
                       Assert.DoesNotContain("BORDER", Log)
                       Assert.DoesNotContain("CHART", Log)
                       Assert.Contains("FILL 1 3 65280", Log)
                       Assert.Equal("", m_Frm_Msg.Txt_Msg.Text)
                   End Sub)
    End Sub
End Class
