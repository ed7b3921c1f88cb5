' Plain stand-in for the ComponentFactory Krypton Toolkit (not served by any registry): the enums, the
' state/palette property holders and KryptonPalette/KryptonManager, with only the members the program uses.
' The controls are in KryptonControls.vb.
Imports System.ComponentModel

Namespace Global.ComponentFactory.Krypton.Toolkit

    <Flags>
    Public Enum PaletteDrawBorders
        Inherit = -1
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

    Public Enum PaletteRelativeAlign
        Inherit = -1
        Near = 0
        Center = 1
        Far = 2
    End Enum

    Public Enum PaletteColorStyle
        Inherit = -1
        Solid
        [Double]
        ExpertSquareHighlight2
        GlassCheckedFull
        GlassNormalFull
        GlassPressedStump
        Linear
        Linear40
        LinearShadow
        RoundedMedium
        RoundedSmall
        RoundedVertical
        Rounding5
        SolidHorizontal
        Switch33
    End Enum

    ' Inherit (0) is the unset value.
    Public Enum PaletteImageStyle
        Inherit = 0
        TopLeft
        TopMiddle
        TopRight
        CenterLeft
        CenterMiddle
        CenterRight
        BottomLeft
        BottomMiddle
        BottomRight
        Stretch
        Tile
        CenterMiddleFit
    End Enum

    Public Enum PaletteRectangleAlign
        Inherit = -1
        Local
        Far
    End Enum

    Public Enum PaletteBackStyle
        ButtonInputControl
        GridBackgroundSheet
    End Enum

    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
        Office2007Blue
        Office2007Silver
        Office2010Blue
    End Enum

    Public Enum ButtonStyle
        Standalone
        ButtonCustom1
        Custom2
        InputControl
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum InheritBool
        Inherit = -1
        [True]
    End Enum

    ' ---- state triples: Back / Border / Content.ShortText ----

    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property Image As Image
        Public Property ImageAlign As PaletteRectangleAlign = PaletteRectangleAlign.Inherit
        Public Property ImageStyle As PaletteImageStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.Inherit
        Public Property Rounding As Integer = -1
    End Class

    Public Class PaletteContentText
        ' When Owner is set (a KryptonLabel), the font is the label's own font.
        Friend Owner As Control
        Private mFont As Font
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle = PaletteColorStyle.Inherit
        Public Property TextH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property TextV As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property MultiLine As InheritBool = InheritBool.Inherit
        Public Property MultiLineH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property ImageStyle As PaletteImageStyle

        Public Property Font As Font
            Get
                Return If(Owner Is Nothing, mFont, Owner.Font)
            End Get
            Set(value As Font)
                mFont = value
                If Owner IsNot Nothing Then Owner.Font = value
            End Set
        End Property
    End Class

    Public Class PaletteContent
        Public Property Padding As Padding
        Public ReadOnly Property ShortText As New PaletteContentText
    End Class

    Public Class PaletteTriple
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    ' KryptonForm.StateCommon: the window plus its caption header.
    Public Class PaletteFormState
        Inherits PaletteTriple
        Public ReadOnly Property Header As New PaletteTriple
    End Class

    ' ---- KryptonPalette trees ----

    Public Class PaletteButtonStyle
        Public ReadOnly Property OverrideDefault As New PaletteTriple
        Public ReadOnly Property OverrideFocus As New PaletteTriple
        Public ReadOnly Property StateCommon As New PaletteTriple
        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property StatePressed As New PaletteTriple
        Public ReadOnly Property StateTracking As New PaletteTriple
        Public ReadOnly Property StateCheckedNormal As New PaletteTriple
        Public ReadOnly Property StateCheckedPressed As New PaletteTriple
        Public ReadOnly Property StateCheckedTracking As New PaletteTriple
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonCustom1 As New PaletteButtonStyle
        Public ReadOnly Property ButtonStandalone As New PaletteButtonStyle

        ' The style a button of the given ButtonStyle takes from this palette (Nothing = not defined here).
        Friend Function ForStyle(style As ButtonStyle) As PaletteButtonStyle
            Select Case style
                Case ButtonStyle.Standalone : Return ButtonStandalone
                Case ButtonStyle.ButtonCustom1 : Return ButtonCustom1
                Case Else : Return Nothing
            End Select
        End Function
    End Class

    Public Class PaletteGridState
        Public Property BackStyle As PaletteBackStyle
    End Class

    Public Class PaletteGridStyle
        Public ReadOnly Property StateCommon As New PaletteGridState
    End Class

    Public Class PaletteGridStyles
        Public ReadOnly Property GridCommon As New PaletteGridStyle
        Public ReadOnly Property GridCustom1 As New PaletteGridStyle
        Public ReadOnly Property GridList As New PaletteGridStyle
        Public ReadOnly Property GridSheet As New PaletteGridStyle
    End Class

    Public Class PaletteRibbonColors
        Public Property BackColor1 As Color
        Public Property BackColor2 As Color
        Public Property BackColor3 As Color
        Public Property BackColor4 As Color
        Public Property BackColor5 As Color
        Public Property TextColor As Color
    End Class

    ' A ribbon element: its own colors plus the states the designers set.
    Public Class PaletteRibbonStates
        Inherits PaletteRibbonColors
        Public ReadOnly Property OverrideFocus As New PaletteRibbonColors
        Public ReadOnly Property StateActive As New PaletteRibbonColors
        Public ReadOnly Property StateCheckedNormal As New PaletteRibbonColors
        Public ReadOnly Property StateCheckedTracking As New PaletteRibbonColors
        Public ReadOnly Property StateCommon As New PaletteRibbonColors
        Public ReadOnly Property StateContextCheckedNormal As New PaletteRibbonColors
        Public ReadOnly Property StateContextCheckedTracking As New PaletteRibbonColors
        Public ReadOnly Property StateContextNormal As New PaletteRibbonColors
        Public ReadOnly Property StateContextTracking As New PaletteRibbonColors
        Public ReadOnly Property StateDisabled As New PaletteRibbonColors
        Public ReadOnly Property StateInactive As New PaletteRibbonColors
        Public ReadOnly Property StateNormal As New PaletteRibbonColors
        Public ReadOnly Property StatePressed As New PaletteRibbonColors
        Public ReadOnly Property StateTracking As New PaletteRibbonColors
    End Class

    Public Class KryptonPaletteRibbonGroupBaseText
        Inherits PaletteRibbonStates
    End Class

    Public Class PaletteRibbonGeneral
        Public Property DisabledDark As Color
        Public Property DisabledLight As Color
        Public Property GroupDialogDark As Color
        Public Property GroupDialogLight As Color
        Public Property GroupSeparatorDark As Color
        Public Property GroupSeparatorLight As Color
        Public Property MinimizeBarDarkColor As Color
        Public Property MinimizeBarLightColor As Color
        Public Property QATButtonDarkColor As Color
        Public Property QATButtonLightColor As Color
        Public Property TabSeparatorColor As Color
        Public Property TabSeparatorContextColor As Color
    End Class

    Public Class PaletteRibbon
        Public ReadOnly Property RibbonAppButton As New PaletteRibbonStates
        Public ReadOnly Property RibbonAppMenuDocs As New PaletteRibbonStates
        Public ReadOnly Property RibbonAppMenuDocsEntry As New PaletteRibbonStates
        Public ReadOnly Property RibbonAppMenuDocsTitle As New PaletteRibbonStates
        Public ReadOnly Property RibbonAppMenuInner As New PaletteRibbonStates
        Public ReadOnly Property RibbonAppMenuOuter As New PaletteRibbonStates
        Public ReadOnly Property RibbonGalleryBack As New PaletteRibbonStates
        Public ReadOnly Property RibbonGalleryBorder As New PaletteRibbonStates
        Public ReadOnly Property RibbonGeneral As New PaletteRibbonGeneral
        Public ReadOnly Property RibbonGroupArea As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupButtonText As New KryptonPaletteRibbonGroupBaseText
        Public ReadOnly Property RibbonGroupCheckBoxText As New KryptonPaletteRibbonGroupBaseText
        Public ReadOnly Property RibbonGroupCollapsedBack As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupCollapsedBorder As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupCollapsedFrameBack As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupCollapsedFrameBorder As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupCollapsedText As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupLabelText As New KryptonPaletteRibbonGroupBaseText
        Public ReadOnly Property RibbonGroupNormalBorder As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupNormalTitle As New PaletteRibbonStates
        Public ReadOnly Property RibbonGroupRadioButtonText As New KryptonPaletteRibbonGroupBaseText
        Public ReadOnly Property RibbonQATFullbar As New PaletteRibbonStates
        Public ReadOnly Property RibbonQATMinibar As New PaletteRibbonStates
        Public ReadOnly Property RibbonQATOverflow As New PaletteRibbonStates
        Public ReadOnly Property RibbonTab As New PaletteRibbonStates
    End Class

    ''' <summary>A named set of colors that buttons take their look from (Palette property).</summary>
    Public Class KryptonPalette
        Inherits Component
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles
        Public ReadOnly Property GridStyles As New PaletteGridStyles
        Public ReadOnly Property Ribbon As New PaletteRibbon

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    ''' <summary>Global palette manager; here it only joins the form's components.</summary>
    Public Class KryptonManager
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
