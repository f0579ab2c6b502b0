' Edits and stores the table-export settings. On load it reads string values from a registry key
' under HKEY_CURRENT_USER into the form's option buttons, check boxes and text boxes, and on OK it
' writes them all back as REG_SZ strings, closes the form and makes the application held by
' oXL.XlsApp visible. The two colour-source fields are set by the colour option handlers, and they
' decide whether GetColor validates the colour index boxes. SetColor and GetColor convert between
' stored numeric indexes and the colour names shown in the boxes. InitOptionData reads only the
' seven Has flags into the bHas variables and leaves every control unchanged.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Frm_Setup_All
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Colour source for cell text, 0 to 3, set by the text colour option handlers and saved as
	''' TextClrOpt; only value 2 makes Cmd_OK run the text index box through GetColor.
	''' </summary>
	Private TextColorOpt As Short
	''' <summary>
	''' Colour source for borders, saved as LineClrOpt; only value 2 makes Cmd_OK validate the line
	''' index box.
	''' </summary>
	Private LineColorOpt As Short
	
	''' <summary>
	''' Turns a stored index 1–7 into its colour name for display. Any other number gives the stored
	''' index itself. Non-numeric input jumps to L0 and returns "".
	''' </summary>
	Public Function SetColor(ByRef ColorTxt As String, ByRef lpData As String) As Object
		' Load calls this with a registry read buffer in lpData. ColorTxt is ByRef, so the text
		' box property passed in is updated and the same text is also returned.
		On Error GoTo L0
		
		' Example: "3" gives "green", and "12" gives "12". Case Else also takes 0 and negative
		' numbers, which pass through unchanged.
		Select Case CShort(Trim(lpData))
			Case 1
				ColorTxt = "red"
			Case 2
				ColorTxt = "yellow"
			Case 3
				ColorTxt = "green"
			Case 4
				ColorTxt = "cyan"
			Case 5
				ColorTxt = "blue"
			Case 6
				ColorTxt = "magenta"
			Case 7
				ColorTxt = "white"
			Case Else
				ColorTxt = Trim(lpData)
		End Select
		
		Return ColorTxt
