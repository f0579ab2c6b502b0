<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Setup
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
	Public WithEvents Cmd_Ok As System.Windows.Forms.Button
	Public WithEvents Cmd_Cancel As System.Windows.Forms.Button
    Public WithEvents Cmd_LineClr As System.Windows.Forms.Button
	Public WithEvents Txt_LineClrIndex As System.Windows.Forms.TextBox
	Public WithEvents Opt_LineClrByAcad As System.Windows.Forms.RadioButton
	Public WithEvents Opt_LineClrByExcel As System.Windows.Forms.RadioButton
	Public WithEvents Opt_LineClrByLayer As System.Windows.Forms.RadioButton
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents LineColor As System.Windows.Forms.GroupBox
    Public WithEvents Cmd_TxtClr As System.Windows.Forms.Button
	Public WithEvents Txt_TxtClrIndex As System.Windows.Forms.TextBox
	Public WithEvents Opt_TxtClrByAcad As System.Windows.Forms.RadioButton
	Public WithEvents Opt_TxtClrByExcel As System.Windows.Forms.RadioButton
	Public WithEvents Opt_TxtClrByLayer As System.Windows.Forms.RadioButton
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents TextColor As System.Windows.Forms.GroupBox
	Public WithEvents Txt_Decimal As System.Windows.Forms.TextBox
	Public WithEvents Txt_Scale As System.Windows.Forms.TextBox
	Public WithEvents Chk_CellText As System.Windows.Forms.CheckBox
	Public WithEvents Chk_CellBorders As System.Windows.Forms.CheckBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Options As System.Windows.Forms.GroupBox
	Public WithEvents Txt_LayerLine As System.Windows.Forms.TextBox
	Public WithEvents Txt_LayerText As System.Windows.Forms.TextBox
	Public WithEvents Label_Line As System.Windows.Forms.Label
	Public WithEvents Label_Text As System.Windows.Forms.Label
	Public WithEvents Layer As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_Setup))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Cmd_Ok = New System.Windows.Forms.Button
        Me.Cmd_Cancel = New System.Windows.Forms.Button
        Me.LineColor = New System.Windows.Forms.GroupBox
        Me.Cmd_LineClr = New System.Windows.Forms.Button
        Me.Txt_LineClrIndex = New System.Windows.Forms.TextBox
        Me.Opt_LineClrByAcad = New System.Windows.Forms.RadioButton
        Me.Opt_LineClrByExcel = New System.Windows.Forms.RadioButton
        Me.Opt_LineClrByLayer = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextColor = New System.Windows.Forms.GroupBox
        Me.Cmd_TxtClr = New System.Windows.Forms.Button
        Me.Txt_TxtClrIndex = New System.Windows.Forms.TextBox
        Me.Opt_TxtClrByAcad = New System.Windows.Forms.RadioButton
        Me.Opt_TxtClrByExcel = New System.Windows.Forms.RadioButton
        Me.Opt_TxtClrByLayer = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Options = New System.Windows.Forms.GroupBox
        Me.Txt_Decimal = New System.Windows.Forms.TextBox
        Me.Txt_Scale = New System.Windows.Forms.TextBox
        Me.Chk_CellText = New System.Windows.Forms.CheckBox
        Me.Chk_CellBorders = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Layer = New System.Windows.Forms.GroupBox
        Me.Txt_LayerLine = New System.Windows.Forms.TextBox
        Me.Txt_LayerText = New System.Windows.Forms.TextBox
        Me.Label_Line = New System.Windows.Forms.Label
        Me.Label_Text = New System.Windows.Forms.Label
        Me.LineColor.SuspendLayout()
        Me.TextColor.SuspendLayout()
        Me.Options.SuspendLayout()
        Me.Layer.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        '
        'Frm_Setup
        '
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Options"
        Me.ClientSize = New System.Drawing.Size(394, 296)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Icon = CType(resources.GetObject("Frm_Setup.Icon"), System.Drawing.Icon)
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
        Me.Name = "Frm_Setup"
        '
        'Cmd_Ok
        '
        Me.Cmd_Ok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cmd_Ok.Text = "&OK"
        Me.AcceptButton = Me.Cmd_Ok
        Me.Cmd_Ok.Size = New System.Drawing.Size(68, 21)
        Me.Cmd_Ok.Location = New System.Drawing.Point(13, 255)
        Me.Cmd_Ok.TabIndex = 17
        Me.Cmd_Ok.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_Ok.CausesValidation = True
        Me.Cmd_Ok.Enabled = True
        Me.Cmd_Ok.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_Ok.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_Ok.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_Ok.TabStop = True
        Me.Cmd_Ok.Name = "Cmd_Ok"
        '
        'Cmd_Cancel
        '
        Me.Cmd_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton = Me.Cmd_Cancel
        Me.Cmd_Cancel.Text = "&Cancel"
        Me.Cmd_Cancel.Size = New System.Drawing.Size(68, 21)
        Me.Cmd_Cancel.Location = New System.Drawing.Point(112, 254)
        Me.Cmd_Cancel.TabIndex = 18
        Me.Cmd_Cancel.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_Cancel.CausesValidation = True
        Me.Cmd_Cancel.Enabled = True
        Me.Cmd_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_Cancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_Cancel.TabStop = True
        Me.Cmd_Cancel.Name = "Cmd_Cancel"
        '
        'LineColor
        '
        Me.LineColor.Text = "Line Color Overrides"
        Me.LineColor.Size = New System.Drawing.Size(181, 134)
        Me.LineColor.Location = New System.Drawing.Point(203, 9)
        Me.LineColor.TabIndex = 22
        Me.LineColor.BackColor = System.Drawing.SystemColors.Control
        Me.LineColor.Enabled = True
        Me.LineColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LineColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LineColor.Visible = True
        Me.LineColor.Padding = New System.Windows.Forms.Padding(0)
        Me.LineColor.Name = "LineColor"
        '
        'Cmd_LineClr
        '
        Me.Cmd_LineClr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cmd_LineClr.Text = "..."
        Me.Cmd_LineClr.Size = New System.Drawing.Size(23, 21)
        Me.Cmd_LineClr.Location = New System.Drawing.Point(132, 100)
        Me.Cmd_LineClr.TabIndex = 11
        Me.Cmd_LineClr.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_LineClr.CausesValidation = True
        Me.Cmd_LineClr.Enabled = True
        Me.Cmd_LineClr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_LineClr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_LineClr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_LineClr.TabStop = True
        Me.Cmd_LineClr.Name = "Cmd_LineClr"
        '
        'Txt_LineClrIndex
        '
        Me.Txt_LineClrIndex.AutoSize = False
        Me.Txt_LineClrIndex.Size = New System.Drawing.Size(66, 21)
        Me.Txt_LineClrIndex.Location = New System.Drawing.Point(53, 100)
        Me.Txt_LineClrIndex.TabIndex = 10
        Me.Txt_LineClrIndex.AcceptsReturn = True
        Me.Txt_LineClrIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_LineClrIndex.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_LineClrIndex.CausesValidation = True
        Me.Txt_LineClrIndex.Enabled = True
        Me.Txt_LineClrIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_LineClrIndex.HideSelection = True
        Me.Txt_LineClrIndex.ReadOnly = False
        Me.Txt_LineClrIndex.MaxLength = 0
        Me.Txt_LineClrIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_LineClrIndex.MultiLine = False
        Me.Txt_LineClrIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_LineClrIndex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_LineClrIndex.TabStop = True
        Me.Txt_LineClrIndex.Visible = True
        Me.Txt_LineClrIndex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_LineClrIndex.Name = "Txt_LineClrIndex"
        '
        'Opt_LineClrByAcad
        '
        Me.Opt_LineClrByAcad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByAcad.Text = "By CAD Color"
        Me.Opt_LineClrByAcad.Size = New System.Drawing.Size(133, 23)
        Me.Opt_LineClrByAcad.Location = New System.Drawing.Point(16, 72)
        Me.Opt_LineClrByAcad.TabIndex = 9
        Me.Opt_LineClrByAcad.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByAcad.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_LineClrByAcad.CausesValidation = True
        Me.Opt_LineClrByAcad.Enabled = True
        Me.Opt_LineClrByAcad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_LineClrByAcad.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_LineClrByAcad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_LineClrByAcad.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_LineClrByAcad.TabStop = True
        Me.Opt_LineClrByAcad.Checked = False
        Me.Opt_LineClrByAcad.Visible = True
        Me.Opt_LineClrByAcad.Name = "Opt_LineClrByAcad"
        '
        'Opt_LineClrByExcel
        '
        Me.Opt_LineClrByExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByExcel.Text = "By Excel Color"
        Me.Opt_LineClrByExcel.Size = New System.Drawing.Size(113, 30)
        Me.Opt_LineClrByExcel.Location = New System.Drawing.Point(16, 43)
        Me.Opt_LineClrByExcel.TabIndex = 8
        Me.Opt_LineClrByExcel.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByExcel.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_LineClrByExcel.CausesValidation = True
        Me.Opt_LineClrByExcel.Enabled = True
        Me.Opt_LineClrByExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_LineClrByExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_LineClrByExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_LineClrByExcel.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_LineClrByExcel.TabStop = True
        Me.Opt_LineClrByExcel.Checked = False
        Me.Opt_LineClrByExcel.Visible = True
        Me.Opt_LineClrByExcel.Name = "Opt_LineClrByExcel"
        '
        'Opt_LineClrByLayer
        '
        Me.Opt_LineClrByLayer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByLayer.Text = "By Layer(Current)"
        Me.Opt_LineClrByLayer.Size = New System.Drawing.Size(120, 21)
        Me.Opt_LineClrByLayer.Location = New System.Drawing.Point(16, 21)
        Me.Opt_LineClrByLayer.TabIndex = 7
        Me.Opt_LineClrByLayer.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_LineClrByLayer.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_LineClrByLayer.CausesValidation = True
        Me.Opt_LineClrByLayer.Enabled = True
        Me.Opt_LineClrByLayer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_LineClrByLayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_LineClrByLayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_LineClrByLayer.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_LineClrByLayer.TabStop = True
        Me.Opt_LineClrByLayer.Checked = False
        Me.Opt_LineClrByLayer.Visible = True
        Me.Opt_LineClrByLayer.Name = "Opt_LineClrByLayer"
        '
        'Label2
        '
        Me.Label2.Text = "Color:"
        Me.Label2.Size = New System.Drawing.Size(35, 17)
        Me.Label2.Location = New System.Drawing.Point(16, 103)
        Me.Label2.TabIndex = 25
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Enabled = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.UseMnemonic = True
        Me.Label2.Visible = True
        Me.Label2.AutoSize = False
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label2.Name = "Label2"
        '
        'TextColor
        '
        Me.TextColor.Text = "Text Color Overrides"
        Me.TextColor.Size = New System.Drawing.Size(181, 135)
        Me.TextColor.Location = New System.Drawing.Point(203, 153)
        Me.TextColor.TabIndex = 21
        Me.TextColor.BackColor = System.Drawing.SystemColors.Control
        Me.TextColor.Enabled = True
        Me.TextColor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextColor.Visible = True
        Me.TextColor.Padding = New System.Windows.Forms.Padding(0)
        Me.TextColor.Name = "TextColor"
        '
        'Cmd_TxtClr
        '
        Me.Cmd_TxtClr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Cmd_TxtClr.Text = "..."
        Me.Cmd_TxtClr.Size = New System.Drawing.Size(23, 21)
        Me.Cmd_TxtClr.Location = New System.Drawing.Point(133, 101)
        Me.Cmd_TxtClr.TabIndex = 16
        Me.Cmd_TxtClr.BackColor = System.Drawing.SystemColors.Control
        Me.Cmd_TxtClr.CausesValidation = True
        Me.Cmd_TxtClr.Enabled = True
        Me.Cmd_TxtClr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_TxtClr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmd_TxtClr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmd_TxtClr.TabStop = True
        Me.Cmd_TxtClr.Name = "Cmd_TxtClr"
        '
        'Txt_TxtClrIndex
        '
        Me.Txt_TxtClrIndex.AutoSize = False
        Me.Txt_TxtClrIndex.Size = New System.Drawing.Size(66, 21)
        Me.Txt_TxtClrIndex.Location = New System.Drawing.Point(55, 101)
        Me.Txt_TxtClrIndex.TabIndex = 15
        Me.Txt_TxtClrIndex.AcceptsReturn = True
        Me.Txt_TxtClrIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_TxtClrIndex.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_TxtClrIndex.CausesValidation = True
        Me.Txt_TxtClrIndex.Enabled = True
        Me.Txt_TxtClrIndex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_TxtClrIndex.HideSelection = True
        Me.Txt_TxtClrIndex.ReadOnly = False
        Me.Txt_TxtClrIndex.MaxLength = 0
        Me.Txt_TxtClrIndex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_TxtClrIndex.MultiLine = False
        Me.Txt_TxtClrIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_TxtClrIndex.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_TxtClrIndex.TabStop = True
        Me.Txt_TxtClrIndex.Visible = True
        Me.Txt_TxtClrIndex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_TxtClrIndex.Name = "Txt_TxtClrIndex"
        '
        'Opt_TxtClrByAcad
        '
        Me.Opt_TxtClrByAcad.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByAcad.Text = "By CAD Color"
        Me.Opt_TxtClrByAcad.Size = New System.Drawing.Size(147, 19)
        Me.Opt_TxtClrByAcad.Location = New System.Drawing.Point(14, 74)
        Me.Opt_TxtClrByAcad.TabIndex = 14
        Me.Opt_TxtClrByAcad.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByAcad.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_TxtClrByAcad.CausesValidation = True
        Me.Opt_TxtClrByAcad.Enabled = True
        Me.Opt_TxtClrByAcad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_TxtClrByAcad.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_TxtClrByAcad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_TxtClrByAcad.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_TxtClrByAcad.TabStop = True
        Me.Opt_TxtClrByAcad.Checked = False
        Me.Opt_TxtClrByAcad.Visible = True
        Me.Opt_TxtClrByAcad.Name = "Opt_TxtClrByAcad"
        '
        'Opt_TxtClrByExcel
        '
        Me.Opt_TxtClrByExcel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByExcel.Text = "By Excel Color"
        Me.Opt_TxtClrByExcel.Size = New System.Drawing.Size(139, 22)
        Me.Opt_TxtClrByExcel.Location = New System.Drawing.Point(14, 46)
        Me.Opt_TxtClrByExcel.TabIndex = 13
        Me.Opt_TxtClrByExcel.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByExcel.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_TxtClrByExcel.CausesValidation = True
        Me.Opt_TxtClrByExcel.Enabled = True
        Me.Opt_TxtClrByExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_TxtClrByExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_TxtClrByExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_TxtClrByExcel.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_TxtClrByExcel.TabStop = True
        Me.Opt_TxtClrByExcel.Checked = False
        Me.Opt_TxtClrByExcel.Visible = True
        Me.Opt_TxtClrByExcel.Name = "Opt_TxtClrByExcel"
        '
        'Opt_TxtClrByLayer
        '
        Me.Opt_TxtClrByLayer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByLayer.Text = "By Layer(Current)"
        Me.Opt_TxtClrByLayer.Size = New System.Drawing.Size(127, 27)
        Me.Opt_TxtClrByLayer.Location = New System.Drawing.Point(14, 18)
        Me.Opt_TxtClrByLayer.TabIndex = 12
        Me.Opt_TxtClrByLayer.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Opt_TxtClrByLayer.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_TxtClrByLayer.CausesValidation = True
        Me.Opt_TxtClrByLayer.Enabled = True
        Me.Opt_TxtClrByLayer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_TxtClrByLayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_TxtClrByLayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_TxtClrByLayer.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Opt_TxtClrByLayer.TabStop = True
        Me.Opt_TxtClrByLayer.Checked = False
        Me.Opt_TxtClrByLayer.Visible = True
        Me.Opt_TxtClrByLayer.Name = "Opt_TxtClrByLayer"
        '
        'Label1
        '
        Me.Label1.Text = "Color:"
        Me.Label1.Size = New System.Drawing.Size(34, 17)
        Me.Label1.Location = New System.Drawing.Point(17, 103)
        Me.Label1.TabIndex = 24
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
        '
        'Options
        '
        Me.Options.Text = "Other Options"
        Me.Options.Size = New System.Drawing.Size(173, 118)
        Me.Options.Location = New System.Drawing.Point(13, 103)
        Me.Options.TabIndex = 20
        Me.Options.BackColor = System.Drawing.SystemColors.Control
        Me.Options.Enabled = True
        Me.Options.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Options.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Options.Visible = True
        Me.Options.Padding = New System.Windows.Forms.Padding(0)
        Me.Options.Name = "Options"
        '
        'Txt_Decimal
        '
        Me.Txt_Decimal.AutoSize = False
        Me.Txt_Decimal.Size = New System.Drawing.Size(26, 20)
        Me.Txt_Decimal.Location = New System.Drawing.Point(63, 83)
        Me.Txt_Decimal.TabIndex = 6
        Me.Txt_Decimal.Text = "2"
        Me.Txt_Decimal.AcceptsReturn = True
        Me.Txt_Decimal.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_Decimal.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Decimal.CausesValidation = True
        Me.Txt_Decimal.Enabled = True
        Me.Txt_Decimal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Decimal.HideSelection = True
        Me.Txt_Decimal.ReadOnly = False
        Me.Txt_Decimal.MaxLength = 0
        Me.Txt_Decimal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Decimal.MultiLine = False
        Me.Txt_Decimal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Decimal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_Decimal.TabStop = True
        Me.Txt_Decimal.Visible = True
        Me.Txt_Decimal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Decimal.Name = "Txt_Decimal"
        '
        'Txt_Scale
        '
        Me.Txt_Scale.AutoSize = False
        Me.Txt_Scale.Size = New System.Drawing.Size(46, 20)
        Me.Txt_Scale.Location = New System.Drawing.Point(63, 54)
        Me.Txt_Scale.TabIndex = 5
        Me.Txt_Scale.Text = "1.0"
        Me.Txt_Scale.AcceptsReturn = True
        Me.Txt_Scale.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_Scale.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_Scale.CausesValidation = True
        Me.Txt_Scale.Enabled = True
        Me.Txt_Scale.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_Scale.HideSelection = True
        Me.Txt_Scale.ReadOnly = False
        Me.Txt_Scale.MaxLength = 0
        Me.Txt_Scale.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_Scale.MultiLine = False
        Me.Txt_Scale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_Scale.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_Scale.TabStop = True
        Me.Txt_Scale.Visible = True
        Me.Txt_Scale.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Scale.Name = "Txt_Scale"
        '
        'Chk_CellText
        '
        Me.Chk_CellText.Text = "Cell Text"
        Me.Chk_CellText.Size = New System.Drawing.Size(69, 26)
        Me.Chk_CellText.Location = New System.Drawing.Point(97, 18)
        Me.Chk_CellText.TabIndex = 4
        Me.Chk_CellText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_CellText.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Chk_CellText.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.Chk_CellText.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_CellText.CausesValidation = True
        Me.Chk_CellText.Enabled = True
        Me.Chk_CellText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_CellText.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CellText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_CellText.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Chk_CellText.TabStop = True
        Me.Chk_CellText.Visible = True
        Me.Chk_CellText.Name = "Chk_CellText"
        '
        'Chk_CellBorders
        '
        Me.Chk_CellBorders.Text = "Cell Borders"
        Me.Chk_CellBorders.Size = New System.Drawing.Size(79, 26)
        Me.Chk_CellBorders.Location = New System.Drawing.Point(16, 18)
        Me.Chk_CellBorders.TabIndex = 3
        Me.Chk_CellBorders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_CellBorders.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Chk_CellBorders.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.Chk_CellBorders.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_CellBorders.CausesValidation = True
        Me.Chk_CellBorders.Enabled = True
        Me.Chk_CellBorders.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_CellBorders.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_CellBorders.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_CellBorders.Appearance = System.Windows.Forms.Appearance.Normal
        Me.Chk_CellBorders.TabStop = True
        Me.Chk_CellBorders.Visible = True
        Me.Chk_CellBorders.Name = "Chk_CellBorders"
        '
        'Label4
        '
        Me.Label4.Text = "Decimal:"
        Me.Label4.Size = New System.Drawing.Size(44, 14)
        Me.Label4.Location = New System.Drawing.Point(16, 86)
        Me.Label4.TabIndex = 27
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Enabled = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.UseMnemonic = True
        Me.Label4.Visible = True
        Me.Label4.AutoSize = False
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        Me.Label3.Text = "Scale:"
        Me.Label3.Size = New System.Drawing.Size(32, 14)
        Me.Label3.Location = New System.Drawing.Point(16, 57)
        Me.Label3.TabIndex = 26
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Enabled = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.UseMnemonic = True
        Me.Label3.Visible = True
        Me.Label3.AutoSize = False
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label3.Name = "Label3"
        '
        'Layer
        '
        Me.Layer.Text = "Layer Overrides"
        Me.Layer.Size = New System.Drawing.Size(173, 81)
        Me.Layer.Location = New System.Drawing.Point(14, 9)
        Me.Layer.TabIndex = 0
        Me.Layer.BackColor = System.Drawing.SystemColors.Control
        Me.Layer.Enabled = True
        Me.Layer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Layer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Layer.Visible = True
        Me.Layer.Padding = New System.Windows.Forms.Padding(0)
        Me.Layer.Name = "Layer"
        '
        'Txt_LayerLine
        '
        Me.Txt_LayerLine.AutoSize = False
        Me.Txt_LayerLine.Size = New System.Drawing.Size(111, 21)
        Me.Txt_LayerLine.Location = New System.Drawing.Point(45, 49)
        Me.Txt_LayerLine.TabIndex = 2
        Me.Txt_LayerLine.AcceptsReturn = True
        Me.Txt_LayerLine.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_LayerLine.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_LayerLine.CausesValidation = True
        Me.Txt_LayerLine.Enabled = True
        Me.Txt_LayerLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_LayerLine.HideSelection = True
        Me.Txt_LayerLine.ReadOnly = False
        Me.Txt_LayerLine.MaxLength = 0
        Me.Txt_LayerLine.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_LayerLine.MultiLine = False
        Me.Txt_LayerLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_LayerLine.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_LayerLine.TabStop = True
        Me.Txt_LayerLine.Visible = True
        Me.Txt_LayerLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_LayerLine.Name = "Txt_LayerLine"
        '
        'Txt_LayerText
        '
        Me.Txt_LayerText.AutoSize = False
        Me.Txt_LayerText.Size = New System.Drawing.Size(111, 21)
        Me.Txt_LayerText.Location = New System.Drawing.Point(45, 21)
        Me.Txt_LayerText.TabIndex = 1
        Me.Txt_LayerText.AcceptsReturn = True
        Me.Txt_LayerText.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Txt_LayerText.BackColor = System.Drawing.SystemColors.Window
        Me.Txt_LayerText.CausesValidation = True
        Me.Txt_LayerText.Enabled = True
        Me.Txt_LayerText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txt_LayerText.HideSelection = True
        Me.Txt_LayerText.ReadOnly = False
        Me.Txt_LayerText.MaxLength = 0
        Me.Txt_LayerText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txt_LayerText.MultiLine = False
        Me.Txt_LayerText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt_LayerText.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.Txt_LayerText.TabStop = True
        Me.Txt_LayerText.Visible = True
        Me.Txt_LayerText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_LayerText.Name = "Txt_LayerText"
        '
        'Label_Line
        '
        Me.Label_Line.Text = "Line:"
        Me.Label_Line.Size = New System.Drawing.Size(33, 20)
        Me.Label_Line.Location = New System.Drawing.Point(13, 49)
        Me.Label_Line.TabIndex = 23
        Me.Label_Line.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label_Line.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Line.Enabled = True
        Me.Label_Line.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Line.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Line.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Line.UseMnemonic = True
        Me.Label_Line.Visible = True
        Me.Label_Line.AutoSize = False
        Me.Label_Line.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Line.Name = "Label_Line"
        '
        'Label_Text
        '
        Me.Label_Text.Text = "Text:"
        Me.Label_Text.Size = New System.Drawing.Size(34, 18)
        Me.Label_Text.Location = New System.Drawing.Point(13, 22)
        Me.Label_Text.TabIndex = 19
        Me.Label_Text.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label_Text.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Text.Enabled = True
        Me.Label_Text.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Text.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_Text.UseMnemonic = True
        Me.Label_Text.Visible = True
        Me.Label_Text.AutoSize = False
        Me.Label_Text.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Text.Name = "Label_Text"
        '
        'Frm_Setup
        '
        Me.Controls.Add(Cmd_Ok)
        Me.Controls.Add(Cmd_Cancel)
        Me.Controls.Add(LineColor)
        Me.Controls.Add(TextColor)
        Me.Controls.Add(Options)
        Me.Controls.Add(Layer)
        Me.LineColor.Controls.Add(Cmd_LineClr)
        Me.LineColor.Controls.Add(Txt_LineClrIndex)
        Me.LineColor.Controls.Add(Opt_LineClrByAcad)
        Me.LineColor.Controls.Add(Opt_LineClrByExcel)
        Me.LineColor.Controls.Add(Opt_LineClrByLayer)
        Me.LineColor.Controls.Add(Label2)
        Me.TextColor.Controls.Add(Cmd_TxtClr)
        Me.TextColor.Controls.Add(Txt_TxtClrIndex)
        Me.TextColor.Controls.Add(Opt_TxtClrByAcad)
        Me.TextColor.Controls.Add(Opt_TxtClrByExcel)
        Me.TextColor.Controls.Add(Opt_TxtClrByLayer)
        Me.TextColor.Controls.Add(Label1)
        Me.Options.Controls.Add(Txt_Decimal)
        Me.Options.Controls.Add(Txt_Scale)
        Me.Options.Controls.Add(Chk_CellText)
        Me.Options.Controls.Add(Chk_CellBorders)
        Me.Options.Controls.Add(Label4)
        Me.Options.Controls.Add(Label3)
        Me.Layer.Controls.Add(Txt_LayerLine)
        Me.Layer.Controls.Add(Txt_LayerText)
        Me.Layer.Controls.Add(Label_Line)
        Me.Layer.Controls.Add(Label_Text)
        Me.LineColor.ResumeLayout(False)
        Me.TextColor.ResumeLayout(False)
        Me.Options.ResumeLayout(False)
        Me.Layer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
