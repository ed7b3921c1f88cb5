' Defines part of a Windows Forms form class whose remaining declarations are combined with it
' through Partial. The constructor builds the base form and then calls InitializeComponent.
' Dispose releases the components container before handing off to the base form. The rest of the
' class declares menu and context-menu items, and because each field here is WithEvents,
' Handles-bound event handlers follow whichever MenuItem is currently stored in the field.
#Region " Imports "

Imports System.Net.Mail
Imports JalriRix.clsUtility
Imports JalriRix.clsMsg
Imports System.io

#End Region

Partial Public Class frmnewsMessage
#Region " Windows Form Designer generated code "
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The base Form must be constructed before InitializeComponent runs. Any extra setup belongs
    ''' after that call, so that the menu items it touches already exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only when Dispose is called from code rather than from the finalizer,
        ' so managed objects such as the components container are released only on that path.
        If disposing Then
            ' components stays Nothing when no component was added to it, and this check keeps
            ' Dispose from throwing in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs whether disposing is True or False, so the base form always frees its own
        ' resources after this class has released its components.
        MyBase.Dispose(disposing)
    End Sub

#End Region


#Region " Toolbar "

#Region " Button Location "
    ''' <summary>
    ''' Assigning a MenuItem to a WithEvents field attaches its Handles-bound handlers, and
    ''' reassigning the field detaches them from the old item. Friend lets other code in the same
    ''' assembly reach these items.
    ''' </summary>
    Friend WithEvents mnuiFormat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem71 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiFont As System.Windows.Forms.MenuItem
    Friend WithEvents mnuParagraph As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem73 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiIncreaseIndent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiDecreaseIndent As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem76 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiBackground As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPicture As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColor As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorBlack As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorMaroon As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorGreen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorOlive As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorNavy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiPurple As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorTeal As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorGray As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorSliver As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorRed As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorLime As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorYellow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorBlue As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorFunchsia As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorAqua As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiColorWhite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSound As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem98 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Encoding and document direction choices are separate MenuItem fields. Keeping only one
    ''' checked at a time is not automatic, so whatever handles their events has to maintain it.
    ''' </summary>
    Friend WithEvents mnuiEncoding As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiWesternEuropeanWindows As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiArabicWindows As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiLeftToRightDocument As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiRightToLeftDocument As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem192 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiRichTextHtml As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiPlainText As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem195 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiApplyStationery As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiClearDay As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiNature As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiMaiza As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSunFlower As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiCitrusPunch As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiBlank As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiLeaves As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem204 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiMoreStationary As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiStationary As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem207 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSendPictureWithMessage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiHyperlink As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem65 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiHorizontalLine As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem63 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiPicture As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiMybusinessCard As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSignature As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiTextFromFile As System.Windows.Forms.MenuItem
#End Region

#End Region


#Region " Variables "

    ''' <summary>
    ''' The priority context menu and its high, normal and low items are separate fields. An item
    ''' belongs to a menu only once it is added to that menu's MenuItems collection, not by where it
    ''' is declared.
    ''' </summary>
    Friend WithEvents ContextMenu_Priority As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuiHighPriority As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiNormalPriority As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiLowPriority As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSourcePaste As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' This source context menu holds cut, copy, paste and select-all entries. mnuiSourcePaste is
    ''' declared above the menu itself, which has no effect on its membership.
    ''' </summary>
    Friend WithEvents ContextMenuSource As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuiSourceCut As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSourceCopy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiSourceSelectAll As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Preview select-all sits among the source items, but which menu it appears in depends only on
    ''' the collection it is added to.
    ''' </summary>
    Friend WithEvents mnuiPreviewSelectALl As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiFileAttachment As System.Windows.Forms.MenuItem
    Friend WithEvents mnuItemMessage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiDefinition As System.Windows.Forms.MenuItem
    Friend WithEvents mnuibulltedlist As System.Windows.Forms.MenuItem
#End Region


End Class
