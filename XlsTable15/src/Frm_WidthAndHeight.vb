' Lets the user set the row height and column width of the current Excel selection, either
' directly in Excel units or as a CAD width that is converted. Two option buttons choose which
' pair of text boxes can be edited. The Leave handlers convert width between the two pairs, and
' the TextChanged handlers keep both height boxes equal. On load the last chosen option is read
' from the current user's registry; OK checks the Excel values, applies them, saves the option and
' closes, and any close makes the Excel application visible.
Option Strict Off
Option Explicit On
Partial Friend Class Frm_WidthAndHeight
    Inherits System.Windows.Forms.Form
    Private Sub Cmd_Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        On Error Resume Next

    End Sub
	
	''' <summary>
	''' Only the Excel boxes are read here. Val returns 0 for empty or non-numeric text, so such
	''' input is refused with a message and the form stays open. CAD entries reach Excel only
	''' through the conversions that copy them into the Excel boxes.
	''' </summary>
	Private Sub Cmd_OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cmd_Ok.Click
        On Error Resume Next
		
		Dim RetCode As Integer
		Dim hKey As Integer
		Dim lpSecurityAttributes As SECURITY_ATTRIBUTES

		If Val(Txt_ExcelHeight.Text) <= 0 Then
			MsgBox("The height is too small.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Sub
		End If
		If Val(Txt_ExcelWidth.Text) <= 0 Then
			MsgBox("The width is too small.", MsgBoxStyle.Information, "AutoXlsTable")
			Exit Sub
		End If

		Dim SizeType As String
		' The saved option is "0" for Excel and "1" for CAD; the load handler treats any value
		' other than "0" as CAD.
		If Opt_Excel.Checked = True Then
			SizeType = "0"
		Else
			SizeType = "1"
		End If

		' The sizes apply to every row and column of the Excel selection. Because of On Error
		' Resume Next, a failure here is skipped and the rest of the method still runs.
		oXL.XlsApp.Selection.RowHeight = Val(Txt_ExcelHeight.Text)
		oXL.XlsApp.Selection.ColumnWidth = Val(Txt_ExcelWidth.Text)
		'保存设置

		RetCode = RegCreateKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, Nothing, REG_OPTION_NON_VOLATILE, KEY_SET_VALUE, lpSecurityAttributes, hKey, 0)
		' If the key cannot be created or opened, the option is simply not saved and the form
		' still closes.
		If RetCode = ERROR_SUCCESS Then
			' The option is stored as REG_SZ, with its byte length taken from LenB.
			RegSetValueEx(hKey, "SizeType", 0, REG_SZ, SizeType, LenB(SizeType))
			'进行清理工作
			RegCloseKey(hKey)
		End If
		Me.Close()
		oXL.XlsApp.Application.Visible = True
    End Sub

    Private Sub Frm_WidthAndHeight_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Any error jumps to NoSetting and ends the load, so the option buttons keep their
        ' designed state.
        On Error GoTo NoSetting

        Dim RetCode As Integer
        Dim hKey As Integer
        Dim SizeType As String
        Dim lpValueLen As Integer
        Dim lpType As Integer

        RetCode = RegOpenKeyEx(HKEY_CURRENT_USER, InstallRegPathSetupKey, 0, KEY_QUERY_VALUE, hKey)
        If RetCode = ERROR_SUCCESS Then
            lpValueLen = 255
            ' RegQueryValueEx fills this pre-sized 255-character buffer and sets lpValueLen to the
            ' size it returned, so only that many leading characters are compared.
            SizeType = New String(Chr(0), lpValueLen)

            RegQueryValueEx(hKey, "SizeType", 0, lpType, SizeType, lpValueLen)

            If lpValueLen > 0 Then
                ' Setting Checked here raises the matching CheckedChanged handler, which enables
                ' that option's boxes and greys the others. The comparison ignores case.
                If StrComp(Strings.Left(SizeType, lpValueLen), "0", CompareMethod.Text) = 0 Then
                    Opt_Excel.Checked = True
                Else
                    Opt_CAD.Checked = True
                End If
            End If

            RegCloseKey(hKey)
        End If
        Exit Sub

NoSetting:

    End Sub

    Private Sub Opt_CAD_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_CAD.CheckedChanged
        Dim Checked As Boolean = eventSender.Checked
        ' Picking a button also raises CheckedChanged on the button that turns off. This test lets
        ' only the newly checked button change the boxes: enabled boxes get the Window colour and
        ' disabled ones the Control colour.
        If Checked Then
            On Error GoTo CheckSelectError
            '选中了CAD选项，则Excel选项失效
            If Opt_CAD.Checked = True Then
                Txt_CADWidth.Enabled = True
                Txt_CADHeight.Enabled = True
                Txt_CADWidth.BackColor = System.Drawing.SystemColors.Window
                Txt_CADHeight.BackColor = System.Drawing.SystemColors.Window
                Txt_ExcelWidth.Enabled = False
                Txt_ExcelHeight.Enabled = False
                Txt_ExcelWidth.BackColor = System.Drawing.SystemColors.Control
                Txt_ExcelHeight.BackColor = System.Drawing.SystemColors.Control
            End If
            Exit Sub
CheckSelectError:
        End If
    End Sub

    Private Sub Opt_Excel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Opt_Excel.CheckedChanged
        Dim Checked As Boolean = eventSender.Checked
        If Checked Then
            On Error GoTo CheckSelectError
            ' Mirror of the CAD handler: the Excel boxes become editable and the CAD boxes are
            ' greyed.
            If Opt_Excel.Checked = True Then
                Txt_ExcelWidth.Enabled = True
                Txt_ExcelHeight.Enabled = True
                Txt_ExcelWidth.BackColor = System.Drawing.SystemColors.Window
                Txt_ExcelHeight.BackColor = System.Drawing.SystemColors.Window
                Txt_CADWidth.Enabled = False
                Txt_CADHeight.Enabled = False
                Txt_CADWidth.BackColor = System.Drawing.SystemColors.Control
                Txt_CADHeight.BackColor = System.Drawing.SystemColors.Control
            End If
            Exit Sub
CheckSelectError:
        End If
    End Sub

    Private Sub Txt_CADHeight_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_CADHeight.Enter
        On Error GoTo EnterSelectError
        ' Selecting all the text on entry lets a new value be typed straight over the old one. The
        ' Enter handlers of the other three boxes do the same.
        Txt_CADHeight.SelectionStart = 0
        Txt_CADHeight.SelectionLength = Len(Txt_CADHeight.Text)
EnterSelectError:
    End Sub

    Private Sub Txt_CADHeight_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_CADHeight.TextChanged
        On Error GoTo ChangeError
        ' Height is the same number in both units, so the two height boxes copy each other's
        ' value. The copy is made only when the number differs, so that a box being typed in is
        ' not rewritten while it holds a part such as "1.".
        If Val(Txt_ExcelHeight.Text) <> Val(Txt_CADHeight.Text) Then Txt_ExcelHeight.Text = Val(Txt_CADHeight.Text)
ChangeError:
    End Sub

    Private Sub Txt_CADWidth_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_CADWidth.Enter
        On Error GoTo EnterSelectError
        Txt_CADWidth.SelectionStart = 0
        Txt_CADWidth.SelectionLength = Len(Txt_CADWidth.Text)
EnterSelectError:
    End Sub

    Private Sub Txt_CADWidth_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_CADWidth.Leave
        On Error GoTo LeaveSelectError
        Dim CadWidth As Double
        Dim INT_Margin As Integer
        Dim Double_ExcelWidth As Double

        CadWidth = Val(Txt_CADWidth.Text)
        ' Example: a CAD width of 30 gives Int(30 / 0.75) = 40, minus 5 = 35. Int(35 / 2) = 17
        ' gives 17 * 0.25 = 4.25, and because 35 is odd 0.12 is added, so the Excel box shows
        ' 4.37. This runs only when focus leaves the box.
        INT_Margin = Int(CadWidth / 0.75)
        INT_Margin = INT_Margin - 5
        Double_ExcelWidth = (Int(INT_Margin / 2)) * 0.25
        If INT_Margin Mod 2 <> 0 Then
            Double_ExcelWidth = Double_ExcelWidth + 0.12
        End If
        Txt_ExcelWidth.Text = Double_ExcelWidth
LeaveSelectError:
    End Sub

    Private Sub Txt_ExcelHeight_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ExcelHeight.Enter
        On Error GoTo EnterSelectError
        Txt_ExcelHeight.SelectionStart = 0
        Txt_ExcelHeight.SelectionLength = Len(Txt_ExcelHeight.Text)
EnterSelectError:
    End Sub

    Private Sub Txt_ExcelHeight_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ExcelHeight.TextChanged
        On Error Resume Next
        ' The equality check also stops this handler and the CAD height handler from setting each
        ' other's text back and forth without end.
        If Val(Txt_CADHeight.Text) <> Val(Txt_ExcelHeight.Text) Then Txt_CADHeight.Text = Val(Txt_ExcelHeight.Text)
    End Sub

    Private Sub Txt_ExcelWidth_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ExcelWidth.Enter
        On Error GoTo EnterSelectError
        Txt_ExcelWidth.SelectionStart = 0
        Txt_ExcelWidth.SelectionLength = Len(Txt_ExcelWidth.Text)
EnterSelectError:
    End Sub

    Private Sub Txt_ExcelWidth_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ExcelWidth.Leave
        On Error GoTo LeaveSelectError
        Dim Double_ExcelWidth As Double
        Dim INT_Char As Integer

        Double_ExcelWidth = Val(Txt_ExcelWidth.Text)
        ' Example: an Excel width of 4.25 becomes 425. Int(425 / 25) * 2 = 34, and since 425 Mod
        ' 25 is 0 it adds 5 for 39, so the CAD box shows 39 * 0.75 = 29.25. A width that leaves a
        ' remainder adds 6 instead.
        Double_ExcelWidth = Double_ExcelWidth * 100
        INT_Char = Int(Double_ExcelWidth / 25) * 2
        If Double_ExcelWidth Mod 25 <> 0 Then
            INT_Char = INT_Char + 6
        Else
            INT_Char = INT_Char + 5
        End If
        Txt_CADWidth.Text = INT_Char * 0.75
LeaveSelectError:

    End Sub

    Private Sub Frm_WidthAndHeight_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Runs after every close, whether from the title-bar button or from OK, so Excel is made
    ''' visible whenever this form goes away.
    ''' </summary>
    Private Sub Frm_WidthAndHeight_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
        oXL.XlsApp.Application.Visible = True
    End Sub
End Class
