Partial Class Frm_Color
    Inherits System.Windows.Forms.Form

	Public WithEvents _Image_Down_102 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_103 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_104 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_105 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_106 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_107 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_108 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_109 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_110 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_111 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_112 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_113 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_114 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_115 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_116 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_117 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_118 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Down_119 As System.Windows.Forms.PictureBox
	Public WithEvents Pict_Down As System.Windows.Forms.Panel
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents _Image_Gray_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Gray_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Gray_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Gray_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Gray_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Gray_5 As System.Windows.Forms.PictureBox
	Public WithEvents Pict_Gray As System.Windows.Forms.Panel
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents _Image_Color_0 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_1 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_6 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_7 As System.Windows.Forms.PictureBox
	Public WithEvents _Image_Color_8 As System.Windows.Forms.PictureBox
	Public WithEvents Pict_Regular As System.Windows.Forms.Panel
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Image_Color As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image_Down As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image_Gray As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
	Public WithEvents Image_UpColor As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
End Class
