' Declares part of a Windows Forms dialog class with a tooltip, a component container and one
' string field.
Option Explicit On
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Frm_Color
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Private components As System.ComponentModel.IContainer
#End Region
    ''' <summary>
    ''' As a String field with no initializer, this holds Nothing until other code assigns it.
    ''' </summary>
    Dim szOrgColorIndex As String
End Class
