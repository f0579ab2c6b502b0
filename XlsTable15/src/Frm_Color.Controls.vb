' Declares the constructor, disposal logic and control fields for one part of a Windows Forms
' dialog class: a picture box, two buttons, a text box and sixty-nine numbered picture boxes. The
' constructor builds the form and then its controls. Dispose releases the components container
' before the base form tears down its window. Option Strict Off allows late binding and implicit
' narrowing conversions anywhere in the class, including its other partial files.
Option Strict Off
Option Explicit On
Partial Friend Class Frm_Color
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Attributes like this one let the debugger step over the method as non-user code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form has to be constructed first, so that InitializeComponent can set form
        ' properties and add child controls to an existing form.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposing is True on an explicit Dispose call and False on the finalizer path, where managed
    ''' objects must not be touched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' The components field stays Nothing when nothing was ever added to the container, so
            ' it is checked before being disposed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not Disposing is True; it releases the form's window
        ' handle and its child controls.
        MyBase.Dispose(Disposing)
    End Sub

    '************************************************************************
    'Initialisation de la Palette de couleurs
    Dim ColorIndex(255) As Integer

    ''' <summary>
    ''' Through WithEvents, handlers elsewhere in the class can bind with Handles clauses, and
    ''' assigning a new control to the field moves those bindings to it.
    ''' </summary>
    Public WithEvents Pict_Color As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Because these fields are Public, code outside the class can read them or replace the
    ''' controls they hold.
    ''' </summary>
    Public WithEvents Cmd_Cancel As System.Windows.Forms.Button
    Public WithEvents Cmd_OK As System.Windows.Forms.Button
    ''' <summary>
    ''' The value in this box is a string, and Option Strict Off lets it convert implicitly to a
    ''' number, raising an exception at run time if the text is not numeric.
    ''' </summary>
    Public WithEvents Txt_ColorIndex As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The numbered picture boxes are separate fields rather than an array, so code that handles
    ''' them as a group must name each field or reach them through the form's Controls collection.
    ''' </summary>
    Public WithEvents _Image_UpColor_0 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_7 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_8 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_9 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_10 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_11 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_12 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_13 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_14 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_15 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_16 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_17 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_18 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_19 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_20 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_21 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_22 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_23 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_24 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_25 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_26 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_27 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_28 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_29 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_30 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_31 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_32 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_33 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_34 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_35 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_36 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_37 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_38 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_39 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_40 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_41 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_42 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_43 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_44 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_45 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_46 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_47 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_48 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_49 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_50 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_51 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_52 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_53 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_54 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_55 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_56 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_57 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_58 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_59 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_60 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_61 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_62 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_63 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_64 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_65 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_66 As System.Windows.Forms.PictureBox
    Public WithEvents _Image_UpColor_67 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The series ends at suffix 68, which gives sixty-nine numbered boxes counting from 0.
    ''' </summary>
    Public WithEvents _Image_UpColor_68 As System.Windows.Forms.PictureBox
End Class
