' Holds the color picker's 255-entry palette and the handlers that let the user choose an entry,
' either by clicking a swatch or by typing a name or number. Load fills ColorIndex once through
' InitColorIndex. Each swatch click then reads ColorIndex, paints Pict_Color and writes the chosen
' index, or for entries 1 to 7 a lowercase color name, into Txt_ColorIndex. On activation the text
' is parsed back into an index the same way, the swatch is repainted, and the text is saved in
' szOrgColorIndex so Cancel can restore it. Closing the form makes oXL.XlsApp.Application visible
' again.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Frm_Color
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ColorIndex(1) through ColorIndex(255) with OLE color values from RGB, so the array
    ''' must accept indices up to 255; element 0 is not written. The layout lets the click handlers
    ''' compute an index arithmetically: 1 to 9 are single colors, 10 to 249 are 24 hue blocks of
    ''' ten, and 250 to 255 are grays. On an error the message goes to WriteErr and the entries
    ''' after the failing one are not assigned.
    ''' </summary>
    Public Sub InitColorIndex()
        On Error GoTo PROC_ERR


        ' Entries 1 to 7 are the ones given names in Frm_Color_Activated and Image_Color_Click
        ' (red, yellow, green, cyan, blue, magenta, white), so their order must match the Case
        ' lists there.
        ColorIndex(1) = RGB(255, 0, 0) ''红色

        ColorIndex(2) = RGB(255, 255, 0) ''浅黄色

        ColorIndex(3) = RGB(0, 255, 0) ''绿色

        ColorIndex(4) = RGB(0, 255, 255) ''最浅蓝色

        ColorIndex(5) = RGB(0, 0, 255) ''深蓝色

        ColorIndex(6) = RGB(255, 0, 255) ''紫色

        ColorIndex(7) = RGB(255, 255, 255) ''白色

        ' Entries 8 and 9 have no names; Image_Color_Click reaches them from control indexes 7 and
        ' 8 and writes them to the text box as the numbers 8 and 9.
        ColorIndex(8) = RGB(128, 128, 128) ''灰色50%

        ColorIndex(9) = RGB(192, 192, 192) ''灰色25%

        ' From 10 to 249 each block of ten holds one hue. Even entries give the hue at brightness
        ' 255, 204, 153, 127 and 76, and each following odd entry keeps that brightness while
        ' moving the lower channels about halfway toward it. For example, 12 is RGB(204, 0, 0) and
        ' 13 is RGB(204, 102, 102). Image_UpColor reads the even entries and Image_Down the odd
        ' ones.
        ColorIndex(10) = RGB(255, 0, 0) ''红色

        ColorIndex(11) = RGB(255, 127, 127) ''最浅红色-感觉是粉色

        ColorIndex(12) = RGB(204, 0, 0) ''红色

        ColorIndex(13) = RGB(204, 102, 102) ''淡粉色

        ColorIndex(14) = RGB(153, 0, 0) ''深红色

        ColorIndex(15) = RGB(153, 76, 76) ''感觉像灰色

        ColorIndex(16) = RGB(127, 0, 0) ''砖红色

        ColorIndex(17) = RGB(127, 63, 63) ''深灰色

        ColorIndex(18) = RGB(76, 0, 0) ''深褐色

        ColorIndex(19) = RGB(76, 38, 38) ''黑色

        ColorIndex(20) = RGB(255, 63, 0) ''橘红色

        ColorIndex(21) = RGB(255, 159, 127) ''粉色

        ColorIndex(22) = RGB(204, 51, 0) ''橘红色

        ColorIndex(23) = RGB(204, 127, 102) ''粉色

        ColorIndex(24) = RGB(153, 38, 0) ''橘红色

        ColorIndex(25) = RGB(153, 95, 76) ''灰色

        ColorIndex(26) = RGB(127, 31, 0) ''橘红色

        ColorIndex(27) = RGB(127, 79, 63) ''深灰色

        ColorIndex(28) = RGB(76, 19, 0) ''深褐色

        ColorIndex(29) = RGB(76, 47, 38) ''黑色

        ColorIndex(30) = RGB(255, 127, 0) ''橙色

        ColorIndex(31) = RGB(255, 191, 127)

        ColorIndex(32) = RGB(204, 102, 0) ''土黄色

        ColorIndex(33) = RGB(204, 153, 102) ''淡土黄色

        ColorIndex(34) = RGB(153, 76, 0) ''橙黄色

        ColorIndex(35) = RGB(153, 114, 76) ''灰土色

        ColorIndex(36) = RGB(127, 63, 0) ''橙黄色

        ColorIndex(37) = RGB(127, 95, 63) ''深橙色

        ColorIndex(38) = RGB(76, 38, 0) ''褐色

        ColorIndex(39) = RGB(76, 57, 38) ''灰色

        ColorIndex(40) = RGB(255, 191, 0) ''橙色

        ColorIndex(41) = RGB(255, 223, 127) ''浅橙色

        ColorIndex(42) = RGB(204, 153, 0) ''土黄色

        ColorIndex(43) = RGB(204, 178, 102) ''白土色

        ColorIndex(44) = RGB(153, 114, 0) ''土黄色

        ColorIndex(45) = RGB(153, 133, 76) ''灰土色

        ColorIndex(46) = RGB(127, 95, 0) ''浅橙黄色

        ColorIndex(47) = RGB(127, 111, 63) ''灰土色

        ColorIndex(48) = RGB(76, 57, 0) ''棕色

        ColorIndex(49) = RGB(76, 66, 38) ''墨绿色

        ' Entry 50 has the same RGB as entry 2, just as 10 matches 1, 90 matches 3, 130 matches 4,
        ' 170 matches 5, 210 matches 6 and 255 matches 7, so a color value does not map back to a
        ' single index.
        ColorIndex(50) = RGB(255, 255, 0) ''浅黄色

        ColorIndex(51) = RGB(255, 255, 127) ''浅黄色

        ColorIndex(52) = RGB(204, 204, 0) ''土黄色

        ColorIndex(53) = RGB(204, 204, 102) ''浅土黄色

        ColorIndex(54) = RGB(153, 153, 0) ''土黄色

        ColorIndex(55) = RGB(153, 153, 76) ''灰土色

        ColorIndex(56) = RGB(127, 127, 0) ''褐色

        ColorIndex(57) = RGB(127, 127, 63) ''灰土色

        ColorIndex(58) = RGB(76, 76, 0) ''褐色

        ColorIndex(59) = RGB(76, 76, 38) ''黑色

        ColorIndex(60) = RGB(191, 255, 0) ''黄绿色

        ColorIndex(61) = RGB(223, 255, 127) ''草绿色

        ColorIndex(62) = RGB(153, 204, 0) ''黄绿色

        ColorIndex(63) = RGB(178, 204, 102) ''豆绿色

        ColorIndex(64) = RGB(114, 153, 0) ''黄绿色

        ColorIndex(65) = RGB(133, 153, 76) ''灰绿色

        ColorIndex(66) = RGB(95, 127, 0)

        ColorIndex(67) = RGB(111, 127, 63) ''灰绿色

        ColorIndex(68) = RGB(57, 76, 0) ''深黄色

        ColorIndex(69) = RGB(66, 76, 38) ''墨绿色

        ColorIndex(70) = RGB(127, 255, 0) ''浅绿色

        ColorIndex(71) = RGB(191, 255, 127) ''浅绿色

        ColorIndex(72) = RGB(102, 204, 0) ''深绿色

        ColorIndex(73) = RGB(153, 204, 102) ''豆绿色

        ColorIndex(74) = RGB(76, 153, 0) ''墨绿色

        ColorIndex(75) = RGB(114, 153, 76) ''灰绿色

        ColorIndex(76) = RGB(63, 127, 0)

        ColorIndex(77) = RGB(95, 127, 63) ''灰绿色

        ColorIndex(78) = RGB(38, 76, 0) ''黑色

        ColorIndex(79) = RGB(57, 76, 38) ''灰绿色

        ColorIndex(80) = RGB(63, 255, 0) ''深绿色

        ColorIndex(81) = RGB(159, 255, 127) ''浅绿色

        ColorIndex(82) = RGB(51, 204, 0) ''深绿色

        ColorIndex(83) = RGB(127, 204, 102) ''浅绿色

        ColorIndex(84) = RGB(38, 153, 0) ''深绿色

        ColorIndex(85) = RGB(95, 153, 76) ''灰绿色

        ColorIndex(86) = RGB(31, 127, 0)

        ColorIndex(87) = RGB(79, 127, 63) ''暗绿色

        ColorIndex(88) = RGB(19, 76, 0) ''深绿色

        ColorIndex(89) = RGB(47, 76, 38) ''深绿色

        ColorIndex(90) = RGB(0, 255, 0) ''绿色

        ColorIndex(91) = RGB(127, 255, 127) ''浅绿色

        ColorIndex(92) = RGB(0, 204, 0) ''深绿色

        ColorIndex(93) = RGB(102, 204, 102) ''豆绿色

        ColorIndex(94) = RGB(0, 153, 0) ''深绿色

        ColorIndex(95) = RGB(76, 153, 76) ''灰绿色

        ColorIndex(96) = RGB(0, 127, 0)

        ColorIndex(97) = RGB(63, 127, 63) ''灰绿色

        ColorIndex(98) = RGB(0, 76, 0)

        ColorIndex(99) = RGB(38, 76, 38) ''墨绿色

        ColorIndex(100) = RGB(0, 255, 63) ''深绿色

        ColorIndex(101) = RGB(127, 255, 159) ''浅绿色

        ColorIndex(102) = RGB(0, 204, 51) ''深绿色

        ColorIndex(103) = RGB(102, 204, 127) ''灰绿色

        ColorIndex(104) = RGB(0, 153, 38) ''深绿色

        ColorIndex(105) = RGB(76, 153, 95) ''灰绿色

        ColorIndex(106) = RGB(0, 127, 31) ''深绿色

        ColorIndex(107) = RGB(63, 127, 79) ''灰绿色

        ColorIndex(108) = RGB(0, 76, 19) ''深绿色

        ColorIndex(109) = RGB(38, 76, 47) ''深绿色

        ColorIndex(110) = RGB(0, 255, 127)

        ColorIndex(111) = RGB(127, 255, 191) ''灰绿色

        ColorIndex(112) = RGB(0, 204, 102) ''绿色

        ColorIndex(113) = RGB(102, 204, 153) ''灰绿色

        ColorIndex(114) = RGB(0, 153, 76) ''深绿色

        ColorIndex(115) = RGB(76, 153, 114) ''灰绿色

        ColorIndex(116) = RGB(0, 127, 63) ''灰绿色

        ColorIndex(117) = RGB(63, 127, 95) ''灰绿色

        ColorIndex(118) = RGB(0, 76, 38) ''深绿色

        ColorIndex(119) = RGB(38, 76, 57) ''墨绿色

        ColorIndex(120) = RGB(0, 255, 191) ''浅绿色

        ColorIndex(121) = RGB(127, 255, 223)

        ColorIndex(122) = RGB(0, 204, 153) ''灰绿色

        ColorIndex(123) = RGB(102, 204, 178) ''灰绿色

        ColorIndex(124) = RGB(0, 153, 114) ''深绿色

        ColorIndex(125) = RGB(76, 153, 133) ''灰绿色

        ColorIndex(126) = RGB(0, 127, 95) ''暗绿色

        ColorIndex(127) = RGB(63, 127, 111) ''灰绿色

        ColorIndex(128) = RGB(0, 76, 57) ''墨绿色

        ColorIndex(129) = RGB(38, 76, 66) ''墨绿色

        ColorIndex(130) = RGB(0, 255, 255) ''天蓝色

        ColorIndex(131) = RGB(127, 255, 255) ''天蓝色

        ColorIndex(132) = RGB(0, 204, 204) ''天蓝色

        ColorIndex(133) = RGB(102, 204, 204) ''灰蓝色

        ColorIndex(134) = RGB(0, 153, 153) ''深蓝色

        ColorIndex(135) = RGB(76, 153, 153) ''天蓝色

        ColorIndex(136) = RGB(0, 127, 127) ''蓝色

        ColorIndex(137) = RGB(63, 127, 127) ''淡蓝色

        ColorIndex(138) = RGB(0, 76, 76) ''蓝绿色

        ColorIndex(139) = RGB(38, 76, 76) ''墨绿色

        ColorIndex(140) = RGB(0, 191, 255) ''水蓝色

        ColorIndex(141) = RGB(127, 223, 255) ''天蓝色

        ColorIndex(142) = RGB(0, 153, 204) ''蓝色

        ColorIndex(143) = RGB(102, 178, 204) ''灰蓝色

        ColorIndex(144) = RGB(0, 114, 153) ''深蓝色

        ColorIndex(145) = RGB(76, 133, 153) ''灰蓝色

        ColorIndex(146) = RGB(0, 95, 127) ''深蓝色

        ColorIndex(147) = RGB(63, 111, 127) ''蓝灰色

        ColorIndex(148) = RGB(0, 57, 76) ''黑青色

        ColorIndex(149) = RGB(38, 66, 76) ''黑灰色

        ColorIndex(150) = RGB(0, 127, 255) ''深蓝色

        ColorIndex(151) = RGB(127, 191, 255) ''天蓝色

        ColorIndex(152) = RGB(0, 102, 204) ''蓝色

        ColorIndex(153) = RGB(102, 153, 204) ''灰蓝色

        ColorIndex(154) = RGB(0, 76, 153) ''深蓝色

        ColorIndex(155) = RGB(76, 114, 153) ''蓝灰色

        ColorIndex(156) = RGB(0, 63, 127) ''深蓝色

        ColorIndex(157) = RGB(63, 95, 127) ''蓝灰色

        ColorIndex(158) = RGB(0, 38, 76) ''深蓝色

        ColorIndex(159) = RGB(38, 57, 76) ''灰蓝色

        ColorIndex(160) = RGB(0, 63, 255) ''深蓝色

        ColorIndex(161) = RGB(127, 159, 255) ''淡蓝色

        ColorIndex(162) = RGB(0, 51, 204) ''深蓝色

        ColorIndex(163) = RGB(102, 127, 204) ''淡紫色

        ColorIndex(164) = RGB(0, 38, 153) ''深蓝色

        ColorIndex(165) = RGB(76, 95, 153) ''蓝灰色

        ColorIndex(166) = RGB(0, 31, 127) ''深蓝色

        ColorIndex(167) = RGB(63, 79, 127) ''蓝灰色

        ColorIndex(168) = RGB(0, 19, 76) ''黑蓝色

        ColorIndex(169) = RGB(38, 47, 76) ''黑蓝紫色

        ColorIndex(170) = RGB(0, 0, 255) ''蓝色

        ColorIndex(171) = RGB(127, 127, 255) ''淡紫色

        ColorIndex(172) = RGB(0, 0, 204) ''深蓝色

        ColorIndex(173) = RGB(102, 102, 204) ''蓝紫色

        ColorIndex(174) = RGB(0, 0, 153) ''深蓝色

        ColorIndex(175) = RGB(76, 76, 153) ''灰紫色

        ColorIndex(176) = RGB(0, 0, 127) ''深蓝色

        ColorIndex(177) = RGB(63, 63, 127) ''深紫色

        ColorIndex(178) = RGB(0, 0, 76) ''蓝黑色

        ColorIndex(179) = RGB(38, 38, 76) ''黑紫色

        ColorIndex(180) = RGB(63, 0, 255) ''蓝色

        ColorIndex(181) = RGB(159, 127, 255) ''淡紫色

        ColorIndex(182) = RGB(51, 0, 204) ''深蓝色

        ColorIndex(183) = RGB(127, 102, 204) ''淡紫色

        ColorIndex(184) = RGB(38, 0, 153) ''深蓝色

        ColorIndex(185) = RGB(95, 76, 153) ''灰紫色

        ColorIndex(186) = RGB(31, 0, 127) ''深蓝色

        ColorIndex(187) = RGB(79, 63, 127) ''紫灰色

        ColorIndex(188) = RGB(19, 0, 76) ''黑紫色

        ColorIndex(189) = RGB(47, 38, 76) ''黑灰紫色

        ColorIndex(190) = RGB(127, 0, 255) ''紫色

        ColorIndex(191) = RGB(191, 127, 255) ''淡紫色

        ColorIndex(192) = RGB(102, 0, 204) ''淡紫色

        ColorIndex(193) = RGB(153, 102, 204) ''豆紫色

        ColorIndex(194) = RGB(76, 0, 153) ''淡紫色

        ColorIndex(195) = RGB(114, 76, 153) ''灰紫色

        ColorIndex(196) = RGB(63, 0, 127) ''浅灰紫色

        ColorIndex(197) = RGB(95, 63, 127) ''灰紫色

        ColorIndex(198) = RGB(38, 0, 76) ''深紫色

        ColorIndex(199) = RGB(57, 38, 76) ''黑紫色

        ColorIndex(200) = RGB(191, 0, 255) ''蓝紫色

        ColorIndex(201) = RGB(223, 127, 255) ''淡紫色

        ColorIndex(202) = RGB(153, 0, 204) ''淡紫色

        ColorIndex(203) = RGB(178, 102, 204) ''豆紫色

        ColorIndex(204) = RGB(114, 0, 153) ''淡紫色

        ColorIndex(205) = RGB(133, 76, 153) ''灰紫色

        ColorIndex(206) = RGB(95, 0, 127) ''暗灰紫色

        ColorIndex(207) = RGB(111, 63, 127) ''紫灰色

        ColorIndex(208) = RGB(57, 0, 76) ''深紫色

        ColorIndex(209) = RGB(66, 38, 76) ''黑紫色

        ColorIndex(210) = RGB(255, 0, 255) ''紫色

        ColorIndex(211) = RGB(255, 127, 255) ''紫色

        ColorIndex(212) = RGB(204, 0, 204) ''紫色

        ColorIndex(213) = RGB(204, 102, 204) ''灰紫色

        ColorIndex(214) = RGB(153, 0, 153) ''紫色

        ColorIndex(215) = RGB(153, 76, 153) ''灰紫色

        ColorIndex(216) = RGB(127, 0, 127) ''紫色

        ColorIndex(217) = RGB(127, 63, 127) ''灰紫色

        ColorIndex(218) = RGB(76, 0, 76) ''黑紫色

        ColorIndex(219) = RGB(76, 38, 76)

        ColorIndex(220) = RGB(255, 0, 191)

        ColorIndex(221) = RGB(255, 127, 223) ''淡紫色

        ColorIndex(222) = RGB(204, 0, 153) ''淡紫色

        ColorIndex(223) = RGB(204, 102, 178) ''灰紫色

        ColorIndex(224) = RGB(153, 0, 114) ''灰紫色

        ColorIndex(225) = RGB(153, 76, 133) ''灰紫色

        ColorIndex(226) = RGB(127, 0, 95) ''深紫色

        ColorIndex(227) = RGB(127, 63, 111) ''灰紫色

        ColorIndex(228) = RGB(76, 0, 57) ''深紫色

        ColorIndex(229) = RGB(76, 38, 66) ''黑紫色

        ColorIndex(230) = RGB(255, 0, 127) ''攻瑰红

        ColorIndex(231) = RGB(255, 127, 191) ''粉红色

        ColorIndex(232) = RGB(204, 0, 102) ''深粉色

        ColorIndex(233) = RGB(204, 102, 153) ''灰紫色

        ColorIndex(234) = RGB(153, 0, 76) ''深粉色

        ColorIndex(235) = RGB(153, 76, 114) ''灰紫色

        ColorIndex(236) = RGB(127, 0, 63) ''深粉色

        ColorIndex(237) = RGB(127, 63, 95) ''攻瑰灰

        ColorIndex(238) = RGB(76, 0, 38) ''墨紫色

        ColorIndex(239) = RGB(76, 38, 57) ''灰紫色

        ColorIndex(240) = RGB(255, 0, 63) ''玫瑰红

        ColorIndex(241) = RGB(255, 127, 159) ''玫瑰红

        ColorIndex(242) = RGB(204, 0, 51) ''玫瑰红

        ColorIndex(243) = RGB(204, 102, 127) ''灰紫色

        ColorIndex(244) = RGB(153, 0, 38) ''玫瑰紫色

        ColorIndex(245) = RGB(153, 76, 95) ''灰紫色

        ColorIndex(246) = RGB(127, 0, 31) ''深玫瑰色

        ColorIndex(247) = RGB(127, 63, 79) ''玫瑰灰

        ColorIndex(248) = RGB(76, 0, 19) ''黑玫瑰色

        ColorIndex(249) = RGB(76, 38, 47) ''黑紫色

        ' Entries 250 to 255 form a gray ramp from RGB(51, 51, 51) up to white, reached by
        ' Image_Gray as its control index plus 250.
        ColorIndex(250) = RGB(51, 51, 51) '灰色80

        ColorIndex(251) = RGB(91, 91, 91) ''灰色45

        ColorIndex(252) = RGB(132, 132, 132) ''灰色40

        ColorIndex(253) = RGB(173, 173, 173) ''灰色35

        ColorIndex(254) = RGB(214, 214, 214) ''灰色20

        ColorIndex(255) = RGB(255, 255, 255) ''白色

PROC_EXIT:
        Exit Sub

PROC_ERR:
        WriteErr(Err.Description)
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Puts back the text that Frm_Color_Activated last saved, discarding any pick made since the
    ''' form last gained focus; only the text is set and the form stays open.
    ''' </summary>
    Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Cancel.Click
        On Error GoTo PROC_ERR
        Txt_ColorIndex.Text = szOrgColorIndex

PROC_EXIT:
        Exit Sub

PROC_ERR:
        WriteErr(Err.Description)
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Me.Close raises FormClosed, which sets the same visibility, so the application is made
    ''' visible on this path as well as there.
    ''' </summary>
    Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_OK.Click
        On Error GoTo PROC_ERR
        Me.Close()
        oXL.XlsApp.Application.Visible = True

PROC_EXIT:
        Exit Sub

PROC_ERR:
        ' Both steps are repeated here so the application is made visible even if closing raises
        ' an error; nothing is passed to WriteErr on this path.
        Me.Close()
        oXL.XlsApp.Application.Visible = True
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Runs each time the form gains focus, after Load when it is first shown, so ColorIndex is
    ''' already filled. VB6.Format with "&lt;" lowercases the text so names match in any case:
    ''' "Blue" gives 5, and "17" gives 17, painted as RGB(127, 63, 63).
    ''' </summary>
    Private Sub Frm_Color_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Errors do not stop the handler, so szOrgColorIndex is still updated at the end even when
        ' parsing or painting fails.
        On Error Resume Next
        Dim nColorIndex As Short
        ' Empty text leaves the swatch as it is, but the empty string is still recorded below.
        If Txt_ColorIndex.Text = "" Then
        Else
            Select Case VB6.Format(Txt_ColorIndex.Text, "<")
                Case "red"
                    nColorIndex = 1
                Case "yellow"
                    nColorIndex = 2
                Case "green"
                    nColorIndex = 3
                Case "cyan"
                    nColorIndex = 4
                Case "blue"
                    nColorIndex = 5
                Case "magenta"
                    nColorIndex = 6
                Case "white"
                    nColorIndex = 7
                ' Any other text is converted implicitly to Short. Text that is not a whole number
                ' in Short's range fails and is passed over, leaving nColorIndex at 0.
                Case Else
                    nColorIndex = VB6.Format(Txt_ColorIndex.Text, "<")
            End Select
            ' Only 1 to 255 are painted: 0 from a failed conversion, negative numbers and values
            ' of 256 or more leave the swatch unchanged.
            If nColorIndex > 0 And nColorIndex < 256 Then
                Pict_Color.BackColor = System.Drawing.ColorTranslator.FromOle(ColorIndex(nColorIndex))
            End If
        End If
        ' Recorded on every activation, so Cancel returns to the text as it stood when the form
        ' last gained focus, not when it was first opened.
        szOrgColorIndex = Txt_ColorIndex.Text

    End Sub

    ''' <summary>
    ''' Fills the palette before the first Activated event reads it; an error raised here is dropped
    ''' without being logged.
    ''' </summary>
    Private Sub Frm_Color_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo PROC_ERR
        Call InitColorIndex()

