Partial Class frmFolder
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFolderName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents trFolderSelect As System.Windows.Forms.TreeView
    Friend WithEvents imagelist_tree As System.Windows.Forms.ImageList
    Friend WithEvents btnCancle As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFolder))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFolderName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.trFolderSelect = New System.Windows.Forms.TreeView()
        Me.imagelist_tree = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancle = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'txtFolderName
        '
        Me.txtFolderName.AccessibleDescription = Nothing
        Me.txtFolderName.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFolderName, "txtFolderName")
        Me.txtFolderName.BackgroundImage = Nothing
        Me.txtFolderName.Name = "txtFolderName"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'trFolderSelect
        '
        Me.trFolderSelect.AccessibleDescription = Nothing
        Me.trFolderSelect.AccessibleName = Nothing
        resources.ApplyResources(Me.trFolderSelect, "trFolderSelect")
        Me.trFolderSelect.BackgroundImage = Nothing
        Me.trFolderSelect.ImageList = Me.imagelist_tree
        Me.trFolderSelect.ItemHeight = 16
        Me.trFolderSelect.Name = "trFolderSelect"
        Me.trFolderSelect.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("trFolderSelect.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("trFolderSelect.Nodes1"), System.Windows.Forms.TreeNode)})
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
        'btnCancle
        '
        Me.btnCancle.AccessibleDescription = Nothing
        Me.btnCancle.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancle, "btnCancle")
        Me.btnCancle.BackgroundImage = Nothing
        Me.btnCancle.Name = "btnCancle"
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = Nothing
        Me.btnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.BackgroundImage = Nothing
        Me.btnOK.Name = "btnOK"
        '
        'frmFolder
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.btnCancle)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.trFolderSelect)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtFolderName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFolder"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
