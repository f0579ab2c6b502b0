' A settings dialog for the table conversion: on load it fills its controls from string values
' under a per-user registry key, and on OK it validates them and writes them back. The two
' color-option fields record which of three radio buttons is chosen for text and for lines (0 by
' layer, 1 by Excel, 2 by an explicit color index). The CheckedChanged handlers set these fields
' and enable or disable the matching index box and picker button, and OK saves them. Color indexes
' 1 to 7 are shown as color names after loading, and typed names are turned back into digits
' before saving. Cancel hides the form without writing anything.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class Frm_Setup
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Text color source: 0 by layer, 1 by Excel, 2 by the index in Txt_TxtClrIndex. Load resets it
	''' to 0 and then reads TextClrOpt, the Opt_TxtClr handlers change it, and OK saves it.
	''' </summary>
	Dim TextColorOpt As Short
	''' <summary>
	''' Line color source, with the same 0/1/2 meaning as TextColorOpt, read from and saved to
	''' LineClrOpt.
	''' </summary>
	Dim LineColorOpt As Short
	
	''' <summary>
	''' Hiding rather than closing keeps this instance and its control values, and the Load handler
	''' that reads the registry runs only before the form's first display.
	''' </summary>
	Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Cancel.Click
        On Error Resume Next
        Me.Hide()
        Exit Sub

	End Sub
	
	''' <summary>
	''' Opens a new Frm_Color seeded with the current line index and copies back whatever its
	''' Txt_ColorIndex holds once the dialog returns. Any error ends the handler without a message.
	''' </summary>
	Private Sub Cmd_LineClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_LineClr.Click
        On Error GoTo LocErr

        Dim frm_ClrTable As New Frm_Color


        frm_ClrTable.Txt_ColorIndex.Text = Txt_LineClrIndex.Text

        ' ShowDialog blocks until the color form is hidden or closed, so the read-back below sees
        ' the user's final choice.
        frm_ClrTable.ShowDialog()

        Txt_LineClrIndex.Text = frm_ClrTable.Txt_ColorIndex.Text

        frm_ClrTable.Close()
        Exit Sub

