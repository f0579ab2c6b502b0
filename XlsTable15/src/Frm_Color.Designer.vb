Partial Class Frm_Color
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_Color))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Pict_Color = New System.Windows.Forms.PictureBox
		Me.Cmd_Cancel = New System.Windows.Forms.Button
		Me.Cmd_OK = New System.Windows.Forms.Button
		Me.Txt_ColorIndex = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Pict_Up = New System.Windows.Forms.Panel
		Me._Image_UpColor_0 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_1 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_2 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_3 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_4 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_5 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_6 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_7 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_8 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_9 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_10 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_11 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_12 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_13 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_14 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_15 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_16 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_17 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_18 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_19 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_20 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_21 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_22 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_23 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_24 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_25 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_26 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_27 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_28 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_29 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_30 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_31 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_32 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_33 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_34 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_35 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_36 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_37 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_38 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_39 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_40 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_41 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_42 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_43 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_44 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_45 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_46 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_47 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_48 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_49 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_50 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_51 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_52 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_53 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_54 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_55 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_56 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_57 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_58 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_59 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_60 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_61 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_62 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_63 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_64 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_65 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_66 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_67 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_68 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_69 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_70 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_71 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_72 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_73 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_74 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_75 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_76 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_77 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_78 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_79 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_80 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_81 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_82 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_83 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_84 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_85 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_86 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_87 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_88 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_89 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_90 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_91 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_92 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_93 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_94 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_95 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_96 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_97 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_98 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_99 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_100 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_101 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_102 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_103 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_104 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_105 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_106 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_107 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_108 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_109 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_110 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_111 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_112 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_113 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_114 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_115 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_116 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_117 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_118 = New System.Windows.Forms.PictureBox
		Me._Image_UpColor_119 = New System.Windows.Forms.PictureBox
		Me.Pict_Down = New System.Windows.Forms.Panel
		Me._Image_Down_0 = New System.Windows.Forms.PictureBox
		Me._Image_Down_1 = New System.Windows.Forms.PictureBox
		Me._Image_Down_2 = New System.Windows.Forms.PictureBox
		Me._Image_Down_3 = New System.Windows.Forms.PictureBox
		Me._Image_Down_4 = New System.Windows.Forms.PictureBox
		Me._Image_Down_5 = New System.Windows.Forms.PictureBox
		Me._Image_Down_6 = New System.Windows.Forms.PictureBox
		Me._Image_Down_7 = New System.Windows.Forms.PictureBox
		Me._Image_Down_8 = New System.Windows.Forms.PictureBox
		Me._Image_Down_9 = New System.Windows.Forms.PictureBox
		Me._Image_Down_10 = New System.Windows.Forms.PictureBox
		Me._Image_Down_11 = New System.Windows.Forms.PictureBox
		Me._Image_Down_12 = New System.Windows.Forms.PictureBox
		Me._Image_Down_13 = New System.Windows.Forms.PictureBox
		Me._Image_Down_14 = New System.Windows.Forms.PictureBox
		Me._Image_Down_15 = New System.Windows.Forms.PictureBox
		Me._Image_Down_16 = New System.Windows.Forms.PictureBox
		Me._Image_Down_17 = New System.Windows.Forms.PictureBox
		Me._Image_Down_18 = New System.Windows.Forms.PictureBox
		Me._Image_Down_19 = New System.Windows.Forms.PictureBox
		Me._Image_Down_20 = New System.Windows.Forms.PictureBox
		Me._Image_Down_21 = New System.Windows.Forms.PictureBox
		Me._Image_Down_22 = New System.Windows.Forms.PictureBox
		Me._Image_Down_23 = New System.Windows.Forms.PictureBox
		Me._Image_Down_24 = New System.Windows.Forms.PictureBox
		Me._Image_Down_25 = New System.Windows.Forms.PictureBox
		Me._Image_Down_26 = New System.Windows.Forms.PictureBox
		Me._Image_Down_27 = New System.Windows.Forms.PictureBox
		Me._Image_Down_28 = New System.Windows.Forms.PictureBox
		Me._Image_Down_29 = New System.Windows.Forms.PictureBox
		Me._Image_Down_30 = New System.Windows.Forms.PictureBox
		Me._Image_Down_31 = New System.Windows.Forms.PictureBox
		Me._Image_Down_32 = New System.Windows.Forms.PictureBox
		Me._Image_Down_33 = New System.Windows.Forms.PictureBox
		Me._Image_Down_34 = New System.Windows.Forms.PictureBox
		Me._Image_Down_35 = New System.Windows.Forms.PictureBox
		Me._Image_Down_36 = New System.Windows.Forms.PictureBox
		Me._Image_Down_37 = New System.Windows.Forms.PictureBox
		Me._Image_Down_38 = New System.Windows.Forms.PictureBox
		Me._Image_Down_39 = New System.Windows.Forms.PictureBox
		Me._Image_Down_40 = New System.Windows.Forms.PictureBox
		Me._Image_Down_41 = New System.Windows.Forms.PictureBox
		Me._Image_Down_42 = New System.Windows.Forms.PictureBox
		Me._Image_Down_43 = New System.Windows.Forms.PictureBox
		Me._Image_Down_44 = New System.Windows.Forms.PictureBox
		Me._Image_Down_45 = New System.Windows.Forms.PictureBox
		Me._Image_Down_46 = New System.Windows.Forms.PictureBox
		Me._Image_Down_47 = New System.Windows.Forms.PictureBox
		Me._Image_Down_48 = New System.Windows.Forms.PictureBox
		Me._Image_Down_49 = New System.Windows.Forms.PictureBox
		Me._Image_Down_50 = New System.Windows.Forms.PictureBox
		Me._Image_Down_51 = New System.Windows.Forms.PictureBox
		Me._Image_Down_52 = New System.Windows.Forms.PictureBox
		Me._Image_Down_53 = New System.Windows.Forms.PictureBox
		Me._Image_Down_54 = New System.Windows.Forms.PictureBox
		Me._Image_Down_55 = New System.Windows.Forms.PictureBox
		Me._Image_Down_56 = New System.Windows.Forms.PictureBox
		Me._Image_Down_57 = New System.Windows.Forms.PictureBox
		Me._Image_Down_58 = New System.Windows.Forms.PictureBox
		Me._Image_Down_59 = New System.Windows.Forms.PictureBox
		Me._Image_Down_60 = New System.Windows.Forms.PictureBox
		Me._Image_Down_61 = New System.Windows.Forms.PictureBox
		Me._Image_Down_62 = New System.Windows.Forms.PictureBox
		Me._Image_Down_63 = New System.Windows.Forms.PictureBox
		Me._Image_Down_64 = New System.Windows.Forms.PictureBox
		Me._Image_Down_65 = New System.Windows.Forms.PictureBox
		Me._Image_Down_66 = New System.Windows.Forms.PictureBox
		Me._Image_Down_67 = New System.Windows.Forms.PictureBox
		Me._Image_Down_68 = New System.Windows.Forms.PictureBox
		Me._Image_Down_69 = New System.Windows.Forms.PictureBox
		Me._Image_Down_70 = New System.Windows.Forms.PictureBox
		Me._Image_Down_71 = New System.Windows.Forms.PictureBox
		Me._Image_Down_72 = New System.Windows.Forms.PictureBox
		Me._Image_Down_73 = New System.Windows.Forms.PictureBox
		Me._Image_Down_74 = New System.Windows.Forms.PictureBox
		Me._Image_Down_75 = New System.Windows.Forms.PictureBox
		Me._Image_Down_76 = New System.Windows.Forms.PictureBox
		Me._Image_Down_77 = New System.Windows.Forms.PictureBox
		Me._Image_Down_78 = New System.Windows.Forms.PictureBox
		Me._Image_Down_79 = New System.Windows.Forms.PictureBox
		Me._Image_Down_80 = New System.Windows.Forms.PictureBox
		Me._Image_Down_81 = New System.Windows.Forms.PictureBox
		Me._Image_Down_82 = New System.Windows.Forms.PictureBox
		Me._Image_Down_83 = New System.Windows.Forms.PictureBox
		Me._Image_Down_84 = New System.Windows.Forms.PictureBox
		Me._Image_Down_85 = New System.Windows.Forms.PictureBox
		Me._Image_Down_86 = New System.Windows.Forms.PictureBox
		Me._Image_Down_87 = New System.Windows.Forms.PictureBox
		Me._Image_Down_88 = New System.Windows.Forms.PictureBox
		Me._Image_Down_89 = New System.Windows.Forms.PictureBox
		Me._Image_Down_90 = New System.Windows.Forms.PictureBox
		Me._Image_Down_91 = New System.Windows.Forms.PictureBox
		Me._Image_Down_92 = New System.Windows.Forms.PictureBox
		Me._Image_Down_93 = New System.Windows.Forms.PictureBox
		Me._Image_Down_94 = New System.Windows.Forms.PictureBox
		Me._Image_Down_95 = New System.Windows.Forms.PictureBox
		Me._Image_Down_96 = New System.Windows.Forms.PictureBox
		Me._Image_Down_97 = New System.Windows.Forms.PictureBox
		Me._Image_Down_98 = New System.Windows.Forms.PictureBox
		Me._Image_Down_99 = New System.Windows.Forms.PictureBox
		Me._Image_Down_100 = New System.Windows.Forms.PictureBox
		Me._Image_Down_101 = New System.Windows.Forms.PictureBox
		Me._Image_Down_102 = New System.Windows.Forms.PictureBox
		Me._Image_Down_103 = New System.Windows.Forms.PictureBox
		Me._Image_Down_104 = New System.Windows.Forms.PictureBox
		Me._Image_Down_105 = New System.Windows.Forms.PictureBox
		Me._Image_Down_106 = New System.Windows.Forms.PictureBox
		Me._Image_Down_107 = New System.Windows.Forms.PictureBox
		Me._Image_Down_108 = New System.Windows.Forms.PictureBox
		Me._Image_Down_109 = New System.Windows.Forms.PictureBox
		Me._Image_Down_110 = New System.Windows.Forms.PictureBox
		Me._Image_Down_111 = New System.Windows.Forms.PictureBox
		Me._Image_Down_112 = New System.Windows.Forms.PictureBox
		Me._Image_Down_113 = New System.Windows.Forms.PictureBox
		Me._Image_Down_114 = New System.Windows.Forms.PictureBox
		Me._Image_Down_115 = New System.Windows.Forms.PictureBox
		Me._Image_Down_116 = New System.Windows.Forms.PictureBox
		Me._Image_Down_117 = New System.Windows.Forms.PictureBox
		Me._Image_Down_118 = New System.Windows.Forms.PictureBox
		Me._Image_Down_119 = New System.Windows.Forms.PictureBox
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Pict_Gray = New System.Windows.Forms.Panel
		Me._Image_Gray_0 = New System.Windows.Forms.PictureBox
		Me._Image_Gray_1 = New System.Windows.Forms.PictureBox
		Me._Image_Gray_2 = New System.Windows.Forms.PictureBox
		Me._Image_Gray_3 = New System.Windows.Forms.PictureBox
		Me._Image_Gray_4 = New System.Windows.Forms.PictureBox
		Me._Image_Gray_5 = New System.Windows.Forms.PictureBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Pict_Regular = New System.Windows.Forms.Panel
		Me._Image_Color_0 = New System.Windows.Forms.PictureBox
		Me._Image_Color_1 = New System.Windows.Forms.PictureBox
		Me._Image_Color_2 = New System.Windows.Forms.PictureBox
		Me._Image_Color_3 = New System.Windows.Forms.PictureBox
		Me._Image_Color_4 = New System.Windows.Forms.PictureBox
		Me._Image_Color_5 = New System.Windows.Forms.PictureBox
		Me._Image_Color_6 = New System.Windows.Forms.PictureBox
		Me._Image_Color_7 = New System.Windows.Forms.PictureBox
		Me._Image_Color_8 = New System.Windows.Forms.PictureBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Image_Color = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image_Down = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image_Gray = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Image_UpColor = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.Frame3.SuspendLayout()
		Me.Pict_Up.SuspendLayout()
		Me.Pict_Down.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Pict_Gray.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.Pict_Regular.SuspendLayout()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		CType(Me.Image_Color, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image_Down, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image_Gray, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image_UpColor, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Text = "Select Color"
		Me.ClientSize = New System.Drawing.Size(381, 315)
		Me.Location = New System.Drawing.Point(3, 22)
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
		Me.Name = "Frm_Color"
		Pict_Color.Size = New System.Drawing.Size(23, 23)
		Pict_Color.Location = New System.Drawing.Point(215, 232)
		Pict_Color.TabIndex = 11
		Pict_Color.Dock = System.Windows.Forms.DockStyle.None
		Pict_Color.BackColor = System.Drawing.SystemColors.Control
		Pict_Color.CausesValidation = True
		Pict_Color.Enabled = True
		Pict_Color.ForeColor = System.Drawing.SystemColors.ControlText
		Pict_Color.Cursor = System.Windows.Forms.Cursors.Default
		Pict_Color.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pict_Color.TabStop = True
		Pict_Color.Visible = True
		Pict_Color.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		Pict_Color.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Pict_Color.Name = "Pict_Color"
		Cmd_Cancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CancelButton = Cmd_Cancel
		Cmd_Cancel.Text = "Cancel"
		Cmd_Cancel.Size = New System.Drawing.Size(68, 21)
		Cmd_Cancel.Location = New System.Drawing.Point(225, 280)
		Cmd_Cancel.TabIndex = 10
		Cmd_Cancel.BackColor = System.Drawing.SystemColors.Control
		Cmd_Cancel.CausesValidation = True
		Cmd_Cancel.Enabled = True
		Cmd_Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Cmd_Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Cmd_Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Cmd_Cancel.TabStop = True
		Cmd_Cancel.Name = "Cmd_Cancel"
		Cmd_OK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Cmd_OK.Text = "OK"
		Me.AcceptButton = Cmd_OK
		Cmd_OK.Size = New System.Drawing.Size(68, 21)
		Cmd_OK.Location = New System.Drawing.Point(89, 280)
		Cmd_OK.TabIndex = 9
		Cmd_OK.BackColor = System.Drawing.SystemColors.Control
		Cmd_OK.CausesValidation = True
		Cmd_OK.Enabled = True
		Cmd_OK.ForeColor = System.Drawing.SystemColors.ControlText
		Cmd_OK.Cursor = System.Windows.Forms.Cursors.Default
		Cmd_OK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Cmd_OK.TabStop = True
		Cmd_OK.Name = "Cmd_OK"
		Txt_ColorIndex.AutoSize = False
		Txt_ColorIndex.Size = New System.Drawing.Size(118, 23)
		Txt_ColorIndex.Location = New System.Drawing.Point(84, 232)
		Txt_ColorIndex.TabIndex = 8
		Txt_ColorIndex.AcceptsReturn = True
		Txt_ColorIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Txt_ColorIndex.BackColor = System.Drawing.SystemColors.Window
		Txt_ColorIndex.CausesValidation = True
		Txt_ColorIndex.Enabled = True
		Txt_ColorIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Txt_ColorIndex.HideSelection = True
		Txt_ColorIndex.ReadOnly = False
		Txt_ColorIndex.MaxLength = 0
		Txt_ColorIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Txt_ColorIndex.Multiline = False
		Txt_ColorIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Txt_ColorIndex.ScrollBars = System.Windows.Forms.ScrollBars.None
		Txt_ColorIndex.TabStop = True
		Txt_ColorIndex.Visible = True
		Txt_ColorIndex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Txt_ColorIndex.Name = "Txt_ColorIndex"
		Frame3.Text = "Full Color Palette"
		Frame3.Size = New System.Drawing.Size(355, 151)
		Frame3.Location = New System.Drawing.Point(13, 67)
		Frame3.TabIndex = 4
		Frame3.BackColor = System.Drawing.SystemColors.Control
		Frame3.Enabled = True
		Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame3.Visible = True
		Frame3.Padding = New System.Windows.Forms.Padding(0)
		Frame3.Name = "Frame3"
		Pict_Up.Size = New System.Drawing.Size(328, 56)
		Pict_Up.Location = New System.Drawing.Point(13, 21)
		Pict_Up.BackgroundImage = CType(resources.GetObject("Pict_Up.BackgroundImage"), System.Drawing.Image)
		Pict_Up.TabIndex = 6
		Pict_Up.Dock = System.Windows.Forms.DockStyle.None
		Pict_Up.BackColor = System.Drawing.Color.Transparent
		Pict_Up.CausesValidation = True
		Pict_Up.Enabled = True
		Pict_Up.ForeColor = System.Drawing.SystemColors.ControlText
		Pict_Up.Cursor = System.Windows.Forms.Cursors.Default
		Pict_Up.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pict_Up.TabStop = True
		Pict_Up.Visible = True
		Pict_Up.BorderStyle = System.Windows.Forms.BorderStyle.None
		Pict_Up.Name = "Pict_Up"
		_Image_UpColor_0.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_0.Location = New System.Drawing.Point(1, 45)
		_Image_UpColor_0.Enabled = True
		_Image_UpColor_0.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_0.Visible = True
		_Image_UpColor_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_0.Name = "_Image_UpColor_0"
		_Image_UpColor_1.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_1.Location = New System.Drawing.Point(1, 34)
		_Image_UpColor_1.Enabled = True
		_Image_UpColor_1.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_1.Visible = True
		_Image_UpColor_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_1.Name = "_Image_UpColor_1"
		_Image_UpColor_2.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_2.Location = New System.Drawing.Point(1, 23)
		_Image_UpColor_2.Enabled = True
		_Image_UpColor_2.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_2.Visible = True
		_Image_UpColor_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_2.Name = "_Image_UpColor_2"
		_Image_UpColor_3.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_3.Location = New System.Drawing.Point(1, 12)
		_Image_UpColor_3.Enabled = True
		_Image_UpColor_3.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_3.Visible = True
		_Image_UpColor_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_3.Name = "_Image_UpColor_3"
		_Image_UpColor_4.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_4.Location = New System.Drawing.Point(1, 1)
		_Image_UpColor_4.Enabled = True
		_Image_UpColor_4.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_4.Visible = True
		_Image_UpColor_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_4.Name = "_Image_UpColor_4"
		_Image_UpColor_5.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_5.Location = New System.Drawing.Point(15, 45)
		_Image_UpColor_5.Enabled = True
		_Image_UpColor_5.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_5.Visible = True
		_Image_UpColor_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_5.Name = "_Image_UpColor_5"
		_Image_UpColor_6.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_6.Location = New System.Drawing.Point(15, 34)
		_Image_UpColor_6.Enabled = True
		_Image_UpColor_6.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_6.Visible = True
		_Image_UpColor_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_6.Name = "_Image_UpColor_6"
		_Image_UpColor_7.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_7.Location = New System.Drawing.Point(15, 23)
		_Image_UpColor_7.Enabled = True
		_Image_UpColor_7.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_7.Visible = True
		_Image_UpColor_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_7.Name = "_Image_UpColor_7"
		_Image_UpColor_8.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_8.Location = New System.Drawing.Point(15, 12)
		_Image_UpColor_8.Enabled = True
		_Image_UpColor_8.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_8.Visible = True
		_Image_UpColor_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_8.Name = "_Image_UpColor_8"
		_Image_UpColor_9.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_9.Location = New System.Drawing.Point(15, 1)
		_Image_UpColor_9.Enabled = True
		_Image_UpColor_9.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_9.Visible = True
		_Image_UpColor_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_9.Name = "_Image_UpColor_9"
		_Image_UpColor_10.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_10.Location = New System.Drawing.Point(28, 45)
		_Image_UpColor_10.Enabled = True
		_Image_UpColor_10.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_10.Visible = True
		_Image_UpColor_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_10.Name = "_Image_UpColor_10"
		_Image_UpColor_11.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_11.Location = New System.Drawing.Point(28, 34)
		_Image_UpColor_11.Enabled = True
		_Image_UpColor_11.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_11.Visible = True
		_Image_UpColor_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_11.Name = "_Image_UpColor_11"
		_Image_UpColor_12.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_12.Location = New System.Drawing.Point(28, 23)
		_Image_UpColor_12.Enabled = True
		_Image_UpColor_12.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_12.Visible = True
		_Image_UpColor_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_12.Name = "_Image_UpColor_12"
		_Image_UpColor_13.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_13.Location = New System.Drawing.Point(28, 12)
		_Image_UpColor_13.Enabled = True
		_Image_UpColor_13.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_13.Visible = True
		_Image_UpColor_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_13.Name = "_Image_UpColor_13"
		_Image_UpColor_14.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_14.Location = New System.Drawing.Point(28, 1)
		_Image_UpColor_14.Enabled = True
		_Image_UpColor_14.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_14.Visible = True
		_Image_UpColor_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_14.Name = "_Image_UpColor_14"
		_Image_UpColor_15.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_15.Location = New System.Drawing.Point(41, 45)
		_Image_UpColor_15.Enabled = True
		_Image_UpColor_15.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_15.Visible = True
		_Image_UpColor_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_15.Name = "_Image_UpColor_15"
		_Image_UpColor_16.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_16.Location = New System.Drawing.Point(41, 34)
		_Image_UpColor_16.Enabled = True
		_Image_UpColor_16.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_16.Visible = True
		_Image_UpColor_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_16.Name = "_Image_UpColor_16"
		_Image_UpColor_17.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_17.Location = New System.Drawing.Point(41, 23)
		_Image_UpColor_17.Enabled = True
		_Image_UpColor_17.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_17.Visible = True
		_Image_UpColor_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_17.Name = "_Image_UpColor_17"
		_Image_UpColor_18.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_18.Location = New System.Drawing.Point(41, 12)
		_Image_UpColor_18.Enabled = True
		_Image_UpColor_18.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_18.Visible = True
		_Image_UpColor_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_18.Name = "_Image_UpColor_18"
		_Image_UpColor_19.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_19.Location = New System.Drawing.Point(41, 1)
		_Image_UpColor_19.Enabled = True
		_Image_UpColor_19.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_19.Visible = True
		_Image_UpColor_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_19.Name = "_Image_UpColor_19"
		_Image_UpColor_20.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_20.Location = New System.Drawing.Point(56, 45)
		_Image_UpColor_20.Enabled = True
		_Image_UpColor_20.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_20.Visible = True
		_Image_UpColor_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_20.Name = "_Image_UpColor_20"
		_Image_UpColor_21.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_21.Location = New System.Drawing.Point(56, 34)
		_Image_UpColor_21.Enabled = True
		_Image_UpColor_21.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_21.Visible = True
		_Image_UpColor_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_21.Name = "_Image_UpColor_21"
		_Image_UpColor_22.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_22.Location = New System.Drawing.Point(56, 23)
		_Image_UpColor_22.Enabled = True
		_Image_UpColor_22.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_22.Visible = True
		_Image_UpColor_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_22.Name = "_Image_UpColor_22"
		_Image_UpColor_23.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_23.Location = New System.Drawing.Point(56, 12)
		_Image_UpColor_23.Enabled = True
		_Image_UpColor_23.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_23.Visible = True
		_Image_UpColor_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_23.Name = "_Image_UpColor_23"
		_Image_UpColor_24.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_24.Location = New System.Drawing.Point(56, 1)
		_Image_UpColor_24.Enabled = True
		_Image_UpColor_24.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_24.Visible = True
		_Image_UpColor_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_24.Name = "_Image_UpColor_24"
		_Image_UpColor_25.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_25.Location = New System.Drawing.Point(69, 45)
		_Image_UpColor_25.Enabled = True
		_Image_UpColor_25.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_25.Visible = True
		_Image_UpColor_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_25.Name = "_Image_UpColor_25"
		_Image_UpColor_26.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_26.Location = New System.Drawing.Point(69, 34)
		_Image_UpColor_26.Enabled = True
		_Image_UpColor_26.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_26.Visible = True
		_Image_UpColor_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_26.Name = "_Image_UpColor_26"
		_Image_UpColor_27.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_27.Location = New System.Drawing.Point(69, 23)
		_Image_UpColor_27.Enabled = True
		_Image_UpColor_27.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_27.Visible = True
		_Image_UpColor_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_27.Name = "_Image_UpColor_27"
		_Image_UpColor_28.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_28.Location = New System.Drawing.Point(69, 12)
		_Image_UpColor_28.Enabled = True
		_Image_UpColor_28.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_28.Visible = True
		_Image_UpColor_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_28.Name = "_Image_UpColor_28"
		_Image_UpColor_29.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_29.Location = New System.Drawing.Point(69, 1)
		_Image_UpColor_29.Enabled = True
		_Image_UpColor_29.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_29.Visible = True
		_Image_UpColor_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_29.Name = "_Image_UpColor_29"
		_Image_UpColor_30.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_30.Location = New System.Drawing.Point(83, 45)
		_Image_UpColor_30.Enabled = True
		_Image_UpColor_30.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_30.Visible = True
		_Image_UpColor_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_30.Name = "_Image_UpColor_30"
		_Image_UpColor_31.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_31.Location = New System.Drawing.Point(83, 34)
		_Image_UpColor_31.Enabled = True
		_Image_UpColor_31.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_31.Visible = True
		_Image_UpColor_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_31.Name = "_Image_UpColor_31"
		_Image_UpColor_32.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_32.Location = New System.Drawing.Point(83, 23)
		_Image_UpColor_32.Enabled = True
		_Image_UpColor_32.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_32.Visible = True
		_Image_UpColor_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_32.Name = "_Image_UpColor_32"
		_Image_UpColor_33.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_33.Location = New System.Drawing.Point(83, 12)
		_Image_UpColor_33.Enabled = True
		_Image_UpColor_33.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_33.Visible = True
		_Image_UpColor_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_33.Name = "_Image_UpColor_33"
		_Image_UpColor_34.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_34.Location = New System.Drawing.Point(83, 1)
		_Image_UpColor_34.Enabled = True
		_Image_UpColor_34.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_34.Visible = True
		_Image_UpColor_34.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_34.Name = "_Image_UpColor_34"
		_Image_UpColor_35.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_35.Location = New System.Drawing.Point(96, 45)
		_Image_UpColor_35.Enabled = True
		_Image_UpColor_35.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_35.Visible = True
		_Image_UpColor_35.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_35.Name = "_Image_UpColor_35"
		_Image_UpColor_36.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_36.Location = New System.Drawing.Point(96, 34)
		_Image_UpColor_36.Enabled = True
		_Image_UpColor_36.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_36.Visible = True
		_Image_UpColor_36.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_36.Name = "_Image_UpColor_36"
		_Image_UpColor_37.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_37.Location = New System.Drawing.Point(96, 23)
		_Image_UpColor_37.Enabled = True
		_Image_UpColor_37.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_37.Visible = True
		_Image_UpColor_37.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_37.Name = "_Image_UpColor_37"
		_Image_UpColor_38.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_38.Location = New System.Drawing.Point(96, 12)
		_Image_UpColor_38.Enabled = True
		_Image_UpColor_38.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_38.Visible = True
		_Image_UpColor_38.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_38.Name = "_Image_UpColor_38"
		_Image_UpColor_39.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_39.Location = New System.Drawing.Point(96, 1)
		_Image_UpColor_39.Enabled = True
		_Image_UpColor_39.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_39.Visible = True
		_Image_UpColor_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_39.Name = "_Image_UpColor_39"
		_Image_UpColor_40.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_40.Location = New System.Drawing.Point(110, 45)
		_Image_UpColor_40.Enabled = True
		_Image_UpColor_40.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_40.Visible = True
		_Image_UpColor_40.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_40.Name = "_Image_UpColor_40"
		_Image_UpColor_41.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_41.Location = New System.Drawing.Point(110, 34)
		_Image_UpColor_41.Enabled = True
		_Image_UpColor_41.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_41.Visible = True
		_Image_UpColor_41.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_41.Name = "_Image_UpColor_41"
		_Image_UpColor_42.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_42.Location = New System.Drawing.Point(110, 23)
		_Image_UpColor_42.Enabled = True
		_Image_UpColor_42.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_42.Visible = True
		_Image_UpColor_42.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_42.Name = "_Image_UpColor_42"
		_Image_UpColor_43.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_43.Location = New System.Drawing.Point(110, 12)
		_Image_UpColor_43.Enabled = True
		_Image_UpColor_43.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_43.Visible = True
		_Image_UpColor_43.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_43.Name = "_Image_UpColor_43"
		_Image_UpColor_44.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_44.Location = New System.Drawing.Point(110, 1)
		_Image_UpColor_44.Enabled = True
		_Image_UpColor_44.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_44.Visible = True
		_Image_UpColor_44.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_44.Name = "_Image_UpColor_44"
		_Image_UpColor_45.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_45.Location = New System.Drawing.Point(124, 45)
		_Image_UpColor_45.Enabled = True
		_Image_UpColor_45.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_45.Visible = True
		_Image_UpColor_45.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_45.Name = "_Image_UpColor_45"
		_Image_UpColor_46.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_46.Location = New System.Drawing.Point(124, 34)
		_Image_UpColor_46.Enabled = True
		_Image_UpColor_46.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_46.Visible = True
		_Image_UpColor_46.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_46.Name = "_Image_UpColor_46"
		_Image_UpColor_47.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_47.Location = New System.Drawing.Point(124, 23)
		_Image_UpColor_47.Enabled = True
		_Image_UpColor_47.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_47.Visible = True
		_Image_UpColor_47.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_47.Name = "_Image_UpColor_47"
		_Image_UpColor_48.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_48.Location = New System.Drawing.Point(124, 12)
		_Image_UpColor_48.Enabled = True
		_Image_UpColor_48.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_48.Visible = True
		_Image_UpColor_48.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_48.Name = "_Image_UpColor_48"
		_Image_UpColor_49.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_49.Location = New System.Drawing.Point(124, 1)
		_Image_UpColor_49.Enabled = True
		_Image_UpColor_49.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_49.Visible = True
		_Image_UpColor_49.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_49.Name = "_Image_UpColor_49"
		_Image_UpColor_50.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_50.Location = New System.Drawing.Point(137, 45)
		_Image_UpColor_50.Enabled = True
		_Image_UpColor_50.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_50.Visible = True
		_Image_UpColor_50.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_50.Name = "_Image_UpColor_50"
		_Image_UpColor_51.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_51.Location = New System.Drawing.Point(137, 34)
		_Image_UpColor_51.Enabled = True
		_Image_UpColor_51.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_51.Visible = True
		_Image_UpColor_51.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_51.Name = "_Image_UpColor_51"
		_Image_UpColor_52.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_52.Location = New System.Drawing.Point(137, 23)
		_Image_UpColor_52.Enabled = True
		_Image_UpColor_52.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_52.Visible = True
		_Image_UpColor_52.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_52.Name = "_Image_UpColor_52"
		_Image_UpColor_53.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_53.Location = New System.Drawing.Point(137, 12)
		_Image_UpColor_53.Enabled = True
		_Image_UpColor_53.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_53.Visible = True
		_Image_UpColor_53.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_53.Name = "_Image_UpColor_53"
		_Image_UpColor_54.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_54.Location = New System.Drawing.Point(137, 1)
		_Image_UpColor_54.Enabled = True
		_Image_UpColor_54.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_54.Visible = True
		_Image_UpColor_54.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_54.Name = "_Image_UpColor_54"
		_Image_UpColor_55.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_55.Location = New System.Drawing.Point(151, 45)
		_Image_UpColor_55.Enabled = True
		_Image_UpColor_55.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_55.Visible = True
		_Image_UpColor_55.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_55.Name = "_Image_UpColor_55"
		_Image_UpColor_56.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_56.Location = New System.Drawing.Point(151, 34)
		_Image_UpColor_56.Enabled = True
		_Image_UpColor_56.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_56.Visible = True
		_Image_UpColor_56.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_56.Name = "_Image_UpColor_56"
		_Image_UpColor_57.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_57.Location = New System.Drawing.Point(151, 23)
		_Image_UpColor_57.Enabled = True
		_Image_UpColor_57.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_57.Visible = True
		_Image_UpColor_57.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_57.Name = "_Image_UpColor_57"
		_Image_UpColor_58.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_58.Location = New System.Drawing.Point(151, 12)
		_Image_UpColor_58.Enabled = True
		_Image_UpColor_58.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_58.Visible = True
		_Image_UpColor_58.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_58.Name = "_Image_UpColor_58"
		_Image_UpColor_59.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_59.Location = New System.Drawing.Point(151, 1)
		_Image_UpColor_59.Enabled = True
		_Image_UpColor_59.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_59.Visible = True
		_Image_UpColor_59.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_59.Name = "_Image_UpColor_59"
		_Image_UpColor_60.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_60.Location = New System.Drawing.Point(164, 45)
		_Image_UpColor_60.Enabled = True
		_Image_UpColor_60.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_60.Visible = True
		_Image_UpColor_60.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_60.Name = "_Image_UpColor_60"
		_Image_UpColor_61.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_61.Location = New System.Drawing.Point(164, 34)
		_Image_UpColor_61.Enabled = True
		_Image_UpColor_61.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_61.Visible = True
		_Image_UpColor_61.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_61.Name = "_Image_UpColor_61"
		_Image_UpColor_62.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_62.Location = New System.Drawing.Point(164, 23)
		_Image_UpColor_62.Enabled = True
		_Image_UpColor_62.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_62.Visible = True
		_Image_UpColor_62.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_62.Name = "_Image_UpColor_62"
		_Image_UpColor_63.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_63.Location = New System.Drawing.Point(164, 12)
		_Image_UpColor_63.Enabled = True
		_Image_UpColor_63.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_63.Visible = True
		_Image_UpColor_63.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_63.Name = "_Image_UpColor_63"
		_Image_UpColor_64.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_64.Location = New System.Drawing.Point(164, 1)
		_Image_UpColor_64.Enabled = True
		_Image_UpColor_64.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_64.Visible = True
		_Image_UpColor_64.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_64.Name = "_Image_UpColor_64"
		_Image_UpColor_65.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_65.Location = New System.Drawing.Point(177, 45)
		_Image_UpColor_65.Enabled = True
		_Image_UpColor_65.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_65.Visible = True
		_Image_UpColor_65.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_65.Name = "_Image_UpColor_65"
		_Image_UpColor_66.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_66.Location = New System.Drawing.Point(177, 34)
		_Image_UpColor_66.Enabled = True
		_Image_UpColor_66.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_66.Visible = True
		_Image_UpColor_66.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_66.Name = "_Image_UpColor_66"
		_Image_UpColor_67.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_67.Location = New System.Drawing.Point(177, 23)
		_Image_UpColor_67.Enabled = True
		_Image_UpColor_67.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_67.Visible = True
		_Image_UpColor_67.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_67.Name = "_Image_UpColor_67"
		_Image_UpColor_68.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_68.Location = New System.Drawing.Point(177, 12)
		_Image_UpColor_68.Enabled = True
		_Image_UpColor_68.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_68.Visible = True
		_Image_UpColor_68.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_68.Name = "_Image_UpColor_68"
		_Image_UpColor_69.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_69.Location = New System.Drawing.Point(177, 1)
		_Image_UpColor_69.Enabled = True
		_Image_UpColor_69.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_69.Visible = True
		_Image_UpColor_69.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_69.Name = "_Image_UpColor_69"
		_Image_UpColor_70.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_70.Location = New System.Drawing.Point(192, 45)
		_Image_UpColor_70.Enabled = True
		_Image_UpColor_70.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_70.Visible = True
		_Image_UpColor_70.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_70.Name = "_Image_UpColor_70"
		_Image_UpColor_71.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_71.Location = New System.Drawing.Point(192, 34)
		_Image_UpColor_71.Enabled = True
		_Image_UpColor_71.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_71.Visible = True
		_Image_UpColor_71.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_71.Name = "_Image_UpColor_71"
		_Image_UpColor_72.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_72.Location = New System.Drawing.Point(192, 23)
		_Image_UpColor_72.Enabled = True
		_Image_UpColor_72.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_72.Visible = True
		_Image_UpColor_72.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_72.Name = "_Image_UpColor_72"
		_Image_UpColor_73.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_73.Location = New System.Drawing.Point(192, 12)
		_Image_UpColor_73.Enabled = True
		_Image_UpColor_73.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_73.Visible = True
		_Image_UpColor_73.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_73.Name = "_Image_UpColor_73"
		_Image_UpColor_74.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_74.Location = New System.Drawing.Point(192, 1)
		_Image_UpColor_74.Enabled = True
		_Image_UpColor_74.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_74.Visible = True
		_Image_UpColor_74.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_74.Name = "_Image_UpColor_74"
		_Image_UpColor_75.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_75.Location = New System.Drawing.Point(205, 45)
		_Image_UpColor_75.Enabled = True
		_Image_UpColor_75.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_75.Visible = True
		_Image_UpColor_75.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_75.Name = "_Image_UpColor_75"
		_Image_UpColor_76.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_76.Location = New System.Drawing.Point(205, 34)
		_Image_UpColor_76.Enabled = True
		_Image_UpColor_76.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_76.Visible = True
		_Image_UpColor_76.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_76.Name = "_Image_UpColor_76"
		_Image_UpColor_77.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_77.Location = New System.Drawing.Point(205, 23)
		_Image_UpColor_77.Enabled = True
		_Image_UpColor_77.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_77.Visible = True
		_Image_UpColor_77.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_77.Name = "_Image_UpColor_77"
		_Image_UpColor_78.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_78.Location = New System.Drawing.Point(205, 12)
		_Image_UpColor_78.Enabled = True
		_Image_UpColor_78.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_78.Visible = True
		_Image_UpColor_78.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_78.Name = "_Image_UpColor_78"
		_Image_UpColor_79.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_79.Location = New System.Drawing.Point(205, 1)
		_Image_UpColor_79.Enabled = True
		_Image_UpColor_79.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_79.Visible = True
		_Image_UpColor_79.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_79.Name = "_Image_UpColor_79"
		_Image_UpColor_80.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_80.Location = New System.Drawing.Point(219, 45)
		_Image_UpColor_80.Enabled = True
		_Image_UpColor_80.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_80.Visible = True
		_Image_UpColor_80.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_80.Name = "_Image_UpColor_80"
		_Image_UpColor_81.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_81.Location = New System.Drawing.Point(219, 34)
		_Image_UpColor_81.Enabled = True
		_Image_UpColor_81.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_81.Visible = True
		_Image_UpColor_81.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_81.Name = "_Image_UpColor_81"
		_Image_UpColor_82.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_82.Location = New System.Drawing.Point(219, 23)
		_Image_UpColor_82.Enabled = True
		_Image_UpColor_82.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_82.Visible = True
		_Image_UpColor_82.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_82.Name = "_Image_UpColor_82"
		_Image_UpColor_83.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_83.Location = New System.Drawing.Point(219, 12)
		_Image_UpColor_83.Enabled = True
		_Image_UpColor_83.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_83.Visible = True
		_Image_UpColor_83.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_83.Name = "_Image_UpColor_83"
		_Image_UpColor_84.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_84.Location = New System.Drawing.Point(219, 1)
		_Image_UpColor_84.Enabled = True
		_Image_UpColor_84.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_84.Visible = True
		_Image_UpColor_84.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_84.Name = "_Image_UpColor_84"
		_Image_UpColor_85.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_85.Location = New System.Drawing.Point(232, 45)
		_Image_UpColor_85.Enabled = True
		_Image_UpColor_85.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_85.Visible = True
		_Image_UpColor_85.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_85.Name = "_Image_UpColor_85"
		_Image_UpColor_86.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_86.Location = New System.Drawing.Point(232, 34)
		_Image_UpColor_86.Enabled = True
		_Image_UpColor_86.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_86.Visible = True
		_Image_UpColor_86.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_86.Name = "_Image_UpColor_86"
		_Image_UpColor_87.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_87.Location = New System.Drawing.Point(232, 23)
		_Image_UpColor_87.Enabled = True
		_Image_UpColor_87.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_87.Visible = True
		_Image_UpColor_87.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_87.Name = "_Image_UpColor_87"
		_Image_UpColor_88.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_88.Location = New System.Drawing.Point(232, 12)
		_Image_UpColor_88.Enabled = True
		_Image_UpColor_88.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_88.Visible = True
		_Image_UpColor_88.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_88.Name = "_Image_UpColor_88"
		_Image_UpColor_89.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_89.Location = New System.Drawing.Point(232, 1)
		_Image_UpColor_89.Enabled = True
		_Image_UpColor_89.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_89.Visible = True
		_Image_UpColor_89.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_89.Name = "_Image_UpColor_89"
		_Image_UpColor_90.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_90.Location = New System.Drawing.Point(246, 45)
		_Image_UpColor_90.Enabled = True
		_Image_UpColor_90.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_90.Visible = True
		_Image_UpColor_90.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_90.Name = "_Image_UpColor_90"
		_Image_UpColor_91.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_91.Location = New System.Drawing.Point(246, 34)
		_Image_UpColor_91.Enabled = True
		_Image_UpColor_91.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_91.Visible = True
		_Image_UpColor_91.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_91.Name = "_Image_UpColor_91"
		_Image_UpColor_92.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_92.Location = New System.Drawing.Point(246, 23)
		_Image_UpColor_92.Enabled = True
		_Image_UpColor_92.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_92.Visible = True
		_Image_UpColor_92.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_92.Name = "_Image_UpColor_92"
		_Image_UpColor_93.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_93.Location = New System.Drawing.Point(246, 12)
		_Image_UpColor_93.Enabled = True
		_Image_UpColor_93.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_93.Visible = True
		_Image_UpColor_93.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_93.Name = "_Image_UpColor_93"
		_Image_UpColor_94.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_94.Location = New System.Drawing.Point(246, 1)
		_Image_UpColor_94.Enabled = True
		_Image_UpColor_94.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_94.Visible = True
		_Image_UpColor_94.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_94.Name = "_Image_UpColor_94"
		_Image_UpColor_95.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_95.Location = New System.Drawing.Point(260, 45)
		_Image_UpColor_95.Enabled = True
		_Image_UpColor_95.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_95.Visible = True
		_Image_UpColor_95.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_95.Name = "_Image_UpColor_95"
		_Image_UpColor_96.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_96.Location = New System.Drawing.Point(260, 34)
		_Image_UpColor_96.Enabled = True
		_Image_UpColor_96.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_96.Visible = True
		_Image_UpColor_96.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_96.Name = "_Image_UpColor_96"
		_Image_UpColor_97.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_97.Location = New System.Drawing.Point(260, 23)
		_Image_UpColor_97.Enabled = True
		_Image_UpColor_97.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_97.Visible = True
		_Image_UpColor_97.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_97.Name = "_Image_UpColor_97"
		_Image_UpColor_98.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_98.Location = New System.Drawing.Point(260, 12)
		_Image_UpColor_98.Enabled = True
		_Image_UpColor_98.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_98.Visible = True
		_Image_UpColor_98.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_98.Name = "_Image_UpColor_98"
		_Image_UpColor_99.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_99.Location = New System.Drawing.Point(260, 1)
		_Image_UpColor_99.Enabled = True
		_Image_UpColor_99.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_99.Visible = True
		_Image_UpColor_99.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_99.Name = "_Image_UpColor_99"
		_Image_UpColor_100.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_100.Location = New System.Drawing.Point(273, 45)
		_Image_UpColor_100.Enabled = True
		_Image_UpColor_100.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_100.Visible = True
		_Image_UpColor_100.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_100.Name = "_Image_UpColor_100"
		_Image_UpColor_101.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_101.Location = New System.Drawing.Point(273, 34)
		_Image_UpColor_101.Enabled = True
		_Image_UpColor_101.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_101.Visible = True
		_Image_UpColor_101.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_101.Name = "_Image_UpColor_101"
		_Image_UpColor_102.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_102.Location = New System.Drawing.Point(273, 23)
		_Image_UpColor_102.Enabled = True
		_Image_UpColor_102.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_102.Visible = True
		_Image_UpColor_102.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_102.Name = "_Image_UpColor_102"
		_Image_UpColor_103.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_103.Location = New System.Drawing.Point(273, 12)
		_Image_UpColor_103.Enabled = True
		_Image_UpColor_103.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_103.Visible = True
		_Image_UpColor_103.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_103.Name = "_Image_UpColor_103"
		_Image_UpColor_104.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_104.Location = New System.Drawing.Point(273, 1)
		_Image_UpColor_104.Enabled = True
		_Image_UpColor_104.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_104.Visible = True
		_Image_UpColor_104.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_104.Name = "_Image_UpColor_104"
		_Image_UpColor_105.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_105.Location = New System.Drawing.Point(286, 45)
		_Image_UpColor_105.Enabled = True
		_Image_UpColor_105.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_105.Visible = True
		_Image_UpColor_105.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_105.Name = "_Image_UpColor_105"
		_Image_UpColor_106.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_106.Location = New System.Drawing.Point(286, 34)
		_Image_UpColor_106.Enabled = True
		_Image_UpColor_106.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_106.Visible = True
		_Image_UpColor_106.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_106.Name = "_Image_UpColor_106"
		_Image_UpColor_107.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_107.Location = New System.Drawing.Point(286, 23)
		_Image_UpColor_107.Enabled = True
		_Image_UpColor_107.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_107.Visible = True
		_Image_UpColor_107.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_107.Name = "_Image_UpColor_107"
		_Image_UpColor_108.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_108.Location = New System.Drawing.Point(286, 12)
		_Image_UpColor_108.Enabled = True
		_Image_UpColor_108.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_108.Visible = True
		_Image_UpColor_108.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_108.Name = "_Image_UpColor_108"
		_Image_UpColor_109.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_109.Location = New System.Drawing.Point(286, 1)
		_Image_UpColor_109.Enabled = True
		_Image_UpColor_109.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_109.Visible = True
		_Image_UpColor_109.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_109.Name = "_Image_UpColor_109"
		_Image_UpColor_110.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_110.Location = New System.Drawing.Point(300, 45)
		_Image_UpColor_110.Enabled = True
		_Image_UpColor_110.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_110.Visible = True
		_Image_UpColor_110.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_110.Name = "_Image_UpColor_110"
		_Image_UpColor_111.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_111.Location = New System.Drawing.Point(300, 34)
		_Image_UpColor_111.Enabled = True
		_Image_UpColor_111.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_111.Visible = True
		_Image_UpColor_111.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_111.Name = "_Image_UpColor_111"
		_Image_UpColor_112.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_112.Location = New System.Drawing.Point(300, 23)
		_Image_UpColor_112.Enabled = True
		_Image_UpColor_112.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_112.Visible = True
		_Image_UpColor_112.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_112.Name = "_Image_UpColor_112"
		_Image_UpColor_113.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_113.Location = New System.Drawing.Point(300, 12)
		_Image_UpColor_113.Enabled = True
		_Image_UpColor_113.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_113.Visible = True
		_Image_UpColor_113.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_113.Name = "_Image_UpColor_113"
		_Image_UpColor_114.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_114.Location = New System.Drawing.Point(300, 1)
		_Image_UpColor_114.Enabled = True
		_Image_UpColor_114.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_114.Visible = True
		_Image_UpColor_114.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_114.Name = "_Image_UpColor_114"
		_Image_UpColor_115.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_115.Location = New System.Drawing.Point(314, 45)
		_Image_UpColor_115.Enabled = True
		_Image_UpColor_115.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_115.Visible = True
		_Image_UpColor_115.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_115.Name = "_Image_UpColor_115"
		_Image_UpColor_116.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_116.Location = New System.Drawing.Point(314, 34)
		_Image_UpColor_116.Enabled = True
		_Image_UpColor_116.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_116.Visible = True
		_Image_UpColor_116.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_116.Name = "_Image_UpColor_116"
		_Image_UpColor_117.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_117.Location = New System.Drawing.Point(314, 23)
		_Image_UpColor_117.Enabled = True
		_Image_UpColor_117.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_117.Visible = True
		_Image_UpColor_117.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_117.Name = "_Image_UpColor_117"
		_Image_UpColor_118.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_118.Location = New System.Drawing.Point(314, 12)
		_Image_UpColor_118.Enabled = True
		_Image_UpColor_118.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_118.Visible = True
		_Image_UpColor_118.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_118.Name = "_Image_UpColor_118"
		_Image_UpColor_119.Size = New System.Drawing.Size(13, 10)
		_Image_UpColor_119.Location = New System.Drawing.Point(314, 1)
		_Image_UpColor_119.Enabled = True
		_Image_UpColor_119.Cursor = System.Windows.Forms.Cursors.Default
		_Image_UpColor_119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_UpColor_119.Visible = True
		_Image_UpColor_119.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_UpColor_119.Name = "_Image_UpColor_119"
		Pict_Down.Size = New System.Drawing.Size(328, 56)
		Pict_Down.Location = New System.Drawing.Point(13, 81)
		Pict_Down.BackgroundImage = CType(resources.GetObject("Pict_Down.BackgroundImage"), System.Drawing.Image)
		Pict_Down.TabIndex = 5
		Pict_Down.Dock = System.Windows.Forms.DockStyle.None
		Pict_Down.BackColor = System.Drawing.Color.Transparent
		Pict_Down.CausesValidation = True
		Pict_Down.Enabled = True
		Pict_Down.ForeColor = System.Drawing.SystemColors.ControlText
		Pict_Down.Cursor = System.Windows.Forms.Cursors.Default
		Pict_Down.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pict_Down.TabStop = True
		Pict_Down.Visible = True
		Pict_Down.BorderStyle = System.Windows.Forms.BorderStyle.None
		Pict_Down.Name = "Pict_Down"
		_Image_Down_0.Size = New System.Drawing.Size(12, 10)
		_Image_Down_0.Location = New System.Drawing.Point(1, 1)
		_Image_Down_0.Enabled = True
		_Image_Down_0.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_0.Visible = True
		_Image_Down_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_0.Name = "_Image_Down_0"
		_Image_Down_1.Size = New System.Drawing.Size(12, 10)
		_Image_Down_1.Location = New System.Drawing.Point(1, 12)
		_Image_Down_1.Enabled = True
		_Image_Down_1.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_1.Visible = True
		_Image_Down_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_1.Name = "_Image_Down_1"
		_Image_Down_2.Size = New System.Drawing.Size(12, 10)
		_Image_Down_2.Location = New System.Drawing.Point(1, 23)
		_Image_Down_2.Enabled = True
		_Image_Down_2.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_2.Visible = True
		_Image_Down_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_2.Name = "_Image_Down_2"
		_Image_Down_3.Size = New System.Drawing.Size(12, 10)
		_Image_Down_3.Location = New System.Drawing.Point(1, 34)
		_Image_Down_3.Enabled = True
		_Image_Down_3.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_3.Visible = True
		_Image_Down_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_3.Name = "_Image_Down_3"
		_Image_Down_4.Size = New System.Drawing.Size(12, 10)
		_Image_Down_4.Location = New System.Drawing.Point(1, 45)
		_Image_Down_4.Enabled = True
		_Image_Down_4.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_4.Visible = True
		_Image_Down_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_4.Name = "_Image_Down_4"
		_Image_Down_5.Size = New System.Drawing.Size(12, 10)
		_Image_Down_5.Location = New System.Drawing.Point(14, 1)
		_Image_Down_5.Enabled = True
		_Image_Down_5.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_5.Visible = True
		_Image_Down_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_5.Name = "_Image_Down_5"
		_Image_Down_6.Size = New System.Drawing.Size(12, 10)
		_Image_Down_6.Location = New System.Drawing.Point(14, 12)
		_Image_Down_6.Enabled = True
		_Image_Down_6.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_6.Visible = True
		_Image_Down_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_6.Name = "_Image_Down_6"
		_Image_Down_7.Size = New System.Drawing.Size(12, 10)
		_Image_Down_7.Location = New System.Drawing.Point(14, 23)
		_Image_Down_7.Enabled = True
		_Image_Down_7.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_7.Visible = True
		_Image_Down_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_7.Name = "_Image_Down_7"
		_Image_Down_8.Size = New System.Drawing.Size(12, 10)
		_Image_Down_8.Location = New System.Drawing.Point(14, 34)
		_Image_Down_8.Enabled = True
		_Image_Down_8.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_8.Visible = True
		_Image_Down_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_8.Name = "_Image_Down_8"
		_Image_Down_9.Size = New System.Drawing.Size(12, 10)
		_Image_Down_9.Location = New System.Drawing.Point(14, 45)
		_Image_Down_9.Enabled = True
		_Image_Down_9.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_9.Visible = True
		_Image_Down_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_9.Name = "_Image_Down_9"
		_Image_Down_10.Size = New System.Drawing.Size(12, 10)
		_Image_Down_10.Location = New System.Drawing.Point(28, 1)
		_Image_Down_10.Enabled = True
		_Image_Down_10.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_10.Visible = True
		_Image_Down_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_10.Name = "_Image_Down_10"
		_Image_Down_11.Size = New System.Drawing.Size(12, 10)
		_Image_Down_11.Location = New System.Drawing.Point(28, 12)
		_Image_Down_11.Enabled = True
		_Image_Down_11.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_11.Visible = True
		_Image_Down_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_11.Name = "_Image_Down_11"
		_Image_Down_12.Size = New System.Drawing.Size(12, 10)
		_Image_Down_12.Location = New System.Drawing.Point(28, 23)
		_Image_Down_12.Enabled = True
		_Image_Down_12.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_12.Visible = True
		_Image_Down_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_12.Name = "_Image_Down_12"
		_Image_Down_13.Size = New System.Drawing.Size(12, 10)
		_Image_Down_13.Location = New System.Drawing.Point(28, 34)
		_Image_Down_13.Enabled = True
		_Image_Down_13.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_13.Visible = True
		_Image_Down_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_13.Name = "_Image_Down_13"
		_Image_Down_14.Size = New System.Drawing.Size(12, 10)
		_Image_Down_14.Location = New System.Drawing.Point(28, 45)
		_Image_Down_14.Enabled = True
		_Image_Down_14.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_14.Visible = True
		_Image_Down_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_14.Name = "_Image_Down_14"
		_Image_Down_15.Size = New System.Drawing.Size(12, 10)
		_Image_Down_15.Location = New System.Drawing.Point(41, 1)
		_Image_Down_15.Enabled = True
		_Image_Down_15.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_15.Visible = True
		_Image_Down_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_15.Name = "_Image_Down_15"
		_Image_Down_16.Size = New System.Drawing.Size(12, 10)
		_Image_Down_16.Location = New System.Drawing.Point(41, 12)
		_Image_Down_16.Enabled = True
		_Image_Down_16.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_16.Visible = True
		_Image_Down_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_16.Name = "_Image_Down_16"
		_Image_Down_17.Size = New System.Drawing.Size(12, 10)
		_Image_Down_17.Location = New System.Drawing.Point(41, 23)
		_Image_Down_17.Enabled = True
		_Image_Down_17.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_17.Visible = True
		_Image_Down_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_17.Name = "_Image_Down_17"
		_Image_Down_18.Size = New System.Drawing.Size(12, 10)
		_Image_Down_18.Location = New System.Drawing.Point(41, 34)
		_Image_Down_18.Enabled = True
		_Image_Down_18.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_18.Visible = True
		_Image_Down_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_18.Name = "_Image_Down_18"
		_Image_Down_19.Size = New System.Drawing.Size(12, 10)
		_Image_Down_19.Location = New System.Drawing.Point(41, 45)
		_Image_Down_19.Enabled = True
		_Image_Down_19.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_19.Visible = True
		_Image_Down_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_19.Name = "_Image_Down_19"
		_Image_Down_20.Size = New System.Drawing.Size(12, 10)
		_Image_Down_20.Location = New System.Drawing.Point(56, 1)
		_Image_Down_20.Enabled = True
		_Image_Down_20.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_20.Visible = True
		_Image_Down_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_20.Name = "_Image_Down_20"
		_Image_Down_21.Size = New System.Drawing.Size(12, 10)
		_Image_Down_21.Location = New System.Drawing.Point(56, 12)
		_Image_Down_21.Enabled = True
		_Image_Down_21.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_21.Visible = True
		_Image_Down_21.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_21.Name = "_Image_Down_21"
		_Image_Down_22.Size = New System.Drawing.Size(12, 10)
		_Image_Down_22.Location = New System.Drawing.Point(56, 23)
		_Image_Down_22.Enabled = True
		_Image_Down_22.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_22.Visible = True
		_Image_Down_22.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_22.Name = "_Image_Down_22"
		_Image_Down_23.Size = New System.Drawing.Size(12, 10)
		_Image_Down_23.Location = New System.Drawing.Point(56, 34)
		_Image_Down_23.Enabled = True
		_Image_Down_23.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_23.Visible = True
		_Image_Down_23.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_23.Name = "_Image_Down_23"
		_Image_Down_24.Size = New System.Drawing.Size(12, 10)
		_Image_Down_24.Location = New System.Drawing.Point(56, 45)
		_Image_Down_24.Enabled = True
		_Image_Down_24.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_24.Visible = True
		_Image_Down_24.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_24.Name = "_Image_Down_24"
		_Image_Down_25.Size = New System.Drawing.Size(12, 10)
		_Image_Down_25.Location = New System.Drawing.Point(69, 1)
		_Image_Down_25.Enabled = True
		_Image_Down_25.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_25.Visible = True
		_Image_Down_25.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_25.Name = "_Image_Down_25"
		_Image_Down_26.Size = New System.Drawing.Size(12, 10)
		_Image_Down_26.Location = New System.Drawing.Point(69, 12)
		_Image_Down_26.Enabled = True
		_Image_Down_26.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_26.Visible = True
		_Image_Down_26.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_26.Name = "_Image_Down_26"
		_Image_Down_27.Size = New System.Drawing.Size(12, 10)
		_Image_Down_27.Location = New System.Drawing.Point(69, 23)
		_Image_Down_27.Enabled = True
		_Image_Down_27.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_27.Visible = True
		_Image_Down_27.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_27.Name = "_Image_Down_27"
		_Image_Down_28.Size = New System.Drawing.Size(12, 10)
		_Image_Down_28.Location = New System.Drawing.Point(69, 34)
		_Image_Down_28.Enabled = True
		_Image_Down_28.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_28.Visible = True
		_Image_Down_28.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_28.Name = "_Image_Down_28"
		_Image_Down_29.Size = New System.Drawing.Size(12, 10)
		_Image_Down_29.Location = New System.Drawing.Point(69, 45)
		_Image_Down_29.Enabled = True
		_Image_Down_29.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_29.Visible = True
		_Image_Down_29.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_29.Name = "_Image_Down_29"
		_Image_Down_30.Size = New System.Drawing.Size(12, 10)
		_Image_Down_30.Location = New System.Drawing.Point(83, 1)
		_Image_Down_30.Enabled = True
		_Image_Down_30.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_30.Visible = True
		_Image_Down_30.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_30.Name = "_Image_Down_30"
		_Image_Down_31.Size = New System.Drawing.Size(12, 10)
		_Image_Down_31.Location = New System.Drawing.Point(83, 12)
		_Image_Down_31.Enabled = True
		_Image_Down_31.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_31.Visible = True
		_Image_Down_31.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_31.Name = "_Image_Down_31"
		_Image_Down_32.Size = New System.Drawing.Size(12, 10)
		_Image_Down_32.Location = New System.Drawing.Point(83, 23)
		_Image_Down_32.Enabled = True
		_Image_Down_32.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_32.Visible = True
		_Image_Down_32.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_32.Name = "_Image_Down_32"
		_Image_Down_33.Size = New System.Drawing.Size(12, 10)
		_Image_Down_33.Location = New System.Drawing.Point(83, 34)
		_Image_Down_33.Enabled = True
		_Image_Down_33.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_33.Visible = True
		_Image_Down_33.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_33.Name = "_Image_Down_33"
		_Image_Down_34.Size = New System.Drawing.Size(12, 10)
		_Image_Down_34.Location = New System.Drawing.Point(83, 45)
		_Image_Down_34.Enabled = True
		_Image_Down_34.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_34.Visible = True
		_Image_Down_34.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_34.Name = "_Image_Down_34"
		_Image_Down_35.Size = New System.Drawing.Size(12, 10)
		_Image_Down_35.Location = New System.Drawing.Point(96, 1)
		_Image_Down_35.Enabled = True
		_Image_Down_35.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_35.Visible = True
		_Image_Down_35.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_35.Name = "_Image_Down_35"
		_Image_Down_36.Size = New System.Drawing.Size(12, 10)
		_Image_Down_36.Location = New System.Drawing.Point(96, 12)
		_Image_Down_36.Enabled = True
		_Image_Down_36.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_36.Visible = True
		_Image_Down_36.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_36.Name = "_Image_Down_36"
		_Image_Down_37.Size = New System.Drawing.Size(12, 10)
		_Image_Down_37.Location = New System.Drawing.Point(96, 23)
		_Image_Down_37.Enabled = True
		_Image_Down_37.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_37.Visible = True
		_Image_Down_37.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_37.Name = "_Image_Down_37"
		_Image_Down_38.Size = New System.Drawing.Size(12, 10)
		_Image_Down_38.Location = New System.Drawing.Point(96, 34)
		_Image_Down_38.Enabled = True
		_Image_Down_38.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_38.Visible = True
		_Image_Down_38.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_38.Name = "_Image_Down_38"
		_Image_Down_39.Size = New System.Drawing.Size(12, 10)
		_Image_Down_39.Location = New System.Drawing.Point(96, 45)
		_Image_Down_39.Enabled = True
		_Image_Down_39.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_39.Visible = True
		_Image_Down_39.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_39.Name = "_Image_Down_39"
		_Image_Down_40.Size = New System.Drawing.Size(12, 10)
		_Image_Down_40.Location = New System.Drawing.Point(110, 1)
		_Image_Down_40.Enabled = True
		_Image_Down_40.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_40.Visible = True
		_Image_Down_40.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_40.Name = "_Image_Down_40"
		_Image_Down_41.Size = New System.Drawing.Size(12, 10)
		_Image_Down_41.Location = New System.Drawing.Point(110, 12)
		_Image_Down_41.Enabled = True
		_Image_Down_41.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_41.Visible = True
		_Image_Down_41.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_41.Name = "_Image_Down_41"
		_Image_Down_42.Size = New System.Drawing.Size(12, 10)
		_Image_Down_42.Location = New System.Drawing.Point(110, 23)
		_Image_Down_42.Enabled = True
		_Image_Down_42.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_42.Visible = True
		_Image_Down_42.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_42.Name = "_Image_Down_42"
		_Image_Down_43.Size = New System.Drawing.Size(12, 10)
		_Image_Down_43.Location = New System.Drawing.Point(110, 34)
		_Image_Down_43.Enabled = True
		_Image_Down_43.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_43.Visible = True
		_Image_Down_43.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_43.Name = "_Image_Down_43"
		_Image_Down_44.Size = New System.Drawing.Size(12, 10)
		_Image_Down_44.Location = New System.Drawing.Point(110, 45)
		_Image_Down_44.Enabled = True
		_Image_Down_44.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_44.Visible = True
		_Image_Down_44.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_44.Name = "_Image_Down_44"
		_Image_Down_45.Size = New System.Drawing.Size(12, 10)
		_Image_Down_45.Location = New System.Drawing.Point(123, 1)
		_Image_Down_45.Enabled = True
		_Image_Down_45.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_45.Visible = True
		_Image_Down_45.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_45.Name = "_Image_Down_45"
		_Image_Down_46.Size = New System.Drawing.Size(12, 10)
		_Image_Down_46.Location = New System.Drawing.Point(123, 12)
		_Image_Down_46.Enabled = True
		_Image_Down_46.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_46.Visible = True
		_Image_Down_46.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_46.Name = "_Image_Down_46"
		_Image_Down_47.Size = New System.Drawing.Size(12, 10)
		_Image_Down_47.Location = New System.Drawing.Point(123, 23)
		_Image_Down_47.Enabled = True
		_Image_Down_47.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_47.Visible = True
		_Image_Down_47.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_47.Name = "_Image_Down_47"
		_Image_Down_48.Size = New System.Drawing.Size(12, 10)
		_Image_Down_48.Location = New System.Drawing.Point(123, 34)
		_Image_Down_48.Enabled = True
		_Image_Down_48.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_48.Visible = True
		_Image_Down_48.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_48.Name = "_Image_Down_48"
		_Image_Down_49.Size = New System.Drawing.Size(12, 10)
		_Image_Down_49.Location = New System.Drawing.Point(123, 45)
		_Image_Down_49.Enabled = True
		_Image_Down_49.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_49.Visible = True
		_Image_Down_49.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_49.Name = "_Image_Down_49"
		_Image_Down_50.Size = New System.Drawing.Size(12, 10)
		_Image_Down_50.Location = New System.Drawing.Point(137, 1)
		_Image_Down_50.Enabled = True
		_Image_Down_50.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_50.Visible = True
		_Image_Down_50.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_50.Name = "_Image_Down_50"
		_Image_Down_51.Size = New System.Drawing.Size(12, 10)
		_Image_Down_51.Location = New System.Drawing.Point(137, 12)
		_Image_Down_51.Enabled = True
		_Image_Down_51.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_51.Visible = True
		_Image_Down_51.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_51.Name = "_Image_Down_51"
		_Image_Down_52.Size = New System.Drawing.Size(12, 10)
		_Image_Down_52.Location = New System.Drawing.Point(137, 23)
		_Image_Down_52.Enabled = True
		_Image_Down_52.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_52.Visible = True
		_Image_Down_52.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_52.Name = "_Image_Down_52"
		_Image_Down_53.Size = New System.Drawing.Size(12, 10)
		_Image_Down_53.Location = New System.Drawing.Point(137, 34)
		_Image_Down_53.Enabled = True
		_Image_Down_53.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_53.Visible = True
		_Image_Down_53.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_53.Name = "_Image_Down_53"
		_Image_Down_54.Size = New System.Drawing.Size(12, 10)
		_Image_Down_54.Location = New System.Drawing.Point(137, 45)
		_Image_Down_54.Enabled = True
		_Image_Down_54.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_54.Visible = True
		_Image_Down_54.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_54.Name = "_Image_Down_54"
		_Image_Down_55.Size = New System.Drawing.Size(12, 10)
		_Image_Down_55.Location = New System.Drawing.Point(150, 1)
		_Image_Down_55.Enabled = True
		_Image_Down_55.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_55.Visible = True
		_Image_Down_55.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_55.Name = "_Image_Down_55"
		_Image_Down_56.Size = New System.Drawing.Size(12, 10)
		_Image_Down_56.Location = New System.Drawing.Point(150, 12)
		_Image_Down_56.Enabled = True
		_Image_Down_56.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_56.Visible = True
		_Image_Down_56.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_56.Name = "_Image_Down_56"
		_Image_Down_57.Size = New System.Drawing.Size(12, 10)
		_Image_Down_57.Location = New System.Drawing.Point(150, 23)
		_Image_Down_57.Enabled = True
		_Image_Down_57.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_57.Visible = True
		_Image_Down_57.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_57.Name = "_Image_Down_57"
		_Image_Down_58.Size = New System.Drawing.Size(12, 10)
		_Image_Down_58.Location = New System.Drawing.Point(150, 34)
		_Image_Down_58.Enabled = True
		_Image_Down_58.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_58.Visible = True
		_Image_Down_58.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_58.Name = "_Image_Down_58"
		_Image_Down_59.Size = New System.Drawing.Size(12, 10)
		_Image_Down_59.Location = New System.Drawing.Point(150, 45)
		_Image_Down_59.Enabled = True
		_Image_Down_59.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_59.Visible = True
		_Image_Down_59.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_59.Name = "_Image_Down_59"
		_Image_Down_60.Size = New System.Drawing.Size(12, 10)
		_Image_Down_60.Location = New System.Drawing.Point(165, 1)
		_Image_Down_60.Enabled = True
		_Image_Down_60.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_60.Visible = True
		_Image_Down_60.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_60.Name = "_Image_Down_60"
		_Image_Down_61.Size = New System.Drawing.Size(12, 10)
		_Image_Down_61.Location = New System.Drawing.Point(165, 12)
		_Image_Down_61.Enabled = True
		_Image_Down_61.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_61.Visible = True
		_Image_Down_61.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_61.Name = "_Image_Down_61"
		_Image_Down_62.Size = New System.Drawing.Size(12, 10)
		_Image_Down_62.Location = New System.Drawing.Point(165, 23)
		_Image_Down_62.Enabled = True
		_Image_Down_62.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_62.Visible = True
		_Image_Down_62.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_62.Name = "_Image_Down_62"
		_Image_Down_63.Size = New System.Drawing.Size(12, 10)
		_Image_Down_63.Location = New System.Drawing.Point(165, 34)
		_Image_Down_63.Enabled = True
		_Image_Down_63.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_63.Visible = True
		_Image_Down_63.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_63.Name = "_Image_Down_63"
		_Image_Down_64.Size = New System.Drawing.Size(12, 10)
		_Image_Down_64.Location = New System.Drawing.Point(165, 45)
		_Image_Down_64.Enabled = True
		_Image_Down_64.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_64.Visible = True
		_Image_Down_64.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_64.Name = "_Image_Down_64"
		_Image_Down_65.Size = New System.Drawing.Size(12, 10)
		_Image_Down_65.Location = New System.Drawing.Point(178, 1)
		_Image_Down_65.Enabled = True
		_Image_Down_65.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_65.Visible = True
		_Image_Down_65.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_65.Name = "_Image_Down_65"
		_Image_Down_66.Size = New System.Drawing.Size(12, 10)
		_Image_Down_66.Location = New System.Drawing.Point(178, 12)
		_Image_Down_66.Enabled = True
		_Image_Down_66.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_66.Visible = True
		_Image_Down_66.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_66.Name = "_Image_Down_66"
		_Image_Down_67.Size = New System.Drawing.Size(12, 10)
		_Image_Down_67.Location = New System.Drawing.Point(178, 23)
		_Image_Down_67.Enabled = True
		_Image_Down_67.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_67.Visible = True
		_Image_Down_67.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_67.Name = "_Image_Down_67"
		_Image_Down_68.Size = New System.Drawing.Size(12, 10)
		_Image_Down_68.Location = New System.Drawing.Point(178, 34)
		_Image_Down_68.Enabled = True
		_Image_Down_68.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_68.Visible = True
		_Image_Down_68.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_68.Name = "_Image_Down_68"
		_Image_Down_69.Size = New System.Drawing.Size(12, 10)
		_Image_Down_69.Location = New System.Drawing.Point(178, 45)
		_Image_Down_69.Enabled = True
		_Image_Down_69.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_69.Visible = True
		_Image_Down_69.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_69.Name = "_Image_Down_69"
		_Image_Down_70.Size = New System.Drawing.Size(12, 10)
		_Image_Down_70.Location = New System.Drawing.Point(192, 1)
		_Image_Down_70.Enabled = True
		_Image_Down_70.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_70.Visible = True
		_Image_Down_70.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_70.Name = "_Image_Down_70"
		_Image_Down_71.Size = New System.Drawing.Size(12, 10)
		_Image_Down_71.Location = New System.Drawing.Point(192, 12)
		_Image_Down_71.Enabled = True
		_Image_Down_71.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_71.Visible = True
		_Image_Down_71.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_71.Name = "_Image_Down_71"
		_Image_Down_72.Size = New System.Drawing.Size(12, 10)
		_Image_Down_72.Location = New System.Drawing.Point(192, 23)
		_Image_Down_72.Enabled = True
		_Image_Down_72.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_72.Visible = True
		_Image_Down_72.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_72.Name = "_Image_Down_72"
		_Image_Down_73.Size = New System.Drawing.Size(12, 10)
		_Image_Down_73.Location = New System.Drawing.Point(192, 34)
		_Image_Down_73.Enabled = True
		_Image_Down_73.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_73.Visible = True
		_Image_Down_73.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_73.Name = "_Image_Down_73"
		_Image_Down_74.Size = New System.Drawing.Size(12, 10)
		_Image_Down_74.Location = New System.Drawing.Point(192, 45)
		_Image_Down_74.Enabled = True
		_Image_Down_74.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_74.Visible = True
		_Image_Down_74.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_74.Name = "_Image_Down_74"
		_Image_Down_75.Size = New System.Drawing.Size(12, 10)
		_Image_Down_75.Location = New System.Drawing.Point(205, 1)
		_Image_Down_75.Enabled = True
		_Image_Down_75.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_75.Visible = True
		_Image_Down_75.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_75.Name = "_Image_Down_75"
		_Image_Down_76.Size = New System.Drawing.Size(12, 10)
		_Image_Down_76.Location = New System.Drawing.Point(205, 12)
		_Image_Down_76.Enabled = True
		_Image_Down_76.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_76.Visible = True
		_Image_Down_76.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_76.Name = "_Image_Down_76"
		_Image_Down_77.Size = New System.Drawing.Size(12, 10)
		_Image_Down_77.Location = New System.Drawing.Point(205, 23)
		_Image_Down_77.Enabled = True
		_Image_Down_77.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_77.Visible = True
		_Image_Down_77.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_77.Name = "_Image_Down_77"
		_Image_Down_78.Size = New System.Drawing.Size(12, 10)
		_Image_Down_78.Location = New System.Drawing.Point(205, 34)
		_Image_Down_78.Enabled = True
		_Image_Down_78.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_78.Visible = True
		_Image_Down_78.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_78.Name = "_Image_Down_78"
		_Image_Down_79.Size = New System.Drawing.Size(12, 10)
		_Image_Down_79.Location = New System.Drawing.Point(205, 45)
		_Image_Down_79.Enabled = True
		_Image_Down_79.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_79.Visible = True
		_Image_Down_79.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_79.Name = "_Image_Down_79"
		_Image_Down_80.Size = New System.Drawing.Size(12, 10)
		_Image_Down_80.Location = New System.Drawing.Point(219, 1)
		_Image_Down_80.Enabled = True
		_Image_Down_80.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_80.Visible = True
		_Image_Down_80.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_80.Name = "_Image_Down_80"
		_Image_Down_81.Size = New System.Drawing.Size(12, 10)
		_Image_Down_81.Location = New System.Drawing.Point(219, 12)
		_Image_Down_81.Enabled = True
		_Image_Down_81.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_81.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_81.Visible = True
		_Image_Down_81.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_81.Name = "_Image_Down_81"
		_Image_Down_82.Size = New System.Drawing.Size(12, 10)
		_Image_Down_82.Location = New System.Drawing.Point(219, 23)
		_Image_Down_82.Enabled = True
		_Image_Down_82.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_82.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_82.Visible = True
		_Image_Down_82.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_82.Name = "_Image_Down_82"
		_Image_Down_83.Size = New System.Drawing.Size(12, 10)
		_Image_Down_83.Location = New System.Drawing.Point(219, 34)
		_Image_Down_83.Enabled = True
		_Image_Down_83.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_83.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_83.Visible = True
		_Image_Down_83.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_83.Name = "_Image_Down_83"
		_Image_Down_84.Size = New System.Drawing.Size(12, 10)
		_Image_Down_84.Location = New System.Drawing.Point(219, 45)
		_Image_Down_84.Enabled = True
		_Image_Down_84.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_84.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_84.Visible = True
		_Image_Down_84.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_84.Name = "_Image_Down_84"
		_Image_Down_85.Size = New System.Drawing.Size(12, 10)
		_Image_Down_85.Location = New System.Drawing.Point(232, 1)
		_Image_Down_85.Enabled = True
		_Image_Down_85.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_85.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_85.Visible = True
		_Image_Down_85.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_85.Name = "_Image_Down_85"
		_Image_Down_86.Size = New System.Drawing.Size(12, 10)
		_Image_Down_86.Location = New System.Drawing.Point(232, 12)
		_Image_Down_86.Enabled = True
		_Image_Down_86.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_86.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_86.Visible = True
		_Image_Down_86.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_86.Name = "_Image_Down_86"
		_Image_Down_87.Size = New System.Drawing.Size(12, 10)
		_Image_Down_87.Location = New System.Drawing.Point(232, 23)
		_Image_Down_87.Enabled = True
		_Image_Down_87.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_87.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_87.Visible = True
		_Image_Down_87.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_87.Name = "_Image_Down_87"
		_Image_Down_88.Size = New System.Drawing.Size(12, 10)
		_Image_Down_88.Location = New System.Drawing.Point(232, 34)
		_Image_Down_88.Enabled = True
		_Image_Down_88.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_88.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_88.Visible = True
		_Image_Down_88.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_88.Name = "_Image_Down_88"
		_Image_Down_89.Size = New System.Drawing.Size(12, 10)
		_Image_Down_89.Location = New System.Drawing.Point(232, 45)
		_Image_Down_89.Enabled = True
		_Image_Down_89.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_89.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_89.Visible = True
		_Image_Down_89.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_89.Name = "_Image_Down_89"
		_Image_Down_90.Size = New System.Drawing.Size(12, 10)
		_Image_Down_90.Location = New System.Drawing.Point(246, 1)
		_Image_Down_90.Enabled = True
		_Image_Down_90.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_90.Visible = True
		_Image_Down_90.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_90.Name = "_Image_Down_90"
		_Image_Down_91.Size = New System.Drawing.Size(12, 10)
		_Image_Down_91.Location = New System.Drawing.Point(246, 12)
		_Image_Down_91.Enabled = True
		_Image_Down_91.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_91.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_91.Visible = True
		_Image_Down_91.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_91.Name = "_Image_Down_91"
		_Image_Down_92.Size = New System.Drawing.Size(12, 10)
		_Image_Down_92.Location = New System.Drawing.Point(246, 23)
		_Image_Down_92.Enabled = True
		_Image_Down_92.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_92.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_92.Visible = True
		_Image_Down_92.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_92.Name = "_Image_Down_92"
		_Image_Down_93.Size = New System.Drawing.Size(12, 10)
		_Image_Down_93.Location = New System.Drawing.Point(246, 34)
		_Image_Down_93.Enabled = True
		_Image_Down_93.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_93.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_93.Visible = True
		_Image_Down_93.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_93.Name = "_Image_Down_93"
		_Image_Down_94.Size = New System.Drawing.Size(12, 10)
		_Image_Down_94.Location = New System.Drawing.Point(246, 45)
		_Image_Down_94.Enabled = True
		_Image_Down_94.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_94.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_94.Visible = True
		_Image_Down_94.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_94.Name = "_Image_Down_94"
		_Image_Down_95.Size = New System.Drawing.Size(12, 10)
		_Image_Down_95.Location = New System.Drawing.Point(259, 1)
		_Image_Down_95.Enabled = True
		_Image_Down_95.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_95.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_95.Visible = True
		_Image_Down_95.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_95.Name = "_Image_Down_95"
		_Image_Down_96.Size = New System.Drawing.Size(12, 10)
		_Image_Down_96.Location = New System.Drawing.Point(259, 12)
		_Image_Down_96.Enabled = True
		_Image_Down_96.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_96.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_96.Visible = True
		_Image_Down_96.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_96.Name = "_Image_Down_96"
		_Image_Down_97.Size = New System.Drawing.Size(12, 10)
		_Image_Down_97.Location = New System.Drawing.Point(259, 23)
		_Image_Down_97.Enabled = True
		_Image_Down_97.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_97.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_97.Visible = True
		_Image_Down_97.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_97.Name = "_Image_Down_97"
		_Image_Down_98.Size = New System.Drawing.Size(12, 10)
		_Image_Down_98.Location = New System.Drawing.Point(259, 34)
		_Image_Down_98.Enabled = True
		_Image_Down_98.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_98.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_98.Visible = True
		_Image_Down_98.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_98.Name = "_Image_Down_98"
		_Image_Down_99.Size = New System.Drawing.Size(12, 10)
		_Image_Down_99.Location = New System.Drawing.Point(259, 45)
		_Image_Down_99.Enabled = True
		_Image_Down_99.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_99.Visible = True
		_Image_Down_99.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_99.Name = "_Image_Down_99"
		_Image_Down_100.Size = New System.Drawing.Size(12, 10)
		_Image_Down_100.Location = New System.Drawing.Point(274, 1)
		_Image_Down_100.Enabled = True
		_Image_Down_100.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_100.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_100.Visible = True
		_Image_Down_100.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_100.Name = "_Image_Down_100"
		_Image_Down_101.Size = New System.Drawing.Size(12, 10)
		_Image_Down_101.Location = New System.Drawing.Point(274, 12)
		_Image_Down_101.Enabled = True
		_Image_Down_101.BackColor = System.Drawing.Color.Transparent
		_Image_Down_101.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_101.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_101.Visible = True
		_Image_Down_101.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_101.Name = "_Image_Down_101"
		_Image_Down_102.Size = New System.Drawing.Size(12, 10)
		_Image_Down_102.Location = New System.Drawing.Point(274, 23)
		_Image_Down_102.Enabled = True
		_Image_Down_102.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_102.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_102.Visible = True
		_Image_Down_102.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_102.Name = "_Image_Down_102"
		_Image_Down_103.Size = New System.Drawing.Size(12, 10)
		_Image_Down_103.Location = New System.Drawing.Point(274, 34)
		_Image_Down_103.Enabled = True
		_Image_Down_103.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_103.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_103.Visible = True
		_Image_Down_103.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_103.Name = "_Image_Down_103"
		_Image_Down_104.Size = New System.Drawing.Size(12, 10)
		_Image_Down_104.Location = New System.Drawing.Point(274, 45)
		_Image_Down_104.Enabled = True
		_Image_Down_104.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_104.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_104.Visible = True
		_Image_Down_104.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_104.Name = "_Image_Down_104"
		_Image_Down_105.Size = New System.Drawing.Size(12, 10)
		_Image_Down_105.Location = New System.Drawing.Point(287, 1)
		_Image_Down_105.Enabled = True
		_Image_Down_105.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_105.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_105.Visible = True
		_Image_Down_105.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_105.Name = "_Image_Down_105"
		_Image_Down_106.Size = New System.Drawing.Size(12, 10)
		_Image_Down_106.Location = New System.Drawing.Point(287, 12)
		_Image_Down_106.Enabled = True
		_Image_Down_106.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_106.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_106.Visible = True
		_Image_Down_106.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_106.Name = "_Image_Down_106"
		_Image_Down_107.Size = New System.Drawing.Size(12, 10)
		_Image_Down_107.Location = New System.Drawing.Point(287, 23)
		_Image_Down_107.Enabled = True
		_Image_Down_107.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_107.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_107.Visible = True
		_Image_Down_107.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_107.Name = "_Image_Down_107"
		_Image_Down_108.Size = New System.Drawing.Size(12, 10)
		_Image_Down_108.Location = New System.Drawing.Point(287, 34)
		_Image_Down_108.Enabled = True
		_Image_Down_108.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_108.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_108.Visible = True
		_Image_Down_108.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_108.Name = "_Image_Down_108"
		_Image_Down_109.Size = New System.Drawing.Size(12, 10)
		_Image_Down_109.Location = New System.Drawing.Point(287, 45)
		_Image_Down_109.Enabled = True
		_Image_Down_109.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_109.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_109.Visible = True
		_Image_Down_109.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_109.Name = "_Image_Down_109"
		_Image_Down_110.Size = New System.Drawing.Size(12, 10)
		_Image_Down_110.Location = New System.Drawing.Point(301, 1)
		_Image_Down_110.Enabled = True
		_Image_Down_110.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_110.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_110.Visible = True
		_Image_Down_110.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_110.Name = "_Image_Down_110"
		_Image_Down_111.Size = New System.Drawing.Size(12, 10)
		_Image_Down_111.Location = New System.Drawing.Point(301, 12)
		_Image_Down_111.Enabled = True
		_Image_Down_111.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_111.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_111.Visible = True
		_Image_Down_111.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_111.Name = "_Image_Down_111"
		_Image_Down_112.Size = New System.Drawing.Size(12, 10)
		_Image_Down_112.Location = New System.Drawing.Point(301, 23)
		_Image_Down_112.Enabled = True
		_Image_Down_112.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_112.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_112.Visible = True
		_Image_Down_112.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_112.Name = "_Image_Down_112"
		_Image_Down_113.Size = New System.Drawing.Size(12, 10)
		_Image_Down_113.Location = New System.Drawing.Point(301, 34)
		_Image_Down_113.Enabled = True
		_Image_Down_113.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_113.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_113.Visible = True
		_Image_Down_113.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_113.Name = "_Image_Down_113"
		_Image_Down_114.Size = New System.Drawing.Size(12, 10)
		_Image_Down_114.Location = New System.Drawing.Point(301, 45)
		_Image_Down_114.Enabled = True
		_Image_Down_114.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_114.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_114.Visible = True
		_Image_Down_114.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_114.Name = "_Image_Down_114"
		_Image_Down_115.Size = New System.Drawing.Size(12, 10)
		_Image_Down_115.Location = New System.Drawing.Point(314, 1)
		_Image_Down_115.Enabled = True
		_Image_Down_115.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_115.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_115.Visible = True
		_Image_Down_115.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_115.Name = "_Image_Down_115"
		_Image_Down_116.Size = New System.Drawing.Size(12, 10)
		_Image_Down_116.Location = New System.Drawing.Point(314, 12)
		_Image_Down_116.Enabled = True
		_Image_Down_116.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_116.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_116.Visible = True
		_Image_Down_116.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_116.Name = "_Image_Down_116"
		_Image_Down_117.Size = New System.Drawing.Size(12, 10)
		_Image_Down_117.Location = New System.Drawing.Point(314, 23)
		_Image_Down_117.Enabled = True
		_Image_Down_117.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_117.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_117.Visible = True
		_Image_Down_117.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_117.Name = "_Image_Down_117"
		_Image_Down_118.Size = New System.Drawing.Size(12, 10)
		_Image_Down_118.Location = New System.Drawing.Point(314, 34)
		_Image_Down_118.Enabled = True
		_Image_Down_118.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_118.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_118.Visible = True
		_Image_Down_118.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_118.Name = "_Image_Down_118"
		_Image_Down_119.Size = New System.Drawing.Size(12, 10)
		_Image_Down_119.Location = New System.Drawing.Point(314, 45)
		_Image_Down_119.Enabled = True
		_Image_Down_119.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Down_119.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Down_119.Visible = True
		_Image_Down_119.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Down_119.Name = "_Image_Down_119"
		Frame2.Text = "Gray Shades"
		Frame2.Size = New System.Drawing.Size(143, 50)
		Frame2.Location = New System.Drawing.Point(225, 8)
		Frame2.TabIndex = 2
		Frame2.BackColor = System.Drawing.SystemColors.Control
		Frame2.Enabled = True
		Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame2.Visible = True
		Frame2.Padding = New System.Windows.Forms.Padding(0)
		Frame2.Name = "Frame2"
		Pict_Gray.Size = New System.Drawing.Size(117, 20)
		Pict_Gray.Location = New System.Drawing.Point(12, 19)
		Pict_Gray.BackgroundImage = CType(resources.GetObject("Pict_Gray.BackgroundImage"), System.Drawing.Image)
		Pict_Gray.TabIndex = 3
		Pict_Gray.Dock = System.Windows.Forms.DockStyle.None
		Pict_Gray.BackColor = System.Drawing.Color.Transparent
		Pict_Gray.CausesValidation = True
		Pict_Gray.Enabled = True
		Pict_Gray.ForeColor = System.Drawing.SystemColors.ControlText
		Pict_Gray.Cursor = System.Windows.Forms.Cursors.Default
		Pict_Gray.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pict_Gray.TabStop = True
		Pict_Gray.Visible = True
		Pict_Gray.BorderStyle = System.Windows.Forms.BorderStyle.None
		Pict_Gray.Name = "Pict_Gray"
		_Image_Gray_0.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_0.Location = New System.Drawing.Point(2, 2)
		_Image_Gray_0.Enabled = True
		_Image_Gray_0.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_0.Visible = True
		_Image_Gray_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_0.Name = "_Image_Gray_0"
		_Image_Gray_1.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_1.Location = New System.Drawing.Point(21, 2)
		_Image_Gray_1.Enabled = True
		_Image_Gray_1.BackColor = System.Drawing.Color.Transparent
		_Image_Gray_1.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_1.Visible = True
		_Image_Gray_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_1.Name = "_Image_Gray_1"
		_Image_Gray_2.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_2.Location = New System.Drawing.Point(41, 2)
		_Image_Gray_2.Enabled = True
		_Image_Gray_2.BackColor = System.Drawing.Color.Transparent
		_Image_Gray_2.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_2.Visible = True
		_Image_Gray_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_2.Name = "_Image_Gray_2"
		_Image_Gray_3.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_3.Location = New System.Drawing.Point(60, 2)
		_Image_Gray_3.Enabled = True
		_Image_Gray_3.BackColor = System.Drawing.Color.Transparent
		_Image_Gray_3.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_3.Visible = True
		_Image_Gray_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_3.Name = "_Image_Gray_3"
		_Image_Gray_4.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_4.Location = New System.Drawing.Point(80, 2)
		_Image_Gray_4.Enabled = True
		_Image_Gray_4.BackColor = System.Drawing.Color.Transparent
		_Image_Gray_4.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_4.Visible = True
		_Image_Gray_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_4.Name = "_Image_Gray_4"
		_Image_Gray_5.Size = New System.Drawing.Size(16, 16)
		_Image_Gray_5.Location = New System.Drawing.Point(99, 2)
		_Image_Gray_5.Enabled = True
		_Image_Gray_5.BackColor = System.Drawing.Color.Transparent
		_Image_Gray_5.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Gray_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Gray_5.Visible = True
		_Image_Gray_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Gray_5.Name = "_Image_Gray_5"
		Frame1.Text = "Standard Colors"
		Frame1.Size = New System.Drawing.Size(199, 50)
		Frame1.Location = New System.Drawing.Point(13, 8)
		Frame1.TabIndex = 0
		Frame1.BackColor = System.Drawing.SystemColors.Control
		Frame1.Enabled = True
		Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame1.Visible = True
		Frame1.Padding = New System.Windows.Forms.Padding(0)
		Frame1.Name = "Frame1"
		Pict_Regular.Size = New System.Drawing.Size(176, 20)
		Pict_Regular.Location = New System.Drawing.Point(11, 19)
		Pict_Regular.BackgroundImage = CType(resources.GetObject("Pict_Regular.BackgroundImage"), System.Drawing.Image)
		Pict_Regular.TabIndex = 1
		Pict_Regular.Dock = System.Windows.Forms.DockStyle.None
		Pict_Regular.BackColor = System.Drawing.SystemColors.Control
		Pict_Regular.CausesValidation = True
		Pict_Regular.Enabled = True
		Pict_Regular.ForeColor = System.Drawing.SystemColors.ControlText
		Pict_Regular.Cursor = System.Windows.Forms.Cursors.Default
		Pict_Regular.RightToLeft = System.Windows.Forms.RightToLeft.No
		Pict_Regular.TabStop = True
		Pict_Regular.Visible = True
		Pict_Regular.BorderStyle = System.Windows.Forms.BorderStyle.None
		Pict_Regular.Name = "Pict_Regular"
		_Image_Color_0.Size = New System.Drawing.Size(16, 16)
		_Image_Color_0.Location = New System.Drawing.Point(2, 2)
		_Image_Color_0.Enabled = True
		_Image_Color_0.BackColor = System.Drawing.Color.Transparent
		_Image_Color_0.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_0.Visible = True
		_Image_Color_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_0.Name = "_Image_Color_0"
		_Image_Color_1.Size = New System.Drawing.Size(16, 16)
		_Image_Color_1.Location = New System.Drawing.Point(22, 2)
		_Image_Color_1.Enabled = True
		_Image_Color_1.BackColor = System.Drawing.Color.Transparent
		_Image_Color_1.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_1.Visible = True
		_Image_Color_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_1.Name = "_Image_Color_1"
		_Image_Color_2.Size = New System.Drawing.Size(16, 16)
		_Image_Color_2.Location = New System.Drawing.Point(41, 2)
		_Image_Color_2.Enabled = True
		_Image_Color_2.BackColor = System.Drawing.Color.Transparent
		_Image_Color_2.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_2.Visible = True
		_Image_Color_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_2.Name = "_Image_Color_2"
		_Image_Color_3.Size = New System.Drawing.Size(16, 16)
		_Image_Color_3.Location = New System.Drawing.Point(61, 2)
		_Image_Color_3.Enabled = True
		_Image_Color_3.BackColor = System.Drawing.Color.Transparent
		_Image_Color_3.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_3.Visible = True
		_Image_Color_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_3.Name = "_Image_Color_3"
		_Image_Color_4.Size = New System.Drawing.Size(16, 16)
		_Image_Color_4.Location = New System.Drawing.Point(80, 2)
		_Image_Color_4.Enabled = True
		_Image_Color_4.BackColor = System.Drawing.Color.Transparent
		_Image_Color_4.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_4.Visible = True
		_Image_Color_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_4.Name = "_Image_Color_4"
		_Image_Color_5.Size = New System.Drawing.Size(16, 16)
		_Image_Color_5.Location = New System.Drawing.Point(100, 2)
		_Image_Color_5.Enabled = True
		_Image_Color_5.BackColor = System.Drawing.Color.Transparent
		_Image_Color_5.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_5.Visible = True
		_Image_Color_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_5.Name = "_Image_Color_5"
		_Image_Color_6.Size = New System.Drawing.Size(16, 16)
		_Image_Color_6.Location = New System.Drawing.Point(119, 2)
		_Image_Color_6.Enabled = True
		_Image_Color_6.BackColor = System.Drawing.Color.Transparent
		_Image_Color_6.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_6.Visible = True
		_Image_Color_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_6.Name = "_Image_Color_6"
		_Image_Color_7.Size = New System.Drawing.Size(16, 16)
		_Image_Color_7.Location = New System.Drawing.Point(139, 2)
		_Image_Color_7.Enabled = True
		_Image_Color_7.BackColor = System.Drawing.Color.Transparent
		_Image_Color_7.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_7.Visible = True
		_Image_Color_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_7.Name = "_Image_Color_7"
		_Image_Color_8.Size = New System.Drawing.Size(16, 16)
		_Image_Color_8.Location = New System.Drawing.Point(158, 2)
		_Image_Color_8.Enabled = True
		_Image_Color_8.BackColor = System.Drawing.Color.Transparent
		_Image_Color_8.Cursor = System.Windows.Forms.Cursors.Default
		_Image_Color_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
		_Image_Color_8.Visible = True
		_Image_Color_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Image_Color_8.Name = "_Image_Color_8"
		Label1.Text = "&Color:"
		Label1.Size = New System.Drawing.Size(67, 17)
		Label1.Location = New System.Drawing.Point(16, 240)
		Label1.TabIndex = 7
		Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Label1.BackColor = System.Drawing.SystemColors.Control
		Label1.Enabled = True
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.UseMnemonic = True
		Label1.Visible = True
		Label1.AutoSize = False
		Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Label1.Name = "Label1"
		Me.Controls.Add(Pict_Color)
		Me.Controls.Add(Cmd_Cancel)
		Me.Controls.Add(Cmd_OK)
		Me.Controls.Add(Txt_ColorIndex)
		Me.Controls.Add(Frame3)
		Me.Controls.Add(Frame2)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Label1)
		Frame3.Controls.Add(Pict_Up)
		Frame3.Controls.Add(Pict_Down)
		Pict_Up.Controls.Add(_Image_UpColor_0)
		Pict_Up.Controls.Add(_Image_UpColor_1)
		Pict_Up.Controls.Add(_Image_UpColor_2)
		Pict_Up.Controls.Add(_Image_UpColor_3)
		Pict_Up.Controls.Add(_Image_UpColor_4)
		Pict_Up.Controls.Add(_Image_UpColor_5)
		Pict_Up.Controls.Add(_Image_UpColor_6)
		Pict_Up.Controls.Add(_Image_UpColor_7)
		Pict_Up.Controls.Add(_Image_UpColor_8)
		Pict_Up.Controls.Add(_Image_UpColor_9)
		Pict_Up.Controls.Add(_Image_UpColor_10)
		Pict_Up.Controls.Add(_Image_UpColor_11)
		Pict_Up.Controls.Add(_Image_UpColor_12)
		Pict_Up.Controls.Add(_Image_UpColor_13)
		Pict_Up.Controls.Add(_Image_UpColor_14)
		Pict_Up.Controls.Add(_Image_UpColor_15)
		Pict_Up.Controls.Add(_Image_UpColor_16)
		Pict_Up.Controls.Add(_Image_UpColor_17)
		Pict_Up.Controls.Add(_Image_UpColor_18)
		Pict_Up.Controls.Add(_Image_UpColor_19)
		Pict_Up.Controls.Add(_Image_UpColor_20)
		Pict_Up.Controls.Add(_Image_UpColor_21)
		Pict_Up.Controls.Add(_Image_UpColor_22)
		Pict_Up.Controls.Add(_Image_UpColor_23)
		Pict_Up.Controls.Add(_Image_UpColor_24)
		Pict_Up.Controls.Add(_Image_UpColor_25)
		Pict_Up.Controls.Add(_Image_UpColor_26)
		Pict_Up.Controls.Add(_Image_UpColor_27)
		Pict_Up.Controls.Add(_Image_UpColor_28)
		Pict_Up.Controls.Add(_Image_UpColor_29)
		Pict_Up.Controls.Add(_Image_UpColor_30)
		Pict_Up.Controls.Add(_Image_UpColor_31)
		Pict_Up.Controls.Add(_Image_UpColor_32)
		Pict_Up.Controls.Add(_Image_UpColor_33)
		Pict_Up.Controls.Add(_Image_UpColor_34)
		Pict_Up.Controls.Add(_Image_UpColor_35)
		Pict_Up.Controls.Add(_Image_UpColor_36)
		Pict_Up.Controls.Add(_Image_UpColor_37)
		Pict_Up.Controls.Add(_Image_UpColor_38)
		Pict_Up.Controls.Add(_Image_UpColor_39)
		Pict_Up.Controls.Add(_Image_UpColor_40)
		Pict_Up.Controls.Add(_Image_UpColor_41)
		Pict_Up.Controls.Add(_Image_UpColor_42)
		Pict_Up.Controls.Add(_Image_UpColor_43)
		Pict_Up.Controls.Add(_Image_UpColor_44)
		Pict_Up.Controls.Add(_Image_UpColor_45)
		Pict_Up.Controls.Add(_Image_UpColor_46)
		Pict_Up.Controls.Add(_Image_UpColor_47)
		Pict_Up.Controls.Add(_Image_UpColor_48)
		Pict_Up.Controls.Add(_Image_UpColor_49)
		Pict_Up.Controls.Add(_Image_UpColor_50)
		Pict_Up.Controls.Add(_Image_UpColor_51)
		Pict_Up.Controls.Add(_Image_UpColor_52)
		Pict_Up.Controls.Add(_Image_UpColor_53)
		Pict_Up.Controls.Add(_Image_UpColor_54)
		Pict_Up.Controls.Add(_Image_UpColor_55)
		Pict_Up.Controls.Add(_Image_UpColor_56)
		Pict_Up.Controls.Add(_Image_UpColor_57)
		Pict_Up.Controls.Add(_Image_UpColor_58)
		Pict_Up.Controls.Add(_Image_UpColor_59)
		Pict_Up.Controls.Add(_Image_UpColor_60)
		Pict_Up.Controls.Add(_Image_UpColor_61)
		Pict_Up.Controls.Add(_Image_UpColor_62)
		Pict_Up.Controls.Add(_Image_UpColor_63)
		Pict_Up.Controls.Add(_Image_UpColor_64)
		Pict_Up.Controls.Add(_Image_UpColor_65)
		Pict_Up.Controls.Add(_Image_UpColor_66)
		Pict_Up.Controls.Add(_Image_UpColor_67)
		Pict_Up.Controls.Add(_Image_UpColor_68)
		Pict_Up.Controls.Add(_Image_UpColor_69)
		Pict_Up.Controls.Add(_Image_UpColor_70)
		Pict_Up.Controls.Add(_Image_UpColor_71)
		Pict_Up.Controls.Add(_Image_UpColor_72)
		Pict_Up.Controls.Add(_Image_UpColor_73)
		Pict_Up.Controls.Add(_Image_UpColor_74)
		Pict_Up.Controls.Add(_Image_UpColor_75)
		Pict_Up.Controls.Add(_Image_UpColor_76)
		Pict_Up.Controls.Add(_Image_UpColor_77)
		Pict_Up.Controls.Add(_Image_UpColor_78)
		Pict_Up.Controls.Add(_Image_UpColor_79)
		Pict_Up.Controls.Add(_Image_UpColor_80)
		Pict_Up.Controls.Add(_Image_UpColor_81)
		Pict_Up.Controls.Add(_Image_UpColor_82)
		Pict_Up.Controls.Add(_Image_UpColor_83)
		Pict_Up.Controls.Add(_Image_UpColor_84)
		Pict_Up.Controls.Add(_Image_UpColor_85)
		Pict_Up.Controls.Add(_Image_UpColor_86)
		Pict_Up.Controls.Add(_Image_UpColor_87)
		Pict_Up.Controls.Add(_Image_UpColor_88)
		Pict_Up.Controls.Add(_Image_UpColor_89)
		Pict_Up.Controls.Add(_Image_UpColor_90)
		Pict_Up.Controls.Add(_Image_UpColor_91)
		Pict_Up.Controls.Add(_Image_UpColor_92)
		Pict_Up.Controls.Add(_Image_UpColor_93)
		Pict_Up.Controls.Add(_Image_UpColor_94)
		Pict_Up.Controls.Add(_Image_UpColor_95)
		Pict_Up.Controls.Add(_Image_UpColor_96)
		Pict_Up.Controls.Add(_Image_UpColor_97)
		Pict_Up.Controls.Add(_Image_UpColor_98)
		Pict_Up.Controls.Add(_Image_UpColor_99)
		Pict_Up.Controls.Add(_Image_UpColor_100)
		Pict_Up.Controls.Add(_Image_UpColor_101)
		Pict_Up.Controls.Add(_Image_UpColor_102)
		Pict_Up.Controls.Add(_Image_UpColor_103)
		Pict_Up.Controls.Add(_Image_UpColor_104)
		Pict_Up.Controls.Add(_Image_UpColor_105)
		Pict_Up.Controls.Add(_Image_UpColor_106)
		Pict_Up.Controls.Add(_Image_UpColor_107)
		Pict_Up.Controls.Add(_Image_UpColor_108)
		Pict_Up.Controls.Add(_Image_UpColor_109)
		Pict_Up.Controls.Add(_Image_UpColor_110)
		Pict_Up.Controls.Add(_Image_UpColor_111)
		Pict_Up.Controls.Add(_Image_UpColor_112)
		Pict_Up.Controls.Add(_Image_UpColor_113)
		Pict_Up.Controls.Add(_Image_UpColor_114)
		Pict_Up.Controls.Add(_Image_UpColor_115)
		Pict_Up.Controls.Add(_Image_UpColor_116)
		Pict_Up.Controls.Add(_Image_UpColor_117)
		Pict_Up.Controls.Add(_Image_UpColor_118)
		Pict_Up.Controls.Add(_Image_UpColor_119)
		Pict_Down.Controls.Add(_Image_Down_0)
		Pict_Down.Controls.Add(_Image_Down_1)
		Pict_Down.Controls.Add(_Image_Down_2)
		Pict_Down.Controls.Add(_Image_Down_3)
		Pict_Down.Controls.Add(_Image_Down_4)
		Pict_Down.Controls.Add(_Image_Down_5)
		Pict_Down.Controls.Add(_Image_Down_6)
		Pict_Down.Controls.Add(_Image_Down_7)
		Pict_Down.Controls.Add(_Image_Down_8)
		Pict_Down.Controls.Add(_Image_Down_9)
		Pict_Down.Controls.Add(_Image_Down_10)
		Pict_Down.Controls.Add(_Image_Down_11)
		Pict_Down.Controls.Add(_Image_Down_12)
		Pict_Down.Controls.Add(_Image_Down_13)
		Pict_Down.Controls.Add(_Image_Down_14)
		Pict_Down.Controls.Add(_Image_Down_15)
		Pict_Down.Controls.Add(_Image_Down_16)
		Pict_Down.Controls.Add(_Image_Down_17)
		Pict_Down.Controls.Add(_Image_Down_18)
		Pict_Down.Controls.Add(_Image_Down_19)
		Pict_Down.Controls.Add(_Image_Down_20)
		Pict_Down.Controls.Add(_Image_Down_21)
		Pict_Down.Controls.Add(_Image_Down_22)
		Pict_Down.Controls.Add(_Image_Down_23)
		Pict_Down.Controls.Add(_Image_Down_24)
		Pict_Down.Controls.Add(_Image_Down_25)
		Pict_Down.Controls.Add(_Image_Down_26)
		Pict_Down.Controls.Add(_Image_Down_27)
		Pict_Down.Controls.Add(_Image_Down_28)
		Pict_Down.Controls.Add(_Image_Down_29)
		Pict_Down.Controls.Add(_Image_Down_30)
		Pict_Down.Controls.Add(_Image_Down_31)
		Pict_Down.Controls.Add(_Image_Down_32)
		Pict_Down.Controls.Add(_Image_Down_33)
		Pict_Down.Controls.Add(_Image_Down_34)
		Pict_Down.Controls.Add(_Image_Down_35)
		Pict_Down.Controls.Add(_Image_Down_36)
		Pict_Down.Controls.Add(_Image_Down_37)
		Pict_Down.Controls.Add(_Image_Down_38)
		Pict_Down.Controls.Add(_Image_Down_39)
		Pict_Down.Controls.Add(_Image_Down_40)
		Pict_Down.Controls.Add(_Image_Down_41)
		Pict_Down.Controls.Add(_Image_Down_42)
		Pict_Down.Controls.Add(_Image_Down_43)
		Pict_Down.Controls.Add(_Image_Down_44)
		Pict_Down.Controls.Add(_Image_Down_45)
		Pict_Down.Controls.Add(_Image_Down_46)
		Pict_Down.Controls.Add(_Image_Down_47)
		Pict_Down.Controls.Add(_Image_Down_48)
		Pict_Down.Controls.Add(_Image_Down_49)
		Pict_Down.Controls.Add(_Image_Down_50)
		Pict_Down.Controls.Add(_Image_Down_51)
		Pict_Down.Controls.Add(_Image_Down_52)
		Pict_Down.Controls.Add(_Image_Down_53)
		Pict_Down.Controls.Add(_Image_Down_54)
		Pict_Down.Controls.Add(_Image_Down_55)
		Pict_Down.Controls.Add(_Image_Down_56)
		Pict_Down.Controls.Add(_Image_Down_57)
		Pict_Down.Controls.Add(_Image_Down_58)
		Pict_Down.Controls.Add(_Image_Down_59)
		Pict_Down.Controls.Add(_Image_Down_60)
		Pict_Down.Controls.Add(_Image_Down_61)
		Pict_Down.Controls.Add(_Image_Down_62)
		Pict_Down.Controls.Add(_Image_Down_63)
		Pict_Down.Controls.Add(_Image_Down_64)
		Pict_Down.Controls.Add(_Image_Down_65)
		Pict_Down.Controls.Add(_Image_Down_66)
		Pict_Down.Controls.Add(_Image_Down_67)
		Pict_Down.Controls.Add(_Image_Down_68)
		Pict_Down.Controls.Add(_Image_Down_69)
		Pict_Down.Controls.Add(_Image_Down_70)
		Pict_Down.Controls.Add(_Image_Down_71)
		Pict_Down.Controls.Add(_Image_Down_72)
		Pict_Down.Controls.Add(_Image_Down_73)
		Pict_Down.Controls.Add(_Image_Down_74)
		Pict_Down.Controls.Add(_Image_Down_75)
		Pict_Down.Controls.Add(_Image_Down_76)
		Pict_Down.Controls.Add(_Image_Down_77)
		Pict_Down.Controls.Add(_Image_Down_78)
		Pict_Down.Controls.Add(_Image_Down_79)
		Pict_Down.Controls.Add(_Image_Down_80)
		Pict_Down.Controls.Add(_Image_Down_81)
		Pict_Down.Controls.Add(_Image_Down_82)
		Pict_Down.Controls.Add(_Image_Down_83)
		Pict_Down.Controls.Add(_Image_Down_84)
		Pict_Down.Controls.Add(_Image_Down_85)
		Pict_Down.Controls.Add(_Image_Down_86)
		Pict_Down.Controls.Add(_Image_Down_87)
		Pict_Down.Controls.Add(_Image_Down_88)
		Pict_Down.Controls.Add(_Image_Down_89)
		Pict_Down.Controls.Add(_Image_Down_90)
		Pict_Down.Controls.Add(_Image_Down_91)
		Pict_Down.Controls.Add(_Image_Down_92)
		Pict_Down.Controls.Add(_Image_Down_93)
		Pict_Down.Controls.Add(_Image_Down_94)
		Pict_Down.Controls.Add(_Image_Down_95)
		Pict_Down.Controls.Add(_Image_Down_96)
		Pict_Down.Controls.Add(_Image_Down_97)
		Pict_Down.Controls.Add(_Image_Down_98)
		Pict_Down.Controls.Add(_Image_Down_99)
		Pict_Down.Controls.Add(_Image_Down_100)
		Pict_Down.Controls.Add(_Image_Down_101)
		Pict_Down.Controls.Add(_Image_Down_102)
		Pict_Down.Controls.Add(_Image_Down_103)
		Pict_Down.Controls.Add(_Image_Down_104)
		Pict_Down.Controls.Add(_Image_Down_105)
		Pict_Down.Controls.Add(_Image_Down_106)
		Pict_Down.Controls.Add(_Image_Down_107)
		Pict_Down.Controls.Add(_Image_Down_108)
		Pict_Down.Controls.Add(_Image_Down_109)
		Pict_Down.Controls.Add(_Image_Down_110)
		Pict_Down.Controls.Add(_Image_Down_111)
		Pict_Down.Controls.Add(_Image_Down_112)
		Pict_Down.Controls.Add(_Image_Down_113)
		Pict_Down.Controls.Add(_Image_Down_114)
		Pict_Down.Controls.Add(_Image_Down_115)
		Pict_Down.Controls.Add(_Image_Down_116)
		Pict_Down.Controls.Add(_Image_Down_117)
		Pict_Down.Controls.Add(_Image_Down_118)
		Pict_Down.Controls.Add(_Image_Down_119)
		Frame2.Controls.Add(Pict_Gray)
		Pict_Gray.Controls.Add(_Image_Gray_0)
		Pict_Gray.Controls.Add(_Image_Gray_1)
		Pict_Gray.Controls.Add(_Image_Gray_2)
		Pict_Gray.Controls.Add(_Image_Gray_3)
		Pict_Gray.Controls.Add(_Image_Gray_4)
		Pict_Gray.Controls.Add(_Image_Gray_5)
		Frame1.Controls.Add(Pict_Regular)
		Pict_Regular.Controls.Add(_Image_Color_0)
		Pict_Regular.Controls.Add(_Image_Color_1)
		Pict_Regular.Controls.Add(_Image_Color_2)
		Pict_Regular.Controls.Add(_Image_Color_3)
		Pict_Regular.Controls.Add(_Image_Color_4)
		Pict_Regular.Controls.Add(_Image_Color_5)
		Pict_Regular.Controls.Add(_Image_Color_6)
		Pict_Regular.Controls.Add(_Image_Color_7)
		Pict_Regular.Controls.Add(_Image_Color_8)
		Me.Image_Color.SetIndex(_Image_Color_0, CType(0, Short))
		Me.Image_Color.SetIndex(_Image_Color_1, CType(1, Short))
		Me.Image_Color.SetIndex(_Image_Color_2, CType(2, Short))
		Me.Image_Color.SetIndex(_Image_Color_3, CType(3, Short))
		Me.Image_Color.SetIndex(_Image_Color_4, CType(4, Short))
		Me.Image_Color.SetIndex(_Image_Color_5, CType(5, Short))
		Me.Image_Color.SetIndex(_Image_Color_6, CType(6, Short))
		Me.Image_Color.SetIndex(_Image_Color_7, CType(7, Short))
		Me.Image_Color.SetIndex(_Image_Color_8, CType(8, Short))
		Me.Image_Down.SetIndex(_Image_Down_0, CType(0, Short))
		Me.Image_Down.SetIndex(_Image_Down_1, CType(1, Short))
		Me.Image_Down.SetIndex(_Image_Down_2, CType(2, Short))
		Me.Image_Down.SetIndex(_Image_Down_3, CType(3, Short))
		Me.Image_Down.SetIndex(_Image_Down_4, CType(4, Short))
		Me.Image_Down.SetIndex(_Image_Down_5, CType(5, Short))
		Me.Image_Down.SetIndex(_Image_Down_6, CType(6, Short))
		Me.Image_Down.SetIndex(_Image_Down_7, CType(7, Short))
		Me.Image_Down.SetIndex(_Image_Down_8, CType(8, Short))
		Me.Image_Down.SetIndex(_Image_Down_9, CType(9, Short))
		Me.Image_Down.SetIndex(_Image_Down_10, CType(10, Short))
		Me.Image_Down.SetIndex(_Image_Down_11, CType(11, Short))
		Me.Image_Down.SetIndex(_Image_Down_12, CType(12, Short))
		Me.Image_Down.SetIndex(_Image_Down_13, CType(13, Short))
		Me.Image_Down.SetIndex(_Image_Down_14, CType(14, Short))
		Me.Image_Down.SetIndex(_Image_Down_15, CType(15, Short))
		Me.Image_Down.SetIndex(_Image_Down_16, CType(16, Short))
		Me.Image_Down.SetIndex(_Image_Down_17, CType(17, Short))
		Me.Image_Down.SetIndex(_Image_Down_18, CType(18, Short))
		Me.Image_Down.SetIndex(_Image_Down_19, CType(19, Short))
		Me.Image_Down.SetIndex(_Image_Down_20, CType(20, Short))
		Me.Image_Down.SetIndex(_Image_Down_21, CType(21, Short))
		Me.Image_Down.SetIndex(_Image_Down_22, CType(22, Short))
		Me.Image_Down.SetIndex(_Image_Down_23, CType(23, Short))
		Me.Image_Down.SetIndex(_Image_Down_24, CType(24, Short))
		Me.Image_Down.SetIndex(_Image_Down_25, CType(25, Short))
		Me.Image_Down.SetIndex(_Image_Down_26, CType(26, Short))
		Me.Image_Down.SetIndex(_Image_Down_27, CType(27, Short))
		Me.Image_Down.SetIndex(_Image_Down_28, CType(28, Short))
		Me.Image_Down.SetIndex(_Image_Down_29, CType(29, Short))
		Me.Image_Down.SetIndex(_Image_Down_30, CType(30, Short))
		Me.Image_Down.SetIndex(_Image_Down_31, CType(31, Short))
		Me.Image_Down.SetIndex(_Image_Down_32, CType(32, Short))
		Me.Image_Down.SetIndex(_Image_Down_33, CType(33, Short))
		Me.Image_Down.SetIndex(_Image_Down_34, CType(34, Short))
		Me.Image_Down.SetIndex(_Image_Down_35, CType(35, Short))
		Me.Image_Down.SetIndex(_Image_Down_36, CType(36, Short))
		Me.Image_Down.SetIndex(_Image_Down_37, CType(37, Short))
		Me.Image_Down.SetIndex(_Image_Down_38, CType(38, Short))
		Me.Image_Down.SetIndex(_Image_Down_39, CType(39, Short))
		Me.Image_Down.SetIndex(_Image_Down_40, CType(40, Short))
		Me.Image_Down.SetIndex(_Image_Down_41, CType(41, Short))
		Me.Image_Down.SetIndex(_Image_Down_42, CType(42, Short))
		Me.Image_Down.SetIndex(_Image_Down_43, CType(43, Short))
		Me.Image_Down.SetIndex(_Image_Down_44, CType(44, Short))
		Me.Image_Down.SetIndex(_Image_Down_45, CType(45, Short))
		Me.Image_Down.SetIndex(_Image_Down_46, CType(46, Short))
		Me.Image_Down.SetIndex(_Image_Down_47, CType(47, Short))
		Me.Image_Down.SetIndex(_Image_Down_48, CType(48, Short))
		Me.Image_Down.SetIndex(_Image_Down_49, CType(49, Short))
		Me.Image_Down.SetIndex(_Image_Down_50, CType(50, Short))
		Me.Image_Down.SetIndex(_Image_Down_51, CType(51, Short))
		Me.Image_Down.SetIndex(_Image_Down_52, CType(52, Short))
		Me.Image_Down.SetIndex(_Image_Down_53, CType(53, Short))
		Me.Image_Down.SetIndex(_Image_Down_54, CType(54, Short))
		Me.Image_Down.SetIndex(_Image_Down_55, CType(55, Short))
		Me.Image_Down.SetIndex(_Image_Down_56, CType(56, Short))
		Me.Image_Down.SetIndex(_Image_Down_57, CType(57, Short))
		Me.Image_Down.SetIndex(_Image_Down_58, CType(58, Short))
		Me.Image_Down.SetIndex(_Image_Down_59, CType(59, Short))
		Me.Image_Down.SetIndex(_Image_Down_60, CType(60, Short))
		Me.Image_Down.SetIndex(_Image_Down_61, CType(61, Short))
		Me.Image_Down.SetIndex(_Image_Down_62, CType(62, Short))
		Me.Image_Down.SetIndex(_Image_Down_63, CType(63, Short))
		Me.Image_Down.SetIndex(_Image_Down_64, CType(64, Short))
		Me.Image_Down.SetIndex(_Image_Down_65, CType(65, Short))
		Me.Image_Down.SetIndex(_Image_Down_66, CType(66, Short))
		Me.Image_Down.SetIndex(_Image_Down_67, CType(67, Short))
		Me.Image_Down.SetIndex(_Image_Down_68, CType(68, Short))
		Me.Image_Down.SetIndex(_Image_Down_69, CType(69, Short))
		Me.Image_Down.SetIndex(_Image_Down_70, CType(70, Short))
		Me.Image_Down.SetIndex(_Image_Down_71, CType(71, Short))
		Me.Image_Down.SetIndex(_Image_Down_72, CType(72, Short))
		Me.Image_Down.SetIndex(_Image_Down_73, CType(73, Short))
		Me.Image_Down.SetIndex(_Image_Down_74, CType(74, Short))
		Me.Image_Down.SetIndex(_Image_Down_75, CType(75, Short))
		Me.Image_Down.SetIndex(_Image_Down_76, CType(76, Short))
		Me.Image_Down.SetIndex(_Image_Down_77, CType(77, Short))
		Me.Image_Down.SetIndex(_Image_Down_78, CType(78, Short))
		Me.Image_Down.SetIndex(_Image_Down_79, CType(79, Short))
		Me.Image_Down.SetIndex(_Image_Down_80, CType(80, Short))
		Me.Image_Down.SetIndex(_Image_Down_81, CType(81, Short))
		Me.Image_Down.SetIndex(_Image_Down_82, CType(82, Short))
		Me.Image_Down.SetIndex(_Image_Down_83, CType(83, Short))
		Me.Image_Down.SetIndex(_Image_Down_84, CType(84, Short))
		Me.Image_Down.SetIndex(_Image_Down_85, CType(85, Short))
		Me.Image_Down.SetIndex(_Image_Down_86, CType(86, Short))
		Me.Image_Down.SetIndex(_Image_Down_87, CType(87, Short))
		Me.Image_Down.SetIndex(_Image_Down_88, CType(88, Short))
		Me.Image_Down.SetIndex(_Image_Down_89, CType(89, Short))
		Me.Image_Down.SetIndex(_Image_Down_90, CType(90, Short))
		Me.Image_Down.SetIndex(_Image_Down_91, CType(91, Short))
		Me.Image_Down.SetIndex(_Image_Down_92, CType(92, Short))
		Me.Image_Down.SetIndex(_Image_Down_93, CType(93, Short))
		Me.Image_Down.SetIndex(_Image_Down_94, CType(94, Short))
		Me.Image_Down.SetIndex(_Image_Down_95, CType(95, Short))
		Me.Image_Down.SetIndex(_Image_Down_96, CType(96, Short))
		Me.Image_Down.SetIndex(_Image_Down_97, CType(97, Short))
		Me.Image_Down.SetIndex(_Image_Down_98, CType(98, Short))
		Me.Image_Down.SetIndex(_Image_Down_99, CType(99, Short))
		Me.Image_Down.SetIndex(_Image_Down_100, CType(100, Short))
		Me.Image_Down.SetIndex(_Image_Down_101, CType(101, Short))
		Me.Image_Down.SetIndex(_Image_Down_102, CType(102, Short))
		Me.Image_Down.SetIndex(_Image_Down_103, CType(103, Short))
		Me.Image_Down.SetIndex(_Image_Down_104, CType(104, Short))
		Me.Image_Down.SetIndex(_Image_Down_105, CType(105, Short))
		Me.Image_Down.SetIndex(_Image_Down_106, CType(106, Short))
		Me.Image_Down.SetIndex(_Image_Down_107, CType(107, Short))
		Me.Image_Down.SetIndex(_Image_Down_108, CType(108, Short))
		Me.Image_Down.SetIndex(_Image_Down_109, CType(109, Short))
		Me.Image_Down.SetIndex(_Image_Down_110, CType(110, Short))
		Me.Image_Down.SetIndex(_Image_Down_111, CType(111, Short))
		Me.Image_Down.SetIndex(_Image_Down_112, CType(112, Short))
		Me.Image_Down.SetIndex(_Image_Down_113, CType(113, Short))
		Me.Image_Down.SetIndex(_Image_Down_114, CType(114, Short))
		Me.Image_Down.SetIndex(_Image_Down_115, CType(115, Short))
		Me.Image_Down.SetIndex(_Image_Down_116, CType(116, Short))
		Me.Image_Down.SetIndex(_Image_Down_117, CType(117, Short))
		Me.Image_Down.SetIndex(_Image_Down_118, CType(118, Short))
		Me.Image_Down.SetIndex(_Image_Down_119, CType(119, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_0, CType(0, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_1, CType(1, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_2, CType(2, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_3, CType(3, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_4, CType(4, Short))
		Me.Image_Gray.SetIndex(_Image_Gray_5, CType(5, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_0, CType(0, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_1, CType(1, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_2, CType(2, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_3, CType(3, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_4, CType(4, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_5, CType(5, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_6, CType(6, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_7, CType(7, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_8, CType(8, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_9, CType(9, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_10, CType(10, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_11, CType(11, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_12, CType(12, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_13, CType(13, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_14, CType(14, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_15, CType(15, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_16, CType(16, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_17, CType(17, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_18, CType(18, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_19, CType(19, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_20, CType(20, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_21, CType(21, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_22, CType(22, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_23, CType(23, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_24, CType(24, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_25, CType(25, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_26, CType(26, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_27, CType(27, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_28, CType(28, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_29, CType(29, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_30, CType(30, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_31, CType(31, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_32, CType(32, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_33, CType(33, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_34, CType(34, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_35, CType(35, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_36, CType(36, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_37, CType(37, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_38, CType(38, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_39, CType(39, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_40, CType(40, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_41, CType(41, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_42, CType(42, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_43, CType(43, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_44, CType(44, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_45, CType(45, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_46, CType(46, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_47, CType(47, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_48, CType(48, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_49, CType(49, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_50, CType(50, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_51, CType(51, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_52, CType(52, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_53, CType(53, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_54, CType(54, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_55, CType(55, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_56, CType(56, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_57, CType(57, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_58, CType(58, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_59, CType(59, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_60, CType(60, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_61, CType(61, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_62, CType(62, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_63, CType(63, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_64, CType(64, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_65, CType(65, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_66, CType(66, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_67, CType(67, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_68, CType(68, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_69, CType(69, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_70, CType(70, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_71, CType(71, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_72, CType(72, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_73, CType(73, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_74, CType(74, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_75, CType(75, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_76, CType(76, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_77, CType(77, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_78, CType(78, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_79, CType(79, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_80, CType(80, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_81, CType(81, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_82, CType(82, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_83, CType(83, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_84, CType(84, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_85, CType(85, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_86, CType(86, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_87, CType(87, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_88, CType(88, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_89, CType(89, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_90, CType(90, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_91, CType(91, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_92, CType(92, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_93, CType(93, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_94, CType(94, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_95, CType(95, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_96, CType(96, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_97, CType(97, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_98, CType(98, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_99, CType(99, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_100, CType(100, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_101, CType(101, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_102, CType(102, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_103, CType(103, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_104, CType(104, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_105, CType(105, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_106, CType(106, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_107, CType(107, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_108, CType(108, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_109, CType(109, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_110, CType(110, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_111, CType(111, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_112, CType(112, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_113, CType(113, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_114, CType(114, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_115, CType(115, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_116, CType(116, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_117, CType(117, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_118, CType(118, Short))
		Me.Image_UpColor.SetIndex(_Image_UpColor_119, CType(119, Short))
		CType(Me.Image_UpColor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image_Gray, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image_Down, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image_Color, System.ComponentModel.ISupportInitialize).EndInit()
		Frame3.ResumeLayout(False)
		Pict_Up.ResumeLayout(False)
		Pict_Down.ResumeLayout(False)
		Frame2.ResumeLayout(False)
		Pict_Gray.ResumeLayout(False)
		Frame1.ResumeLayout(False)
		Pict_Regular.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region
End Class
