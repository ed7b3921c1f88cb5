' Declares the address book window's controls and per-form state. The controls are a toolbar with
' buttons and a split button whose drop-down holds five menu items, a status bar, a split
' container holding a folder tree and a contacts list view with one column per contact field, and
' a search panel. The constructor builds them through InitializeComponent, and Dispose releases
' the component container.
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddressBook
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls with Handles clauses; each field stays
    ''' Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnFindPeople As System.Windows.Forms.ToolStripButton
    Friend WithEvents ptnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAction As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddressBookStatusbar As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The split container places the folder tree beside the contacts list.
    ''' </summary>
    Friend WithEvents MainContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents treeFolders As System.Windows.Forms.TreeView
    Friend WithEvents lstViewContacts As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents colHomePhone As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBphone As System.Windows.Forms.ColumnHeader
    Friend WithEvents colPager As System.Windows.Forms.ColumnHeader
    Friend WithEvents colMobile As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBfax As System.Windows.Forms.ColumnHeader
    Friend WithEvents colHomeFax As System.Windows.Forms.ColumnHeader
    Friend WithEvents colJobTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents colDepartment As System.Windows.Forms.ColumnHeader
    Friend WithEvents colOffice As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBirthday As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAnnivrsary As System.Windows.Forms.ColumnHeader
    Friend WithEvents colCompany As System.Windows.Forms.ColumnHeader
    Friend WithEvents colID As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' The search panel groups the search text box with its label.
    ''' </summary>
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lblSearch As System.Windows.Forms.Label

#Region "Variables"
    Private intCurrentFolder As Integer
    Private intCurrentGroupe As String
    Private conActiveControl As Control
    Private strNameDispaly As String
#End Region

    ''' <summary>
    ''' These fields are created when the form is constructed, so objCopiedItem and SelectedNode
    ''' start as fresh empty objects rather than Nothing.
    ''' </summary>
    Private objCopiedItem As New OutlookContacts
    Private SelectedNode As New TreeNode
    ''' <summary>
    ''' bolActiveSelect starts True, and intCurrentColumnClicked starts at the Integer default of 0.
    ''' </summary>
    Private bolActiveSelect As Boolean = True
    Private intCurrentColumnClicked As Integer

    ''' <summary>
    ''' InitializeComponent must run before any control field is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose (disposing True), and only when
            ' the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