LocErr:

    End Sub
	
	''' <summary>
	''' Validation runs in a fixed order: scale, decimal places, text color, line color. The first
	''' failure shows a message and returns, which leaves the form open and the registry untouched.
	''' Only after every check passes are the values written.
	''' </summary>
	Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Ok.Click
        On Error GoTo LocErr
        ' ret starts as 1, not the Win32 success code, so the error handler closes the key only
        ' when RegCreateKeyEx actually succeeded.
        Dim ret As Integer = 1

        Dim NewKeyHandle As Integer
        Dim SecAttr As CommonModule.SECURITY_ATTRIBUTES
        Dim VarStr As String


        ''''''''''''''''''''Check input data'''''''
        'Check cell scale

        If Not IsNumeric(Txt_Scale.Text) Then

            MsgBox("Wrong scale.", MsgBoxStyle.Critical, "AutoXlsTable")
            Exit Sub

        Else

            ' IsNumeric accepts "0" and "-3", so non-positive scales are rejected separately here.
            If CDbl(Txt_Scale.Text) <= 0 Then

                MsgBox("Wrong scale.", MsgBoxStyle.Critical, "AutoXlsTable")
                Exit Sub

            End If

        End If

        Dim dScale As Double
        dScale = CDbl(Txt_Scale.Text)

        ' Gives a finite range: 0.000005 is rejected, 250 is accepted.
        If dScale < 0.00001 Or dScale > 100000 Then
            MsgBox("The scale is too large or too small.", MsgBoxStyle.Critical, "AutoXlsTable")
            Exit Sub
        End If

        'Check decimal
        If Not IsNumeric(Txt_Decimal.Text) Then

            MsgBox("Your entry cannot be used. An integer or decimal number may be required.", MsgBoxStyle.Information, "AutoXlsTable")
            Exit Sub

        Else

            ' Int rounds down, so "2.7" counts as 2 and passes, while "-0.5" becomes -1 and fails.
            ' Together with the next check, this allows 0 to 8 places.
            If Int(CDbl(Txt_Decimal.Text)) < 0 Then

                MsgBox("Your entry cannot be used. An integer or decimal number may be required.", MsgBoxStyle.Information, "AutoXlsTable")
                Exit Sub

            End If
            If Int(CDbl(Txt_Decimal.Text)) > 8 Then

                MsgBox("Your entry cannot be used. An integer or decimal number may be required.", MsgBoxStyle.Information, "AutoXlsTable")
                Exit Sub

            End If


        End If

        'Check color index

        If TextColorOpt = 2 Then

            ' The text index is checked only under option 2. Under the other options, its box is
            ' saved as it stands.
            If Txt_TxtClrIndex.Text = "" Then

                MsgBox("The color index of text is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                Exit Sub

            End If
            If Not IsNumeric(Txt_TxtClrIndex.Text) Then

                ' Trims, then lower-cases with the "<" format, so " Red " becomes "red" and is
                ' replaced by "1". Any other word is rejected.
                VarStr = VB6.Format(Trim(Txt_TxtClrIndex.Text), "<")

                Select Case VarStr

                    Case "red"

                        Txt_TxtClrIndex.Text = "1"

                    Case "yellow"

                        Txt_TxtClrIndex.Text = "2"

                    Case "green"

                        Txt_TxtClrIndex.Text = "3"

                    Case "cyan"

                        Txt_TxtClrIndex.Text = "4"

                    Case "blue"

                        Txt_TxtClrIndex.Text = "5"

                    Case "magenta"

                        Txt_TxtClrIndex.Text = "6"

                    Case "white"

                        Txt_TxtClrIndex.Text = "7"

                    Case Else

                        MsgBox("The color index of text is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                        Exit Sub

                End Select

            End If

            ' Numeric indexes must lie from 1 to 255. A mapped name always passes, because it
            ' becomes 1 to 7. A number too large for Short, such as "99999", makes CShort raise an
            ' error, which lands in LocErr.
            If CShort(Txt_TxtClrIndex.Text) <= 0 Or CShort(Txt_TxtClrIndex.Text) >= 256 Then

                MsgBox("The color index of text is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                Exit Sub

            End If

        End If

        ' Same rules as for text, applied to the line index under line option 2.
        If LineColorOpt = 2 Then

            If Txt_LineClrIndex.Text = "" Then

                MsgBox("The color index of line is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                Exit Sub

            End If
            If Not IsNumeric(Txt_LineClrIndex.Text) Then

                VarStr = VB6.Format(Trim(Txt_LineClrIndex.Text), "<")

                Select Case VarStr

                    Case "red"

                        Txt_LineClrIndex.Text = "1"

                    Case "yellow"

                        Txt_LineClrIndex.Text = "2"

                    Case "green"

                        Txt_LineClrIndex.Text = "3"

                    Case "cyan"

                        Txt_LineClrIndex.Text = "4"

                    Case "blue"

                        Txt_LineClrIndex.Text = "5"

                    Case "magenta"

                        Txt_LineClrIndex.Text = "6"

                    Case "white"

                        Txt_LineClrIndex.Text = "7"

                    Case Else

                        MsgBox("The color index of line is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                        Exit Sub

                End Select

            End If

            If CShort(Txt_LineClrIndex.Text) <= 0 Or CShort(Txt_LineClrIndex.Text) >= 256 Then

                MsgBox("The color index of line is invalid.", MsgBoxStyle.Critical, "AutoXlsTable")
                Exit Sub

            End If

        End If

        'Modify null string

        If Trim(Txt_LayerLine.Text) = "" Then Txt_LayerLine.Text = " "

        ' Blank layer names and color indexes, including the line-layer name just above, are
        ' replaced by a single space. The registry therefore never receives a zero-length string
        ' for these four values.
        If Trim(Txt_LayerText.Text) = "" Then Txt_LayerText.Text = " "

        If Trim(Txt_TxtClrIndex.Text) = "" Then Txt_TxtClrIndex.Text = " "

        If Trim(Txt_LineClrIndex.Text) = "" Then Txt_LineClrIndex.Text = " "

        'Create registry key
        ret = CommonModule.RegCreateKeyEx(HKEY_CURRENT_USER, CommonModule.InstallRegPathSetupKey, 0, vbNullString, REG_OPTION_NON_VOLATILE, KEY_SET_VALUE, SecAttr, NewKeyHandle, 0)

        ' If the key cannot be opened or created, nothing is written, yet the form still hides
        ' with no message.
        If ret = ERROR_SUCCESS Then

            '设置图层名称
            CommonModule.RegSetValueEx(NewKeyHandle, "LayerLine", 0, REG_SZ, Txt_LayerLine.Text, CommonModule.LenB(Txt_LayerLine.Text))

            CommonModule.RegSetValueEx(NewKeyHandle, "LayerText", 0, REG_SZ, Txt_LayerText.Text, CommonModule.LenB(Txt_LayerText.Text))

            '设置文字颜色
            CommonModule.RegSetValueEx(NewKeyHandle, "TextClrIndex", 0, REG_SZ, Txt_TxtClrIndex.Text, CommonModule.LenB(Txt_TxtClrIndex.Text))

            CommonModule.RegSetValueEx(NewKeyHandle, "LineClrIndex", 0, REG_SZ, Txt_LineClrIndex.Text, CommonModule.LenB(Txt_LineClrIndex.Text))

            ' The option is stored as its digits, for example 2 as "2", which Load turns back with
            ' CShort.
            VarStr = Trim(CStr(TextColorOpt))

            CommonModule.RegSetValueEx(NewKeyHandle, "TextClrOpt", 0, REG_SZ, VarStr, CommonModule.LenB(VarStr))

            VarStr = Trim(CStr(LineColorOpt))

            CommonModule.RegSetValueEx(NewKeyHandle, "LineClrOpt", 0, REG_SZ, VarStr, CommonModule.LenB(VarStr))

            '设置小数位数
            VarStr = Trim(CStr(Int(CDbl(Trim(Txt_Decimal.Text)))))
            ' Only the truncated value is stored: "3.9" is saved as "3", while the text box keeps
            ' "3.9".
            CommonModule.RegSetValueEx(NewKeyHandle, "Decimal", 0, REG_SZ, VarStr, CommonModule.LenB(VarStr))

            ' CheckState converts to "0", "1" or "2" (unchecked, checked, indeterminate). CBool
            ' makes only "0" False. The shared bHasBorder flag changes here, before the remaining
            ' writes.
            VarStr = Trim(Chk_CellBorders.CheckState)
            bHasBorder = CBool(VarStr)

            CommonModule.RegSetValueEx(NewKeyHandle, "HasCellBorders", 0, REG_SZ, VarStr, CommonModule.LenB(VarStr))


            ' Same conversion for the cell-text checkbox, which updates bHasText.
            VarStr = Trim(Chk_CellText.CheckState)
            bHasText = CBool(VarStr)

            CommonModule.RegSetValueEx(NewKeyHandle, "HasCellText", 0, REG_SZ, VarStr, CommonModule.LenB(VarStr))

            ' The scale is stored exactly as typed, so a leading or trailing space is kept.
            CommonModule.RegSetValueEx(NewKeyHandle, "ConvertScale", 0, REG_SZ, Txt_Scale.Text, CommonModule.LenB(Txt_Scale.Text))

            CommonModule.RegCloseKey(NewKeyHandle)

        End If
        Me.Hide()
        Exit Sub

LocErr:

        ' Reached for any runtime error during validation or writing, such as the CShort overflow
        ' above.
        MsgBox("Saving setting fails.", MsgBoxStyle.Critical, "AutoXlsTable")

        ' Closes the handle only if RegCreateKeyEx had returned success.
        If ret = ERROR_SUCCESS Then CommonModule.RegCloseKey(NewKeyHandle)

        Me.Hide()

    End Sub
	
	''' <summary>
	''' Text-color counterpart of Cmd_LineClr_Click: it seeds Frm_Color with the text index and
	''' copies the result back.
	''' </summary>
	Private Sub Cmd_TxtClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_TxtClr.Click
        On Error GoTo LocErr

        Dim frm_ClrTable As New Frm_Color

        frm_ClrTable.Txt_ColorIndex.Text = Txt_TxtClrIndex.Text

        frm_ClrTable.ShowDialog()

        Txt_TxtClrIndex.Text = frm_ClrTable.Txt_ColorIndex.Text

        frm_ClrTable.Close()

        Exit Sub

LocErr:

    End Sub
	
	''' <summary>
	''' Each value is queried into a fresh 255-character buffer filled with nulls. The size is reset
	''' before every query because RegQueryValueEx uses it as input and also returns the data length
	''' in it. Values that are missing or not REG_SZ leave their controls as they were.
	''' </summary>
	Private Sub Frm_Setup_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        On Error GoTo LocErr

        Dim ret As Integer = 1
        Dim Valuetype As Integer
        Dim BufferSize As Integer
        Dim VarStr_Value As String
        Dim NewKeyHandle As Integer

        ' Starting at 0 means a key without the option values selects the by-layer radios below.
        TextColorOpt = 0
        LineColorOpt = 0

        ' When the scale box is not numeric at load time, the handler returns before the registry
        ' read and before any radio button is checked.
        If Not IsNumeric(Txt_Scale.Text) Then

            MsgBox("Wrong scale.", MsgBoxStyle.Critical, "AutoXlsTable")
            Exit Sub

        End If

        '打开注册表项
        ret = CommonModule.RegOpenKeyEx(HKEY_CURRENT_USER, CommonModule.InstallRegPathSetupKey, 0, KEY_QUERY_VALUE, NewKeyHandle)

        ' On a first run, with no key yet, the controls keep their designer defaults and both
        ' options stay 0.
        If ret = ERROR_SUCCESS Then

            BufferSize = 255

            VarStr_Value = New String(Chr(0), BufferSize)

            '获取图层LAYERLINE名称
            CommonModule.RegQueryValueEx(NewKeyHandle, "LayerLine", 0, Valuetype, VarStr_Value, BufferSize)

            If Valuetype = REG_SZ Then Txt_LayerLine.Text = Trim(VarStr_Value)

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)

            '获取图层LayerText名称
            CommonModule.RegQueryValueEx(NewKeyHandle, "LayerText", 0, Valuetype, VarStr_Value, BufferSize)

            If Valuetype = REG_SZ Then Txt_LayerText.Text = Trim(VarStr_Value)

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)

            '获取文字颜色索引号
            CommonModule.RegQueryValueEx(NewKeyHandle, "TextClrIndex", 0, Valuetype, VarStr_Value, BufferSize)

            If Valuetype = REG_SZ Then

                Txt_TxtClrIndex.Text = Trim(VarStr_Value)

                ' Reverses the name mapping used by OK: "5" shows as "blue". Other indexes, such
                ' as "12", stay as digits.
                Select Case Trim(Txt_TxtClrIndex.Text)

                    Case "1"

                        Txt_TxtClrIndex.Text = "red"

                    Case "2"

                        Txt_TxtClrIndex.Text = "yellow"

                    Case "3"

                        Txt_TxtClrIndex.Text = "green"

                    Case "4"

                        Txt_TxtClrIndex.Text = "cyan"

                    Case "5"

                        Txt_TxtClrIndex.Text = "blue"

                    Case "6"

                        Txt_TxtClrIndex.Text = "magenta"

                    Case "7"

                        Txt_TxtClrIndex.Text = "white"

                    Case Else

                End Select

            End If

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取线条颜色索引号
            CommonModule.RegQueryValueEx(NewKeyHandle, "LineClrIndex", 0, Valuetype, VarStr_Value, BufferSize)

            If Valuetype = REG_SZ Then

                Txt_LineClrIndex.Text = Trim(VarStr_Value)

                Select Case Trim(Txt_LineClrIndex.Text)

                    Case "1"

                        Txt_LineClrIndex.Text = "red"

                    Case "2"

                        Txt_LineClrIndex.Text = "yellow"

                    Case "3"

                        Txt_LineClrIndex.Text = "green"

                    Case "4"

                        Txt_LineClrIndex.Text = "cyan"

                    Case "5"

                        Txt_LineClrIndex.Text = "blue"

                    Case "6"

                        Txt_LineClrIndex.Text = "magenta"

                    Case "7"

                        Txt_LineClrIndex.Text = "white"

                    Case Else

                End Select

            End If

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取文字颜色选项
            CommonModule.RegQueryValueEx(NewKeyHandle, "TextClrOpt", 0, Valuetype, VarStr_Value, BufferSize)

            ' Non-numeric stored text is ignored, so TextColorOpt keeps 0.
            If Valuetype = REG_SZ And IsNumeric(Trim(VarStr_Value)) Then _
            TextColorOpt = CShort(Trim(VarStr_Value))

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取线条颜色选项
            CommonModule.RegQueryValueEx(NewKeyHandle, "LineClrOpt", 0, Valuetype, VarStr_Value, BufferSize)
            If Valuetype = REG_SZ And IsNumeric(Trim(VarStr_Value)) Then _
            LineColorOpt = CShort(Trim(VarStr_Value))

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取精度
            CommonModule.RegQueryValueEx(NewKeyHandle, "Decimal", 0, Valuetype, VarStr_Value, BufferSize)
            If Valuetype = REG_SZ And IsNumeric(Trim(VarStr_Value)) Then _
            Txt_Decimal.Text = Trim(VarStr_Value)

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取单元格边框选项
            CommonModule.RegQueryValueEx(NewKeyHandle, "HasCellBorders", 0, Valuetype, VarStr_Value, BufferSize)

            ' Restores the checkbox from the "0"/"1"/"2" string that OK writes.
            If Valuetype = REG_SZ And IsNumeric(Trim(VarStr_Value)) Then _
            Chk_CellBorders.CheckState = CShort(Trim(VarStr_Value))

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取单元格文字选项
            CommonModule.RegQueryValueEx(NewKeyHandle, "HasCellText", 0, Valuetype, VarStr_Value, BufferSize)

            If Valuetype = REG_SZ And IsNumeric(Trim(VarStr_Value)) Then _
            Chk_CellText.CheckState = CShort(Trim(VarStr_Value))

            BufferSize = 255
            VarStr_Value = New String(Chr(0), BufferSize)
            '获取比例
            CommonModule.RegQueryValueEx(NewKeyHandle, "ConvertScale", 0, Valuetype, VarStr_Value, BufferSize)

            ' Unlike the other values, the scale is copied without Trim.
            If Valuetype = REG_SZ Then Txt_Scale.Text = VarStr_Value

            CommonModule.RegCloseKey(NewKeyHandle)

        End If

        ' Checking a radio raises its CheckedChanged handler, which sets the index box and picker
        ' button state and stores the same option value again. Values outside 0 to 2 leave the
        ' radios unchanged.
        Select Case TextColorOpt

            Case 0

                Opt_TxtClrByLayer.Checked = True

            Case 1

                Opt_TxtClrByExcel.Checked = True

            Case 2

                Opt_TxtClrByAcad.Checked = True

            Case Else

        End Select

        Select Case LineColorOpt

            Case 0

                Opt_LineClrByLayer.Checked = True

            Case 1

                Opt_LineClrByExcel.Checked = True

            Case 2

                Opt_LineClrByAcad.Checked = True

            Case Else

        End Select

        Exit Sub

