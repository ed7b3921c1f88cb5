' Declares the controls and form-level state of a browser-style window: a tool strip of buttons
' with separators, a menu strip whose items nest into submenus, a status label, a search panel
' with a text box and button, two image lists, a picture box, buttons and a WebBrowser control. No
' behaviour lives here. Other partial parts of this class assign the control fields and handle
' their events. The few plain fields at the end hold navigation and table state for the rest of
' the form's code.
Imports Microsoft.Win32
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInternetMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field starts as Nothing until an instance is assigned. Handlers that name it
    ''' in a Handles clause attach to whatever instance the field currently holds, so assigning a
    ''' new control moves those handlers and leaves the old control without them.
    ''' </summary>
    Friend WithEvents ToolBarInternet As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbStop As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbMainPage As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Separators only draw a divider between groups of buttons and raise no useful click, so they
    ''' need no handlers.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbFavorites As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbMedia As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbHistory As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlbEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbDiscuss As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbResearch As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Being Friend, these menu fields can be reached from any code in the same assembly, not only
    ''' from this form, so renaming or retyping one can break callers outside this class.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MessageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InternetCallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditWithMicrosoftWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnPageSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnPrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageByMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkByMailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShorcutToDesktopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportAndExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkOfflineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindonThisPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StandardButtonsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LockTheToolbarsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplorerBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FavoritesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripStatusLabel is a strip item rather than a control, so it shows only when it is
    ''' placed inside a strip's Items collection.
    ''' </summary>
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pnlSearchField As System.Windows.Forms.Panel
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblInfoweb As System.Windows.Forms.Label
    Friend WithEvents lblInfobrouth As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ImageList serves images by index or key to the controls that reference it, so
    ''' reordering its images changes which picture those controls show.
    ''' </summary>
    Friend WithEvents imgListHistory As System.Windows.Forms.ImageList
    Friend WithEvents imgListFavorites As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCloseMedia As System.Windows.Forms.Button
    ''' <summary>
    ''' The field is declared as a ToolStripSeparator despite its name, so it draws a divider and is
    ''' not a clickable menu entry.
    ''' </summary>
    Friend WithEvents العربيةToolStripMenuItem As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The WebBrowser raises its navigation and document events through this WithEvents field, so
    ''' handlers for them in other parts of the class depend on this field keeping its name.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only this class, across all its
    ''' partial parts, uses them. The list is created at construction, so it is never Nothing and
    ''' starts with Count 0. It stores entries as Object, so reads need a cast. The Integer starts
    ''' at 0.
    ''' </summary>
    Dim arrSites As New ArrayList
    Dim intPointer As Integer

    ''' <summary>
    ''' Neither table is created here, so both are Nothing until other code assigns them, and
    ''' reading their rows or columns before then throws a NullReferenceException.
    ''' </summary>
    Dim tblFolders As DataTable
    Dim tblPages As DataTable


    ''' <summary>
    ''' Until first assigned, this holds the default value of its type.
    ''' </summary>
    Dim LastAction As eURLAction
End Class
