''' <summary>
''' Drives the colour picker through the Options dialog. Pick opens Options, switches the text
''' colour to the CAD's own index, seeds the index box, and runs the test's steps in the picker once
''' the text colour button shows it. After the picker closes, it reads the text the picker left in
''' Options, then cancels Options so nothing is saved. The last test builds the picker on its own,
''' without running the program, to check its palette image.
''' </summary>
Public Class ColorTests
    ''' <summary>Opens the colour picker from Options' text colour button, seeded with Seed.</summary>
    Private Shared Function Pick(ByVal Seed As String, ByVal InPicker As Action(Of Frm_Color)) As String
        Dim Picked As String = Nothing
        ' Both handlers are registered before the click that shows their dialog, because that
        ' click blocks in the modal dialog until it closes.
        WhenShown(Of Frm_Setup)(Sub(f)
                                    f.Opt_TxtClrByAcad.Checked = True
                                    f.Txt_TxtClrIndex.Text = Seed
                                    WhenShown(Of Frm_Color)(InPicker)
                                    ' Returns only after the picker closes, so the next line reads
                                    ' what the picker left in the box.
                                    f.Cmd_TxtClr.PerformClick()
                                    Picked = f.Txt_TxtClrIndex.Text
                                    f.Cmd_Cancel.PerformClick()
                                End Sub)
        ClickButton("Options")
        Return Picked
    End Function

    <Fact>
    Public Sub SwatchClickGivesTheIndexAndItsPreview()
        RunProgram(Sub()
                       ' With an empty seed, this swatch gives the index 31 and a preview of RGB
                       ' 255,191,127.
                       Assert.Equal("31", Pick("", Sub(c)
                                                       Raise(c._Image_Down_10, "Click")
                                                       Assert.Equal(Color.FromArgb(255, 191, 127).ToArgb(), c.Pict_Color.BackColor.ToArgb())
                                                       c.Cmd_OK.PerformClick()
                                                   End Sub))
                       ' A swatch from the colour row gives the name magenta, not a number.
                       Assert.Equal("magenta", Pick("", Sub(c)
                                                            Raise(c._Image_Color_5, "Click")
                                                            c.Cmd_OK.PerformClick()
                                                        End Sub))
                   End Sub)
    End Sub

    <Fact>
    Public Sub TypedNameShowsItsPreviewAndCancelRestoresTheText()
        RunProgram(Sub()
                       ' A name typed as the seed already shows its colour. After a swatch changes
                       ' the box to 16, the picker's Cancel puts the seed back, so OK returns the
                       ' seed.
                       Assert.Equal("Yellow", Pick("Yellow", Sub(c)
                                                                 Assert.Equal(Color.FromArgb(255, 255, 0).ToArgb(), c.Pict_Color.BackColor.ToArgb())
                                                                 Raise(c._Image_UpColor_3, "Click")
                                                                 Assert.Equal("16", c.Txt_ColorIndex.Text)
                                                                 c.Cmd_Cancel.PerformClick()
                                                                 Assert.Equal("Yellow", c.Txt_ColorIndex.Text)
                                                                 c.Cmd_OK.PerformClick()
                                                             End Sub))
                       ' A seed left unchanged in the picker comes back exactly as typed.
                       Assert.Equal("40000", Pick("40000", Sub(c)
                                                               c.Cmd_Cancel.PerformClick()
                                                               c.Cmd_OK.PerformClick()
                                                           End Sub))
                   End Sub)
    End Sub

    <Fact>
    Public Sub PaletteImagesShowTheSwatchColours()
        Using c As New Frm_Color
            Dim Up As Bitmap = c.Pict_Up.BackgroundImage
            Dim Swatch As Control = c._Image_UpColor_21
            ' Samples a point two pixels inside the swatch's corner, taking the swatch's position
            ' as a point in Pict_Up's image.
            Assert.Equal(Color.FromArgb(204, 204, 0).ToArgb(), Up.GetPixel(Swatch.Left + 2, Swatch.Top + 2).ToArgb())
        End Using
    End Sub
End Class