LocErr:

        ' Any runtime error while reading ends here. The key is closed if it was opened, and the
        ' form hides.
        MsgBox("Reading setting fails.", MsgBoxStyle.Critical, "AutoXlsTable")

        If ret = ERROR_SUCCESS Then CommonModule.RegCloseKey(NewKeyHandle)

        Me.Hide()

    End Sub
	
	Private Sub Opt_LineClrByAcad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByAcad.CheckedChanged

        ' The sender is late-bound (Option Strict Off). The radio being unchecked also raises this
        ' event, but only the one becoming checked acts.
        If (eventSender.Checked) Then

            Txt_LineClrIndex.Enabled = True
            ' The system Window colour, else the button-face (Control) colour: the
            ' index box looks editable only under the CAD colour option.
            Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Window
            Cmd_LineClr.Enabled = True
            LineColorOpt = 2

        End If

    End Sub
	
	
	''' <summary>
	''' Under the Excel option, the line index box and picker are disabled, and the box keeps its
	''' text for saving.
	''' </summary>
	Private Sub Opt_LineClrByExcel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByExcel.CheckedChanged

        If (eventSender.Checked) Then

            Txt_LineClrIndex.Enabled = False
            Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Control
            Cmd_LineClr.Enabled = False
            LineColorOpt = 1

        End If

    End Sub
	
	''' <summary>
	''' The by-layer option disables the line index controls in the same way as the Excel option,
	''' but records 0.
	''' </summary>
	Private Sub Opt_LineClrByLayer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_LineClrByLayer.CheckedChanged

        If (eventSender.Checked) Then

            Txt_LineClrIndex.Enabled = False
            Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Control
            Cmd_LineClr.Enabled = False
            LineColorOpt = 0

        End If

    End Sub
	
	''' <summary>
	''' Enables the text index box and picker and records option 2, which makes OK validate
	''' Txt_TxtClrIndex.
	''' </summary>
	Private Sub Opt_TxtClrByAcad_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByAcad.CheckedChanged

        If (eventSender.Checked) Then

            Txt_TxtClrIndex.Enabled = True
            Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Window
            Cmd_TxtClr.Enabled = True
            TextColorOpt = 2

        End If

    End Sub
	
	''' <summary>
	''' Disables the text index controls and records option 1.
	''' </summary>
	Private Sub Opt_TxtClrByExcel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByExcel.CheckedChanged

        If (eventSender.Checked) Then

            Txt_TxtClrIndex.Enabled = False
            Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Control
            Cmd_TxtClr.Enabled = False
            TextColorOpt = 1

        End If

    End Sub
	
	''' <summary>
	''' Disables the text index controls and records option 0.
	''' </summary>
	Private Sub Opt_TxtClrByLayer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_TxtClrByLayer.CheckedChanged

        If (eventSender.Checked) Then

            Txt_TxtClrIndex.Enabled = False
            Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Control
            Cmd_TxtClr.Enabled = False
            TextColorOpt = 0

        End If

    End Sub
	
	''' <summary>
	''' Selects the whole entry on focus, so typing replaces it. Execution falls through the label
	''' to the end.
	''' </summary>
	Private Sub Txt_Decimal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_Decimal.Enter

        On Error GoTo LocErr

        Txt_Decimal.SelectionStart = 0

        Txt_Decimal.SelectionLength = Len(Txt_Decimal.Text)

