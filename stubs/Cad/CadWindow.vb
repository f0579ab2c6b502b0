' Stand-in for the CAD program's message window: it loads a drawing file, answers XlsTable15's
' messages from it, and has a command line (XLSIN, XLSIN ALL) and a log. See DESIGN.md for the
' messages and the drawing file's format.
Imports System.Globalization

Public Class CadWindow
    Inherits Form

    Private Const XlsInMarker As String = "{40818618-BF95-483b-9919-1B2B5467EA4E}"
    Private ReadOnly Log As New TextBox With {.Name = "Txt_Log", .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Private WithEvents CommandLine As New TextBox With {.Name = "Txt_Command", .Dock = DockStyle.Bottom}
    Private ReadOnly Drawing As New List(Of String())
    Private CommandBox As Control

    Public Sub New(ByVal DrawingFile As String)
        Text = User32.CadWindowTitle
        Size = New Size(520, 360)
        Controls.Add(Log)
        Controls.Add(CommandLine)
        For Each Line As String In IO.File.ReadAllLines(DrawingFile)
            Dim Fields() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If Fields.Length > 1 Then Drawing.Add(Fields)
        Next
        Write("Drawing " & DrawingFile & ": " & Drawing.Count & " items.")
    End Sub

    Private Sub Write(ByVal Line As String)
        Log.AppendText(Line & vbCrLf)
    End Sub

    Private Sub CommandLine_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles CommandLine.KeyDown
        If e.KeyCode <> Keys.Enter Then Exit Sub
        e.SuppressKeyPress = True
        Dim Command As String = Trim(CommandLine.Text)
        CommandLine.Text = ""
        Write("Command: " & Command)
        Select Case UCase(Command)
            Case "XLSIN", "XLSIN ALL"
                If CommandBox Is Nothing OrElse CommandBox.IsDisposed Then
                    Write("XlsTable15 is not running.")
                Else
                    CommandBox.Text = XlsInMarker & If(UCase(Command) = "XLSIN", "", " ALL")
                End If
            Case Else
                Write("Unknown command.")
        End Select
    End Sub

    ''' <summary>Answers one message; Request is the wParam box, Reply the lParam box.</summary>
    Friend Function Answer(ByVal Message As Integer, ByVal Request As Control, ByVal Reply As Control) As Long
        Select Case Message
            Case &H4CC
                CommandBox = Request
                Write("XlsTable15 registered.")
            Case &H4C6
                For Each Layer As String() In Items("LAYER")
                    Reply.Text = Layer(1)
                Next
            Case &H4C7
                For Each Block As String() In Items("BLOCK")
                    Reply.Text = String.Join(vbTab, Block.Skip(1))
                Next
            Case &H4C8
                Dim Parts() As String = Request.Text.Split(ChrW(10))
                For Each Value As String In Inserts(Parts(0), "").Select(Function(i) Attribute(i, Parts(1))).Where(Function(v) v IsNot Nothing).Distinct()
                    Reply.Text = Value
                Next
            Case &H4C9
                Dim Result As String = Evaluate(Request.Text)
                If Result Is Nothing Then
                    Write(Request.Text)
                Else
                    Write(Request.Text & " = " & Result)
                    Reply.Text = Result
                End If
            Case &H4CA
                Dim Table() As String = Request.Text.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Write("Table: " & Table.Length & " items")
                For Each Line As String In Table
                    Write("  " & Line)
                Next
                Reply.Text = CStr(Table.Length)
            Case Else
                Return 0
        End Select
        Return 1
    End Function

    Private Function Items(ByVal Kind As String) As IEnumerable(Of String())
        Return Drawing.Where(Function(f) String.Equals(f(0), Kind, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Items of a kind on a layer; an empty layer means every layer.</summary>
    Private Function OnLayer(ByVal Kind As String, ByVal Layer As String) As IEnumerable(Of String())
        Return Items(Kind).Where(Function(f) Layer = "" OrElse String.Equals(f(1), Layer, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Function Inserts(ByVal Block As String, ByVal Layer As String) As IEnumerable(Of String())
        Return OnLayer("INSERT", Layer).Where(Function(f) f.Length > 2 AndAlso String.Equals(f(2), Block, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Shared Function Attribute(ByVal Insert As String(), ByVal Tag As String) As String
        For Each Field As String In Insert.Skip(3)
            Dim Pair() As String = Field.Split("="c)
            If Pair.Length = 2 AndAlso String.Equals(Pair(0), Tag, StringComparison.OrdinalIgnoreCase) Then Return Pair(1)
        Next
        Return Nothing
    End Function

    Private Shared Function Number(ByVal Text As String) As Double
        Return Double.Parse(Text, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The value of BlockCount, AttCount, Area or Length, or Nothing for other text.</summary>
    Private Function Evaluate(ByVal Formula As String) As String
        Dim Open As Integer = Formula.IndexOf("("c)
        If Open < 1 Or Not Formula.EndsWith(")") Then Return Nothing
        Dim Args() As String = Formula.Substring(Open + 1, Formula.Length - Open - 2).Split(","c).Select(Function(a) a.Trim()).ToArray()
        Dim Value As Double
        ' The program names the polyline entity in full.
        Dim Kind As String = If(String.Equals(Args(0), "Polyline", StringComparison.OrdinalIgnoreCase), "PLINE", Args(0))
        Try
            Select Case UCase(Formula.Substring(0, Open))
                Case "BLOCKCOUNT"
                    Value = Inserts(Args(0), Args(1)).Count()
                Case "ATTCOUNT"
                    Value = Inserts(Args(0), Args(1)).Count(Function(i) Attribute(i, Args(2)) = Args(3))
                Case "AREA"
                    Value = OnLayer(Kind, Args(1)).Sum(Function(f) Area(f)) * Number(Args(2))
                Case "LENGTH"
                    Value = OnLayer(Kind, Args(1)).Sum(Function(f) Length(f)) * Number(Args(2))
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception When TypeOf ex Is IndexOutOfRangeException Or TypeOf ex Is FormatException
            Return Nothing
        End Try
        Return Math.Round(Value, 6).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The vertices of a polyline item: PLINE layer closed|open x1 y1 x2 y2 ...</summary>
    Private Shared Function Vertices(ByVal f As String()) As PointF()
        Return Enumerable.Range(0, (f.Length - 3) \ 2).Select(Function(i) New PointF(CSng(Number(f(3 + 2 * i))), CSng(Number(f(4 + 2 * i))))).ToArray()
    End Function

    Private Shared Function IsClosed(ByVal f As String()) As Boolean
        Return String.Equals(f(2), "closed", StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Area(ByVal f As String()) As Double
        Select Case UCase(f(0))
            Case "CIRCLE"
                Return Math.PI * Number(f(4)) ^ 2
            Case "PLINE"
                If Not IsClosed(f) Then Return 0
                Dim p() As PointF = Vertices(f)
                Dim Twice As Double
                For i As Integer = 0 To p.Length - 1
                    Dim q As PointF = p((i + 1) Mod p.Length)
                    Twice += CDbl(p(i).X) * q.Y - CDbl(q.X) * p(i).Y
                Next
                Return Math.Abs(Twice) / 2
        End Select
        Return 0
    End Function

    Private Shared Function Length(ByVal f As String()) As Double
        Select Case UCase(f(0))
            Case "LINE"
                Return Math.Sqrt((Number(f(4)) - Number(f(2))) ^ 2 + (Number(f(5)) - Number(f(3))) ^ 2)
            Case "CIRCLE"
                Return 2 * Math.PI * Number(f(4))
            Case "PLINE"
                Dim p() As PointF = Vertices(f)
                Dim Total As Double
                For i As Integer = 0 To p.Length - If(IsClosed(f), 1, 2)
                    Dim q As PointF = p((i + 1) Mod p.Length)
                    Total += Math.Sqrt((CDbl(q.X) - p(i).X) ^ 2 + (CDbl(q.Y) - p(i).Y) ^ 2)
                Next
                Return Total
        End Select
        Return 0
    End Function
End Class
