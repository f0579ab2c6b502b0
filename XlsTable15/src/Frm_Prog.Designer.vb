<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Prog
#Region "Windows 窗体设计器生成的代码 "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'该调用是 Windows 窗体设计器所必需的。
		InitializeComponent()
	End Sub
	'窗体重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
	'Windows 窗体设计器所必需的
    Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Public WithEvents Lbl_Percent As System.Windows.Forms.Label
    Public WithEvents Lbl_RC As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Frm_Prog))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Lbl_Percent = New System.Windows.Forms.Label()
        Me.Lbl_RC = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        Me.ControlBox = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.ClientSize = New System.Drawing.Size(312, 82)
        Me.Location = New System.Drawing.Point(3, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Frm_Prog"
        Me.ProgressBar.Size = New System.Drawing.Size(257, 25)
        Me.ProgressBar.Location = New System.Drawing.Point(16, 40)
        Me.ProgressBar.TabIndex = 0
        Me.ProgressBar.Name = "ProgressBar"
        Me.Lbl_Percent.Size = New System.Drawing.Size(30, 14)
        Me.Lbl_Percent.Location = New System.Drawing.Point(280, 45)
        Me.Lbl_Percent.TabIndex = 3
        Me.Lbl_Percent.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Percent.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_Percent.Enabled = True
        Me.Lbl_Percent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_Percent.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_Percent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_Percent.UseMnemonic = True
        Me.Lbl_Percent.Visible = True
        Me.Lbl_Percent.AutoSize = False
        Me.Lbl_Percent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_Percent.Name = "Lbl_Percent"
        Me.Lbl_RC.Text = "1000  X 1000"
        Me.Lbl_RC.Size = New System.Drawing.Size(95, 14)
        Me.Lbl_RC.Location = New System.Drawing.Point(208, 16)
        Me.Lbl_RC.TabIndex = 2
        Me.Lbl_RC.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_RC.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_RC.Enabled = True
        Me.Lbl_RC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_RC.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_RC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_RC.UseMnemonic = True
        Me.Lbl_RC.Visible = True
        Me.Lbl_RC.AutoSize = False
        Me.Lbl_RC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lbl_RC.Name = "Lbl_RC"
        Me.Label1.Text = "Waiting for reading the Excel data..."
        Me.Label1.Size = New System.Drawing.Size(177, 14)
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.TabIndex = 1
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
        Me.Controls.Add(ProgressBar)
        Me.Controls.Add(Lbl_Percent)
        Me.Controls.Add(Lbl_RC)
        Me.Controls.Add(Label1)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region 
End Class
