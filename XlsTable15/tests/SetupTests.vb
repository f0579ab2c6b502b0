Imports Microsoft.Win32

Public Class SetupTests
    Private Shared Function Saved(ByVal Name As String) As Object
        ' OpenSubKey returns Nothing while no setup has been saved, and then this call fails.
        Return Registry.CurrentUser.OpenSubKey(InstallRegPathSetupKey).GetValue(Name)
    End Function

    <Fact>
    Public Sub SetupSavesEveryTabAndLoadsItAgain()
        RunProgram(Sub()
                       ' Sets one control on each tab and ends on tab 3, so the reload also shows
                       ' that the last selected tab is kept.
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       f.Option_Border_Pline.Checked = True
                                                       f.Chk_Border.CheckState = CheckState.Unchecked
                                                       f.Opt_ACAD.Checked = True
                                                       f.Txt_Scale_CAD.Text = "2.5"
                                                       f.Opt_AcadFont.Checked = True
                                                       f.Opt_TextReverse_Word.Checked = True
                                                       f.Txt_LayerLine.Text = "Walls"
                                                       f.Opt_TxtClrByAcad.Checked = True
                                                       ' The colour name typed here is saved as the index 4
                                                       ' and shown again as the lower-case name.
                                                       f.Txt_TxtClrIndex.Text = "Cyan"
                                                       f.Opt_LineClrByAcad.Checked = True
                                                       f.Txt_LineClrIndex.Text = "24"
                                                       f.Tab_Func_Sel.SelectedIndex = 3
                                                       f.Cmd_Ok.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                       ' OK writes the registry at once and sets the program's border flag along
                       ' with it.
                       Assert.Equal("4", Saved("TextClrIndex"))
                       ' A cleared border checkbox is stored as the string 0.
                       Assert.Equal("0", Saved("HasCellBorders"))
                       Assert.False(bHasBorder)
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       Assert.True(f.Option_Border_Pline.Checked)
                                                       Assert.Equal(CheckState.Unchecked, f.Chk_Border.CheckState)
                                                       Assert.True(f.Opt_ACAD.Checked)
                                                       Assert.Equal("2.5", f.Txt_Scale_CAD.Text)
                                                       ' Choosing the CAD font enables the font map
                                                       ' checkbox, and the by-CAD colour options enable
                                                       ' their picker buttons.
                                                       Assert.True(f.Opt_AcadFont.Checked And f.Chk_DisplayFontMap.Enabled)
                                                       Assert.True(f.Opt_TextReverse_Word.Checked)
                                                       Assert.Equal("Walls", f.Txt_LayerLine.Text)
                                                       Assert.True(f.Opt_TxtClrByAcad.Checked And f.Cmd_TxtClr.Enabled)
                                                       Assert.Equal("cyan", f.Txt_TxtClrIndex.Text)
                                                       Assert.Equal("24", f.Txt_LineClrIndex.Text)
                                                       ' The selected tab is restored along with the
                                                       ' values.
                                                       Assert.Equal(3, f.Tab_Func_Sel.SelectedIndex)
                                                       f.Cmd_Cancel.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                   End Sub)
    End Sub

    <Fact>
    Public Sub ColourIsPickedWithThePickerAndAnInvalidIndexIsRefused()
        RunProgram(Sub()
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       f.Tab_Func_Sel.SelectedIndex = 3
                                                       f.Opt_LineClrByAcad.Checked = True
                                                       ' Registered before the click that opens the picker,
                                                       ' since that click blocks until the picker closes.
                                                       WhenShown(Of Frm_Color)(Sub(c)
                                                                                   Raise(c._Image_Gray_1, "Click")
                                                                                   c.Cmd_OK.PerformClick()
                                                                               End Sub)
                                                       ' Shows the picker modally; the chosen swatch's
                                                       ' index lands in the line colour box when it closes.
                                                       f.Cmd_LineClr.PerformClick()
                                                       ' The grey swatch gives 251.
                                                       Assert.Equal("251", f.Txt_LineClrIndex.Text)
                                                       ' An index of 0 is refused before any picker shows;
                                                       ' no WhenShown waits for a second picker, and none
                                                       ' is left open at the end.
                                                       f.Txt_LineClrIndex.Text = "0"
                                                       f.Cmd_LineClr.PerformClick()
                                                       f.Opt_TxtClrByAcad.Checked = True
                                                       f.Txt_TxtClrIndex.Text = "300"
                                                       f.Cmd_TxtClr.PerformClick()
                                                       ' A refused text index is cleared from the box.
                                                       Assert.Equal("", f.Txt_TxtClrIndex.Text)
                                                       f.Cmd_Cancel.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                       ' The messages follow the order of the two clicks, line first, then text.
                       Assert.Equal({"The color index of line is invalid.", "The color index of text is invalid."}, Messages)
                       Assert.Empty(Application.OpenForms.OfType(Of Frm_Color)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub OkAfterARefusedIndexSavesTheRest()
        RunProgram(Sub()
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       f.Opt_TxtClrByAcad.Checked = True
                                                       ' An empty index with by-CAD text colour is refused
                                                       ' on OK, yet the dialog still saves and closes.
                                                       f.Txt_TxtClrIndex.Text = ""
                                                       f.Txt_Scale_CAD.Text = "3"
                                                       f.Cmd_Ok.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                       Assert.Equal({"The color index of text is invalid."}, Messages)
                       ' The empty index is saved as typed, next to the new CAD scale.
                       Assert.Equal("", Saved("TextClrIndex"))
                       Assert.Equal("3", Saved("BScaleCAD"))
                       ' Unlike Options, the Setup dialog does not stay open after the refusal.
                       Assert.Empty(Application.OpenForms.OfType(Of Frm_Setup_All)().Where(Function(s) s.Visible))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DefaultResetsTheSettingsOnlyWhenConfirmed()
        RunProgram(Sub()
                       WhenShown(Of Frm_Setup_All)(Sub(f)
                                                       f.Txt_Scale_CAD.Text = "7"
                                                       f.Opt_TxtClrByAcad.Checked = True
                                                       ' No keeps every field as it is. Yes resets the
                                                       ' scale to 1, sets the text colour to by layer with
                                                       ' its picker disabled, and selects the Pline border
                                                       ' and Opt_Anon.
                                                       Answer = DialogResult.No
                                                       f.Cmd_Default.PerformClick()
                                                       Assert.Equal("7", f.Txt_Scale_CAD.Text)
                                                       Answer = DialogResult.Yes
                                                       f.Cmd_Default.PerformClick()
                                                       Assert.Equal("1", f.Txt_Scale_CAD.Text)
                                                       Assert.True(f.Opt_TxtClrByLayer.Checked And Not f.Cmd_TxtClr.Enabled)
                                                       Assert.True(f.Option_Border_Pline.Checked And f.Opt_Anon.Checked)
                                                       f.Cmd_Cancel.PerformClick()
                                                   End Sub)
                       ClickButton("Setup")
                       ' Two messages, one prompt for each Default click.
                       Assert.Equal(2, Messages.Count)
                   End Sub)
    End Sub
End Class
