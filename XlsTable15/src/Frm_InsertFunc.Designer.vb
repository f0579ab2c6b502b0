<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_InsertFunc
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
	Public WithEvents Cmb_Value As System.Windows.Forms.ComboBox
	Public WithEvents Cmb_Tag As System.Windows.Forms.ComboBox
	Public WithEvents Chk_AttrCal As System.Windows.Forms.CheckBox
	Public WithEvents Cmb_Func As System.Windows.Forms.ComboBox
	Public WithEvents Cmb_Block As System.Windows.Forms.ComboBox
	Public WithEvents Label_Equal As System.Windows.Forms.Label
	Public WithEvents Label_Value As System.Windows.Forms.Label
	Public WithEvents Label_Tag As System.Windows.Forms.Label
	Public WithEvents Label_Block As System.Windows.Forms.Label
	Public WithEvents Label_Layer As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Txt_LFactor As System.Windows.Forms.TextBox
	Public WithEvents Cmb_LLayer As System.Windows.Forms.ComboBox
	Public WithEvents Cmb_LEntity As System.Windows.Forms.ComboBox
	Public WithEvents Label_LFactor As System.Windows.Forms.Label
	Public WithEvents Label_LLayer As System.Windows.Forms.Label
	Public WithEvents Label_LEntity As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Txt_AFactor As System.Windows.Forms.TextBox
	Public WithEvents Cmb_AEntity As System.Windows.Forms.ComboBox
	Public WithEvents Cmb_ALayer As System.Windows.Forms.ComboBox
	Public WithEvents Label_AFactor As System.Windows.Forms.Label
	Public WithEvents Label_AEntity As System.Windows.Forms.Label
	Public WithEvents Label_ALayer As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Opt_Length As System.Windows.Forms.RadioButton
	Public WithEvents Opt_Area As System.Windows.Forms.RadioButton
	Public WithEvents Opt_Block As System.Windows.Forms.RadioButton
	Public WithEvents Cmd_Cancel As System.Windows.Forms.Button
	Public WithEvents Cmd_Ok As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_InsertFunc))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Cmb_Value = New System.Windows.Forms.ComboBox
		Me.Cmb_Tag = New System.Windows.Forms.ComboBox
		Me.Chk_AttrCal = New System.Windows.Forms.CheckBox
		Me.Cmb_Func = New System.Windows.Forms.ComboBox
		Me.Cmb_Block = New System.Windows.Forms.ComboBox
		Me.Label_Equal = New System.Windows.Forms.Label
		Me.Label_Value = New System.Windows.Forms.Label
		Me.Label_Tag = New System.Windows.Forms.Label
		Me.Label_Block = New System.Windows.Forms.Label
		Me.Label_Layer = New System.Windows.Forms.Label
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Txt_LFactor = New System.Windows.Forms.TextBox
		Me.Cmb_LLayer = New System.Windows.Forms.ComboBox
		Me.Cmb_LEntity = New System.Windows.Forms.ComboBox
		Me.Label_LFactor = New System.Windows.Forms.Label
		Me.Label_LLayer = New System.Windows.Forms.Label
		Me.Label_LEntity = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Txt_AFactor = New System.Windows.Forms.TextBox
		Me.Cmb_AEntity = New System.Windows.Forms.ComboBox
		Me.Cmb_ALayer = New System.Windows.Forms.ComboBox
		Me.Label_AFactor = New System.Windows.Forms.Label
		Me.Label_AEntity = New System.Windows.Forms.Label
		Me.Label_ALayer = New System.Windows.Forms.Label
		Me.Opt_Length = New System.Windows.Forms.RadioButton
		Me.Opt_Area = New System.Windows.Forms.RadioButton
		Me.Opt_Block = New System.Windows.Forms.RadioButton
		Me.Cmd_Cancel = New System.Windows.Forms.Button
		Me.Cmd_Ok = New System.Windows.Forms.Button
		Me.Frame1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Insert Function"
		Me.ClientSize = New System.Drawing.Size(520, 334)
		Me.Location = New System.Drawing.Point(181, 172)
		Me.Icon = CType(resources.GetObject("Frm_InsertFunc.Icon"), System.Drawing.Icon)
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
		Me.Name = "Frm_InsertFunc"
		Me.Frame1.Text = "CAD Block Calculate"
		Me.Frame1.Size = New System.Drawing.Size(495, 80)
		Me.Frame1.Location = New System.Drawing.Point(16, 39)
		Me.Frame1.TabIndex = 7
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Enabled = True
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Visible = True
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.Name = "Frame1"
		Me.Cmb_Value.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_Value.Location = New System.Drawing.Point(248, 48)
		Me.Cmb_Value.TabIndex = 28
		Me.Cmb_Value.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_Value.CausesValidation = True
		Me.Cmb_Value.Enabled = True
		Me.Cmb_Value.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_Value.IntegralHeight = True
		Me.Cmb_Value.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_Value.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_Value.Sorted = False
		Me.Cmb_Value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
		Me.Cmb_Value.TabStop = True
		Me.Cmb_Value.Visible = True
		Me.Cmb_Value.Name = "Cmb_Value"
		Me.Cmb_Tag.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_Tag.Location = New System.Drawing.Point(56, 48)
		Me.Cmb_Tag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_Tag.TabIndex = 18
		Me.Cmb_Tag.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_Tag.CausesValidation = True
		Me.Cmb_Tag.Enabled = True
		Me.Cmb_Tag.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_Tag.IntegralHeight = True
		Me.Cmb_Tag.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_Tag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_Tag.Sorted = False
		Me.Cmb_Tag.TabStop = True
		Me.Cmb_Tag.Visible = True
		Me.Cmb_Tag.Name = "Cmb_Tag"
		Me.Chk_AttrCal.Text = "Attribute"
		Me.Chk_AttrCal.Size = New System.Drawing.Size(84, 16)
		Me.Chk_AttrCal.Location = New System.Drawing.Point(400, 20)
		Me.Chk_AttrCal.TabIndex = 17
		Me.Chk_AttrCal.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Chk_AttrCal.FlatStyle = System.Windows.Forms.FlatStyle.Standard
		Me.Chk_AttrCal.BackColor = System.Drawing.SystemColors.Control
		Me.Chk_AttrCal.CausesValidation = True
		Me.Chk_AttrCal.Enabled = True
		Me.Chk_AttrCal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Chk_AttrCal.Cursor = System.Windows.Forms.Cursors.Default
		Me.Chk_AttrCal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Chk_AttrCal.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Chk_AttrCal.TabStop = True
		Me.Chk_AttrCal.CheckState = System.Windows.Forms.CheckState.Unchecked
		Me.Chk_AttrCal.Visible = True
		Me.Chk_AttrCal.Name = "Chk_AttrCal"
		Me.Cmb_Func.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_Func.Location = New System.Drawing.Point(248, 17)
		Me.Cmb_Func.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_Func.TabIndex = 8
		Me.Cmb_Func.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_Func.CausesValidation = True
		Me.Cmb_Func.Enabled = True
		Me.Cmb_Func.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_Func.IntegralHeight = True
		Me.Cmb_Func.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_Func.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_Func.Sorted = False
		Me.Cmb_Func.TabStop = True
		Me.Cmb_Func.Visible = True
		Me.Cmb_Func.Name = "Cmb_Func"
		Me.Cmb_Block.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
		Me.Cmb_Block.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_Block.Location = New System.Drawing.Point(56, 16)
		Me.Cmb_Block.TabIndex = 29
		Me.Cmb_Block.Name = "Cmb_Block"
		Me.Label_Equal.Text = "="
		Me.Label_Equal.Size = New System.Drawing.Size(10, 14)
		Me.Label_Equal.Location = New System.Drawing.Point(149, 48)
		Me.Label_Equal.TabIndex = 21
		Me.Label_Equal.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_Equal.BackColor = System.Drawing.SystemColors.Control
		Me.Label_Equal.Enabled = True
		Me.Label_Equal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Equal.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Equal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Equal.UseMnemonic = True
		Me.Label_Equal.Visible = True
		Me.Label_Equal.AutoSize = False
		Me.Label_Equal.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_Equal.Name = "Label_Equal"
		Me.Label_Value.Text = "Value:"
		Me.Label_Value.Size = New System.Drawing.Size(93, 16)
		Me.Label_Value.Location = New System.Drawing.Point(208, 53)
		Me.Label_Value.TabIndex = 20
		Me.Label_Value.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_Value.BackColor = System.Drawing.SystemColors.Control
		Me.Label_Value.Enabled = True
		Me.Label_Value.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Value.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Value.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Value.UseMnemonic = True
		Me.Label_Value.Visible = True
		Me.Label_Value.AutoSize = False
		Me.Label_Value.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_Value.Name = "Label_Value"
		Me.Label_Tag.Text = "Tag:"
		Me.Label_Tag.Size = New System.Drawing.Size(81, 14)
		Me.Label_Tag.Location = New System.Drawing.Point(16, 53)
		Me.Label_Tag.TabIndex = 19
		Me.Label_Tag.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_Tag.BackColor = System.Drawing.SystemColors.Control
		Me.Label_Tag.Enabled = True
		Me.Label_Tag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Tag.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Tag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Tag.UseMnemonic = True
		Me.Label_Tag.Visible = True
		Me.Label_Tag.AutoSize = False
		Me.Label_Tag.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_Tag.Name = "Label_Tag"
		Me.Label_Block.Text = "Block:"
		Me.Label_Block.Size = New System.Drawing.Size(40, 14)
		Me.Label_Block.Location = New System.Drawing.Point(16, 19)
		Me.Label_Block.TabIndex = 10
		Me.Label_Block.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_Block.BackColor = System.Drawing.SystemColors.Control
		Me.Label_Block.Enabled = True
		Me.Label_Block.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Block.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Block.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Block.UseMnemonic = True
		Me.Label_Block.Visible = True
		Me.Label_Block.AutoSize = False
		Me.Label_Block.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_Block.Name = "Label_Block"
		Me.Label_Layer.Text = "Layer:"
		Me.Label_Layer.Size = New System.Drawing.Size(64, 20)
		Me.Label_Layer.Location = New System.Drawing.Point(208, 19)
		Me.Label_Layer.TabIndex = 9
		Me.Label_Layer.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_Layer.BackColor = System.Drawing.SystemColors.Control
		Me.Label_Layer.Enabled = True
		Me.Label_Layer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_Layer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_Layer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_Layer.UseMnemonic = True
		Me.Label_Layer.Visible = True
		Me.Label_Layer.AutoSize = False
		Me.Label_Layer.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_Layer.Name = "Label_Layer"
		Me.Frame3.Text = "CAD Length Calculate"
		Me.Frame3.Size = New System.Drawing.Size(495, 52)
		Me.Frame3.Location = New System.Drawing.Point(16, 243)
		Me.Frame3.TabIndex = 6
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Enabled = True
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Visible = True
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.Name = "Frame3"
		Me.Txt_LFactor.AutoSize = False
		Me.Txt_LFactor.Size = New System.Drawing.Size(43, 21)
		Me.Txt_LFactor.Location = New System.Drawing.Point(440, 20)
		Me.Txt_LFactor.TabIndex = 26
		Me.Txt_LFactor.Text = "1"
		Me.Txt_LFactor.AcceptsReturn = True
		Me.Txt_LFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Txt_LFactor.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_LFactor.CausesValidation = True
		Me.Txt_LFactor.Enabled = True
		Me.Txt_LFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_LFactor.HideSelection = True
		Me.Txt_LFactor.ReadOnly = False
		Me.Txt_LFactor.MaxLength = 0
		Me.Txt_LFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_LFactor.MultiLine = False
		Me.Txt_LFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_LFactor.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Txt_LFactor.TabStop = True
		Me.Txt_LFactor.Visible = True
		Me.Txt_LFactor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Txt_LFactor.Name = "Txt_LFactor"
		Me.Cmb_LLayer.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_LLayer.Location = New System.Drawing.Point(248, 20)
		Me.Cmb_LLayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_LLayer.TabIndex = 15
		Me.Cmb_LLayer.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_LLayer.CausesValidation = True
		Me.Cmb_LLayer.Enabled = True
		Me.Cmb_LLayer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_LLayer.IntegralHeight = True
		Me.Cmb_LLayer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_LLayer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_LLayer.Sorted = False
		Me.Cmb_LLayer.TabStop = True
		Me.Cmb_LLayer.Visible = True
		Me.Cmb_LLayer.Name = "Cmb_LLayer"
		Me.Cmb_LEntity.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_LEntity.Location = New System.Drawing.Point(56, 20)
		Me.Cmb_LEntity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_LEntity.TabIndex = 13
		Me.Cmb_LEntity.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_LEntity.CausesValidation = True
		Me.Cmb_LEntity.Enabled = True
		Me.Cmb_LEntity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_LEntity.IntegralHeight = True
		Me.Cmb_LEntity.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_LEntity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_LEntity.Sorted = False
		Me.Cmb_LEntity.TabStop = True
		Me.Cmb_LEntity.Visible = True
		Me.Cmb_LEntity.Name = "Cmb_LEntity"
		Me.Label_LFactor.Text = "Factor:"
		Me.Label_LFactor.Size = New System.Drawing.Size(57, 17)
		Me.Label_LFactor.Location = New System.Drawing.Point(400, 22)
		Me.Label_LFactor.TabIndex = 27
		Me.Label_LFactor.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_LFactor.BackColor = System.Drawing.SystemColors.Control
		Me.Label_LFactor.Enabled = True
		Me.Label_LFactor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_LFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_LFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_LFactor.UseMnemonic = True
		Me.Label_LFactor.Visible = True
		Me.Label_LFactor.AutoSize = False
		Me.Label_LFactor.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_LFactor.Name = "Label_LFactor"
		Me.Label_LLayer.Text = "Layer:"
		Me.Label_LLayer.Size = New System.Drawing.Size(59, 14)
		Me.Label_LLayer.Location = New System.Drawing.Point(208, 23)
		Me.Label_LLayer.TabIndex = 16
		Me.Label_LLayer.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_LLayer.BackColor = System.Drawing.SystemColors.Control
		Me.Label_LLayer.Enabled = True
		Me.Label_LLayer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_LLayer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_LLayer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_LLayer.UseMnemonic = True
		Me.Label_LLayer.Visible = True
		Me.Label_LLayer.AutoSize = False
		Me.Label_LLayer.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_LLayer.Name = "Label_LLayer"
		Me.Label_LEntity.Text = "Entity:"
		Me.Label_LEntity.Size = New System.Drawing.Size(90, 15)
		Me.Label_LEntity.Location = New System.Drawing.Point(16, 23)
		Me.Label_LEntity.TabIndex = 14
		Me.Label_LEntity.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_LEntity.BackColor = System.Drawing.SystemColors.Control
		Me.Label_LEntity.Enabled = True
		Me.Label_LEntity.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_LEntity.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_LEntity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_LEntity.UseMnemonic = True
		Me.Label_LEntity.Visible = True
		Me.Label_LEntity.AutoSize = False
		Me.Label_LEntity.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_LEntity.Name = "Label_LEntity"
		Me.Frame2.Text = "CAD Area Calculate"
		Me.Frame2.Size = New System.Drawing.Size(495, 52)
		Me.Frame2.Location = New System.Drawing.Point(16, 155)
		Me.Frame2.TabIndex = 5
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Enabled = True
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Visible = True
		Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame2.Name = "Frame2"
		Me.Txt_AFactor.AutoSize = False
		Me.Txt_AFactor.Size = New System.Drawing.Size(43, 21)
		Me.Txt_AFactor.Location = New System.Drawing.Point(440, 19)
		Me.Txt_AFactor.TabIndex = 24
		Me.Txt_AFactor.Text = "1"
		Me.Txt_AFactor.AcceptsReturn = True
		Me.Txt_AFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.Txt_AFactor.BackColor = System.Drawing.SystemColors.Window
		Me.Txt_AFactor.CausesValidation = True
		Me.Txt_AFactor.Enabled = True
		Me.Txt_AFactor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Txt_AFactor.HideSelection = True
		Me.Txt_AFactor.ReadOnly = False
		Me.Txt_AFactor.MaxLength = 0
		Me.Txt_AFactor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Txt_AFactor.MultiLine = False
		Me.Txt_AFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Txt_AFactor.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.Txt_AFactor.TabStop = True
		Me.Txt_AFactor.Visible = True
		Me.Txt_AFactor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Txt_AFactor.Name = "Txt_AFactor"
		Me.Cmb_AEntity.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_AEntity.Location = New System.Drawing.Point(56, 19)
		Me.Cmb_AEntity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_AEntity.TabIndex = 22
		Me.Cmb_AEntity.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_AEntity.CausesValidation = True
		Me.Cmb_AEntity.Enabled = True
		Me.Cmb_AEntity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_AEntity.IntegralHeight = True
		Me.Cmb_AEntity.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_AEntity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_AEntity.Sorted = False
		Me.Cmb_AEntity.TabStop = True
		Me.Cmb_AEntity.Visible = True
		Me.Cmb_AEntity.Name = "Cmb_AEntity"
		Me.Cmb_ALayer.Size = New System.Drawing.Size(143, 20)
		Me.Cmb_ALayer.Location = New System.Drawing.Point(248, 19)
		Me.Cmb_ALayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Cmb_ALayer.TabIndex = 11
		Me.Cmb_ALayer.BackColor = System.Drawing.SystemColors.Window
		Me.Cmb_ALayer.CausesValidation = True
		Me.Cmb_ALayer.Enabled = True
		Me.Cmb_ALayer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Cmb_ALayer.IntegralHeight = True
		Me.Cmb_ALayer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmb_ALayer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmb_ALayer.Sorted = False
		Me.Cmb_ALayer.TabStop = True
		Me.Cmb_ALayer.Visible = True
		Me.Cmb_ALayer.Name = "Cmb_ALayer"
		Me.Label_AFactor.Text = "Factor:"
		Me.Label_AFactor.Size = New System.Drawing.Size(57, 17)
		Me.Label_AFactor.Location = New System.Drawing.Point(400, 21)
		Me.Label_AFactor.TabIndex = 25
		Me.Label_AFactor.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_AFactor.BackColor = System.Drawing.SystemColors.Control
		Me.Label_AFactor.Enabled = True
		Me.Label_AFactor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_AFactor.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_AFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_AFactor.UseMnemonic = True
		Me.Label_AFactor.Visible = True
		Me.Label_AFactor.AutoSize = False
		Me.Label_AFactor.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_AFactor.Name = "Label_AFactor"
		Me.Label_AEntity.Text = "Entity:"
		Me.Label_AEntity.Size = New System.Drawing.Size(90, 14)
		Me.Label_AEntity.Location = New System.Drawing.Point(16, 22)
		Me.Label_AEntity.TabIndex = 23
		Me.Label_AEntity.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_AEntity.BackColor = System.Drawing.SystemColors.Control
		Me.Label_AEntity.Enabled = True
		Me.Label_AEntity.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_AEntity.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_AEntity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_AEntity.UseMnemonic = True
		Me.Label_AEntity.Visible = True
		Me.Label_AEntity.AutoSize = False
		Me.Label_AEntity.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_AEntity.Name = "Label_AEntity"
		Me.Label_ALayer.Text = "Layer:"
		Me.Label_ALayer.Size = New System.Drawing.Size(59, 14)
		Me.Label_ALayer.Location = New System.Drawing.Point(208, 22)
		Me.Label_ALayer.TabIndex = 12
		Me.Label_ALayer.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label_ALayer.BackColor = System.Drawing.SystemColors.Control
		Me.Label_ALayer.Enabled = True
		Me.Label_ALayer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_ALayer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label_ALayer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label_ALayer.UseMnemonic = True
		Me.Label_ALayer.Visible = True
		Me.Label_ALayer.AutoSize = False
		Me.Label_ALayer.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label_ALayer.Name = "Label_ALayer"
		Me.Opt_Length.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Length.Text = "Length Calculate"
		Me.Opt_Length.Size = New System.Drawing.Size(126, 17)
		Me.Opt_Length.Location = New System.Drawing.Point(16, 217)
		Me.Opt_Length.TabIndex = 4
		Me.Opt_Length.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Length.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_Length.CausesValidation = True
		Me.Opt_Length.Enabled = True
		Me.Opt_Length.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_Length.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_Length.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_Length.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_Length.TabStop = True
		Me.Opt_Length.Checked = False
		Me.Opt_Length.Visible = True
		Me.Opt_Length.Name = "Opt_Length"
		Me.Opt_Area.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Area.Text = "Area Calculate"
		Me.Opt_Area.Size = New System.Drawing.Size(110, 17)
		Me.Opt_Area.Location = New System.Drawing.Point(16, 128)
		Me.Opt_Area.TabIndex = 3
		Me.Opt_Area.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Area.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_Area.CausesValidation = True
		Me.Opt_Area.Enabled = True
		Me.Opt_Area.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_Area.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_Area.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_Area.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_Area.TabStop = True
		Me.Opt_Area.Checked = False
		Me.Opt_Area.Visible = True
		Me.Opt_Area.Name = "Opt_Area"
		Me.Opt_Block.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Block.Text = "Block Calculate"
		Me.Opt_Block.Size = New System.Drawing.Size(118, 15)
		Me.Opt_Block.Location = New System.Drawing.Point(16, 13)
		Me.Opt_Block.TabIndex = 2
		Me.Opt_Block.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Opt_Block.BackColor = System.Drawing.SystemColors.Control
		Me.Opt_Block.CausesValidation = True
		Me.Opt_Block.Enabled = True
		Me.Opt_Block.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Opt_Block.Cursor = System.Windows.Forms.Cursors.Default
		Me.Opt_Block.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Opt_Block.Appearance = System.Windows.Forms.Appearance.Normal
		Me.Opt_Block.TabStop = True
		Me.Opt_Block.Checked = False
		Me.Opt_Block.Visible = True
		Me.Opt_Block.Name = "Opt_Block"
		Me.Cmd_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton = Me.Cmd_Cancel
		Me.Cmd_Cancel.Text = "&Cancel"
		Me.Cmd_Cancel.Size = New System.Drawing.Size(71, 21)
		Me.Cmd_Cancel.Location = New System.Drawing.Point(304, 303)
		Me.Cmd_Cancel.TabIndex = 1
		Me.Cmd_Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cmd_Cancel.CausesValidation = True
		Me.Cmd_Cancel.Enabled = True
		Me.Cmd_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Cancel.TabStop = True
		Me.Cmd_Cancel.Name = "Cmd_Cancel"
		Me.Cmd_Ok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Cmd_Ok.Text = "&OK"
		Me.AcceptButton = Me.Cmd_Ok
		Me.Cmd_Ok.Size = New System.Drawing.Size(68, 21)
		Me.Cmd_Ok.Location = New System.Drawing.Point(144, 303)
		Me.Cmd_Ok.TabIndex = 0
		Me.Cmd_Ok.BackColor = System.Drawing.SystemColors.Control
		Me.Cmd_Ok.CausesValidation = True
		Me.Cmd_Ok.Enabled = True
		Me.Cmd_Ok.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cmd_Ok.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cmd_Ok.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cmd_Ok.TabStop = True
		Me.Cmd_Ok.Name = "Cmd_Ok"
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Frame3)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Opt_Length)
		Me.Controls.Add(Opt_Area)
		Me.Controls.Add(Opt_Block)
		Me.Controls.Add(Cmd_Cancel)
		Me.Controls.Add(Cmd_Ok)
		Me.Frame1.Controls.Add(Cmb_Value)
		Me.Frame1.Controls.Add(Cmb_Tag)
		Me.Frame1.Controls.Add(Chk_AttrCal)
		Me.Frame1.Controls.Add(Cmb_Func)
		Me.Frame1.Controls.Add(Cmb_Block)
		Me.Frame1.Controls.Add(Label_Equal)
		Me.Frame1.Controls.Add(Label_Value)
		Me.Frame1.Controls.Add(Label_Tag)
		Me.Frame1.Controls.Add(Label_Block)
		Me.Frame1.Controls.Add(Label_Layer)
		Me.Frame3.Controls.Add(Txt_LFactor)
		Me.Frame3.Controls.Add(Cmb_LLayer)
		Me.Frame3.Controls.Add(Cmb_LEntity)
		Me.Frame3.Controls.Add(Label_LFactor)
		Me.Frame3.Controls.Add(Label_LLayer)
		Me.Frame3.Controls.Add(Label_LEntity)
		Me.Frame2.Controls.Add(Txt_AFactor)
		Me.Frame2.Controls.Add(Cmb_AEntity)
		Me.Frame2.Controls.Add(Cmb_ALayer)
		Me.Frame2.Controls.Add(Label_AFactor)
		Me.Frame2.Controls.Add(Label_AEntity)
		Me.Frame2.Controls.Add(Label_ALayer)
		Me.Frame1.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
