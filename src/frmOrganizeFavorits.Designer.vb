<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOrganizeFavorits
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrganizeFavorits))
        Me.btnCreateFolder = New System.Windows.Forms.Button
        Me.btnRename = New System.Windows.Forms.Button
        Me.btnMoveToFolder = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.pnlLocalFolderssAndContactssAndContactss = New System.Windows.Forms.Panel
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblParentFolder = New System.Windows.Forms.Label
        Me.lblFolderName = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.treeFavorites = New System.Windows.Forms.TreeView
        Me.pnlPages = New System.Windows.Forms.Panel
        Me.chkOffline = New System.Windows.Forms.CheckBox
        Me.lblTimesVisited = New System.Windows.Forms.Label
        Me.lblPageURL = New System.Windows.Forms.Label
        Me.lblPageHeader = New System.Windows.Forms.Label
        Me.lblLastVisited = New System.Windows.Forms.Label
        Me.tmrAfterEdit = New System.Windows.Forms.Timer(Me.components)
        Me.imgFolders = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlLocalFolderssAndContactssAndContactss.SuspendLayout()
        Me.pnlPages.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCreateFolder
        '
        Me.btnCreateFolder.AccessibleDescription = Nothing
        Me.btnCreateFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCreateFolder, "btnCreateFolder")
        Me.btnCreateFolder.BackgroundImage = Nothing
        Me.btnCreateFolder.Name = "btnCreateFolder"
        '
        'btnRename
        '
        Me.btnRename.AccessibleDescription = Nothing
        Me.btnRename.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRename, "btnRename")
        Me.btnRename.BackgroundImage = Nothing
        Me.btnRename.Name = "btnRename"
        '
        'btnMoveToFolder
        '
        Me.btnMoveToFolder.AccessibleDescription = Nothing
        Me.btnMoveToFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMoveToFolder, "btnMoveToFolder")
        Me.btnMoveToFolder.BackgroundImage = Nothing
        Me.btnMoveToFolder.Name = "btnMoveToFolder"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleDescription = Nothing
        Me.btnDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.BackgroundImage = Nothing
        Me.btnDelete.Name = "btnDelete"
        '
        'lblInfo
        '
        Me.lblInfo.AccessibleDescription = Nothing
        Me.lblInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.lblInfo.Name = "lblInfo"
        '
        'pnlLocalFolderssAndContactssAndContactss
        '
        Me.pnlLocalFolderssAndContactssAndContactss.AccessibleDescription = Nothing
        Me.pnlLocalFolderssAndContactssAndContactss.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlLocalFolderssAndContactssAndContactss, "pnlLocalFolderssAndContactssAndContactss")
        Me.pnlLocalFolderssAndContactssAndContactss.BackgroundImage = Nothing
        Me.pnlLocalFolderssAndContactssAndContactss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLocalFolderssAndContactssAndContactss.Controls.Add(Me.lblStatus)
        Me.pnlLocalFolderssAndContactssAndContactss.Controls.Add(Me.lblParentFolder)
        Me.pnlLocalFolderssAndContactssAndContactss.Controls.Add(Me.lblFolderName)
        Me.pnlLocalFolderssAndContactssAndContactss.Name = "pnlLocalFolderssAndContactssAndContactss"
        '
        'lblStatus
        '
        Me.lblStatus.AccessibleDescription = Nothing
        Me.lblStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.Name = "lblStatus"
        '
        'lblParentFolder
        '
        Me.lblParentFolder.AccessibleDescription = Nothing
        Me.lblParentFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.lblParentFolder, "lblParentFolder")
        Me.lblParentFolder.Font = Nothing
        Me.lblParentFolder.Name = "lblParentFolder"
        '
        'lblFolderName
        '
        Me.lblFolderName.AccessibleDescription = Nothing
        Me.lblFolderName.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFolderName, "lblFolderName")
        Me.lblFolderName.Name = "lblFolderName"
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = Nothing
        Me.btnClose.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.BackgroundImage = Nothing
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        '
        'treeFavorites
        '
        Me.treeFavorites.AccessibleDescription = Nothing
        Me.treeFavorites.AccessibleName = Nothing
        resources.ApplyResources(Me.treeFavorites, "treeFavorites")
        Me.treeFavorites.BackgroundImage = Nothing
        Me.treeFavorites.Font = Nothing
        Me.treeFavorites.HideSelection = False
        Me.treeFavorites.ImageList = Me.imgFolders
        Me.treeFavorites.ItemHeight = 16
        Me.treeFavorites.LabelEdit = True
        Me.treeFavorites.Name = "treeFavorites"
        Me.treeFavorites.ShowLines = False
        Me.treeFavorites.ShowPlusMinus = False
        '
        'pnlPages
        '
        Me.pnlPages.AccessibleDescription = Nothing
        Me.pnlPages.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlPages, "pnlPages")
        Me.pnlPages.BackgroundImage = Nothing
        Me.pnlPages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPages.Controls.Add(Me.chkOffline)
        Me.pnlPages.Controls.Add(Me.lblTimesVisited)
        Me.pnlPages.Controls.Add(Me.lblPageURL)
        Me.pnlPages.Controls.Add(Me.lblPageHeader)
        Me.pnlPages.Controls.Add(Me.lblLastVisited)
        Me.pnlPages.Name = "pnlPages"
        '
        'chkOffline
        '
        Me.chkOffline.AccessibleDescription = Nothing
        Me.chkOffline.AccessibleName = Nothing
        resources.ApplyResources(Me.chkOffline, "chkOffline")
        Me.chkOffline.BackgroundImage = Nothing
        Me.chkOffline.Font = Nothing
        Me.chkOffline.Name = "chkOffline"
        '
        'lblTimesVisited
        '
        Me.lblTimesVisited.AccessibleDescription = Nothing
        Me.lblTimesVisited.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTimesVisited, "lblTimesVisited")
        Me.lblTimesVisited.Name = "lblTimesVisited"
        '
        'lblPageURL
        '
        Me.lblPageURL.AccessibleDescription = Nothing
        Me.lblPageURL.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPageURL, "lblPageURL")
        Me.lblPageURL.Name = "lblPageURL"
        '
        'lblPageHeader
        '
        Me.lblPageHeader.AccessibleDescription = Nothing
        Me.lblPageHeader.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPageHeader, "lblPageHeader")
        Me.lblPageHeader.Name = "lblPageHeader"
        '
        'lblLastVisited
        '
        Me.lblLastVisited.AccessibleDescription = Nothing
        Me.lblLastVisited.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLastVisited, "lblLastVisited")
        Me.lblLastVisited.Name = "lblLastVisited"
        '
        'imgFolders
        '
        Me.imgFolders.ImageStream = CType(resources.GetObject("imgFolders.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgFolders.TransparentColor = System.Drawing.Color.Transparent
        Me.imgFolders.Images.SetKeyName(0, "Internet.gif")
        Me.imgFolders.Images.SetKeyName(1, "Folder.gif")
        Me.imgFolders.Images.SetKeyName(2, "Internet - RTL.gif")
        '
        'frmOrganizeFavorits
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnClose
        Me.Controls.Add(Me.treeFavorites)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnMoveToFolder)
        Me.Controls.Add(Me.btnRename)
        Me.Controls.Add(Me.btnCreateFolder)
        Me.Controls.Add(Me.pnlPages)
        Me.Controls.Add(Me.pnlLocalFolderssAndContactssAndContactss)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOrganizeFavorits"
        Me.ShowInTaskbar = False
        Me.pnlLocalFolderssAndContactssAndContactss.ResumeLayout(False)
        Me.pnlLocalFolderssAndContactssAndContactss.PerformLayout()
        Me.pnlPages.ResumeLayout(False)
        Me.pnlPages.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCreateFolder As System.Windows.Forms.Button
    Friend WithEvents btnRename As System.Windows.Forms.Button
    Friend WithEvents btnMoveToFolder As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblFolderName As System.Windows.Forms.Label
    Friend WithEvents lblParentFolder As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents treeFavorites As System.Windows.Forms.TreeView
    Friend WithEvents pnlLocalFolderssAndContactssAndContactss As System.Windows.Forms.Panel
    Friend WithEvents pnlPages As System.Windows.Forms.Panel
    Friend WithEvents lblTimesVisited As System.Windows.Forms.Label
    Friend WithEvents lblPageURL As System.Windows.Forms.Label
    Friend WithEvents lblPageHeader As System.Windows.Forms.Label
    Friend WithEvents lblLastVisited As System.Windows.Forms.Label
    Friend WithEvents chkOffline As System.Windows.Forms.CheckBox
    Friend WithEvents imgFolders As System.Windows.Forms.ImageList
    Friend WithEvents tmrAfterEdit As System.Windows.Forms.Timer
End Class
