Public Class StartTests
    <Fact>
    Public Sub StartShowsExcelAndRegistersWithTheCad()
        RunProgram(Sub()
                       Assert.True(oXL.XlsApp.Visible)
                       Assert.Equal({"Setup", "Options", "Font", "Width And Height"}, Enumerable.Range(1, 4).Select(Function(i) oXL.XlsApp.CommandBars("XlsTable15").Controls(i).Caption))
                       Assert.True(m_Frm_Msg.Visible)
                       Assert.Contains("XlsTable15 registered.", CadLog)
                   End Sub)
    End Sub
End Class
