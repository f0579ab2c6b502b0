' Stand-in for Excel's Range, Font, Comment, Border, Interior and Shapes: what the program sets on
' cells is kept in the sheet and read back from it.
Namespace Microsoft.Office.Interop.Excel
    ''' <summary>
    ''' Reads that go through First return only the top-left cell's setting, whereas Excel's Range
    ''' returns Null when its cells differ, and its Value returns a two-dimensional array for a
    ''' range of several cells.
    ''' </summary>
    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Public ReadOnly Property Row As Integer
        Public ReadOnly Property Column As Integer
        Friend ReadOnly LastRow As Integer
        Friend ReadOnly LastColumn As Integer
        Private ReadOnly CountMode As Integer

        Friend Sub New(ByVal Sheet As Worksheet, ByVal Row As Integer, ByVal Column As Integer, ByVal LastRow As Integer, ByVal LastColumn As Integer, Optional ByVal CountMode As Integer = 0)
            Me.Sheet = Sheet
            Me.Row = Math.Min(Row, LastRow)
            Me.Column = Math.Min(Column, LastColumn)
            Me.LastRow = Math.Max(Row, LastRow)
            Me.LastColumn = Math.Max(Column, LastColumn)
            Me.CountMode = CountMode
        End Sub

        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return Sheet
            End Get
        End Property

        ''' <summary>Cells, or rows and columns when reached through Rows and Columns.</summary>
        Public ReadOnly Property Count As Integer
            Get
                Dim RowCount As Integer = LastRow - Row + 1
                Dim ColumnCount As Integer = LastColumn - Column + 1
                Return If(CountMode = 1, RowCount, If(CountMode = 2, ColumnCount, RowCount * ColumnCount))
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Sheet, Row, Column, LastRow, LastColumn, 1)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Sheet, Row, Column, LastRow, LastColumn, 2)
            End Get
        End Property

        ''' <summary>A cell counted from this range's top left corner, 1-based.</summary>
        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return Sheet.Cells(Row + RowIndex - 1, Column + ColumnIndex - 1)
            End Get
        End Property

        ''' <summary>What the top left cell holds, as Excel reads a range's properties.</summary>
        Friend ReadOnly Property First As CellData
            Get
                Return Sheet.Cell(Row, Column, False)
            End Get
        End Property

        ''' <summary>Applies a change to every cell of the range and tells the sheet.</summary>
        Friend Sub Apply(ByVal Change As Action(Of CellData))
            For r As Integer = Row To LastRow
                For c As Integer = Column To LastColumn
                    Change(Sheet.Cell(r, c, True))
                Next
            Next
            Sheet.OnChanged(Me)
        End Sub

        ''' <summary>A String is read as typed text is: a number or a date where it is one, "" empty.</summary>
        Public Property Value As Object
            Get
                Return First.Value
            End Get
            Set(ByVal NewValue As Object)
                If TypeOf NewValue Is String Then
                    Dim Typed As String = CStr(NewValue)
                    If Typed = "" Then
                        NewValue = Nothing
                    ElseIf IsNumeric(Typed) Then
                        NewValue = CDbl(Typed)
                    ElseIf IsDate(Typed) Then
                        NewValue = CDate(Typed)
                    End If
                End If
                Apply(Sub(d) d.Value = NewValue)
            End Set
        End Property

        ''' <summary>The value as the cell shows it.</summary>
        Public ReadOnly Property Text As String
            Get
                ' Number formats and column width are ignored here, unlike Excel's Text, which
                ' shows the formatted value and fills a cell that is too narrow with "#".
                Dim v As Object = First.Value
                If TypeOf v Is Date Then Return CDate(v).ToShortDateString()
                Return If(v Is Nothing, "", CStr(v))
            End Get
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public Property HorizontalAlignment As Object
            Get
                Return First.HAlign
            End Get
            Set(ByVal NewValue As Object)
                Apply(Sub(d) d.HAlign = CInt(NewValue))
            End Set
        End Property

        ''' <summary>In characters of the standard font.</summary>
        Public Property ColumnWidth As Object
            Get
                Dim Width As Double
                Return If(Sheet.ColumnWidths.TryGetValue(Column, Width), Width, 8.43)
            End Get
            Set(ByVal NewValue As Object)
                For c As Integer = Column To LastColumn
                    Sheet.ColumnWidths(c) = CDbl(NewValue)
                Next
                Sheet.OnChanged(Me)
            End Set
        End Property

        ''' <summary>In points.</summary>
        Public Property RowHeight As Object
            Get
                Dim Height As Double
                Return If(Sheet.RowHeights.TryGetValue(Row, Height), Height, 15)
            End Get
            Set(ByVal NewValue As Object)
                For r As Integer = Row To LastRow
                    Sheet.RowHeights(r) = CDbl(NewValue)
                Next
                Sheet.OnChanged(Me)
            End Set
        End Property

        ''' <summary>
        ''' The stub takes no Across argument and leaves every cell's value in place, whereas
        ''' Excel's Merge keeps only the top-left cell's value.
        ''' </summary>
        Public Sub Merge()
            Dim Area As Range = Me
            Apply(Sub(d) d.Merge = Area)
        End Sub

        Public ReadOnly Property MergeCells As Object
            Get
                Return First.Merge IsNot Nothing
            End Get
        End Property

        Public ReadOnly Property MergeArea As Range
            Get
                Return If(First.Merge, Sheet.Cells(Row, Column))
            End Get
        End Property

        Public ReadOnly Property Borders(ByVal Index As XlBordersIndex) As Border
            Get
                Return New Border(Me, Index)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Public ReadOnly Property Comment As Comment
            Get
                Return First.Comment
            End Get
        End Property

        ''' <summary>Fails on a cell that has a comment already, as Excel does.</summary>
        Public Function AddComment(Optional ByVal Text As Object = Nothing) As Comment
            If First.Comment IsNot Nothing Then Throw New InvalidOperationException("The cell has a comment.")
            Dim Result As New Comment(Me)
            Sheet.Cell(Row, Column, True).Comment = Result
            If Text IsNot Nothing Then Result.Text(Text)
            Return Result
        End Function

        Public Sub [Select]()
            Sheet.App.SetSelection(Me, Sheet.Cells(Row, Column))
        End Sub
    End Class

    Public Class Font
        Private ReadOnly Owner As Range

        Friend Sub New(ByVal Owner As Range)
            Me.Owner = Owner
        End Sub

        Public Property Name As Object
            Get
                Return Owner.First.FontName
            End Get
            Set(ByVal Value As Object)
                Owner.Apply(Sub(d) d.FontName = CStr(Value))
            End Set
        End Property

        Public Property Size As Object
            Get
                Return Owner.First.FontSize
            End Get
            Set(ByVal Value As Object)
                Owner.Apply(Sub(d) d.FontSize = CDbl(Value))
            End Set
        End Property
    End Class

    Public Class Comment
        Private ReadOnly Owner As Range
        Private m_Text As String = ""
        Public Property Visible As Boolean = True

        Friend Sub New(ByVal Owner As Range)
            Me.Owner = Owner
        End Sub

        ''' <summary>Sets the text when one is given; returns the text.</summary>
        Public Function Text(Optional ByVal NewText As Object = Nothing) As String
            If NewText IsNot Nothing Then m_Text = CStr(NewText)
            Return m_Text
        End Function

        Public Sub Delete()
            Owner.Sheet.Cell(Owner.Row, Owner.Column, True).Comment = Nothing
        End Sub
    End Class

    ''' <summary>One edge of the cells: line style, weight and colour.</summary>
    Public Class Border
        ''' <summary>
        ''' An edge index is stored on every cell of the range, whereas in Excel an outer edge such
        ''' as xlEdgeLeft is drawn only along that side of the range.
        ''' </summary>
        Private ReadOnly Owner As Range
        Private ReadOnly Index As Integer

        Friend Sub New(ByVal Owner As Range, ByVal Index As Integer)
            Me.Owner = Owner
            Me.Index = Index
        End Sub

        Private Function Part(ByVal i As Integer, ByVal DefaultValue As Integer) As Integer
            Dim Parts() As Integer = Nothing
            If Owner.First.Borders.TryGetValue(Index, Parts) Then Return Parts(i)
            Return DefaultValue
        End Function

        Private Sub SetPart(ByVal i As Integer, ByVal Value As Integer)
            Owner.Apply(Sub(d)
                            If Not d.Borders.ContainsKey(Index) Then d.Borders(Index) = {XlLineStyle.xlLineStyleNone, 2, 0}
                            d.Borders(Index)(i) = Value
                        End Sub)
        End Sub

        Public Property LineStyle As Object
            Get
                Return Part(0, XlLineStyle.xlLineStyleNone)
            End Get
            Set(ByVal Value As Object)
                SetPart(0, CInt(Value))
            End Set
        End Property

        Public Property Weight As Object
            Get
                Return Part(1, 2)
            End Get
            Set(ByVal Value As Object)
                SetPart(1, CInt(Value))
            End Set
        End Property

        Public Property Color As Object
            Get
                Return Part(2, 0)
            End Get
            Set(ByVal Value As Object)
                SetPart(2, CInt(Value))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly Owner As Range

        Friend Sub New(ByVal Owner As Range)
            Me.Owner = Owner
        End Sub

        Public Property Color As Object
            Get
                Return Owner.First.FillColor
            End Get
            Set(ByVal Value As Object)
                Owner.Apply(Sub(d)
                                d.FillColor = CInt(Value)
                                If d.Pattern = XlPattern.xlPatternNone Then d.Pattern = XlPattern.xlPatternSolid
                            End Sub)
            End Set
        End Property

        Public Property Pattern As Object
            Get
                Return Owner.First.Pattern
            End Get
            Set(ByVal Value As Object)
                Owner.Apply(Sub(d) d.Pattern = CInt(Value))
            End Set
        End Property
    End Class

    Public Class Shape
        Public Property Type As Microsoft.Office.Core.MsoShapeType
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
    End Class

    ''' <summary>The sheet's pictures, charts and autoshapes.</summary>
    Public Class Shapes
        Private ReadOnly Items As New List(Of Shape)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Shape
            Get
                Return Items(Index - 1)
            End Get
        End Property

        Private Function Add(ByVal Type As Microsoft.Office.Core.MsoShapeType, ByVal Left As Single, ByVal Top As Single, ByVal Width As Single, ByVal Height As Single) As Shape
            Dim Result As New Shape With {.Type = Type, .Left = Left, .Top = Top, .Width = Width, .Height = Height}
            Items.Add(Result)
            Return Result
        End Function

        ''' <summary>
        ''' The file and its link options are ignored, so a missing file still gives a picture here,
        ''' where Excel fails.
        ''' </summary>
        Public Function AddPicture(ByVal Filename As String, ByVal LinkToFile As Object, ByVal SaveWithDocument As Object, ByVal Left As Single, ByVal Top As Single, ByVal Width As Single, ByVal Height As Single) As Shape
            Return Add(Microsoft.Office.Core.MsoShapeType.msoPicture, Left, Top, Width, Height)
        End Function

        ''' <summary>
        ''' The chart type is ignored and no chart object is made, only a shape with its position
        ''' and size.
        ''' </summary>
        Public Function AddChart(Optional ByVal XlChartType As Object = Nothing, Optional ByVal Left As Single = 0, Optional ByVal Top As Single = 0, Optional ByVal Width As Single = 360, Optional ByVal Height As Single = 216) As Shape
            Return Add(Microsoft.Office.Core.MsoShapeType.msoChart, Left, Top, Width, Height)
        End Function

        ''' <summary>
        ''' The autoshape type is ignored, so every shape added here reads back as the same plain
        ''' autoshape.
        ''' </summary>
        Public Function AddShape(ByVal Type As Integer, ByVal Left As Single, ByVal Top As Single, ByVal Width As Single, ByVal Height As Single) As Shape
            Return Add(Microsoft.Office.Core.MsoShapeType.msoAutoShape, Left, Top, Width, Height)
        End Function
    End Class
End Namespace
