<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Frm_Font
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Opt_ExcelFont As System.Windows.Forms.RadioButton
	Public WithEvents Opt_AcadFont As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Cmd_Cancel As System.Windows.Forms.Button
	Public WithEvents Cmd_OK As System.Windows.Forms.Button
	Public WithEvents Txt_AcadFontSize As System.Windows.Forms.TextBox
	Public WithEvents Cmb_ExcelFontSize As System.Windows.Forms.ComboBox
	Public WithEvents Opt_ExcelFontSize As System.Windows.Forms.RadioButton
	Public WithEvents Opt_AcadFontSize As System.Windows.Forms.RadioButton
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_Font))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Opt_ExcelFont = New System.Windows.Forms.RadioButton
		Me.Opt_AcadFont = New System.Windows.Forms.RadioButton
		Me.Cmd_Cancel = New System.Windows.Forms.Button
		Me.Cmd_OK = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Txt_AcadFontSize = New System.Windows.Forms.TextBox
		Me.Cmb_ExcelFontSize = New System.Windows.Forms.ComboBox
		Me.Opt_ExcelFontSize = New System.Windows.Forms.RadioButton
		Me.Opt_AcadFontSize = New System.Windows.Forms.RadioButton
		Me.Label1 = New System.Windows.Forms.Label
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Font"
		Me.ClientSize = New System.Drawing.Size(295, 206)
		Me.Location = New System.Drawing.Point(3, 29)
        Me.Icon = CType(resources.GetObject("Frm_Font.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "Frm_Font"
		Me.Frame2.Text = "Table's Font"
		Me.Frame2.Size = New System.Drawing.Size(268, 54)
		Me.Frame2.Location = New System.Drawing.Point(13, 101)
		Me.Frame2.TabIndex = 8
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Visible = True
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.Name = "Frame2"
		Me.Opt_ExcelFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_ExcelFont.Text = "Use Excel's Font"
		Me.Opt_ExcelFont.Size = New System.Drawing.Size(117, 24)
		Me.Opt_ExcelFont.Location = New System.Drawing.Point(8, 22)
		Me.Opt_ExcelFont.TabIndex = 10
		Me.Opt_ExcelFont.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_ExcelFont.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_ExcelFont.CausesValidation = True
		Me.Opt_ExcelFont.Enabled = True
		Me.Opt_ExcelFont.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_ExcelFont.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_ExcelFont.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_ExcelFont.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_ExcelFont.TabStop = True
		Me.Opt_ExcelFont.Checked = False
		Me.Opt_ExcelFont.Visible = True
		Me.Opt_ExcelFont.Name = "Opt_ExcelFont"
		Me.Opt_AcadFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_AcadFont.Text = "Use CAD's Font"
		Me.Opt_AcadFont.Size = New System.Drawing.Size(130, 22)
		Me.Opt_AcadFont.Location = New System.Drawing.Point(135, 24)
		Me.Opt_AcadFont.TabIndex = 9
		Me.Opt_AcadFont.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_AcadFont.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_AcadFont.CausesValidation = True
		Me.Opt_AcadFont.Enabled = True
		Me.Opt_AcadFont.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_AcadFont.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_AcadFont.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_AcadFont.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_AcadFont.TabStop = True
		Me.Opt_AcadFont.Checked = False
		Me.Opt_AcadFont.Visible = True
		Me.Opt_AcadFont.Name = "Opt_AcadFont"
		Me.Cmd_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cmd_Cancel.Text = "Cancel"
		Me.Cmd_Cancel.Size = New System.Drawing.Size(68, 21)
		Me.Cmd_Cancel.Location = New System.Drawing.Point(167, 171)
		Me.Cmd_Cancel.TabIndex = 7
		Me.Cmd_Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cmd_Cancel.CausesValidation = True
		Me.Cmd_Cancel.Enabled = True
		Me.Cmd_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Cancel.TabStop = True
		Me.Cmd_Cancel.Name = "Cmd_Cancel"
		Me.Cmd_OK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cmd_OK.Text = "OK"
		Me.AcceptButton = Me.Cmd_OK
		Me.Cmd_OK.Size = New System.Drawing.Size(68, 21)
		Me.Cmd_OK.Location = New System.Drawing.Point(48, 173)
		Me.Cmd_OK.TabIndex = 6
		Me.Cmd_OK.BackColor = System.Drawing.SystemColors.Control
		Me.Cmd_OK.CausesValidation = True
		Me.Cmd_OK.Enabled = True
		Me.Cmd_OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_OK.TabStop = True
		Me.Cmd_OK.Name = "Cmd_OK"
		Me.Frame1.Text = "Font Size"
		Me.Frame1.Size = New System.Drawing.Size(268, 83)
		Me.Frame1.Location = New System.Drawing.Point(13, 7)
		Me.Frame1.TabIndex = 0
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Enabled = True
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Visible = True
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.Name = "Frame1"
		Me.Txt_AcadFontSize.AutoSize = False
		Me.Txt_AcadFontSize.Size = New System.Drawing.Size(80, 22)
		Me.Txt_AcadFontSize.Location = New System.Drawing.Point(171, 48)
		Me.Txt_AcadFontSize.TabIndex = 5
		Me.Txt_AcadFontSize.AcceptsReturn = True
		Me.Txt_AcadFontSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Txt_AcadFontSize.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_AcadFontSize.CausesValidation = True
		Me.Txt_AcadFontSize.Enabled = True
		Me.Txt_AcadFontSize.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_AcadFontSize.HideSelection = True
		Me.Txt_AcadFontSize.ReadOnly = False
		Me.Txt_AcadFontSize.MaxLength = 0
		Me.Txt_AcadFontSize.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_AcadFontSize.MultiLine = False
		Me.Txt_AcadFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_AcadFontSize.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Txt_AcadFontSize.TabStop = True
		Me.Txt_AcadFontSize.Visible = True
		Me.Txt_AcadFontSize.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Txt_AcadFontSize.Name = "Txt_AcadFontSize"
		Me.Cmb_ExcelFontSize.Size = New System.Drawing.Size(80, 21)
		Me.Cmb_ExcelFontSize.Location = New System.Drawing.Point(67, 48)
		Me.Cmb_ExcelFontSize.Items.AddRange(New Object(){"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
		Me.Cmb_ExcelFontSize.TabIndex = 3
		Me.Cmb_ExcelFontSize.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_ExcelFontSize.CausesValidation = True
		Me.Cmb_ExcelFontSize.Enabled = True
		Me.Cmb_ExcelFontSize.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_ExcelFontSize.IntegralHeight = True
		Me.Cmb_ExcelFontSize.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_ExcelFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_ExcelFontSize.Sorted = False
		Me.Cmb_ExcelFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
		Me.Cmb_ExcelFontSize.TabStop = True
		Me.Cmb_ExcelFontSize.Visible = True
		Me.Cmb_ExcelFontSize.Name = "Cmb_ExcelFontSize"
		Me.Opt_ExcelFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_ExcelFontSize.Text = "Excel"
		Me.Opt_ExcelFontSize.Size = New System.Drawing.Size(52, 21)
		Me.Opt_ExcelFontSize.Location = New System.Drawing.Point(67, 16)
		Me.Opt_ExcelFontSize.TabIndex = 2
		Me.Opt_ExcelFontSize.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_ExcelFontSize.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_ExcelFontSize.CausesValidation = True
		Me.Opt_ExcelFontSize.Enabled = True
		Me.Opt_ExcelFontSize.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_ExcelFontSize.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_ExcelFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_ExcelFontSize.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_ExcelFontSize.TabStop = True
		Me.Opt_ExcelFontSize.Checked = False
		Me.Opt_ExcelFontSize.Visible = True
		Me.Opt_ExcelFontSize.Name = "Opt_ExcelFontSize"
		Me.Opt_AcadFontSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_AcadFontSize.Text = "CAD"
		Me.Opt_AcadFontSize.Size = New System.Drawing.Size(71, 21)
		Me.Opt_AcadFontSize.Location = New System.Drawing.Point(171, 16)
		Me.Opt_AcadFontSize.TabIndex = 1
		Me.Opt_AcadFontSize.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_AcadFontSize.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_AcadFontSize.CausesValidation = True
		Me.Opt_AcadFontSize.Enabled = True
		Me.Opt_AcadFontSize.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_AcadFontSize.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_AcadFontSize.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_AcadFontSize.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_AcadFontSize.TabStop = True
		Me.Opt_AcadFontSize.Checked = False
		Me.Opt_AcadFontSize.Visible = True
		Me.Opt_AcadFontSize.Name = "Opt_AcadFontSize"
		Me.Label1.Text = "Font Size:"
		Me.Label1.Size = New System.Drawing.Size(52, 14)
		Me.Label1.Location = New System.Drawing.Point(13, 52)
		Me.Label1.TabIndex = 4
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Cmd_Cancel)
		Me.Controls.Add(Cmd_OK)
		Me.Controls.Add(Frame1)
		Me.Frame2.Controls.Add(Opt_ExcelFont)
		Me.Frame2.Controls.Add(Opt_AcadFont)
		Me.Frame1.Controls.Add(Txt_AcadFontSize)
		Me.Frame1.Controls.Add(Cmb_ExcelFontSize)
		Me.Frame1.Controls.Add(Opt_ExcelFontSize)
		Me.Frame1.Controls.Add(Opt_AcadFontSize)
		Me.Frame1.Controls.Add(Label1)
		Me.Frame2.ResumeLayout(False)
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
