' Stand-in for the Microsoft Word object model (Microsoft.Office.Interop.Word). Office is a host
' program that is not available here and is not rebuilt: this is a plain, state-holding stand-in
' with only the members the program uses.
'
' Document file form: plain text, one paragraph per line (UTF-8; CR, LF or CRLF line ends).
' Documents.Open reads it; SaveAs writes the paragraph texts back the same way. Formatting
' (alignment, indents, line spacing, font) is held in memory only, as a plain-text file cannot
' carry it. The stand-in has no spelling checker, so SpellingErrors is always empty, and a plain
' text file has no tables, so Tables is empty.

Imports Microsoft.Office.Core

Namespace Global.Microsoft.Office.Interop.Word

    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft = 0
        wdAlignParagraphCenter = 1
        wdAlignParagraphJustify = 3
    End Enum

    Public Enum WdUnderline
        wdUnderlineNone = 0
        wdUnderlineSingle = 1
    End Enum

    Public Enum WdLineSpacing
        wdLineSpaceSingle = 0
        wdLineSpaceDouble = 2
    End Enum

    Public Enum WdWindowState
        wdWindowStateNormal = 0
    End Enum

    Public Enum WdConstants
        wdUndefined = 9999999
    End Enum

    Public Class Application
        Public Property Visible As Boolean
        Public Property WindowState As WdWindowState = WdWindowState.wdWindowStateNormal
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer
        Public Property Height As Integer
        Public ReadOnly Property CommandBars As New CommandBars
        Public ReadOnly Property Documents As Documents

        Public Sub New()
            Documents = New Documents(Me)
            StandInFile.DropStaleLinks()
        End Sub

        Public Sub Activate()
        End Sub
    End Class

    Public Class Documents
        Inherits StandInCollection(Of Document)

        Private ReadOnly app As Application

        Friend Sub New(ByVal owner As Application)
            app = owner
        End Sub

        Protected Overrides Function KeyOf(ByVal item As Document) As String
            Return item.Name
        End Function

        ''' <summary>Opens a plain-text document; a document already open under that path is returned.</summary>
        Public Function Open(ByVal FileName As Object, Optional ByVal ConfirmConversions As Object = Nothing,
                             Optional ByVal [ReadOnly] As Object = Nothing) As Document
            Dim path As String = CStr(FileName)
            For Each d As Document In Items
                If String.Equals(d.FullName, path, StringComparison.OrdinalIgnoreCase) Then Return d
            Next
            Dim doc As New Document()
            doc.Load(path)
            AddItem(doc)
            Return doc
        End Function
    End Class

    Public Class Document
        Private Shared newCount As Integer

        Public ReadOnly Property Paragraphs As Paragraphs
        Public ReadOnly Property FullName As String
        Public ReadOnly Property Tables As New Tables
        Public ReadOnly Property SpellingErrors As New ProofreadingErrors

        ''' <summary>A new, empty document (one empty paragraph), named Document1, Document2...</summary>
        Public Sub New()
            Paragraphs = New Paragraphs(Me)
            Paragraphs.AddItem(New Paragraph(Me, ""))
            newCount += 1
            FullName = "Document" & newCount
        End Sub

        Friend Sub Load(ByVal path As String)
            Paragraphs.Clear()
            For Each line As String In StandInFile.ReadLines(path)
                Paragraphs.AddItem(New Paragraph(Me, line))
            Next
            If Paragraphs.Count = 0 Then Paragraphs.AddItem(New Paragraph(Me, ""))
            _FullName = path
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return StandInFile.FileName(FullName)
            End Get
        End Property

        ''' <summary>The whole text of the document.</summary>
        Public ReadOnly Property Content As Range
            Get
                Return New Range(Me, Nothing)
            End Get
        End Property

        Public ReadOnly Property Words As Words
            Get
                Return New Words(Content.Text)
            End Get
        End Property

        Public Sub SaveAs(ByVal FileName As Object, Optional ByVal FileFormat As Object = Nothing)
            Dim path As String = CStr(FileName)
            StandInFile.WriteLines(path, Paragraphs.Cast(Of Paragraph)().Select(Function(p) p.PlainText))
            _FullName = path
        End Sub
    End Class

    ''' <summary>Paragraph formatting, which a Paragraph inherits.</summary>
    Public Class ParagraphFormat
        Public Property Alignment As WdParagraphAlignment = WdParagraphAlignment.wdAlignParagraphLeft
        ''' <summary>In points.</summary>
        Public Property LeftIndent As Single
        Public Property LineSpacingRule As WdLineSpacing = WdLineSpacing.wdLineSpaceSingle
    End Class

    Public Class Paragraph
        Inherits ParagraphFormat

        Private ReadOnly doc As Document
        Friend PlainText As String
        Friend ReadOnly CharFormat As New Font()

        Friend Sub New(ByVal owner As Document, ByVal text As String)
            doc = owner
            PlainText = text
        End Sub

        ''' <summary>The paragraph's text with its closing paragraph mark (vbCr), as in Word.</summary>
        Public ReadOnly Property Range As Range
            Get
                Return New Range(doc, Me)
            End Get
        End Property

        ''' <summary>A new paragraph with the same formatting and the given text.</summary>
        Friend Function CloneWith(ByVal text As String) As Paragraph
            Dim p As New Paragraph(doc, text)
            p.Alignment = Alignment : p.LeftIndent = LeftIndent : p.LineSpacingRule = LineSpacingRule
            p.CharFormat.CopyFrom(CharFormat)
            Return p
        End Function
    End Class

    Public Class Paragraphs
        Inherits StandInCollection(Of Paragraph)

        Private ReadOnly doc As Document

        Friend Sub New(ByVal owner As Document)
            doc = owner
        End Sub

        Friend Sub Clear()
            Items.Clear()
        End Sub

        Friend Sub Replace(ByVal old As Paragraph, ByVal parts As IEnumerable(Of Paragraph))
            Dim i As Integer = Items.IndexOf(old)
            Items.RemoveAt(i)
            Items.InsertRange(i, parts)
        End Sub

        Friend ReadOnly Property List As List(Of Paragraph)
            Get
                Return Items
            End Get
        End Property

        ''' <summary>The alignment shared by all paragraphs, or wdUndefined (9999999) when they differ.</summary>
        Public Property Alignment As WdParagraphAlignment
            Get
                Dim values = Items.Select(Function(p) p.Alignment).Distinct().ToList()
                If values.Count = 1 Then Return values(0)
                Return CType(WdConstants.wdUndefined, WdParagraphAlignment)
            End Get
            Set(ByVal value As WdParagraphAlignment)
                For Each p As Paragraph In Items
                    p.Alignment = value
                Next
            End Set
        End Property
    End Class

    ''' <summary>A paragraph's text (one paragraph) or the whole document's text (paragraph Nothing).</summary>
    Public Class Range
        Private ReadOnly doc As Document
        Private ReadOnly para As Paragraph

        Friend Sub New(ByVal owner As Document, ByVal paragraph As Paragraph)
            doc = owner
            para = paragraph
        End Sub

        Private ReadOnly Property Covered As List(Of Paragraph)
            Get
                If para IsNot Nothing Then Return New List(Of Paragraph) From {para}
                Return New List(Of Paragraph)(doc.Paragraphs.List)
            End Get
        End Property

        ''' <summary>Each paragraph's text followed by its paragraph mark (vbCr). Setting text splits it
        ''' into paragraphs at each vbCr; new paragraphs keep the formatting of the one replaced.</summary>
        Public Property Text As String
            Get
                Return String.Concat(Covered.Select(Function(p) p.PlainText & vbCr))
            End Get
            Set(ByVal value As String)
                Dim s As String = If(value, "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
                If s.EndsWith(vbCr) Then s = s.Substring(0, s.Length - 1)
                Dim lines() As String = s.Split(ChrW(13))
                If para IsNot Nothing Then
                    If lines.Length = 1 Then
                        para.PlainText = lines(0)
                    Else
                        doc.Paragraphs.Replace(para, lines.Select(Function(l) para.CloneWith(l)).ToList())
                    End If
                Else
                    Dim first As Paragraph = doc.Paragraphs.List(0)
                    Dim fresh = lines.Select(Function(l) first.CloneWith(l)).ToList()
                    doc.Paragraphs.Clear()
                    For Each p As Paragraph In fresh
                        doc.Paragraphs.AddItem(p)
                    Next
                End If
            End Set
        End Property

        ''' <summary>For one paragraph its font; for the whole document a font that reads the common
        ''' value (wdUndefined when mixed) and writes to every paragraph.</summary>
        Public ReadOnly Property Font As Font
            Get
                If para IsNot Nothing Then Return para.CharFormat
                Return New Font(Covered.Select(Function(p) p.CharFormat).ToList())
            End Get
        End Property

        Public ReadOnly Property Find As Find
            Get
                Return New Find(Text)
            End Get
        End Property
    End Class

    Public Class Font
        Private ReadOnly targets As List(Of Font)
        Private mShadow As Integer
        Private mUnderline As WdUnderline = WdUnderline.wdUnderlineNone

        Public Sub New()
        End Sub

        Friend Sub New(ByVal fonts As List(Of Font))
            targets = fonts
        End Sub

        Friend Sub CopyFrom(ByVal f As Font)
            mShadow = f.mShadow : mUnderline = f.mUnderline
        End Sub

        Private Function Read(ByVal pick As Func(Of Font, Object)) As Object
            If targets Is Nothing Then Return pick(Me)
            Dim values = targets.Select(pick).Distinct().ToList()
            If values.Count = 1 Then Return values(0)
            Return WdConstants.wdUndefined
        End Function

        Private Sub Write(ByVal change As Action(Of Font))
            If targets Is Nothing Then change(Me) Else targets.ForEach(change)
        End Sub

        ''' <summary>-1 (True) or 0.</summary>
        Public Property Shadow As Integer
            Get
                Return CInt(Read(Function(f) f.mShadow))
            End Get
            Set(ByVal value As Integer)
                Write(Sub(f) f.mShadow = If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property Underline As WdUnderline
            Get
                Return CType(CInt(Read(Function(f) CInt(f.mUnderline))), WdUnderline)
            End Get
            Set(ByVal value As WdUnderline)
                Write(Sub(f) f.mUnderline = value)
            End Set
        End Property
    End Class

    ''' <summary>Searches the text of the range it came from; each Execute moves past the last match.</summary>
    Public Class Find
        Private ReadOnly source As String
        Private position As Integer

        Friend Sub New(ByVal text As String)
            source = If(text, "")
        End Sub

        Public Property Text As String = ""
        Public Property Forward As Boolean = True
        Public Property Found As Boolean

        Public Function Execute(Optional ByVal FindText As Object = Nothing) As Boolean
            If FindText IsNot Nothing Then Text = CStr(FindText)
            Found = False
            If Text <> "" AndAlso position <= source.Length Then
                Dim i As Integer = source.IndexOf(Text, position, StringComparison.OrdinalIgnoreCase)
                If i >= 0 Then
                    Found = True
                    position = i + Text.Length
                End If
            End If
            Return Found
        End Function
    End Class

    Public Class Words
        Public ReadOnly Property Count As Integer

        Friend Sub New(ByVal text As String)
            Count = text.Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Length
        End Sub
    End Class

    ''' <summary>Spelling errors: always empty, the stand-in has no spelling checker.</summary>
    Public Class ProofreadingErrors
        Inherits StandInCollection(Of Range)
    End Class

    Public Class Tables
        Inherits StandInCollection(Of Table)
    End Class

    Public Class Table
        Public ReadOnly Property Rows As New Rows
    End Class

    Public Class Rows
        Inherits StandInCollection(Of Row)
    End Class

    Public Class Row
        Public ReadOnly Property Cells As New Cells
    End Class

    Public Class Cells
        Inherits StandInCollection(Of Cell)
    End Class

    Public Class Cell
        Private ReadOnly doc As New Document()

        Public ReadOnly Property Range As Range
            Get
                Return doc.Content
            End Get
        End Property
    End Class

    ''' <summary>Named only by the program (a module variable), never used.</summary>
    Public Class Line
    End Class

    ''' <summary>Document variables; named only by an import alias in the program.</summary>
    Public Class Variables
    End Class

End Namespace
