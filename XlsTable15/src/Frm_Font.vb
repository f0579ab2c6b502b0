Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class Frm_Font
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Which size radio button is chosen: 0 selects Opt_ExcelFontSize and 1 selects
	''' Opt_AcadFontSize. Load fills it from the registry, the CheckedChanged handlers update it,
	''' and Cmd_OK saves it back.
	''' </summary>
	Private FontSizeOpt As Short
	''' <summary>
	''' Which font radio button is chosen: 0 selects Opt_AcadFont and 1, the default, selects
	''' Opt_ExcelFont. It is stored the same way as FontSizeOpt.
	''' </summary>
	Private FontOpt As Short


	''' <summary>
	''' Converts the Excel point size into the AutoCAD size by multiplying by 0.69, so 10 becomes
	''' 6.9. Non-numeric text gives 0 through Val.
	''' </summary>
	Private Sub Cmb_ExcelFontSize_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmb_ExcelFontSize.Leave
		On Error GoTo ErrHandler
		Txt_AcadFontSize.Text = CStr(VB.Val(Cmb_ExcelFontSize.Text) * 0.69)
ErrHandler: 
	End Sub
	
	Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Cancel.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Applies the size to the current Excel selection, then saves both options so the next Load
	''' restores them.
	''' </summary>
	Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_OK.Click
		
	
		On Error GoTo ErrHandler
		Dim Stat As Integer
		Dim Value As String
		Dim BValue As String
		Dim RetVal As Integer
		Dim SecAttr As SECURITY_ATTRIBUTES
		Dim Cell As Microsoft.Office.Interop.Excel.Range
		
		Value = ""
		' Sizes outside the range 1 to 409 stop here, before anything is applied or saved.
		If VB.Val(Cmb_ExcelFontSize.Text) < 1 Or VB.Val(Cmb_ExcelFontSize.Text) > 409 Then
            MsgBox("The font size is too small.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Sub
		End If
		' If the selection is not a Range, the error jumps to ErrHandler, and nothing is saved.
		Cell = oXL.XlsApp.Selection
		
		Cell.Font.Size = VB.Val(Cmb_ExcelFontSize.Text)
		Cell = Nothing
		Stat = 1
		' Opens or creates the setup key under HKEY_CURRENT_USER. RetVal receives the handle, and
		' it is used and closed only when the call succeeds.
		Stat = RegCreateKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, vbNullString, REG_OPTION_NON_VOLATILE, KEY_SET_VALUE, SecAttr, RetVal, 0)
		If Stat = ERROR_SUCCESS Then
			RegSetValueEx(RetVal, "SizeType", 0, REG_SZ, Value, LenB(Value))
			' Options are stored as trimmed decimal text in REG_SZ values.
			BValue = Trim(CStr(FontSizeOpt))
			RegSetValueEx(RetVal, "FontSizeOpt", 0, REG_SZ, BValue, LenB(BValue))
			BValue = Trim(CStr(FontOpt))
			RegSetValueEx(RetVal, "FontOpt", 0, REG_SZ, BValue, LenB(BValue))
			RegCloseKey(RetVal)
		End If		


		
' Success and error paths both reach this label, so the form always closes and Excel becomes
' visible again.
ErrHandler: 
		Me.Close()
		oXL.XlsApp.Application.Visible = True
	End Sub
	
	Private Sub Frm_Font_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		On Error GoTo ErrHandler
		Dim Stat As Integer
		Dim RegValue As String
		Dim RetVal As Integer
		Dim length As Integer
		Stat = 1
		
		FontSizeOpt = 0
		FontOpt = 1

		
		' If the key cannot be opened for reading, the defaults set above remain.
		Stat = RegOpenKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, KEY_QUERY_VALUE, RetVal)
		If Stat = ERROR_SUCCESS Then
			' Each read uses a fresh 255-character buffer. Stat is reused to receive the value
			' type, and a value is accepted only if it is REG_SZ and numeric after trimming.
			length = 255
			RegValue = New String(Chr(0), length)
			RegQueryValueEx(RetVal, "FontSizeOpt", 0, Stat, RegValue, length)
			If Stat = REG_SZ And IsNumeric(Trim(RegValue)) Then FontSizeOpt = CShort(Trim(RegValue))
			length = 255
			RegValue = New String(Chr(0), length)
			RegQueryValueEx(RetVal, "FontOpt", 0, Stat, RegValue, length)
			If Stat = REG_SZ And IsNumeric(Trim(RegValue)) Then FontOpt = CShort(Trim(RegValue))
			RegCloseKey(RetVal)
		End If
		
		' Checking a radio button fires its CheckedChanged handler, which enables the matching
		' input. Stored values other than 0 or 1 check nothing.
		Select Case FontSizeOpt
			Case 0
				Opt_ExcelFontSize.Checked = True
			Case 1
				Opt_AcadFontSize.Checked = True
		End Select


		Select Case FontOpt
			Case 0
				Opt_AcadFont.Checked = True
			Case 1
				Opt_ExcelFont.Checked = True
		End Select


		Dim Cell As Microsoft.Office.Interop.Excel.Range
		
		Cell = oXL.XlsApp.Selection
		' Starts from the selection's current font size. For example, 11 shows 7.59 as the AutoCAD
		' size.
		Cmb_ExcelFontSize.Text = CStr(Cell.Font.Size)
		Cell = Nothing
		

		
		Txt_AcadFontSize.Text = CStr(VB.Val(Cmb_ExcelFontSize.Text) * 0.69)
		Exit Sub
ErrHandler: 
	End Sub
	
	Private Sub Opt_AcadFont_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_AcadFont.CheckedChanged
		If eventSender.Checked Then
			FontOpt = 0
		End If
	End Sub
	
	''' <summary>
	''' Locks the Excel size combo box and makes the AutoCAD size box editable. Opt_ExcelFontSize
	''' does the reverse.
	''' </summary>
	Private Sub Opt_AcadFontSize_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_AcadFontSize.CheckedChanged
		If eventSender.Checked Then
			FontSizeOpt = 1
			Cmb_ExcelFontSize.Enabled = False
            Cmb_ExcelFontSize.BackColor = System.Drawing.SystemColors.Control
			Txt_AcadFontSize.Enabled = True
            Txt_AcadFontSize.BackColor = System.Drawing.SystemColors.Window
        End If
	End Sub
	
	Private Sub Opt_ExcelFont_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_ExcelFont.CheckedChanged
		If eventSender.Checked Then
			FontOpt = 1
		End If
	End Sub
	
	Private Sub Opt_ExcelFontSize_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_ExcelFontSize.CheckedChanged
		If eventSender.Checked Then
			FontSizeOpt = 0
			Cmb_ExcelFontSize.Enabled = True
            Cmb_ExcelFontSize.BackColor = System.Drawing.SystemColors.Window
			Txt_AcadFontSize.Enabled = False
            Txt_AcadFontSize.BackColor = System.Drawing.SystemColors.Control
        End If
	End Sub
	
	Private Sub Txt_AcadFontSize_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_AcadFontSize.Leave
		On Error GoTo ErrHandler
		' Inverse conversion rounded to one decimal place, so 6.9 gives "10.0".
		Cmb_ExcelFontSize.Text = VB6.Format(VB.Val(Txt_AcadFontSize.Text) / 0.69, "0.0")
ErrHandler: 
	End Sub


    ''' <summary>
    ''' Closing the form by any route makes Excel visible again.
    ''' </summary>
    Private Sub Frm_Font_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Close()
        oXL.XlsApp.Application.Visible = True
    End Sub
End Class
