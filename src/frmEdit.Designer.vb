<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEdit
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

    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNewFolder As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents treeFolders As System.Windows.Forms.TreeView
    Friend WithEvents imagelist_tree As System.Windows.Forms.ImageList

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEdit))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnNewFolder = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.treeFolders = New System.Windows.Forms.TreeView
        Me.imagelist_tree = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = Nothing
        Me.btnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.BackgroundImage = Nothing
        Me.btnOK.Font = Nothing
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = Nothing
        Me.btnCancel.Name = "btnCancel"
        '
        'btnNewFolder
        '
        Me.btnNewFolder.AccessibleDescription = Nothing
        Me.btnNewFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewFolder, "btnNewFolder")
        Me.btnNewFolder.BackgroundImage = Nothing
        Me.btnNewFolder.Font = Nothing
        Me.btnNewFolder.Name = "btnNewFolder"
        '
        'lblInfo
        '
        Me.lblInfo.AccessibleDescription = Nothing
        Me.lblInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo, "lblInfo")
        Me.lblInfo.Font = Nothing
        Me.lblInfo.Name = "lblInfo"
        '
        'treeFolders
        '
        Me.treeFolders.AccessibleDescription = Nothing
        Me.treeFolders.AccessibleName = Nothing
        resources.ApplyResources(Me.treeFolders, "treeFolders")
        Me.treeFolders.BackgroundImage = Nothing
        Me.treeFolders.Font = Nothing
        Me.treeFolders.ImageList = Me.imagelist_tree
        Me.treeFolders.ItemHeight = 16
        Me.treeFolders.Name = "treeFolders"
        Me.treeFolders.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("treeFolders.Nodes"), System.Windows.Forms.TreeNode)})
        '
        'imagelist_tree
        '
        Me.imagelist_tree.ImageStream = CType(resources.GetObject("imagelist_tree.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagelist_tree.TransparentColor = System.Drawing.Color.Transparent
        Me.imagelist_tree.Images.SetKeyName(0, "")
        Me.imagelist_tree.Images.SetKeyName(1, "")
        Me.imagelist_tree.Images.SetKeyName(2, "")
        Me.imagelist_tree.Images.SetKeyName(3, "")
        Me.imagelist_tree.Images.SetKeyName(4, "")
        Me.imagelist_tree.Images.SetKeyName(5, "")
        Me.imagelist_tree.Images.SetKeyName(6, "")
        Me.imagelist_tree.Images.SetKeyName(7, "")
        Me.imagelist_tree.Images.SetKeyName(8, "")
        Me.imagelist_tree.Images.SetKeyName(9, "")
        Me.imagelist_tree.Images.SetKeyName(10, "")
        Me.imagelist_tree.Images.SetKeyName(11, "")
        Me.imagelist_tree.Images.SetKeyName(12, "")
        '
        'frmEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.treeFolders)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.btnNewFolder)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEdit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