' Only an error reaches this label, because the Return above leaves the function first.
L0: 
		Return ""
	End Function
	
	''' <summary>
	''' Validates a colour box on OK. It accepts a colour name from red to white in any case, or a
	''' number, and returns the number as text when it lies from 1 to 255. An empty box or an
	''' unknown name shows ErrHint and returns Nothing, because the function result is never
	''' assigned. ColorTxt is ByRef, so when a text box's Text is passed, a name is written back
	''' into the box as its digits; for example, "Green" becomes "3".
	''' </summary>
	Public Function GetColor(ByRef ColorTxt As String, ByRef IsText As Boolean) As Object
		Dim ErrHint As String = ""
		' IsText only picks which message every failure below shows.
		If IsText = False Then
			ErrHint = "The color index of line is invalid."
		End If
		If IsText = True Then
			ErrHint = "The color index of text is invalid."
		End If
		If ColorTxt = "" Then
			MsgBox(ErrHint, MsgBoxStyle.Critical, "AutoXlsTable")
			Exit Function
		End If
		If IsNumeric(ColorTxt) = False Then
			' VB6.Format with "<" lowercases the text, so "RED" and " Red " both match after Trim.
			Select Case VB6.Format(Trim(ColorTxt), "<")
				Case "red"
					ColorTxt = "1"
				Case "yellow"
					ColorTxt = "2"
				Case "green"
					ColorTxt = "3"
				Case "cyan"
					ColorTxt = "4"
				Case "blue"
					ColorTxt = "5"
				Case "magenta"
					ColorTxt = "6"
				Case "white"
					ColorTxt = "7"
				Case Else
					MsgBox(ErrHint, MsgBoxStyle.Critical, "AutoXlsTable")
					Exit Function
			End Select
		End If
		' "0" and "300" both return "256" after the message, while "255" passes unchanged. A
		' numeric string outside the Short range, such as "40000", makes CShort throw, and with no
		' handler here the error goes to Cmd_OK's handler.
		If CShort(ColorTxt) <= 0 Or CShort(ColorTxt) >= 256 Then
			GetColor = "256"
			MsgBox(ErrHint, MsgBoxStyle.Critical, "AutoXlsTable")
		Else
			GetColor = ColorTxt
		End If
	End Function
	
	''' <summary>
	''' CheckState 1 is Checked. Turning auto-fit on disables both font scale boxes and gives them
	''' the Control back colour, and unchecking restores editing and the Window colour. Load and
	''' Cmd_Default set CheckState, which raises this handler whenever the value changes.
	''' </summary>
	Private Sub Chk_AutoFitCell_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Chk_AutoFitCell.CheckStateChanged
		If Chk_AutoFitCell.CheckState = 1 Then
			Txt_Font_CAD.Enabled = False
			Txt_Font_Excel.Enabled = False
			Txt_Font_CAD.BackColor = System.Drawing.SystemColors.Control
			Txt_Font_Excel.BackColor = System.Drawing.SystemColors.Control
		Else
			Txt_Font_CAD.Enabled = True
			Txt_Font_Excel.Enabled = True
			Txt_Font_CAD.BackColor = System.Drawing.SystemColors.Window
			Txt_Font_Excel.BackColor = System.Drawing.SystemColors.Window
		End If
	End Sub
	
	Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error Resume Next
	End Sub
	
	''' <summary>
	''' Before opening the picker, checks that a non-empty index is a number above 0 and at most
	''' 256; a bad value clears the box, shows a message and stops. An empty box skips these checks
	''' and opens the picker with no index. Any runtime error jumps to the label and ends without a
	''' message.
	''' </summary>
	Private Sub Cmd_LineClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_LineClr.Click
		On Error GoTo Cmd_LineClrError
		Dim frm_ClrTable As New Frm_Color
		Dim LineIndex As String = Txt_LineClrIndex.Text
		If LineIndex <> "" Then
			If Not IsNumeric(Txt_LineClrIndex.Text) Then
				Txt_LineClrIndex.Text = ""
				MsgBox("The color index of line is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
				Exit Sub
			End If
			If CDbl(Txt_LineClrIndex.Text) <= 0 Or CDbl(Txt_LineClrIndex.Text) > 256 Then
				Txt_LineClrIndex.Text = ""
				MsgBox("The color index of line is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
				Exit Sub
			End If
		End If
		' The value goes to Frm_Color's Txt_ColorIndex and is read back from it. ShowDialog is
		' modal, so the read-back waits until the picker closes.
		frm_ClrTable.Txt_ColorIndex.Text = Txt_LineClrIndex.Text
		frm_ClrTable.ShowDialog()
		Txt_LineClrIndex.Text = frm_ClrTable.Txt_ColorIndex.Text
		frm_ClrTable.Close()
		Exit Sub
Cmd_LineClrError: 
	End Sub
	
	''' <summary>
	''' Collects every control into strings and writes them to the settings key, then closes the
	''' form. Each option pair maps to a Short, and if neither button of a pair is checked the Short
	''' keeps its default 0; for example, AutoCADTable is 2 or 3 only when one of its buttons is
	''' set. Any runtime error, including one raised inside GetColor, shows one message and skips
	''' the remaining writes.
	''' </summary>
	Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Ok.Click
		On Error GoTo Cmd_OKError
		
		Dim Rtn As Integer
		Dim KeyHand As Integer
		Dim RegValue As String
		Dim UsePline As Short
		Dim UseMtext As Short
		Dim UseExcelFont As Short
		Dim AutoCADTable As Short
		Dim SecAttr As SECURITY_ATTRIBUTES
		Dim TextClrIndex As String
		Dim LineClrIndex As String
		Dim ReverseExcel As Short
		Dim ReverseText As Short
		
		' A single space is what gets saved for a colour index whose source option isn't 2.
		TextClrIndex = " "
		LineClrIndex = " "
		Rtn = 1
		If Option_Border_Pline.Checked Then
			UsePline = 1
		End If
		If Option_Border_Line.Checked Then
			UsePline = 0
		End If
		If Option_Text_MText.Checked Then
			UseMtext = 1
		End If
		If Option_Text_Text.Checked Then
			UseMtext = 0
		End If
		If Opt_ExcelFont.Checked Then
			UseExcelFont = 1
		End If
		If Opt_AcadFont.Checked Then
			UseExcelFont = 0
		End If
		If Opt_Anon.Checked Then
			AutoCADTable = 2
		End If
		If Opt_ACAD.Checked Then
			AutoCADTable = 3
		End If
		
		' GetColor may show an error, but saving continues with whatever it returned.
		If TextColorOpt = 2 Then
			TextClrIndex = GetColor(Txt_TxtClrIndex.Text, IsText:=True)
		End If
		If LineColorOpt = 2 Then
			LineClrIndex = GetColor(Txt_LineClrIndex.Text, IsText:=False)
		End If
		
		' Blank layer boxes become a single space, so those values are written as " " and never as
		' empty strings.
		If Trim(Txt_LayerLine.Text) = "" Then
			Txt_LayerLine.Text = " "
		End If
		If Trim(Txt_LayerText.Text) = "" Then
			Txt_LayerText.Text = " "
		End If
		
		' The index boxes themselves are never written; the saved indexes come from TextClrIndex
		' and LineClrIndex above.
		If Trim(Txt_TxtClrIndex.Text) = "" Then
			Txt_TxtClrIndex.Text = " "
		End If
		If Trim(Txt_LineClrIndex.Text) = "" Then
			Txt_LineClrIndex.Text = " "
		End If
		If Opt_ExcelReverse_Nor.Checked Then
			ReverseExcel = 0
		End If
		If Opt_ExcelReverse_Rev.Checked Then
			ReverseExcel = 1
		End If
		
		If Opt_TextReverse_Nor.Checked Then
			ReverseText = 0
		End If
		If Opt_TextReverse_Word.Checked Then
			ReverseText = 1
		End If
		If Opt_TextReverse_Char.Checked Then
			ReverseText = 2
		End If
		' Opens or creates the key with write access. If this fails, nothing is written and no
		' message appears, yet the form still closes.
		Rtn = RegCreateKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, vbNullString, REG_OPTION_NON_VOLATILE, KEY_WRITE, SecAttr, KeyHand, 0)
		If Rtn = ERROR_SUCCESS Then
			' Each write's result replaces Rtn and the next write runs regardless, so the error
			' handler's close test sees only the latest result.
			Rtn = RegSetValueEx(KeyHand, "LayerLine", 0, REG_SZ, Txt_LayerLine.Text, LenB(Txt_LayerLine.Text))
			Rtn = RegSetValueEx(KeyHand, "LayerText", 0, REG_SZ, Txt_LayerText.Text, LenB(Txt_LayerText.Text))
			Rtn = RegSetValueEx(KeyHand, "TextClrIndex", 0, REG_SZ, TextClrIndex, LenB(TextClrIndex))
			Rtn = RegSetValueEx(KeyHand, "LineClrIndex", 0, REG_SZ, LineClrIndex, LenB(LineClrIndex))
			RegValue = Trim(CStr(TextColorOpt))
			Rtn = RegSetValueEx(KeyHand, "TextClrOpt", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(LineColorOpt))
			Rtn = RegSetValueEx(KeyHand, "LineClrOpt", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(UseExcelFont))
			Rtn = RegSetValueEx(KeyHand, "UseExcelFont", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(AutoCADTable))
			Rtn = RegSetValueEx(KeyHand, "AutoCADTable", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(UsePline))
			Rtn = RegSetValueEx(KeyHand, "UsePline", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(UseMtext))
			Rtn = RegSetValueEx(KeyHand, "UseMText", 0, REG_SZ, RegValue, LenB(RegValue))
			' CStr of a CheckState gives its number: Checked gives "1" and CBool("1") is True, and
			' Indeterminate gives "2", which is also True. Each bHas flag is set along with its
			' registry value, so it matches what was saved.
			RegValue = Trim(CStr(Chk_Text.CheckState))
			bHasText = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasCellText", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_Border.CheckState))
			bHasBorder = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasCellBorders", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_Shading.CheckState))
			bHasShading = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasShading", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_Pattern.CheckState))
			bHasPattern = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasPattern", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_Picture.CheckState))
			bHasPicture = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasPicture", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_Chart.CheckState))
			bHasChart = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasChart", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_AutoShape.CheckState))
			bHasAutoShape = CBool(RegValue)
			Rtn = RegSetValueEx(KeyHand, "HasAutoShape", 0, REG_SZ, RegValue, LenB(RegValue))
			' SelectedIndex is -1 when no tab is selected, and that is saved as "-1".
			RegValue = Trim(CStr(Tab_Func_Sel.SelectedIndex))
			Rtn = RegSetValueEx(KeyHand, "TabSel", 0, REG_SZ, RegValue, LenB(RegValue))
			' Scale and font boxes are saved as typed, with no numeric check.
			Rtn = RegSetValueEx(KeyHand, "BScaleCAD", 0, REG_SZ, Txt_Scale_CAD.Text, LenB(Txt_Scale_CAD.Text))
			Rtn = RegSetValueEx(KeyHand, "BScaleXls", 0, REG_SZ, Txt_Scale_Excel.Text, LenB(Txt_Scale_Excel.Text))
			Rtn = RegSetValueEx(KeyHand, "FScaleCAD", 0, REG_SZ, Txt_Font_CAD.Text, LenB(Txt_Font_CAD.Text))
			Rtn = RegSetValueEx(KeyHand, "FScaleXls", 0, REG_SZ, Txt_Font_Excel.Text, LenB(Txt_Font_Excel.Text))
			RegValue = Trim(CStr(Chk_AutoFitCell.CheckState))
			Rtn = RegSetValueEx(KeyHand, "AutoFitCell", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(Chk_DisplayFontMap.CheckState))
			Rtn = RegSetValueEx(KeyHand, "DisplayFontMap", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(ReverseExcel))
			Rtn = RegSetValueEx(KeyHand, "ReverseExcel", 0, REG_SZ, RegValue, LenB(RegValue))
			RegValue = Trim(CStr(ReverseText))
			Rtn = RegSetValueEx(KeyHand, "ReverseText", 0, REG_SZ, RegValue, LenB(RegValue))
			Rtn = RegCloseKey(KeyHand)
		End If
		' Closing raises FormClosed, which also makes the application visible.
		Me.Close()
		oXL.XlsApp.Application.Visible = True
		Exit Sub
Cmd_OKError: 
		MsgBox("Saving setting fails.", MsgBoxStyle.Critical, "AutoXlsTable")
		If Rtn = ERROR_SUCCESS Then
			Rtn = RegCloseKey(KeyHand)
		End If
	End Sub
	
	''' <summary>
	''' Same checks and picker hand-off as the line colour button, applied to the text colour box.
	''' </summary>
	Private Sub Cmd_TxtClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_TxtClr.Click
		On Error GoTo Cmd_TxtClrError
		Dim frm_ClrTable As New Frm_Color
		Dim TextIndex As String = Txt_TxtClrIndex.Text
		If TextIndex <> "" Then
			If Not IsNumeric(Txt_TxtClrIndex.Text) Then
				Txt_TxtClrIndex.Text = ""
				MsgBox("The color index of text is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
				Exit Sub
			End If
			If CDbl(Txt_TxtClrIndex.Text) <= 0 Or CDbl(Txt_TxtClrIndex.Text) > 256 Then
				Txt_TxtClrIndex.Text = ""
				MsgBox("The color index of text is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
				Exit Sub
			End If
		End If
		frm_ClrTable.Txt_ColorIndex.Text = Txt_TxtClrIndex.Text
		frm_ClrTable.ShowDialog()
		Txt_TxtClrIndex.Text = frm_ClrTable.Txt_ColorIndex.Text
		frm_ClrTable.Close()
		
		Exit Sub
Cmd_TxtClrError: 
	End Sub
	
	Private Sub Opt_AcadFont_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_AcadFont.CheckedChanged
		' eventSender is an Object, and Checked is read by late binding, which Option Strict Off
		' allows. The font map check box is enabled only with the CAD font option. Load calls both
		' font handlers directly, so this enabled state follows the loaded value.
		If eventSender.Checked Then
			Chk_DisplayFontMap.Enabled = True
		End If
	End Sub
	
	Private Sub Opt_ExcelFont_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_ExcelFont.CheckedChanged
		If eventSender.Checked Then
			Chk_DisplayFontMap.Enabled = False
		End If
	End Sub
	
	''' <summary>
	''' LineColorOpt is 0 for By Layer, 1 for By Excel Color and 2 for By CAD Color. Only option 2
	''' enables the index box and colour button, in the system Window colour; else the box takes
	''' the system Control colour.
	''' </summary>
	Private Sub Opt_LineClrByLayer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByLayer.CheckedChanged
		' In a group, CheckedChanged fires for both the cleared button and the newly checked one.
		' The Checked test keeps only the new button's settings.
		If eventSender.Checked Then
			Txt_LineClrIndex.Enabled = False
			Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Control
			Cmd_LineClr.Enabled = False
			LineColorOpt = 0
		End If
	End Sub
	
	Private Sub Opt_LineClrByExcel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByExcel.CheckedChanged
		If eventSender.Checked Then
			Txt_LineClrIndex.Enabled = False
			Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Control
			Cmd_LineClr.Enabled = False
			LineColorOpt = 1
		End If
	End Sub
	
	Private Sub Opt_LineClrByAcad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByAcad.CheckedChanged
		If eventSender.Checked Then
			Txt_LineClrIndex.Enabled = True
			Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Window
			Cmd_LineClr.Enabled = True
			LineColorOpt = 2
		End If
	End Sub
	
	''' <summary>
	''' Sets line option 3 with the index box enabled but its picker button off. Load's Select has
	''' no case 3, so a saved 3 leaves no line colour button checked by Load.
	''' </summary>
	Private Sub Opt_LineClrByLineWeight_Click()
		Txt_LineClrIndex.Enabled = True
		Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Control
		Cmd_LineClr.Enabled = False
		LineColorOpt = 3
	End Sub
	
	Private Sub Opt_TxtClrByLayer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByLayer.CheckedChanged
		If eventSender.Checked Then
			Txt_TxtClrIndex.Enabled = False
			Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Control
			Cmd_TxtClr.Enabled = False
			TextColorOpt = 0
		End If
	End Sub
	
	Private Sub Opt_TxtClrByExcel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByExcel.CheckedChanged
		If eventSender.Checked Then
			Txt_TxtClrIndex.Enabled = False
			Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Control
			Cmd_TxtClr.Enabled = False
			TextColorOpt = 1
		End If
	End Sub
	
	Private Sub Opt_TxtClrByAcad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByAcad.CheckedChanged
		If eventSender.Checked Then
			Txt_TxtClrIndex.Enabled = True
			Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Window
			Cmd_TxtClr.Enabled = True
			TextColorOpt = 2
		End If
	End Sub
	
	''' <summary>
	''' Text option 3, here with the index box disabled. As with lines, Load checks no button for
	''' it.
	''' </summary>
	Private Sub Opt_TxtClrByFontStyle_Click()
		Txt_TxtClrIndex.Enabled = False
		Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Control
		Cmd_TxtClr.Enabled = False
		TextColorOpt = 3
	End Sub
	
	''' <summary>
	''' Refreshes only the seven bHas flags from the settings key. If the key can't be opened, the
	''' flags keep their current values. On Error Resume Next means a failed conversion skips just
	''' that step.
	''' </summary>
	Public Sub InitOptionData()
		On Error Resume Next
		
		Dim KeyHand, Rtn As Integer
		Dim lpcbData As Integer
		Dim lpType As Integer
		Dim RegValue As String
		
		Rtn = RegOpenKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, KEY_READ, KeyHand)
		If Rtn = ERROR_SUCCESS Then
			' lpcbData is in/out for RegQueryValueEx: on input it gives the buffer size, and on
			' output the bytes stored. It is therefore reset to 255, and the buffer refilled with
			' Chr(0), before each query.
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasCellText", 0, lpType, RegValue, lpcbData)
			' Only a string value that reads as a number is converted; for example, "1" gives True
			' and "0" gives False. Any other value leaves the flag as it was.
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasText = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasCellBorders", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasBorder = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasShading", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasShading = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasPattern", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasPattern = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasAutoShape", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasAutoShape = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasPicture", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasPicture = CBool(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasChart", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				bHasChart = CBool(RegValue)
			End If
			Rtn = RegCloseKey(KeyHand)
		End If
	End Sub
	
	''' <summary>
	''' Reads each saved value into its control. A missing value is skipped by the lpType test, but
	''' any conversion failure jumps to the error message and ends reading early. Both colour fields
	''' start at 0, so when their values are missing, By Layer is chosen at the end.
	''' </summary>
	Private Sub Frm_Setup_All_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo Frm_SetupError
		' Rtn starts as a non-success value, so the error handler doesn't close a key that was
		' never opened.
		Dim Rtn As Integer = 1
		
		Dim KeyHand As Integer
		Dim RegValue As String
		Dim lpcbData As Integer
		Dim lpType As Integer
		TextColorOpt = 0
		LineColorOpt = 0
		
		
		Rtn = RegOpenKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, KEY_READ, KeyHand)
		If Rtn = ERROR_SUCCESS Then
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "TabSel", 0, lpType, RegValue, lpcbData)
			' Unlike most reads here, TabSel has no IsNumeric test, so a non-numeric string raises
			' an error and the handler stops the load.
			If lpType = REG_SZ Then
				Tab_Func_Sel.SelectedIndex = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "BScaleCAD", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_Scale_CAD.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "BScaleXls", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_Scale_Excel.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "FScaleCAD", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_Font_CAD.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "FScaleXls", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_Font_Excel.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "LayerLine", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_LayerLine.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "LayerText", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_LayerText.Text = Trim(RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "TextClrIndex", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				' Colour indexes are shown through SetColor, so a stored 1 to 7 appears as its
				' name, and GetColor turns it back on OK; for example, "3" becomes "green" and
				' then "3" again.
				Txt_TxtClrIndex.Text = SetColor(Txt_TxtClrIndex.Text, RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "LineClrIndex", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ Then
				Txt_LineClrIndex.Text = SetColor(Txt_LineClrIndex.Text, RegValue)
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "TextClrOpt", 0, lpType, RegValue, lpcbData)
			' Only the field is set here; the matching option button is checked after the key is
			' closed.
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				TextColorOpt = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "LineClrOpt", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				LineColorOpt = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "AutoFitCell", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_AutoFitCell.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "UsePline", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				' Any number other than 1 selects the plain line option. The text and font pairs
				' below follow the same rule.
				If CShort(Trim(RegValue)) = 1 Then
					Option_Border_Pline.Checked = True
					Option_Border_Line.Checked = False
				Else
					Option_Border_Pline.Checked = False
					Option_Border_Line.Checked = True
				End If
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "UseMText", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				If CShort(Trim(RegValue)) = 1 Then
					Option_Text_MText.Checked = True
					Option_Text_Text.Checked = False
				Else
					Option_Text_MText.Checked = False
					Option_Text_Text.Checked = True
				End If
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "UseExcelFont", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				If CShort(Trim(RegValue)) = 1 Then
					Opt_ExcelFont.Checked = True
					Opt_AcadFont.Checked = False
					' The handler is called directly because setting Checked to the value it
					' already has raises no CheckedChanged, and Chk_DisplayFontMap's enabled state
					' must still follow.
					Opt_ExcelFont_CheckedChanged(Opt_ExcelFont, New System.EventArgs())
				Else
					Opt_ExcelFont.Checked = False
					Opt_AcadFont.Checked = True
					Opt_AcadFont_CheckedChanged(Opt_AcadFont, New System.EventArgs())
				End If
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "ReverseExcel", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				If CShort(Trim(RegValue)) = 1 Then
					Opt_ExcelReverse_Nor.Checked = False
					Opt_ExcelReverse_Rev.Checked = True
				Else
					Opt_ExcelReverse_Nor.Checked = True
					Opt_ExcelReverse_Rev.Checked = False
				End If
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "ReverseText", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				' 0 selects normal, 1 selects word, and any other number selects the char option.
				If CShort(Trim(RegValue)) = 0 Then
					Opt_TextReverse_Nor.Checked = True
					Opt_TextReverse_Word.Checked = False
					Opt_TextReverse_Char.Checked = False
				Else
					If CShort(Trim(RegValue)) = 1 Then
						Opt_TextReverse_Nor.Checked = False
						Opt_TextReverse_Word.Checked = True
						Opt_TextReverse_Char.Checked = False
					Else
						Opt_TextReverse_Nor.Checked = False
						Opt_TextReverse_Word.Checked = False
						Opt_TextReverse_Char.Checked = True
					End If
				End If
			End If
			
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasCellText", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				' The raw number becomes the CheckState: 0 is unchecked, 1 checked and 2
				' indeterminate.
				Chk_Text.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasCellBorders", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_Border.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasShading", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_Shading.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasPattern", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_Pattern.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasAutoShape", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_AutoShape.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasPicture", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_Picture.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "HasChart", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_Chart.CheckState = CShort(Trim(RegValue))
			End If
			
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "AutoFitCell", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_AutoFitCell.CheckState = CShort(Trim(RegValue))
			End If
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "DisplayFontMap", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				Chk_DisplayFontMap.CheckState = CShort(Trim(RegValue))
			End If
			
			lpcbData = 255
			RegValue = New String(Chr(0), lpcbData)
			Rtn = RegQueryValueEx(KeyHand, "AutoCADTable", 0, lpType, RegValue, lpcbData)
			If lpType = REG_SZ And IsNumeric(Trim(RegValue)) Then
				' 1 clears both buttons, and 2 or 3 picks one; any other number leaves the buttons
				' as they are. Cmd_OK only ever writes 0, 2 or 3.
				If CShort(Trim(RegValue)) = 1 Then
					Opt_Anon.Checked = False
					Opt_ACAD.Checked = False
				End If
				If CShort(Trim(RegValue)) = 2 Then
					Opt_Anon.Checked = True
					Opt_ACAD.Checked = False
				End If
				If CShort(Trim(RegValue)) = 3 Then
					Opt_Anon.Checked = False
					Opt_ACAD.Checked = True
				End If
			End If
			Rtn = RegCloseKey(KeyHand)
		End If
		
		' When checking the saved button changes its state, its handler runs, sets the field to
		' the same value and sets the index box and picker button state. Values outside 0 to 2
		' check no button here.
		Select Case TextColorOpt
			Case 0
				Opt_TxtClrByLayer.Checked = True
			Case 1
				Opt_TxtClrByExcel.Checked = True
			Case 2
				Opt_TxtClrByAcad.Checked = True
		End Select
		
		Select Case LineColorOpt
			Case 0
				Opt_LineClrByLayer.Checked = True
			Case 1
				Opt_LineClrByExcel.Checked = True
			Case 2
				Opt_LineClrByAcad.Checked = True
		End Select
		Exit Sub
' Values read before the error stay in their controls.
Frm_SetupError: 
		MsgBox("Reading setting fails.", MsgBoxStyle.Critical, "AutoXlsTable")
		If Rtn = ERROR_SUCCESS Then
			Rtn = RegCloseKey(KeyHand)
		End If
	End Sub
	
	''' <summary>
	''' Resets the controls to defaults only after Yes; No or Cancel leaves everything as it is.
	''' Nothing reaches the registry until OK is pressed.
	''' </summary>
	Private Sub Cmd_Default_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Default.Click
		Dim Ans As MsgBoxResult
		Ans = MsgBox("Are you sure? This will clear your setup data!", MsgBoxStyle.YesNoCancel)
		If Ans = MsgBoxResult.Yes Then
			Option_Border_Line.Checked = False
			Option_Border_Pline.Checked = True
			Option_Text_MText.Checked = True
			Option_Text_Text.Checked = False
			Chk_Text.CheckState = 1
			Chk_Border.CheckState = 1
			Chk_Shading.CheckState = 1
			Chk_Pattern.CheckState = 1
			Chk_Picture.CheckState = 1
			Chk_Chart.CheckState = 1
			Chk_AutoShape.CheckState = 1
			Chk_DisplayFontMap.CheckState = 0
			Txt_Scale_CAD.Text = "1"
			Txt_Scale_Excel.Text = "1"
			Txt_Font_CAD.Text = "8.28"
			Txt_Font_Excel.Text = "12"
			Opt_ExcelFont.Checked = True
			Opt_AcadFont.Checked = False
			Txt_LayerLine.Text = ""
			Txt_LayerText.Text = ""
			Txt_TxtClrIndex.Text = ""
			Txt_LineClrIndex.Text = ""
			Opt_TxtClrByLayer.Checked = True
			Opt_TxtClrByExcel.Checked = False
			Opt_TxtClrByAcad.Checked = False
			Opt_LineClrByLayer.Checked = True
			Opt_LineClrByExcel.Checked = False
			Opt_LineClrByAcad.Checked = False
			' Calling the By Layer handlers directly disables the index boxes and sets both colour
			' fields to 0, even when those buttons were already checked and no CheckedChanged
			' fired.
			Opt_LineClrByLayer_CheckedChanged(Opt_LineClrByLayer, New System.EventArgs())
			Opt_TxtClrByLayer_CheckedChanged(Opt_TxtClrByLayer, New System.EventArgs())
			Opt_Anon.Checked = True
			' This raises CheckStateChanged when the value changes, which disables the font scale
			' boxes.
			Chk_AutoFitCell.CheckState = 1
			Opt_ACAD.Checked = False
		End If
	End Sub
	
	Private Sub Frm_Setup_All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
	End Sub
	
	''' <summary>
	''' Runs on every close, whether from OK or the window's close box, and makes the application
	''' held by oXL.XlsApp visible again.
	''' </summary>
	Private Sub Frm_Setup_All_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		Me.Close()
		oXL.XlsApp.Application.Visible = True
	End Sub

End Class
