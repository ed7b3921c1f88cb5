' Plain stand-in for the ComponentFactory Krypton Toolkit (not served by any registry): the controls, each a
' subclass of the matching Windows Forms control, with only the members the program uses. Colors, fonts, text
' alignment and pictures set through the Krypton state objects and palettes are mapped onto the ordinary
' control properties (BackColor, ForeColor, Font, TextAlign, BackgroundImage); the Krypton drawing itself
' (gradients, rounding, ribbons) is not reproduced.
Imports System.ComponentModel

Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form
        Public ReadOnly Property StateCommon As New PaletteFormState
    End Class

    ''' <summary>Values.Text/Image are the owner control's Text/Image.</summary>
    Public Class ContentValues
        Private ReadOnly mOwner As Control

        Friend Sub New(owner As Control)
            mOwner = owner
        End Sub

        Public Property ExtraText As String
        Public ReadOnly Property ImageStates As New ButtonImageStates

        Public Property Text As String
            Get
                Return mOwner.Text
            End Get
            Set(value As String)
                mOwner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                If TypeOf mOwner Is Label Then Return DirectCast(mOwner, Label).Image
                Return DirectCast(mOwner, ButtonBase).Image
            End Get
            Set(value As Image)
                If TypeOf mOwner Is Label Then
                    DirectCast(mOwner, Label).Image = value
                    DirectCast(mOwner, Label).ImageAlign = ContentAlignment.MiddleLeft
                Else
                    DirectCast(mOwner, ButtonBase).Image = value
                End If
            End Set
        End Property
    End Class

    Public Class ButtonImageStates
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
    End Class

    Public Class HeaderValues
        Public Property Heading As String
        Public Property Description As String
        Public Property Image As Image
    End Class

    Friend Module KryptonLook
        ' Near/Center/Far horizontally and vertically -> ContentAlignment (TopLeft = 1, each step doubles).
        Function TextAlignFor(h As PaletteRelativeAlign, v As PaletteRelativeAlign, defH As Integer, defV As Integer) As ContentAlignment
            Dim col As Integer = If(h = PaletteRelativeAlign.Inherit, defH, CInt(h))
            Dim row As Integer = If(v = PaletteRelativeAlign.Inherit, defV, CInt(v))
            Return CType(1 << (col + 4 * row), ContentAlignment)
        End Function

        Function BackLayout(style As PaletteImageStyle) As ImageLayout
            Select Case style
                Case PaletteImageStyle.Stretch : Return ImageLayout.Stretch
                Case PaletteImageStyle.Tile : Return ImageLayout.Tile
                Case PaletteImageStyle.CenterMiddleFit : Return ImageLayout.Zoom
                Case PaletteImageStyle.TopLeft : Return ImageLayout.None
                Case Else : Return ImageLayout.Center
            End Select
        End Function
    End Module

    ''' <summary>
    ''' A Button whose look comes from its state triples and its palette: for the current state (disabled,
    ''' pressed, tracking, normal; checked for KryptonCheckButton; focus/default overrides) the first triple
    ''' that sets a value wins, then the button's StateNormal, then the palette's style.
    ''' </summary>
    Public Class KryptonButton
        Inherits Button

        Private mPalette As KryptonPalette
        Private mStyle As ButtonStyle = ButtonStyle.Standalone
        Private mOver, mDown As Boolean
        ' The look last applied by Sync.
        Private mBack, mFore As Color
        Private mFont As Font
        Private mPic As Image
        Private mAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Private mFlat As Boolean

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public ReadOnly Property OverrideDefault As New PaletteTriple
        Public ReadOnly Property OverrideFocus As New PaletteTriple
        Public ReadOnly Property StateDisabled As New PaletteTriple
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StatePressed As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple

        Public Property Palette As KryptonPalette
            Get
                Return mPalette
            End Get
            Set(value As KryptonPalette)
                mPalette = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonStyle As ButtonStyle
            Get
                Return mStyle
            End Get
            Set(value As ButtonStyle)
                mStyle = value
                Invalidate()
            End Set
        End Property

        Protected Overridable ReadOnly Property IsChecked As Boolean
            Get
                Return False
            End Get
        End Property

        ' The triples that apply now, strongest first.
        Private Function Triples() As List(Of PaletteTriple)
            Dim pal As PaletteButtonStyle = If(mPalette Is Nothing, Nothing, mPalette.ButtonStyles.ForStyle(mStyle))
            Dim l As New List(Of PaletteTriple)
            If Focused Then l.Add(OverrideFocus) : If pal IsNot Nothing Then l.Add(pal.OverrideFocus)
            If IsDefault Then l.Add(OverrideDefault) : If pal IsNot Nothing Then l.Add(pal.OverrideDefault)
            l.Add(If(Not Enabled, StateDisabled, If(mDown, StatePressed, If(mOver, StateTracking, StateNormal))))
            l.Add(StateNormal)
            If pal IsNot Nothing Then
                If IsChecked Then
                    l.Add(If(mDown, pal.StateCheckedPressed, If(mOver, pal.StateCheckedTracking, pal.StateCheckedNormal)))
                Else
                    l.Add(If(mDown, pal.StatePressed, If(mOver, pal.StateTracking, pal.StateNormal)))
                End If
                l.Add(pal.StateNormal)
                l.Add(pal.StateCommon)
            End If
            Return l
        End Function

        ' Works the look out from the triples and applies each value that differs from the one applied last
        ' (so values the form set directly stay until a triple sets one).
        Private Sub Sync()
            Dim l = Triples()
            Dim back = l.FirstOrDefault(Function(t) Not t.Back.Color1.IsEmpty)
            Dim text = l.FirstOrDefault(Function(t) Not t.Content.ShortText.Color1.IsEmpty)
            Dim font = l.FirstOrDefault(Function(t) t.Content.ShortText.Font IsNot Nothing)
            Dim pic = l.FirstOrDefault(Function(t) t.Back.Image IsNot Nothing)
            Dim th = l.FirstOrDefault(Function(t) t.Content.ShortText.TextH <> PaletteRelativeAlign.Inherit)
            Dim tv = l.FirstOrDefault(Function(t) t.Content.ShortText.TextV <> PaletteRelativeAlign.Inherit)
            Dim border = l.FirstOrDefault(Function(t) t.Border.DrawBorders <> PaletteDrawBorders.Inherit)

            Dim c As Color = If(back Is Nothing, Color.Empty, back.Back.Color1)
            If c <> mBack Then mBack = c : BackColor = c
            c = If(text Is Nothing, Color.Empty, text.Content.ShortText.Color1)
            If c <> mFore Then mFore = c : ForeColor = c
            Dim f As Font = If(font Is Nothing, Nothing, font.Content.ShortText.Font)
            If Not Equals(f, mFont) Then mFont = f : Me.Font = f
            Dim i As Image = If(pic Is Nothing, Nothing, pic.Back.Image)
            If i IsNot mPic Then mPic = i : BackgroundImage = i
            If pic IsNot Nothing AndAlso BackgroundImageLayout <> BackLayout(pic.Back.ImageStyle) Then BackgroundImageLayout = BackLayout(pic.Back.ImageStyle)
            Dim a = TextAlignFor(If(th Is Nothing, PaletteRelativeAlign.Inherit, th.Content.ShortText.TextH),
                          If(tv Is Nothing, PaletteRelativeAlign.Inherit, tv.Content.ShortText.TextV), 1, 1)
            If a <> mAlign Then mAlign = a : TextAlign = a
            Dim flat = border IsNot Nothing AndAlso border.Border.DrawBorders = PaletteDrawBorders.None
            If flat <> mFlat Then
                mFlat = flat
                FlatStyle = If(flat, FlatStyle.Flat, FlatStyle.Standard)
                FlatAppearance.BorderSize = If(flat, 0, 1)
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            Sync()
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Sync()
            MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            mOver = True
            MyBase.OnMouseEnter(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            mOver = False
            MyBase.OnMouseLeave(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            mDown = (e.Button = MouseButtons.Left)
            MyBase.OnMouseDown(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            mDown = False
            MyBase.OnMouseUp(e)
            Invalidate()
        End Sub
    End Class

    ''' <summary>A KryptonButton that toggles Checked on click; the palette's StateChecked* triples show it.</summary>
    Public Class KryptonCheckButton
        Inherits KryptonButton
        Private mChecked As Boolean

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(value As Boolean)
                mChecked = value
                Invalidate()
            End Set
        End Property

        Protected Overrides ReadOnly Property IsChecked As Boolean
            Get
                Return mChecked
            End Get
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>A Label; StateNormal.ShortText.Font is the label's Font, the other state values apply on creation.</summary>
    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            Values = New ContentValues(Me)
            StateNormal.ShortText.Owner = Me
            AutoSize = True
        End Sub

        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateNormal As New PaletteContent
        Public Property Orientation As VisualOrientation = VisualOrientation.Top

        Protected Overrides Sub OnCreateControl()
            Dim t = StateNormal.ShortText
            If Not t.Color1.IsEmpty Then ForeColor = t.Color1
            TextAlign = TextAlignFor(t.TextH, t.TextV, 0, 1)
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property StateNormal As New PaletteBack

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnCreateControl()
            If Not StateNormal.Color1.IsEmpty Then BackColor = StateNormal.Color1
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>A bordered container whose children go into .Panel; the headers are not drawn.</summary>
    Public Class KryptonHeaderGroup
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Public Sub New()
            Panel = New KryptonPanel With {.Dock = DockStyle.Fill}
            Padding = New Padding(1)
            Controls.Add(Panel)
        End Sub

        Public ReadOnly Property Panel As KryptonPanel
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property ValuesPrimary As New HeaderValues
        Public ReadOnly Property ValuesSecondary As New HeaderValues
        Public Property HeaderVisiblePrimary As Boolean = True
        Public Property HeaderVisibleSecondary As Boolean = True

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnCreateControl()
            If Not StateNormal.Back.Color1.IsEmpty Then
                BackColor = StateNormal.Back.Color1
                Panel.BackColor = StateNormal.Back.Color1
            End If
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim b = StateNormal.Border
            If b.DrawBorders <> PaletteDrawBorders.None Then
                Using p As New Pen(If(b.Color1.IsEmpty, SystemColors.ControlDark, b.Color1))
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

End Namespace