LocErr:

    End Sub
	
	''' <summary>
	''' Keeps the radio caption in step with the layer name: "Dims" shows "By Layer(Dims)", and a
	''' blank name shows "By Layer(Current)". This also runs when Load fills the box.
	''' </summary>
	Private Sub Txt_LayerLine_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_LayerLine.TextChanged

        If Trim(Txt_LayerLine.Text) = "" Then

            Opt_LineClrByLayer.Text = "By Layer(Current)"

        Else

            Opt_LineClrByLayer.Text = "By Layer(" & Trim(Txt_LayerLine.Text) & ")"

        End If

    End Sub
	
	Private Sub Txt_LayerLine_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_LayerLine.Enter

        On Error GoTo LocErr

        Txt_LayerLine.SelectionStart = 0

        Txt_LayerLine.SelectionLength = Len(Txt_LayerLine.Text)

LocErr:

    End Sub
	
	''' <summary>
	''' Same caption rule for the text-layer radio.
	''' </summary>
	Private Sub Txt_LayerText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_LayerText.TextChanged

        If Trim(Txt_LayerText.Text) = "" Then

            Opt_TxtClrByLayer.Text = "By Layer(Current)"

        Else

            Opt_TxtClrByLayer.Text = "By Layer(" & Trim(Txt_LayerText.Text) & ")"

        End If

    End Sub
	
	Private Sub Txt_LayerText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_LayerText.Enter

        On Error GoTo LocErr

        Txt_LayerText.SelectionStart = 0

        Txt_LayerText.SelectionLength = Len(Txt_LayerText.Text)

LocErr:

    End Sub
	
	''' <summary>
	''' Selects the text only when the box is enabled, which is true only under line option 2.
	''' </summary>
	Private Sub Txt_LineClrIndex_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_LineClrIndex.Enter

        On Error GoTo LocErr

        If Txt_LineClrIndex.Enabled Then

            Txt_LineClrIndex.SelectionStart = 0

            Txt_LineClrIndex.SelectionLength = Len(Txt_LineClrIndex.Text)

        End If

LocErr:

    End Sub
	
	''' <summary>
	''' Selects the whole scale entry on focus.
	''' </summary>
	Private Sub Txt_Scale_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_Scale.Enter

        On Error GoTo LocErr

        Txt_Scale.SelectionStart = 0

        Txt_Scale.SelectionLength = Len(Txt_Scale.Text)

LocErr:

    End Sub
	
	''' <summary>
	''' Selects the text index only while it is enabled under text option 2.
	''' </summary>
	Private Sub Txt_TxtClrIndex_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_TxtClrIndex.Enter

        On Error GoTo LocErr

        If Txt_TxtClrIndex.Enabled Then

            Txt_TxtClrIndex.SelectionStart = 0

            Txt_TxtClrIndex.SelectionLength = Len(Txt_TxtClrIndex.Text)

        End If

LocErr:

    End Sub
End Class
