''' <summary>
''' Checks the Options dialog, which saves under the setup registry key. Values written with OK are
''' read back the next time it opens, some in a changed form. A refused entry keeps the dialog open
''' with one message and saves nothing.
''' </summary>
Public Class OptionsTests
    <Fact>
    Public Sub OptionsSaveAndLoadAgain()
        RunProgram(Sub()
                       WhenShown(Of Frm_Setup)(Sub(f)
                                                   ' A fractional decimal count is kept as 3, with its
                                                   ' fraction dropped.
                                                   f.Txt_Decimal.Text = "3.7"
                                                   f.Txt_Scale.Text = "2.5"
                                                   f.Chk_CellText.CheckState = CheckState.Unchecked
                                                   f.Txt_LayerText.Text = "Notes"
                                                   f.Opt_LineClrByAcad.Checked = True
                                                   f.Txt_LineClrIndex.Text = "Blue"
                                                   f.Cmd_Ok.PerformClick()
                                               End Sub)
                       ClickButton("Options")
                       ' Unchecking cell text clears the program's global flag as soon as OK
                       ' closes the dialog.
                       Assert.False(bHasText)
                       WhenShown(Of Frm_Setup)(Sub(f)
                                                   Assert.Equal("3", f.Txt_Decimal.Text)
                                                   Assert.Equal("2.5", f.Txt_Scale.Text)
                                                   Assert.Equal(CheckState.Unchecked, f.Chk_CellText.CheckState)
                                                   ' The text layer typed earlier shows in the by-layer
                                                   ' option's caption.
                                                   Assert.Equal("By Layer(Notes)", f.Opt_TxtClrByLayer.Text)
                                                   Assert.True(f.Opt_LineClrByAcad.Checked And f.Cmd_LineClr.Enabled)
                                                   ' A colour name comes back in lower case, and the
                                                   ' by-CAD choice enables its picker button.
                                                   Assert.Equal("blue", f.Txt_LineClrIndex.Text)
                                                   f.Cmd_Cancel.PerformClick()
                                               End Sub)
                       ClickButton("Options")
                   End Sub)
    End Sub

    <Theory>
    <InlineData("0", "2", "", "Wrong scale.")>
    <InlineData("200000", "2", "", "The scale is too large or too small.")>
    <InlineData("1", "9", "", "Your entry cannot be used. An integer or decimal number may be required.")>
    <InlineData("1", "2", "pink", "The color index of text is invalid.")>
    Public Sub WrongEntriesAreRefused(ByVal Scale As String, ByVal DecimalPlaces As String, ByVal TextColour As String, ByVal Message As String)
        RunProgram(Sub()
                       WhenShown(Of Frm_Setup)(Sub(f)
                                                   f.Txt_Scale.Text = Scale
                                                   f.Txt_Decimal.Text = DecimalPlaces
                                                   ' Only the colour case switches to the CAD's colour
                                                   ' index, so the other cases give an empty text
                                                   ' colour only while the by-layer option is selected.
                                                   If TextColour <> "" Then f.Opt_TxtClrByAcad.Checked = True
                                                   f.Txt_TxtClrIndex.Text = TextColour
                                                   f.Cmd_Ok.PerformClick()
                                                   Assert.True(f.Visible)
                                                   f.Cmd_Cancel.PerformClick()
                                               End Sub)
                       ClickButton("Options")
                       ' Each case gives exactly one message: scale 0, scale 200000, nine decimal
                       ' places and an unknown colour name are each refused on their own.
                       Assert.Equal({Message}, Messages)
                       ' RunProgram deleted the settings tree, so a missing setup key means
                       ' nothing was saved.
                       Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(InstallRegPathSetupKey))
                   End Sub)
    End Sub
End Class
