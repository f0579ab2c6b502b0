' Stand-in for Excel, which can't be had here: the object model as far as XlsTable15 calls it.
' CreateObject("Excel.Application") makes it through its ProgId. Cells keep what is set on them;
' when made visible it shows one window with the command bars' buttons and the active sheet.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.Excel
    Public Enum XlHAlign
        xlHAlignGeneral = 1
        xlHAlignCenter = -4108
        xlHAlignRight = -4152
    End Enum

    Public Enum XlBordersIndex
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
        xlLineStyleNone = -4142
    End Enum

    Public Enum XlPattern
        xlPatternSolid = 1
        xlPatternNone = -4142
    End Enum

    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Private m_Visible As Boolean
        Private Window As ExcelWindow
        Friend Sel As Range
        Friend Active As Range

        Public ReadOnly Property Workbooks As New Workbooks(Me)
        Public ReadOnly Property CommandBars As New CommandBars

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return ActiveWorkbook.ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Selection As Object
            Get
                Return Sel
            End Get
        End Property

        Public ReadOnly Property ActiveCell As Range
            Get
                Return Active
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(ByVal Value As Boolean)
                m_Visible = Value
                If Value Then
                    If Window Is Nothing OrElse Window.IsDisposed Then Window = New ExcelWindow(Me)
                    Window.Show()
                ElseIf Window IsNot Nothing Then
                    Window.Hide()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Quit here only clears Visible and closes the window; the object stays usable and setting
        ''' Visible opens a new window, unlike Excel, where Quit shuts the application down.
        ''' </summary>
        Public Sub Quit()
            m_Visible = False
            If Window IsNot Nothing Then Window.Close()
        End Sub

        Friend Sub SetSelection(ByVal Selected As Range, ByVal ActiveCell As Range)
            Sel = Selected
            Active = ActiveCell
            If Window IsNot Nothing Then Window.ShowSelection()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly App As Application
        Private ReadOnly Books As New List(Of Workbook)
        Friend Active As Workbook

        Friend Sub New(ByVal App As Application)
            Me.App = App
        End Sub

        Public Function Add() As Workbook
            Active = New Workbook(App)
            Books.Add(Active)
            Active.ActiveSheet.Cells(1, 1).Select()
            Return Active
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As Worksheet

        Friend Sub New(ByVal App As Application)
            ActiveSheet = New Worksheet(App, "Sheet1")
        End Sub
    End Class

    ''' <summary>What one cell holds.</summary>
    Friend Class CellData
        Public Value As Object
        Public FontName As String = "Calibri"
        Public FontSize As Double = 11
        Public HAlign As Integer = XlHAlign.xlHAlignGeneral
        Public Comment As Comment
        Public ReadOnly Borders As New Dictionary(Of Integer, Integer())
        Public FillColor As Integer = &HFFFFFF
        Public Pattern As Integer = XlPattern.xlPatternNone
        Public Merge As Range
    End Class

    Public Class Worksheet
        Friend ReadOnly App As Application
        Friend ReadOnly Data As New Dictionary(Of Point, CellData)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Double)
        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Double)
        Public ReadOnly Property Name As String
        Public ReadOnly Property Shapes As New Shapes

        ''' <summary>Raised with the first and last row and column whenever cells change.</summary>
        Friend Event Changed(ByVal Area As Range)

        Friend Sub New(ByVal App As Application, ByVal Name As String)
            Me.App = App
            Me.Name = Name
        End Sub

        Public ReadOnly Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                ' The indexes are not checked here, so a row or column of 0 or less still gives a
                ' Range, while Excel raises an error.
                Return New Range(Me, RowIndex, ColumnIndex, RowIndex, ColumnIndex)
            End Get
        End Property

        ''' <summary>A range by its A1 address, such as "B2" or "B2:C4".</summary>
        Public ReadOnly Property Range(ByVal Cell1 As String) As Range
            Get
                ' Only one cell or one rectangle in A1 form is read here; Excel also takes names,
                ' comma-separated areas and whole columns or rows such as "A:A", which fail in
                ' this parser.
                Dim Parts() As String = Cell1.ToUpperInvariant().Split(":"c)
                Dim First As Point = ParseA1(Parts(0))
                Dim Last As Point = ParseA1(Parts(Parts.Length - 1))
                Return New Range(Me, First.Y, First.X, Last.Y, Last.X)
            End Get
        End Property

        ''' <summary>The smallest range that holds every cell written to, or A1 on an empty sheet.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                If Data.Count = 0 Then Return Cells(1, 1)
                Return New Range(Me, Data.Keys.Min(Function(p) p.Y), Data.Keys.Min(Function(p) p.X), Data.Keys.Max(Function(p) p.Y), Data.Keys.Max(Function(p) p.X))
            End Get
        End Property

        Private Shared Function ParseA1(ByVal Text As String) As Point
            Dim Column As Integer
            Dim i As Integer
            Do While i < Text.Length AndAlso Char.IsLetter(Text(i))
                Column = Column * 26 + AscW(Text(i)) - 64
                i += 1
            Loop
            Return New Point(Column, CInt(Text.Substring(i)))
        End Function

        Friend Function Cell(ByVal Row As Integer, ByVal Column As Integer, ByVal ForWrite As Boolean) As CellData
            Dim Result As CellData = Nothing
            Dim Key As New Point(Column, Row)
            If Not Data.TryGetValue(Key, Result) Then
                Result = New CellData
                If ForWrite Then Data(Key) = Result
            End If
            Return Result
        End Function

        Friend Sub OnChanged(ByVal Area As Range)
            RaiseEvent Changed(Area)
        End Sub
    End Class
End Namespace
