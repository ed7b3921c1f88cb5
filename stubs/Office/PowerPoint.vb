' Stand-in for the Microsoft PowerPoint object model (Microsoft.Office.Interop.PowerPoint). Office
' is a host program that is not available here and is not rebuilt: this is a plain, state-holding
' stand-in with only the members the program uses.
'
' Presentation file form (UTF-8 text, one item per line, fields separated by tabs; a tab, CR, LF or
' backslash inside a field is written \t, \r, \n, \\):
'   template <name>             design template name (TemplateName)
'   orientation <n>             PageSetup.SlideOrientation (MsoOrientation; default 1, horizontal)
'   titleslide <n>              SlideMaster.HeadersFooters.DisplayOnTitleSlide (MsoTriState, -1/0)
'   slide <id> [name]           starts a slide; ids are unique in the file (PowerPoint starts at 256)
'   slidenumber <n>             the slide's HeadersFooters.SlideNumber.Visible (MsoTriState)
'   footer <n> <text>           the slide's HeadersFooters.Footer Visible and Text
'   shape <name> [text]         a shape on the slide; with a text field it has a text frame
' A file that does not start with one of these keywords is read as plain text: one slide per line,
' holding one text shape "Title 1". SaveAs writes the layout.

Imports Microsoft.Office.Core

