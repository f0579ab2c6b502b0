Option Strict Off
Option Explicit On
Partial Friend Class Frm_Prog
	Inherits System.Windows.Forms.Form
End Class