PROC_EXIT:
        Exit Sub

PROC_ERR:
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Control indexes 0 to 8 of Image_Color select entries 1 to 9. Entries 1 to 7 are written as
    ''' the names that Frm_Color_Activated parses back, so the text leads back to the same index; 8
    ''' and 9 are written as numbers. For example, index 4 gives "blue" and RGB(0, 0, 255).
    ''' </summary>
    Private Sub Image_Color_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image_Color.Click
        Dim index As Short = Image_Color.GetIndex(eventSender)

        On Error GoTo PROC_ERR
        ' Indexes of 9 and above do nothing, which keeps this handler within entries 1 to 9.
        If index < 9 Then
            Select Case index + 1
                Case 1
                    Txt_ColorIndex.Text = "red"
                Case 2
                    Txt_ColorIndex.Text = "yellow"
                Case 3
                    Txt_ColorIndex.Text = "green"
                Case 4
                    Txt_ColorIndex.Text = "cyan"
                Case 5
                    Txt_ColorIndex.Text = "blue"
                Case 6
                    Txt_ColorIndex.Text = "magenta"
                Case 7
                    Txt_ColorIndex.Text = "white"
                Case Else
                    Txt_ColorIndex.Text = CStr(index + 1)
            End Select
            Pict_Color.BackColor = System.Drawing.ColorTranslator.FromOle(ColorIndex(index + 1))
        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Maps control index n to the odd entry 2n + 11, covering 11 to 249 for n from 0 to 119; index
    ''' 1, for example, gives entry 13, RGB(204, 102, 102). Indexes of 120 and above are ignored.
    ''' </summary>
    Private Sub Image_Down_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image_Down.Click
        Dim index As Short = Image_Down.GetIndex(eventSender)

        On Error GoTo PROC_ERR
        If index < 120 Then
            Pict_Color.BackColor = System.Drawing.ColorTranslator.FromOle(ColorIndex(index * 2 + 11))
            Txt_ColorIndex.Text = CStr(index * 2 + 11)
        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Maps control index n to entry n + 250, so 0 to 5 give the gray ramp 250 to 255; index 2
    ''' gives 252, RGB(132, 132, 132). Higher indexes are ignored.
    ''' </summary>
    Private Sub Image_Gray_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image_Gray.Click
        Dim index As Short = Image_Gray.GetIndex(eventSender)

        On Error GoTo PROC_ERR
        If index < 6 Then
            Pict_Color.BackColor = System.Drawing.ColorTranslator.FromOle(ColorIndex(index + 250))
            Txt_ColorIndex.Text = CStr(index + 250)
        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Maps control index n to the even entry 2n + 10, covering 10 to 248 for n from 0 to 119;
    ''' index 5 gives 20, RGB(255, 63, 0). Image_Down takes the odd entry just after each of these.
    ''' </summary>
    Private Sub Image_UpColor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image_UpColor.Click
        Dim index As Short = Image_UpColor.GetIndex(eventSender)

        On Error GoTo PROC_ERR
        If index < 120 Then
            Pict_Color.BackColor = System.Drawing.ColorTranslator.FromOle(ColorIndex(index * 2 + 10))
            Txt_ColorIndex.Text = CStr(index * 2 + 10)
        End If

PROC_EXIT:
        Exit Sub

PROC_ERR:
        Resume PROC_EXIT

    End Sub

    ''' <summary>
    ''' Runs however the form is closed, including after Cmd_OK, so the application reached through
    ''' oXL.XlsApp is made visible again in each case.
    ''' </summary>
    Private Sub Frm_Color_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
        oXL.XlsApp.Application.Visible = True

    End Sub
End Class
