' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which is not
' on this machine: only the members that XlsTable15's forms call.
Public Module Support
    ''' <summary>"&lt;" gives the text in lower case, "&gt;" in upper case; other formats go to VB's Format.</summary>
    Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
        If Style = "<" Then Return LCase(CStr(Expression))
        If Style = ">" Then Return UCase(CStr(Expression))
        Return Strings.Format(Expression, Style)
    End Function

    ''' <summary>The item's text, or "" for an index outside the list, as VB6's List property did.</summary>
    Public Function GetItemString(ByVal ListControl As ListControl, ByVal Index As Integer) As String
        Dim Items As IList = If(TypeOf ListControl Is ListBox, CType(DirectCast(ListControl, ListBox).Items, IList), DirectCast(ListControl, ComboBox).Items)
        If Index < 0 Or Index >= Items.Count Then Return ""
        Return ListControl.GetItemText(Items(Index))
    End Function
End Module

''' <summary>Holds the members of a VB6 control array by their index.</summary>
Public MustInherit Class ControlArray(Of T As Control)
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.ISupportInitialize

    Protected ReadOnly Indexes As New Dictionary(Of T, Short)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        If Container IsNot Nothing Then Container.Add(Me)
    End Sub

    Public Overridable Sub SetIndex(ByVal Item As T, ByVal Index As Short)
        Indexes(Item) = Index
    End Sub

    Public Function GetIndex(ByVal Item As T) As Short
        Return Indexes(Item)
    End Function

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class PictureBoxArray
    Inherits ControlArray(Of PictureBox)

    ''' <summary>Raised when a member is clicked; the sender is the member.</summary>
    Public Event Click As EventHandler

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub

    Public Overrides Sub SetIndex(ByVal Item As PictureBox, ByVal Index As Short)
        If Not Indexes.ContainsKey(Item) Then AddHandler Item.Click, Sub(Sender, e) RaiseEvent Click(Sender, e)
        MyBase.SetIndex(Item, Index)
    End Sub
End Class

Public Class GroupBoxArray
    Inherits ControlArray(Of GroupBox)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub
End Class

Public Class LabelArray
    Inherits ControlArray(Of Label)

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyBase.New(Container)
    End Sub
End Class
