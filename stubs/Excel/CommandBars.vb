' Stand-in for Office's command bars (Microsoft.Office.Core): bars of buttons whose Click the
' program handles; the Excel stand-in's window shows them as a tool bar.
Namespace Microsoft.Office.Core
    Public Enum MsoShapeType
        msoAutoShape = 1
        msoChart = 3
        msoPicture = 13
    End Enum

    Public Enum MsoControlType
        msoControlButton = 1
    End Enum

    Public Class CommandBars
        Friend ReadOnly Bars As New List(Of CommandBar)

        Public Function Add(Optional ByVal Name As Object = Nothing) As CommandBar
            Dim Bar As New CommandBar With {.Name = CStr(Name)}
            Bars.Add(Bar)
            Return Bar
        End Function

        Default Public ReadOnly Property Item(ByVal Name As String) As CommandBar
            Get
                Return Bars.First(Function(b) b.Name = Name)
            End Get
        End Property
    End Class

    Public Class CommandBar
        Public Property Name As String
        Public Property Visible As Boolean
        Public ReadOnly Property Controls As New CommandBarControls
    End Class

    Public Class CommandBarControls
        Friend ReadOnly Buttons As New List(Of CommandBarButton)

        Public Function Add(Optional ByVal Type As Object = MsoControlType.msoControlButton) As CommandBarButton
            Dim Button As New CommandBarButton
            Buttons.Add(Button)
            Return Button
        End Function

        ''' <summary>A button by its 1-based index or by its caption.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As CommandBarButton
            Get
                If TypeOf Index Is String Then Return Buttons.First(Function(b) b.Caption = CStr(Index))
                Return Buttons(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Delegate Sub _CommandBarButtonEvents_ClickEventHandler(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean)

    Public Class CommandBarButton
        Public Property Caption As String = ""
        Public Event Click As _CommandBarButtonEvents_ClickEventHandler

        ''' <summary>Runs the button's action, as a click does.</summary>
        Public Sub Execute()
            RaiseEvent Click(Me, False)
        End Sub
    End Class
End Namespace
