<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddFavorite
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents chkOffline As System.Windows.Forms.CheckBox
    Friend WithEvents lblCreateIn As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCreateIn As System.Windows.Forms.Button
    Friend WithEvents btnNewFolder As System.Windows.Forms.Button
    Friend WithEvents btnCustomize As System.Windows.Forms.Button
    Friend WithEvents treeFolders As System.Windows.Forms.TreeView
    Friend WithEvents imgFolders As System.Windows.Forms.ImageList

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAddFavorite))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnCreateIn = New System.Windows.Forms.Button
        Me.btnNewFolder = New System.Windows.Forms.Button
        Me.lblName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.chkOffline = New System.Windows.Forms.CheckBox
        Me.btnCustomize = New System.Windows.Forms.Button
        Me.lblCreateIn = New System.Windows.Forms.Label
        Me.lblInfo = New System.Windows.Forms.Label
        Me.treeFolders = New System.Windows.Forms.TreeView
        Me.imgFolders = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = resources.GetString("btnOK.AccessibleDescription")
        Me.btnOK.AccessibleName = resources.GetString("btnOK.AccessibleName")
        Me.btnOK.Anchor = CType(resources.GetObject("btnOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.Dock = CType(resources.GetObject("btnOK.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOK.Enabled = CType(resources.GetObject("btnOK.Enabled"), Boolean)
        Me.btnOK.FlatStyle = CType(resources.GetObject("btnOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOK.Font = CType(resources.GetObject("btnOK.Font"), System.Drawing.Font)
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = CType(resources.GetObject("btnOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.ImageIndex = CType(resources.GetObject("btnOK.ImageIndex"), Integer)
        Me.btnOK.ImeMode = CType(resources.GetObject("btnOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOK.Location = CType(resources.GetObject("btnOK.Location"), System.Drawing.Point)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = CType(resources.GetObject("btnOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOK.Size = CType(resources.GetObject("btnOK.Size"), System.Drawing.Size)
        Me.btnOK.TabIndex = CType(resources.GetObject("btnOK.TabIndex"), Integer)
        Me.btnOK.Text = resources.GetString("btnOK.Text")
        Me.btnOK.TextAlign = CType(resources.GetObject("btnOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOK.Visible = CType(resources.GetObject("btnOK.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.FlatStyle = CType(resources.GetObject("btnCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCancel.Font = CType(resources.GetObject("btnCancel.Font"), System.Drawing.Font)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = CType(resources.GetObject("btnCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.ImageIndex = CType(resources.GetObject("btnCancel.ImageIndex"), Integer)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'btnCreateIn
        '
        Me.btnCreateIn.AccessibleDescription = resources.GetString("btnCreateIn.AccessibleDescription")
        Me.btnCreateIn.AccessibleName = resources.GetString("btnCreateIn.AccessibleName")
        Me.btnCreateIn.Anchor = CType(resources.GetObject("btnCreateIn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCreateIn.BackgroundImage = CType(resources.GetObject("btnCreateIn.BackgroundImage"), System.Drawing.Image)
        Me.btnCreateIn.Dock = CType(resources.GetObject("btnCreateIn.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCreateIn.Enabled = CType(resources.GetObject("btnCreateIn.Enabled"), Boolean)
        Me.btnCreateIn.FlatStyle = CType(resources.GetObject("btnCreateIn.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCreateIn.Font = CType(resources.GetObject("btnCreateIn.Font"), System.Drawing.Font)
        Me.btnCreateIn.Image = CType(resources.GetObject("btnCreateIn.Image"), System.Drawing.Image)
        Me.btnCreateIn.ImageAlign = CType(resources.GetObject("btnCreateIn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCreateIn.ImageIndex = CType(resources.GetObject("btnCreateIn.ImageIndex"), Integer)
        Me.btnCreateIn.ImeMode = CType(resources.GetObject("btnCreateIn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCreateIn.Location = CType(resources.GetObject("btnCreateIn.Location"), System.Drawing.Point)
        Me.btnCreateIn.Name = "btnCreateIn"
        Me.btnCreateIn.RightToLeft = CType(resources.GetObject("btnCreateIn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCreateIn.Size = CType(resources.GetObject("btnCreateIn.Size"), System.Drawing.Size)
        Me.btnCreateIn.TabIndex = CType(resources.GetObject("btnCreateIn.TabIndex"), Integer)
        Me.btnCreateIn.Text = resources.GetString("btnCreateIn.Text")
        Me.btnCreateIn.TextAlign = CType(resources.GetObject("btnCreateIn.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCreateIn.Visible = CType(resources.GetObject("btnCreateIn.Visible"), Boolean)
        '
        'btnNewFolder
        '
        Me.btnNewFolder.AccessibleDescription = resources.GetString("btnNewFolder.AccessibleDescription")
        Me.btnNewFolder.AccessibleName = resources.GetString("btnNewFolder.AccessibleName")
        Me.btnNewFolder.Anchor = CType(resources.GetObject("btnNewFolder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnNewFolder.BackgroundImage = CType(resources.GetObject("btnNewFolder.BackgroundImage"), System.Drawing.Image)
        Me.btnNewFolder.Dock = CType(resources.GetObject("btnNewFolder.Dock"), System.Windows.Forms.DockStyle)
        Me.btnNewFolder.Enabled = CType(resources.GetObject("btnNewFolder.Enabled"), Boolean)
        Me.btnNewFolder.FlatStyle = CType(resources.GetObject("btnNewFolder.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnNewFolder.Font = CType(resources.GetObject("btnNewFolder.Font"), System.Drawing.Font)
        Me.btnNewFolder.Image = CType(resources.GetObject("btnNewFolder.Image"), System.Drawing.Image)
        Me.btnNewFolder.ImageAlign = CType(resources.GetObject("btnNewFolder.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnNewFolder.ImageIndex = CType(resources.GetObject("btnNewFolder.ImageIndex"), Integer)
        Me.btnNewFolder.ImeMode = CType(resources.GetObject("btnNewFolder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnNewFolder.Location = CType(resources.GetObject("btnNewFolder.Location"), System.Drawing.Point)
        Me.btnNewFolder.Name = "btnNewFolder"
        Me.btnNewFolder.RightToLeft = CType(resources.GetObject("btnNewFolder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnNewFolder.Size = CType(resources.GetObject("btnNewFolder.Size"), System.Drawing.Size)
        Me.btnNewFolder.TabIndex = CType(resources.GetObject("btnNewFolder.TabIndex"), Integer)
        Me.btnNewFolder.Text = resources.GetString("btnNewFolder.Text")
        Me.btnNewFolder.TextAlign = CType(resources.GetObject("btnNewFolder.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnNewFolder.Visible = CType(resources.GetObject("btnNewFolder.Visible"), Boolean)
        '
        'lblName
        '
        Me.lblName.AccessibleDescription = resources.GetString("lblName.AccessibleDescription")
        Me.lblName.AccessibleName = resources.GetString("lblName.AccessibleName")
        Me.lblName.Anchor = CType(resources.GetObject("lblName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblName.AutoSize = CType(resources.GetObject("lblName.AutoSize"), Boolean)
        Me.lblName.Dock = CType(resources.GetObject("lblName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblName.Enabled = CType(resources.GetObject("lblName.Enabled"), Boolean)
        Me.lblName.Font = CType(resources.GetObject("lblName.Font"), System.Drawing.Font)
        Me.lblName.Image = CType(resources.GetObject("lblName.Image"), System.Drawing.Image)
        Me.lblName.ImageAlign = CType(resources.GetObject("lblName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblName.ImageIndex = CType(resources.GetObject("lblName.ImageIndex"), Integer)
        Me.lblName.ImeMode = CType(resources.GetObject("lblName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblName.Location = CType(resources.GetObject("lblName.Location"), System.Drawing.Point)
        Me.lblName.Name = "lblName"
        Me.lblName.RightToLeft = CType(resources.GetObject("lblName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblName.Size = CType(resources.GetObject("lblName.Size"), System.Drawing.Size)
        Me.lblName.TabIndex = CType(resources.GetObject("lblName.TabIndex"), Integer)
        Me.lblName.Text = resources.GetString("lblName.Text")
        Me.lblName.TextAlign = CType(resources.GetObject("lblName.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblName.Visible = CType(resources.GetObject("lblName.Visible"), Boolean)
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
        '
        'chkOffline
        '
        Me.chkOffline.AccessibleDescription = resources.GetString("chkOffline.AccessibleDescription")
        Me.chkOffline.AccessibleName = resources.GetString("chkOffline.AccessibleName")
        Me.chkOffline.Anchor = CType(resources.GetObject("chkOffline.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkOffline.Appearance = CType(resources.GetObject("chkOffline.Appearance"), System.Windows.Forms.Appearance)
        Me.chkOffline.BackgroundImage = CType(resources.GetObject("chkOffline.BackgroundImage"), System.Drawing.Image)
        Me.chkOffline.CheckAlign = CType(resources.GetObject("chkOffline.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkOffline.Dock = CType(resources.GetObject("chkOffline.Dock"), System.Windows.Forms.DockStyle)
        Me.chkOffline.Enabled = CType(resources.GetObject("chkOffline.Enabled"), Boolean)
        Me.chkOffline.FlatStyle = CType(resources.GetObject("chkOffline.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkOffline.Font = CType(resources.GetObject("chkOffline.Font"), System.Drawing.Font)
        Me.chkOffline.Image = CType(resources.GetObject("chkOffline.Image"), System.Drawing.Image)
        Me.chkOffline.ImageAlign = CType(resources.GetObject("chkOffline.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkOffline.ImageIndex = CType(resources.GetObject("chkOffline.ImageIndex"), Integer)
        Me.chkOffline.ImeMode = CType(resources.GetObject("chkOffline.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkOffline.Location = CType(resources.GetObject("chkOffline.Location"), System.Drawing.Point)
        Me.chkOffline.Name = "chkOffline"
        Me.chkOffline.RightToLeft = CType(resources.GetObject("chkOffline.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkOffline.Size = CType(resources.GetObject("chkOffline.Size"), System.Drawing.Size)
        Me.chkOffline.TabIndex = CType(resources.GetObject("chkOffline.TabIndex"), Integer)
        Me.chkOffline.Text = resources.GetString("chkOffline.Text")
        Me.chkOffline.TextAlign = CType(resources.GetObject("chkOffline.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkOffline.Visible = CType(resources.GetObject("chkOffline.Visible"), Boolean)
        '
        'btnCustomize
        '
        Me.btnCustomize.AccessibleDescription = resources.GetString("btnCustomize.AccessibleDescription")
        Me.btnCustomize.AccessibleName = resources.GetString("btnCustomize.AccessibleName")
        Me.btnCustomize.Anchor = CType(resources.GetObject("btnCustomize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCustomize.BackgroundImage = CType(resources.GetObject("btnCustomize.BackgroundImage"), System.Drawing.Image)
        Me.btnCustomize.Dock = CType(resources.GetObject("btnCustomize.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCustomize.Enabled = CType(resources.GetObject("btnCustomize.Enabled"), Boolean)
        Me.btnCustomize.FlatStyle = CType(resources.GetObject("btnCustomize.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCustomize.Font = CType(resources.GetObject("btnCustomize.Font"), System.Drawing.Font)
        Me.btnCustomize.Image = CType(resources.GetObject("btnCustomize.Image"), System.Drawing.Image)
        Me.btnCustomize.ImageAlign = CType(resources.GetObject("btnCustomize.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCustomize.ImageIndex = CType(resources.GetObject("btnCustomize.ImageIndex"), Integer)
        Me.btnCustomize.ImeMode = CType(resources.GetObject("btnCustomize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCustomize.Location = CType(resources.GetObject("btnCustomize.Location"), System.Drawing.Point)
        Me.btnCustomize.Name = "btnCustomize"
        Me.btnCustomize.RightToLeft = CType(resources.GetObject("btnCustomize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCustomize.Size = CType(resources.GetObject("btnCustomize.Size"), System.Drawing.Size)
        Me.btnCustomize.TabIndex = CType(resources.GetObject("btnCustomize.TabIndex"), Integer)
        Me.btnCustomize.Text = resources.GetString("btnCustomize.Text")
        Me.btnCustomize.TextAlign = CType(resources.GetObject("btnCustomize.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCustomize.Visible = CType(resources.GetObject("btnCustomize.Visible"), Boolean)
        '
        'lblCreateIn
        '
        Me.lblCreateIn.AccessibleDescription = resources.GetString("lblCreateIn.AccessibleDescription")
        Me.lblCreateIn.AccessibleName = resources.GetString("lblCreateIn.AccessibleName")
        Me.lblCreateIn.Anchor = CType(resources.GetObject("lblCreateIn.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCreateIn.AutoSize = CType(resources.GetObject("lblCreateIn.AutoSize"), Boolean)
        Me.lblCreateIn.Dock = CType(resources.GetObject("lblCreateIn.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCreateIn.Enabled = CType(resources.GetObject("lblCreateIn.Enabled"), Boolean)
        Me.lblCreateIn.Font = CType(resources.GetObject("lblCreateIn.Font"), System.Drawing.Font)
        Me.lblCreateIn.Image = CType(resources.GetObject("lblCreateIn.Image"), System.Drawing.Image)
        Me.lblCreateIn.ImageAlign = CType(resources.GetObject("lblCreateIn.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCreateIn.ImageIndex = CType(resources.GetObject("lblCreateIn.ImageIndex"), Integer)
        Me.lblCreateIn.ImeMode = CType(resources.GetObject("lblCreateIn.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCreateIn.Location = CType(resources.GetObject("lblCreateIn.Location"), System.Drawing.Point)
        Me.lblCreateIn.Name = "lblCreateIn"
        Me.lblCreateIn.RightToLeft = CType(resources.GetObject("lblCreateIn.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCreateIn.Size = CType(resources.GetObject("lblCreateIn.Size"), System.Drawing.Size)
        Me.lblCreateIn.TabIndex = CType(resources.GetObject("lblCreateIn.TabIndex"), Integer)
        Me.lblCreateIn.Text = resources.GetString("lblCreateIn.Text")
        Me.lblCreateIn.TextAlign = CType(resources.GetObject("lblCreateIn.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblCreateIn.Visible = CType(resources.GetObject("lblCreateIn.Visible"), Boolean)
        '
        'lblInfo
        '
        Me.lblInfo.AccessibleDescription = resources.GetString("lblInfo.AccessibleDescription")
        Me.lblInfo.AccessibleName = resources.GetString("lblInfo.AccessibleName")
        Me.lblInfo.Anchor = CType(resources.GetObject("lblInfo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.AutoSize = CType(resources.GetObject("lblInfo.AutoSize"), Boolean)
        Me.lblInfo.Dock = CType(resources.GetObject("lblInfo.Dock"), System.Windows.Forms.DockStyle)
        Me.lblInfo.Enabled = CType(resources.GetObject("lblInfo.Enabled"), Boolean)
        Me.lblInfo.Font = CType(resources.GetObject("lblInfo.Font"), System.Drawing.Font)
        Me.lblInfo.Image = CType(resources.GetObject("lblInfo.Image"), System.Drawing.Image)
        Me.lblInfo.ImageAlign = CType(resources.GetObject("lblInfo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblInfo.ImageIndex = CType(resources.GetObject("lblInfo.ImageIndex"), Integer)
        Me.lblInfo.ImeMode = CType(resources.GetObject("lblInfo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblInfo.Location = CType(resources.GetObject("lblInfo.Location"), System.Drawing.Point)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = CType(resources.GetObject("lblInfo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblInfo.Size = CType(resources.GetObject("lblInfo.Size"), System.Drawing.Size)
        Me.lblInfo.TabIndex = CType(resources.GetObject("lblInfo.TabIndex"), Integer)
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        Me.lblInfo.TextAlign = CType(resources.GetObject("lblInfo.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblInfo.Visible = CType(resources.GetObject("lblInfo.Visible"), Boolean)
        '
        'treeFolders
        '
        Me.treeFolders.AccessibleDescription = resources.GetString("treeFolders.AccessibleDescription")
        Me.treeFolders.AccessibleName = resources.GetString("treeFolders.AccessibleName")
        Me.treeFolders.Anchor = CType(resources.GetObject("treeFolders.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.treeFolders.BackgroundImage = CType(resources.GetObject("treeFolders.BackgroundImage"), System.Drawing.Image)
        Me.treeFolders.Dock = CType(resources.GetObject("treeFolders.Dock"), System.Windows.Forms.DockStyle)
        Me.treeFolders.Enabled = CType(resources.GetObject("treeFolders.Enabled"), Boolean)
        Me.treeFolders.Font = CType(resources.GetObject("treeFolders.Font"), System.Drawing.Font)
        Me.treeFolders.HideSelection = False
        Me.treeFolders.ImageIndex = CType(resources.GetObject("treeFolders.ImageIndex"), Integer)
        Me.treeFolders.ImageList = Me.imgFolders
        Me.treeFolders.ImeMode = CType(resources.GetObject("treeFolders.ImeMode"), System.Windows.Forms.ImeMode)
        Me.treeFolders.Indent = CType(resources.GetObject("treeFolders.Indent"), Integer)
        Me.treeFolders.ItemHeight = CType(resources.GetObject("treeFolders.ItemHeight"), Integer)
        Me.treeFolders.Location = CType(resources.GetObject("treeFolders.Location"), System.Drawing.Point)
        Me.treeFolders.Name = "treeFolders"
        Me.treeFolders.RightToLeft = CType(resources.GetObject("treeFolders.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.treeFolders.SelectedImageIndex = CType(resources.GetObject("treeFolders.SelectedImageIndex"), Integer)
        Me.treeFolders.ShowPlusMinus = False
        Me.treeFolders.Size = CType(resources.GetObject("treeFolders.Size"), System.Drawing.Size)
        Me.treeFolders.TabIndex = CType(resources.GetObject("treeFolders.TabIndex"), Integer)
        Me.treeFolders.Text = resources.GetString("treeFolders.Text")
        Me.treeFolders.Visible = CType(resources.GetObject("treeFolders.Visible"), Boolean)
        '
        'imgFolders
        '
        Me.imgFolders.ImageSize = CType(resources.GetObject("imgFolders.ImageSize"), System.Drawing.Size)
        Me.imgFolders.ImageStream = CType(resources.GetObject("imgFolders.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgFolders.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmAddFavorite
        '
        Me.AcceptButton = Me.btnOK
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.treeFolders)
        Me.Controls.Add(Me.btnCustomize)
        Me.Controls.Add(Me.chkOffline)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblCreateIn)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnNewFolder)
        Me.Controls.Add(Me.btnCreateIn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmAddFavorite"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
