' Stand-in for the Microsoft Excel object model (Microsoft.Office.Interop.Excel). Office is a host
' program that is not available here and is not rebuilt: this is a plain, state-holding stand-in
' with only the members the program uses. There is no calculation engine: a formula keeps the value
' stored with it in the file (Nothing when the formula was set here).
'
' Workbook file form (UTF-8 text, one item per line, fields separated by tabs; a tab, CR, LF or
' backslash inside a field is written \t, \r, \n, \\):
'   sheet <name>                      starts a worksheet
'   width <column letters> <width>    column width (default 8.43)
'   cell <address> <content> [key=value ...]
'       content: "=..." a formula; "'..." literal text; a number (invariant culture) a Double;
'       otherwise text. keys: value (a formula's stored value, same form as content), bold=1,
'       italic=1, underline (XlUnderlineStyle number), size, color (RGB number), font,
'       border (XlLineStyle of the cell's edges), fill (Interior.ColorIndex).
' A file that does not start with a "sheet" line is read as tab-delimited text (comma-delimited for
' .csv): one worksheet named after the file, one row per line. SaveAs always writes the layout.

Imports Microsoft.Office.Core

Namespace Global.Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlNormal = -4143
    End Enum

    Public Enum XlLineStyle
        xlLineStyleNone = -4142
        xlContinuous = 1
    End Enum

    Public Enum XlUnderlineStyle
        xlUnderlineStyleNone = -4142
        xlUnderlineStyleSingle = 2
    End Enum

    Public Enum XlColorIndex
        xlColorIndexNone = -4142
    End Enum

    Public Class Application
        Public Property Visible As Boolean
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal
        Public Property Left As Double
        Public Property Top As Double
        Public Property Width As Double
        Public Property Height As Double
        Public ReadOnly Property CommandBars As New CommandBars
        Public ReadOnly Property Workbooks As New Workbooks
        Public ReadOnly Property ActiveWindow As New Window

        Public Sub New()
            StandInFile.DropStaleLinks()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Window
        Public Sub Activate()
        End Sub
    End Class

    Public Class Workbooks
        Inherits StandInCollection(Of Workbook)

        Protected Overrides Function KeyOf(ByVal item As Workbook) As String
            Return item.Name
        End Function

        ''' <summary>Opens a workbook file; a workbook already open under that path is returned.</summary>
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing,
                             Optional ByVal [ReadOnly] As Object = Nothing) As Workbook
            For Each w As Workbook In Items
                If String.Equals(w.FullName, Filename, StringComparison.OrdinalIgnoreCase) Then Return w
            Next
            Dim wb As New Workbook()
            wb.Load(Filename)
            AddItem(wb)
            Return wb
        End Function
    End Class

    Public Class Workbook
        Private Shared newCount As Integer

        Public ReadOnly Property FullName As String
        Public ReadOnly Property Worksheets As Sheets

        Friend Sub New()
            Worksheets = New Sheets(Me)
            newCount += 1
            FullName = "Book" & newCount
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return StandInFile.FileName(FullName)
            End Get
        End Property

        Public Sub Activate()
        End Sub

        Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing)
            Dim lines As List(Of String) = Layout()
            StandInFile.WriteLines(CStr(Filename), lines)
            _FullName = CStr(Filename)
        End Sub

        Friend Sub Load(ByVal path As String)
            Dim lines As List(Of String) = StandInFile.ReadLines(path)
            Dim first As String = lines.FirstOrDefault(Function(l) l.Trim() <> "")
            If first IsNot Nothing AndAlso first.StartsWith("sheet" & vbTab) Then
                Dim sheet As Worksheet = Nothing
                For Each line As String In lines
                    Dim f() As String = StandInFile.Fields(line)
                    Select Case f(0)
                        Case "sheet"
                            sheet = Worksheets.AddSheet(f(1))
                        Case "width"
                            sheet.Widths(Range.ColumnNumber(f(1))) = Val(f(2))
                        Case "cell"
                            Dim rc() As Integer = Range.CellNumbers(f(1))
                            Dim c As Cell = sheet.CellAt(rc(0), rc(1), True)
                            c.SetContent(f(2))
                            For k As Integer = 3 To f.Length - 1
                                Dim eq As Integer = f(k).IndexOf("="c)
                                If eq > 0 Then c.SetProperty(f(k).Substring(0, eq), f(k).Substring(eq + 1))
                            Next
                    End Select
                Next
            Else
                Dim sep As Char = If(path.ToLower().EndsWith(".csv"), ","c, ControlChars.Tab)
                Dim title As String = StandInFile.FileName(path)
                If title.Contains(".") Then title = title.Substring(0, title.LastIndexOf("."c))
                Dim sheet As Worksheet = Worksheets.AddSheet(title)
                For r As Integer = 0 To lines.Count - 1
                    Dim parts() As String = lines(r).Split(sep)
                    For c As Integer = 0 To parts.Length - 1
                        If parts(c) <> "" Then sheet.CellAt(r + 1, c + 1, True).SetContent(parts(c))
                    Next
                Next
            End If
            If Worksheets.Count = 0 Then Worksheets.AddSheet("Sheet1")
            _FullName = path
        End Sub

        Private Function Layout() As List(Of String)
            Dim lines As New List(Of String)
            For Each ws As Worksheet In Worksheets
                lines.Add(StandInFile.Join("sheet", ws.Name))
                For Each w In ws.Widths.OrderBy(Function(p) p.Key)
                    lines.Add(StandInFile.Join("width", Range.ColumnLetters(w.Key), w.Value.ToString(Globalization.CultureInfo.InvariantCulture)))
                Next
                For Each kv In ws.Cells_.OrderBy(Function(p) p.Key.Item1).ThenBy(Function(p) p.Key.Item2)
                    Dim fields As New List(Of String) From {"cell", Range.ColumnLetters(kv.Key.Item2) & kv.Key.Item1}
                    fields.AddRange(kv.Value.Describe())
                    If fields.Count > 2 Then lines.Add(StandInFile.Join(fields.ToArray()))
                Next
            Next
            Return lines
        End Function
    End Class

    Public Class Sheets
        Inherits StandInCollection(Of Worksheet)

        Private ReadOnly book As Workbook

        Friend Sub New(ByVal owner As Workbook)
            book = owner
        End Sub

        Protected Overrides Function KeyOf(ByVal item As Worksheet) As String
            Return item.Name
        End Function

        Friend Function AddSheet(ByVal name As String) As Worksheet
            Dim ws As New Worksheet(book, name)
            AddItem(ws)
            Return ws
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly book As Workbook
        Friend ReadOnly Cells_ As New Dictionary(Of Tuple(Of Integer, Integer), Cell)
        Friend ReadOnly Widths As New Dictionary(Of Integer, Double)

        Public Property Name As String

        Friend Sub New(ByVal owner As Workbook, ByVal sheetName As String)
            book = owner
            Name = sheetName
        End Sub

        Public Sub Activate()
            book.Activate()
        End Sub

        ''' <summary>A range by address ("A1", "A1:B5", "A:A", "3:3") or between two cells/ranges.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Return Cells.Range(Cell1, Cell2)
            End Get
        End Property

        ''' <summary>Every cell of the sheet.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, SheetLimits.MaxRow, SheetLimits.MaxColumn)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return Cells
            End Get
        End Property

        Friend Function CellAt(ByVal row As Integer, ByVal col As Integer, ByVal create As Boolean) As Cell
            Dim key = Tuple.Create(row, col)
            Dim c As Cell = Nothing
            If Not Cells_.TryGetValue(key, c) AndAlso create Then
                c = New Cell()
                Cells_(key) = c
            End If
            Return c
        End Function
    End Class

    Friend NotInheritable Class SheetLimits
        Friend Const DefaultWidth As Double = 8.43
        Friend Const MaxRow As Integer = 1048576
        Friend Const MaxColumn As Integer = 16384
    End Class

    ''' <summary>One cell's stored state.</summary>
    Friend Class Cell
        Public Value As Object
        Public Formula As String
        Public Bold As Boolean
        Public Italic As Boolean
        Public Underline As Integer = XlUnderlineStyle.xlUnderlineStyleNone
        Public Size As Double = 11
        Public Color As Double = 0
        Public FontName As String = "Calibri"
        Public LineStyle As Integer = XlLineStyle.xlLineStyleNone
        Public ColorIndex As Integer = XlColorIndex.xlColorIndexNone

        Friend Shared ReadOnly Empty As New Cell()

        Friend Shared Function Parse(ByVal s As String) As Object
            If s.StartsWith("'") Then Return s.Substring(1)
            Dim d As Double
            If Double.TryParse(s, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then Return d
            Return s
        End Function

        ''' <summary>A value as text; numbers in invariant form.</summary>
        Friend Shared Function AsText(ByVal v As Object) As String
            If v Is Nothing Then Return ""
            If TypeOf v Is Double OrElse TypeOf v Is Integer OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal OrElse TypeOf v Is Long Then
                Return CDbl(v).ToString("R", Globalization.CultureInfo.InvariantCulture)
            End If
            Return CStr(v)
        End Function

        ''' <summary>A value as layout content: text that would read back as a number or formula gets a "'".</summary>
        Friend Shared Function Show(ByVal v As Object) As String
            Dim s As String = AsText(v)
            If TypeOf v Is String AndAlso (s.StartsWith("'") OrElse s.StartsWith("=") OrElse TypeOf Parse(s) Is Double) Then Return "'" & s
            Return s
        End Function

        Friend Sub SetContent(ByVal content As String)
            If content.StartsWith("=") Then
                Formula = content
                Value = Nothing
            Else
                Formula = Nothing
                Value = If(content = "", Nothing, Parse(content))
            End If
        End Sub

        Friend Sub SetProperty(ByVal key As String, ByVal v As String)
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Select Case key
                Case "value" : Value = If(v = "", Nothing, Parse(v))
                Case "bold" : Bold = (v = "1")
                Case "italic" : Italic = (v = "1")
                Case "underline" : Underline = CInt(Val(v))
                Case "size" : Size = Double.Parse(v, inv)
                Case "color" : Color = Double.Parse(v, inv)
                Case "font" : FontName = v
                Case "border" : LineStyle = CInt(Val(v))
                Case "fill" : ColorIndex = CInt(Val(v))
            End Select
        End Sub

        ''' <summary>Content and non-default properties, as layout fields.</summary>
        Friend Function Describe() As List(Of String)
            Dim inv = Globalization.CultureInfo.InvariantCulture
            Dim f As New List(Of String)
            If Formula IsNot Nothing Then f.Add(Formula) Else f.Add(Show(Value))
            If Formula IsNot Nothing AndAlso Value IsNot Nothing Then f.Add("value=" & Show(Value))
            If Bold Then f.Add("bold=1")
            If Italic Then f.Add("italic=1")
            If Underline <> Empty.Underline Then f.Add("underline=" & Underline)
            If Size <> Empty.Size Then f.Add("size=" & Size.ToString(inv))
            If Color <> Empty.Color Then f.Add("color=" & Color.ToString(inv))
            If FontName <> Empty.FontName Then f.Add("font=" & FontName)
            If LineStyle <> Empty.LineStyle Then f.Add("border=" & LineStyle)
            If ColorIndex <> Empty.ColorIndex Then f.Add("fill=" & ColorIndex)
            If f.Count = 1 AndAlso f(0) = "" Then f.Clear()
            Return f
        End Function
    End Class

    ''' <summary>
    ''' A rectangle of cells. Reading a property of several cells gives their common value, or DBNull
    ''' when they differ (as Excel gives Null); setting it sets every cell.
    ''' </summary>
    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly r1, c1, r2, c2 As Integer

        Friend Sub New(ByVal ws As Worksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            sheet = ws
            r1 = Math.Min(row1, row2) : r2 = Math.Max(row1, row2)
            c1 = Math.Min(col1, col2) : c2 = Math.Max(col1, col2)
        End Sub

        ''' <summary>A range by address or between two cells, relative to this range's top-left cell.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = Resolve(Cell1)
                If Cell2 IsNot Nothing Then
                    Dim b As Range = Resolve(Cell2)
                    Return New Range(sheet, Math.Min(a.r1, b.r1), Math.Min(a.c1, b.c1), Math.Max(a.r2, b.r2), Math.Max(a.c2, b.c2))
                End If
                Return a
            End Get
        End Property

        Private Function Resolve(ByVal cell As Object) As Range
            If TypeOf cell Is Range Then Return DirectCast(cell, Range)
            Dim parts() As String = CStr(cell).Replace("$", "").ToUpperInvariant().Split(":"c)
            Dim a() As Integer = Bounds(parts(0), True)
            Dim b() As Integer = Bounds(parts(parts.Length - 1), False)
            Return New Range(sheet, r1 + a(0) - 1, c1 + a(1) - 1, r1 + b(0) - 1, c1 + b(1) - 1)
        End Function

        ''' <summary>Row and column of one side of an address; a bare column or row spans the sheet.</summary>
        Private Shared Function Bounds(ByVal part As String, ByVal start As Boolean) As Integer()
            Dim letters As String = New String(part.TakeWhile(Function(ch) Char.IsLetter(ch)).ToArray())
            Dim digits As String = part.Substring(letters.Length)
            Dim row As Integer = If(digits = "", If(start, 1, SheetLimits.MaxRow), CInt(digits))
            Dim col As Integer = If(letters = "", If(start, 1, SheetLimits.MaxColumn), ColumnNumber(letters))
            Return New Integer() {row, col}
        End Function

        Friend Shared Function ColumnNumber(ByVal letters As String) As Integer
            Dim n As Integer = 0
            For Each ch As Char In letters.ToUpperInvariant()
                n = n * 26 + (AscW(ch) - AscW("A"c) + 1)
            Next
            Return n
        End Function

        Friend Shared Function ColumnLetters(ByVal n As Integer) As String
            Dim s As String = ""
            While n > 0
                Dim m As Integer = (n - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                n = (n - m - 1) \ 26
            End While
            Return s
        End Function

        Friend Shared Function CellNumbers(ByVal address As String) As Integer()
            Return Bounds(address.Replace("$", "").ToUpperInvariant(), True)
        End Function

        Private ReadOnly Property Area As Long
            Get
                Return CLng(r2 - r1 + 1) * (c2 - c1 + 1)
            End Get
        End Property

        ''' <summary>The stored cells inside the range, plus an empty cell when some are not stored.</summary>
        Private Function States() As List(Of Cell)
            Dim inside = sheet.Cells_.Where(Function(kv) kv.Key.Item1 >= r1 AndAlso kv.Key.Item1 <= r2 AndAlso
                                                           kv.Key.Item2 >= c1 AndAlso kv.Key.Item2 <= c2).Select(Function(kv) kv.Value).ToList()
            If inside.Count < Area Then inside.Add(Cell.Empty)
            Return inside
        End Function

        Private Function Common(ByVal pick As Func(Of Cell, Object)) As Object
            Dim values = States().Select(pick).Distinct().ToList()
            If values.Count = 1 Then Return values(0)
            Return DBNull.Value
        End Function

        Friend Sub ForEachCell(ByVal change As Action(Of Cell))
            For r As Integer = r1 To r2
                For c As Integer = c1 To c2
                    change(sheet.CellAt(r, c, True))
                Next
            Next
        End Sub

        ''' <summary>One cell: its value (Nothing when empty). Several: a 1-based two-dimensional array.</summary>
        Public Property Value As Object
            Get
                If Area = 1 Then
                    Dim c As Cell = sheet.CellAt(r1, c1, False)
                    Return If(c Is Nothing, Nothing, c.Value)
                End If
                Dim arr As Array = Array.CreateInstance(GetType(Object), New Integer() {r2 - r1 + 1, c2 - c1 + 1}, New Integer() {1, 1})
                For Each kv In sheet.Cells_
                    If kv.Key.Item1 >= r1 AndAlso kv.Key.Item1 <= r2 AndAlso kv.Key.Item2 >= c1 AndAlso kv.Key.Item2 <= c2 Then
                        arr.SetValue(kv.Value.Value, kv.Key.Item1 - r1 + 1, kv.Key.Item2 - c1 + 1)
                    End If
                Next
                Return arr
            End Get
            Set(ByVal v As Object)
                ForEachCell(Sub(c)
                                c.Formula = Nothing
                                c.Value = If(TypeOf v Is String AndAlso CStr(v) = "", Nothing, v)
                            End Sub)
            End Set
        End Property

        ''' <summary>The formula, or the value as text for a constant ("" when empty). Setting text that
        ''' starts with "=" stores a formula; other text is stored as a constant.</summary>
        Public Property Formula As Object
            Get
                Return Common(Function(c) If(c.Formula, Cell.AsText(c.Value)))
            End Get
            Set(ByVal v As Object)
                Dim s As String = If(v Is Nothing, "", CStr(v))
                ForEachCell(Sub(c) c.SetContent(s))
            End Set
        End Property

        Public Property ColumnWidth As Object
            Get
                Dim widths As New List(Of Double)
                Dim stored As Integer = 0
                For Each kv In sheet.Widths
                    If kv.Key >= c1 AndAlso kv.Key <= c2 Then widths.Add(kv.Value) : stored += 1
                Next
                If stored < c2 - c1 + 1 Then widths.Add(SheetLimits.DefaultWidth)
                Dim d = widths.Distinct().ToList()
                If d.Count = 1 Then Return d(0)
                Return DBNull.Value
            End Get
            Set(ByVal v As Object)
                For c As Integer = c1 To c2
                    sheet.Widths(c) = CDbl(v)
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(Me)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(Me)
            End Get
        End Property

        Friend Function Read(ByVal pick As Func(Of Cell, Object)) As Object
            Return Common(pick)
        End Function
    End Class

    Public Class Font
        Private ReadOnly rng As Range

        Friend Sub New(ByVal owner As Range)
            rng = owner
        End Sub

        Public Property Bold As Object
            Get
                Return rng.Read(Function(c) c.Bold)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.Bold = CBool(v))
            End Set
        End Property

        ''' <summary>An XlUnderlineStyle number.</summary>
        Public Property Underline As Object
            Get
                Return rng.Read(Function(c) c.Underline)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.Underline = CInt(v))
            End Set
        End Property

        Public Property Size As Object
            Get
                Return rng.Read(Function(c) c.Size)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.Size = CDbl(v))
            End Set
        End Property

        ''' <summary>An RGB number (red + green * 256 + blue * 65536).</summary>
        Public Property Color As Object
            Get
                Return rng.Read(Function(c) c.Color)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.Color = CDbl(v))
            End Set
        End Property
    End Class

    ''' <summary>The cells' edges, held as one line style per cell.</summary>
    Public Class Borders
        Private ReadOnly rng As Range

        Friend Sub New(ByVal owner As Range)
            rng = owner
        End Sub

        Public Property LineStyle As Object
            Get
                Return rng.Read(Function(c) c.LineStyle)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.LineStyle = CInt(v))
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly rng As Range

        Friend Sub New(ByVal owner As Range)
            rng = owner
        End Sub

        Public Property ColorIndex As Object
            Get
                Return rng.Read(Function(c) c.ColorIndex)
            End Get
            Set(ByVal v As Object)
                rng.ForEachCell(Sub(c) c.ColorIndex = CInt(v))
            End Set
        End Property
    End Class

End Namespace