Namespace Global.Microsoft.Office.Interop.PowerPoint

    Public Enum PpWindowState
        ppWindowNormal = 1
    End Enum

    Public Class Application
        Public Property Visible As MsoTriState = MsoTriState.msoFalse
        Public Property WindowState As PpWindowState = PpWindowState.ppWindowNormal
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public ReadOnly Property CommandBars As New CommandBars
        Public ReadOnly Property Presentations As New Presentations

        Public Sub Activate()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Presentations
        Inherits StandInCollection(Of Presentation)

        Protected Overrides Function KeyOf(ByVal item As Presentation) As String
            Return item.Name
        End Function

        ''' <summary>Opens a presentation file. Untitled opens it as a new, unnamed presentation.</summary>
        Public Function Open(ByVal FileName As String, Optional ByVal [ReadOnly] As MsoTriState = MsoTriState.msoFalse,
                             Optional ByVal Untitled As MsoTriState = MsoTriState.msoFalse,
                             Optional ByVal WithWindow As MsoTriState = MsoTriState.msoTrue) As Presentation
            Dim p As New Presentation()
            p.Load(FileName, Untitled <> MsoTriState.msoFalse)
            AddItem(p)
            Return p
        End Function
    End Class

    Public Class Presentation
        Private Shared newCount As Integer
        Private savedText As String
        Friend NextSlideId As Integer = 256

        Public ReadOnly Property FullName As String
        Public ReadOnly Property TemplateName As String = ""
        Public ReadOnly Property Slides As Slides
        Public ReadOnly Property PageSetup As New PageSetup
        Public ReadOnly Property SlideMaster As New Master

        Friend Sub New()
            Slides = New Slides(Me)
            newCount += 1
            FullName = "Presentation" & newCount
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return StandInFile.FileName(FullName)
            End Get
        End Property

        ''' <summary>msoTrue when the contents equal what was last opened or saved.</summary>
        Public Property Saved As MsoTriState
            Get
                Return If(savedText IsNot Nothing AndAlso savedText = String.Join(vbLf, Layout()), MsoTriState.msoTrue, MsoTriState.msoFalse)
            End Get
            Set(ByVal value As MsoTriState)
                savedText = If(value <> MsoTriState.msoFalse, String.Join(vbLf, Layout()), Nothing)
            End Set
        End Property

        ''' <summary>Applies a design template: TemplateName becomes its file name without extension.</summary>
        Public Sub ApplyTemplate(ByVal FileName As String)
            Dim n As String = StandInFile.FileName(FileName)
            If n.Contains(".") Then n = n.Substring(0, n.LastIndexOf("."c))
            _TemplateName = n
        End Sub

        Public Sub SaveAs(ByVal FileName As String, Optional ByVal FileFormat As Object = Nothing, Optional ByVal EmbedTrueTypeFonts As Object = Nothing)
            Dim lines As List(Of String) = Layout()
            StandInFile.WriteLines(FileName, lines)
            _FullName = FileName
            savedText = String.Join(vbLf, lines)
        End Sub

        Friend Sub Load(ByVal path As String, ByVal untitled As Boolean)
            Dim lines As List(Of String) = StandInFile.ReadLines(path)
            Dim keys() As String = {"template", "orientation", "titleslide", "slide"}
            Dim first As String = lines.FirstOrDefault(Function(l) l.Trim() <> "")
            Dim isLayout As Boolean = first IsNot Nothing AndAlso keys.Contains(first.Split(ChrW(9))(0))
            Dim sld As Slide = Nothing
            For Each line As String In lines
                If Not isLayout Then
                    If line.Trim() = "" Then Continue For
                    sld = Slides.AddSlide(NextSlideId, Nothing)
                    sld.Shapes.AddShape("Title 1", line)
                    Continue For
                End If
                Dim f() As String = StandInFile.Fields(line)
                Select Case f(0)
                    Case "template" : _TemplateName = f(1)
                    Case "orientation" : PageSetup.SlideOrientation = CType(CInt(f(1)), MsoOrientation)
                    Case "titleslide" : SlideMaster.HeadersFooters.DisplayOnTitleSlide = CType(CInt(f(1)), MsoTriState)
                    Case "slide" : sld = Slides.AddSlide(CInt(f(1)), If(f.Length > 2, f(2), Nothing))
                    Case "slidenumber" : sld.HeadersFooters.SlideNumber.Visible = CType(CInt(f(1)), MsoTriState)
                    Case "footer"
                        sld.HeadersFooters.Footer.Visible = CType(CInt(f(1)), MsoTriState)
                        sld.HeadersFooters.Footer.Text = If(f.Length > 2, f(2), "")
                    Case "shape" : sld.Shapes.AddShape(f(1), If(f.Length > 2, f(2), Nothing))
                End Select
            Next
            If Not untitled Then _FullName = path
            savedText = If(untitled, Nothing, String.Join(vbLf, Layout()))
        End Sub

        Private Function Layout() As List(Of String)
            Dim lines As New List(Of String)
            If TemplateName <> "" Then lines.Add(StandInFile.Join("template", TemplateName))
            lines.Add(StandInFile.Join("orientation", CInt(PageSetup.SlideOrientation).ToString()))
            lines.Add(StandInFile.Join("titleslide", CInt(SlideMaster.HeadersFooters.DisplayOnTitleSlide).ToString()))
            For Each s As Slide In Slides
                lines.Add(StandInFile.Join("slide", s.SlideID.ToString(), s.Name))
                lines.Add(StandInFile.Join("slidenumber", CInt(s.HeadersFooters.SlideNumber.Visible).ToString()))
                lines.Add(StandInFile.Join("footer", CInt(s.HeadersFooters.Footer.Visible).ToString(), s.HeadersFooters.Footer.Text))
                For Each sh As Shape In s.Shapes
                    If sh.HasTextFrame <> MsoTriState.msoFalse Then
                        lines.Add(StandInFile.Join("shape", sh.Name, sh.TextFrame.TextRange.Text))
                    Else
                        lines.Add(StandInFile.Join("shape", sh.Name))
                    End If
                Next
            Next
            Return lines
        End Function
    End Class

    Public Class PageSetup
        Public Property SlideOrientation As MsoOrientation = MsoOrientation.msoOrientationHorizontal
    End Class

    Public Class Master
        Public ReadOnly Property HeadersFooters As New HeadersFooters
    End Class

    Public Class Slides
        Inherits StandInCollection(Of Slide)

        Private ReadOnly pres As Presentation

        Friend Sub New(ByVal owner As Presentation)
            pres = owner
        End Sub

        Protected Overrides Function KeyOf(ByVal item As Slide) As String
            Return item.Name
        End Function

        Friend Function AddSlide(ByVal id As Integer, ByVal name As String) As Slide
            Dim s As New Slide(Me, id, If(name, "Slide" & id))
            AddItem(s)
            pres.NextSlideId = Math.Max(pres.NextSlideId, id + 1)
            Return s
        End Function

        Public Function FindBySlideID(ByVal SlideID As Integer) As Slide
            For Each s As Slide In Items
                If s.SlideID = SlideID Then Return s
            Next
            Throw New ArgumentException("No slide has the id " & SlideID & ".")
        End Function

        Friend Function PositionOf(ByVal s As Slide) As Integer
            Return IndexOfItem(s)
        End Function

        Friend Sub Delete(ByVal s As Slide)
            RemoveItem(s)
        End Sub
    End Class

    Public Class Slide
        Private ReadOnly owner As Slides

        Public ReadOnly Property SlideID As Integer
        Public Property Name As String
        Public ReadOnly Property Shapes As New Shapes
        Public ReadOnly Property HeadersFooters As New HeadersFooters

        Friend Sub New(ByVal list As Slides, ByVal id As Integer, ByVal slideName As String)
            owner = list
            SlideID = id
            Name = slideName
        End Sub

        ''' <summary>Position in the presentation, from 1.</summary>
        Public ReadOnly Property SlideIndex As Integer
            Get
                Return owner.PositionOf(Me)
            End Get
        End Property

        Public Sub Delete()
            owner.Delete(Me)
        End Sub
    End Class

    Public Class Shapes
        Inherits StandInCollection(Of Shape)

        Protected Overrides Function KeyOf(ByVal item As Shape) As String
            Return item.Name
        End Function

        ''' <summary>A shape; text Nothing gives one without a text frame.</summary>
        Friend Function AddShape(ByVal name As String, ByVal text As String) As Shape
            Dim sh As New Shape(name, text)
            AddItem(sh)
            Return sh
        End Function
    End Class

    Public Class Shape
        Public Property Name As String
        Public ReadOnly Property HasTextFrame As MsoTriState
        Private ReadOnly frame As TextFrame

        Friend Sub New(ByVal shapeName As String, ByVal text As String)
            Name = shapeName
            HasTextFrame = If(text Is Nothing, MsoTriState.msoFalse, MsoTriState.msoTrue)
            frame = New TextFrame With {.TextRange = New TextRange With {.Text = If(text, "")}}
        End Sub

        Public ReadOnly Property TextFrame As TextFrame
            Get
                If HasTextFrame = MsoTriState.msoFalse Then Throw New InvalidOperationException("This shape has no text frame.")
                Return frame
            End Get
        End Property
    End Class

    Public Class TextFrame
        Public Property TextRange As TextRange
    End Class

    Public Class TextRange
        Public Property Text As String = ""
    End Class

    Public Class HeadersFooters
        Public ReadOnly Property SlideNumber As New HeaderFooter
        Public ReadOnly Property Footer As New HeaderFooter
        Public Property DisplayOnTitleSlide As MsoTriState = MsoTriState.msoTrue
    End Class

    Public Class HeaderFooter
        Public Property Visible As MsoTriState = MsoTriState.msoFalse
        Public Property Text As String = ""
    End Class

End Namespace
