''' <summary>
''' Runs the program and checks how it starts and ends. At start, Excel becomes visible with the
''' XlsTable15 bar, the message form opens and the CAD log shows the registration. The send button
''' reaches the CAD log. Closing the message form hides Excel and leaves no Excel - Book1 form open.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsExcelAndRegistersWithTheCad()
        RunProgram(Sub()
                       Assert.True(oXL.XlsApp.Visible)
                       ' Controls(i) counts from 1, so Range(1, 5) reads the first five captions
                       ' in bar order.
                       Assert.Equal({"Setup", "Options", "Font", "Width And Height", "Insert Function"}, Enumerable.Range(1, 5).Select(Function(i) oXL.XlsApp.CommandBars("XlsTable15").Controls(i).Caption))
                       Assert.True(m_Frm_Msg.Visible)
                       Assert.Contains("XlsTable15 registered.", CadLog)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SendMsgReachesTheCad()
        RunProgram(Sub()
                       m_Frm_Msg.Cmd_SendMsg.PerformClick()
                       Assert.Contains("Hello,World!", CadLog)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheMessageWindowQuitsExcelAndEnds()
        RunProgram(Sub()
                       m_Frm_Msg.Close()
                       Assert.False(oXL.XlsApp.Visible)
                       Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text = "Excel - Book1")
                   End Sub)
    End Sub
End Class
