<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFind))
        Me.lblLookIn = New System.Windows.Forms.Label
        Me.cmbLookIn = New System.Windows.Forms.ComboBox
        Me.btnWebSite = New System.Windows.Forms.Button
        Me.tbcPeople = New System.Windows.Forms.TabControl
        Me.TbpPeople = New System.Windows.Forms.TabPage
        Me.picView = New System.Windows.Forms.PictureBox
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblOther = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnClearAll = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.picFind = New System.Windows.Forms.PictureBox
        Me.timDraw = New System.Windows.Forms.Timer(Me.components)
        Me.tbcAdvance = New System.Windows.Forms.TabControl
        Me.tbpadvance = New System.Windows.Forms.TabPage
        Me.grbAdvance = New System.Windows.Forms.GroupBox
        Me.lstSearchCriteria = New System.Windows.Forms.ListBox
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtInfoCriteria = New System.Windows.Forms.TextBox
        Me.cmbVerbs = New System.Windows.Forms.ComboBox
        Me.cmbSubject = New System.Windows.Forms.ComboBox
        Me.lstAddresses = New System.Windows.Forms.ListView
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.colEmail = New System.Windows.Forms.ColumnHeader
        Me.col2 = New System.Windows.Forms.ColumnHeader
        Me.col3 = New System.Windows.Forms.ColumnHeader
        Me.imlView = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAddToAddresses = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnProperties = New System.Windows.Forms.Button
        Me.btnFindNow = New System.Windows.Forms.Button
        Me.tbcPeople.SuspendLayout()
        Me.TbpPeople.SuspendLayout()
        CType(Me.picView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFind, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcAdvance.SuspendLayout()
        Me.tbpadvance.SuspendLayout()
        Me.grbAdvance.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLookIn
        '
        Me.lblLookIn.AccessibleDescription = Nothing
        Me.lblLookIn.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLookIn, "lblLookIn")
        Me.lblLookIn.Name = "lblLookIn"
        '
        'cmbLookIn
        '
        Me.cmbLookIn.AccessibleDescription = Nothing
        Me.cmbLookIn.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbLookIn, "cmbLookIn")
        Me.cmbLookIn.BackgroundImage = Nothing
        Me.cmbLookIn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLookIn.Font = Nothing
        Me.cmbLookIn.Items.AddRange(New Object() {resources.GetString("cmbLookIn.Items"), resources.GetString("cmbLookIn.Items1"), resources.GetString("cmbLookIn.Items2"), resources.GetString("cmbLookIn.Items3"), resources.GetString("cmbLookIn.Items4")})
        Me.cmbLookIn.Name = "cmbLookIn"
        '
        'btnWebSite
        '
        resources.ApplyResources(Me.btnWebSite, "btnWebSite")
        Me.btnWebSite.AccessibleName = Nothing
        Me.btnWebSite.BackgroundImage = Nothing
        Me.btnWebSite.Name = "btnWebSite"
        '
        'tbcPeople
        '
        Me.tbcPeople.AccessibleDescription = Nothing
        Me.tbcPeople.AccessibleName = Nothing
        resources.ApplyResources(Me.tbcPeople, "tbcPeople")
        Me.tbcPeople.BackgroundImage = Nothing
        Me.tbcPeople.Controls.Add(Me.TbpPeople)
        Me.tbcPeople.Font = Nothing
        Me.tbcPeople.Name = "tbcPeople"
        Me.tbcPeople.SelectedIndex = 0
        '
        'TbpPeople
        '
        Me.TbpPeople.AccessibleDescription = Nothing
        Me.TbpPeople.AccessibleName = Nothing
        resources.ApplyResources(Me.TbpPeople, "TbpPeople")
        Me.TbpPeople.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TbpPeople.BackgroundImage = Nothing
        Me.TbpPeople.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TbpPeople.Controls.Add(Me.picView)
        Me.TbpPeople.Controls.Add(Me.txtOther)
        Me.TbpPeople.Controls.Add(Me.txtPhone)
        Me.TbpPeople.Controls.Add(Me.txtAddress)
        Me.TbpPeople.Controls.Add(Me.txtEmail)
        Me.TbpPeople.Controls.Add(Me.txtName)
        Me.TbpPeople.Controls.Add(Me.lblOther)
        Me.TbpPeople.Controls.Add(Me.lblPhone)
        Me.TbpPeople.Controls.Add(Me.lblAddress)
        Me.TbpPeople.Controls.Add(Me.lblEmail)
        Me.TbpPeople.Controls.Add(Me.lblName)
        Me.TbpPeople.Name = "TbpPeople"
        '
        'picView
        '
        Me.picView.AccessibleDescription = Nothing
        Me.picView.AccessibleName = Nothing
        resources.ApplyResources(Me.picView, "picView")
        Me.picView.BackgroundImage = Nothing
        Me.picView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picView.Font = Nothing
        Me.picView.ImageLocation = Nothing
        Me.picView.Name = "picView"
        Me.picView.TabStop = False
        '
        'txtOther
        '
        Me.txtOther.AccessibleDescription = Nothing
        Me.txtOther.AccessibleName = Nothing
        resources.ApplyResources(Me.txtOther, "txtOther")
        Me.txtOther.BackgroundImage = Nothing
        Me.txtOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOther.Font = Nothing
        Me.txtOther.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOther.Name = "txtOther"
        '
        'txtPhone
        '
        Me.txtPhone.AccessibleDescription = Nothing
        Me.txtPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPhone, "txtPhone")
        Me.txtPhone.BackgroundImage = Nothing
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Font = Nothing
        Me.txtPhone.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtPhone.Name = "txtPhone"
        '
        'txtAddress
        '
        Me.txtAddress.AccessibleDescription = Nothing
        Me.txtAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.BackgroundImage = Nothing
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.Font = Nothing
        Me.txtAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAddress.Name = "txtAddress"
        '
        'txtEmail
        '
        Me.txtEmail.AccessibleDescription = Nothing
        Me.txtEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.BackgroundImage = Nothing
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Font = Nothing
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtEmail.Name = "txtEmail"
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = Nothing
        Me.txtName.AccessibleName = Nothing
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.BackgroundImage = Nothing
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Font = Nothing
        Me.txtName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtName.Name = "txtName"
        '
        'lblOther
        '
        Me.lblOther.AccessibleDescription = Nothing
        Me.lblOther.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOther, "lblOther")
        Me.lblOther.BackColor = System.Drawing.Color.Transparent
        Me.lblOther.Name = "lblOther"
        '
        'lblPhone
        '
        Me.lblPhone.AccessibleDescription = Nothing
        Me.lblPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPhone, "lblPhone")
        Me.lblPhone.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone.Name = "lblPhone"
        '
        'lblAddress
        '
        Me.lblAddress.AccessibleDescription = Nothing
        Me.lblAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Name = "lblAddress"
        '
        'lblEmail
        '
        Me.lblEmail.AccessibleDescription = Nothing
        Me.lblEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEmail, "lblEmail")
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Name = "lblEmail"
        '
        'lblName
        '
        Me.lblName.AccessibleDescription = Nothing
        Me.lblName.AccessibleName = Nothing
        resources.ApplyResources(Me.lblName, "lblName")
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Name = "lblName"
        '
        'btnStop
        '
        Me.btnStop.AccessibleDescription = Nothing
        Me.btnStop.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStop, "btnStop")
        Me.btnStop.BackgroundImage = Nothing
        Me.btnStop.Name = "btnStop"
        '
        'btnClearAll
        '
        Me.btnClearAll.AccessibleDescription = Nothing
        Me.btnClearAll.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClearAll, "btnClearAll")
        Me.btnClearAll.BackgroundImage = Nothing
        Me.btnClearAll.Name = "btnClearAll"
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
        'picFind
        '
        Me.picFind.AccessibleDescription = Nothing
        Me.picFind.AccessibleName = Nothing
        resources.ApplyResources(Me.picFind, "picFind")
        Me.picFind.BackgroundImage = Nothing
        Me.picFind.Font = Nothing
        Me.picFind.ImageLocation = Nothing
        Me.picFind.Name = "picFind"
        Me.picFind.TabStop = False
        '
        'timDraw
        '
        Me.timDraw.Enabled = True
        '
        'tbcAdvance
        '
        Me.tbcAdvance.AccessibleDescription = Nothing
        Me.tbcAdvance.AccessibleName = Nothing
        resources.ApplyResources(Me.tbcAdvance, "tbcAdvance")
        Me.tbcAdvance.BackgroundImage = Nothing
        Me.tbcAdvance.Controls.Add(Me.tbpadvance)
        Me.tbcAdvance.Font = Nothing
        Me.tbcAdvance.Name = "tbcAdvance"
        Me.tbcAdvance.SelectedIndex = 0
        '
        'tbpadvance
        '
        Me.tbpadvance.AccessibleDescription = Nothing
        Me.tbpadvance.AccessibleName = Nothing
        resources.ApplyResources(Me.tbpadvance, "tbpadvance")
        Me.tbpadvance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tbpadvance.BackgroundImage = Nothing
        Me.tbpadvance.Controls.Add(Me.grbAdvance)
        Me.tbpadvance.Font = Nothing
        Me.tbpadvance.Name = "tbpadvance"
        '
        'grbAdvance
        '
        Me.grbAdvance.AccessibleDescription = Nothing
        Me.grbAdvance.AccessibleName = Nothing
        resources.ApplyResources(Me.grbAdvance, "grbAdvance")
        Me.grbAdvance.BackColor = System.Drawing.SystemColors.Control
        Me.grbAdvance.BackgroundImage = Nothing
        Me.grbAdvance.Controls.Add(Me.lstSearchCriteria)
        Me.grbAdvance.Controls.Add(Me.btnRemove)
        Me.grbAdvance.Controls.Add(Me.btnAdd)
        Me.grbAdvance.Controls.Add(Me.txtInfoCriteria)
        Me.grbAdvance.Controls.Add(Me.cmbVerbs)
        Me.grbAdvance.Controls.Add(Me.cmbSubject)
        Me.grbAdvance.Font = Nothing
        Me.grbAdvance.ForeColor = System.Drawing.Color.Blue
        Me.grbAdvance.Name = "grbAdvance"
        Me.grbAdvance.TabStop = False
        '
        'lstSearchCriteria
        '
        Me.lstSearchCriteria.AccessibleDescription = Nothing
        Me.lstSearchCriteria.AccessibleName = Nothing
        resources.ApplyResources(Me.lstSearchCriteria, "lstSearchCriteria")
        Me.lstSearchCriteria.BackgroundImage = Nothing
        Me.lstSearchCriteria.Font = Nothing
        Me.lstSearchCriteria.ForeColor = System.Drawing.Color.Black
        Me.lstSearchCriteria.Items.AddRange(New Object() {resources.GetString("lstSearchCriteria.Items")})
        Me.lstSearchCriteria.Name = "lstSearchCriteria"
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = Nothing
        Me.btnRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.BackgroundImage = Nothing
        Me.btnRemove.Font = Nothing
        Me.btnRemove.ForeColor = System.Drawing.Color.Black
        Me.btnRemove.Name = "btnRemove"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = Nothing
        Me.btnAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.BackgroundImage = Nothing
        Me.btnAdd.Font = Nothing
        Me.btnAdd.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Name = "btnAdd"
        '
        'txtInfoCriteria
        '
        Me.txtInfoCriteria.AccessibleDescription = Nothing
        Me.txtInfoCriteria.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInfoCriteria, "txtInfoCriteria")
        Me.txtInfoCriteria.BackgroundImage = Nothing
        Me.txtInfoCriteria.Font = Nothing
        Me.txtInfoCriteria.ForeColor = System.Drawing.Color.Black
        Me.txtInfoCriteria.Name = "txtInfoCriteria"
        '
        'cmbVerbs
        '
        Me.cmbVerbs.AccessibleDescription = Nothing
        Me.cmbVerbs.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbVerbs, "cmbVerbs")
        Me.cmbVerbs.BackgroundImage = Nothing
        Me.cmbVerbs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVerbs.Font = Nothing
        Me.cmbVerbs.ForeColor = System.Drawing.Color.Black
        Me.cmbVerbs.Items.AddRange(New Object() {resources.GetString("cmbVerbs.Items"), resources.GetString("cmbVerbs.Items1"), resources.GetString("cmbVerbs.Items2"), resources.GetString("cmbVerbs.Items3"), resources.GetString("cmbVerbs.Items4")})
        Me.cmbVerbs.Name = "cmbVerbs"
        '
        'cmbSubject
        '
        Me.cmbSubject.AccessibleDescription = Nothing
        Me.cmbSubject.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbSubject, "cmbSubject")
        Me.cmbSubject.BackgroundImage = Nothing
        Me.cmbSubject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSubject.Font = Nothing
        Me.cmbSubject.ForeColor = System.Drawing.Color.Black
        Me.cmbSubject.Items.AddRange(New Object() {resources.GetString("cmbSubject.Items"), resources.GetString("cmbSubject.Items1"), resources.GetString("cmbSubject.Items2"), resources.GetString("cmbSubject.Items3"), resources.GetString("cmbSubject.Items4")})
        Me.cmbSubject.Name = "cmbSubject"
        '
        'lstAddresses
        '
        Me.lstAddresses.AccessibleDescription = Nothing
        Me.lstAddresses.AccessibleName = Nothing
        resources.ApplyResources(Me.lstAddresses, "lstAddresses")
        Me.lstAddresses.BackgroundImage = Nothing
        Me.lstAddresses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colEmail, Me.col2, Me.col3})
        Me.lstAddresses.Font = Nothing
        Me.lstAddresses.FullRowSelect = True
        Me.lstAddresses.Name = "lstAddresses"
        Me.lstAddresses.UseCompatibleStateImageBehavior = False
        Me.lstAddresses.View = System.Windows.Forms.View.Details
        '
        'colName
        '
        resources.ApplyResources(Me.colName, "colName")
        '
        'colEmail
        '
        resources.ApplyResources(Me.colEmail, "colEmail")
        '
        'col2
        '
        resources.ApplyResources(Me.col2, "col2")
        '
        'col3
        '
        resources.ApplyResources(Me.col3, "col3")
        '
        'imlView
        '
        Me.imlView.ImageStream = CType(resources.GetObject("imlView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlView.TransparentColor = System.Drawing.Color.Transparent
        Me.imlView.Images.SetKeyName(0, "")
        Me.imlView.Images.SetKeyName(1, "")
        Me.imlView.Images.SetKeyName(2, "")
        '
        'btnAddToAddresses
        '
        Me.btnAddToAddresses.AccessibleDescription = Nothing
        Me.btnAddToAddresses.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAddToAddresses, "btnAddToAddresses")
        Me.btnAddToAddresses.BackgroundImage = Nothing
        Me.btnAddToAddresses.Name = "btnAddToAddresses"
        '
        'btnDelete
        '
        Me.btnDelete.AccessibleDescription = Nothing
        Me.btnDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDelete, "btnDelete")
        Me.btnDelete.BackgroundImage = Nothing
        Me.btnDelete.Name = "btnDelete"
        '
        'btnProperties
        '
        Me.btnProperties.AccessibleDescription = Nothing
        Me.btnProperties.AccessibleName = Nothing
        resources.ApplyResources(Me.btnProperties, "btnProperties")
        Me.btnProperties.BackgroundImage = Nothing
        Me.btnProperties.Name = "btnProperties"
        '
        'btnFindNow
        '
        Me.btnFindNow.AccessibleDescription = Nothing
        Me.btnFindNow.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFindNow, "btnFindNow")
        Me.btnFindNow.BackgroundImage = Nothing
        Me.btnFindNow.Name = "btnFindNow"
        '
        'frmFind
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.btnFindNow)
        Me.Controls.Add(Me.btnProperties)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAddToAddresses)
        Me.Controls.Add(Me.picFind)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnWebSite)
        Me.Controls.Add(Me.cmbLookIn)
        Me.Controls.Add(Me.lblLookIn)
        Me.Controls.Add(Me.tbcPeople)
        Me.Controls.Add(Me.lstAddresses)
        Me.Controls.Add(Me.tbcAdvance)
        Me.Font = Nothing
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFind"
        Me.ShowInTaskbar = False
        Me.tbcPeople.ResumeLayout(False)
        Me.TbpPeople.ResumeLayout(False)
        Me.TbpPeople.PerformLayout()
        CType(Me.picView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFind, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcAdvance.ResumeLayout(False)
        Me.tbpadvance.ResumeLayout(False)
        Me.grbAdvance.ResumeLayout(False)
        Me.grbAdvance.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLookIn As System.Windows.Forms.Label
    Friend WithEvents cmbLookIn As System.Windows.Forms.ComboBox
    Friend WithEvents btnWebSite As System.Windows.Forms.Button
    Friend WithEvents TbpPeople As System.Windows.Forms.TabPage
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnClearAll As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents picFind As System.Windows.Forms.PictureBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents timDraw As System.Windows.Forms.Timer
    Friend WithEvents tbcPeople As System.Windows.Forms.TabControl
    Friend WithEvents tbcAdvance As System.Windows.Forms.TabControl
    Friend WithEvents tbpadvance As System.Windows.Forms.TabPage
    Friend WithEvents picView As System.Windows.Forms.PictureBox
    Friend WithEvents imlView As System.Windows.Forms.ImageList
    Friend WithEvents grbAdvance As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSubject As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVerbs As System.Windows.Forms.ComboBox
    Friend WithEvents lstSearchCriteria As System.Windows.Forms.ListBox
    Friend WithEvents txtInfoCriteria As System.Windows.Forms.TextBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnAddToAddresses As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnProperties As System.Windows.Forms.Button
    Friend WithEvents lstAddresses As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colEmail As System.Windows.Forms.ColumnHeader
    Friend WithEvents col2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents col3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnFindNow As System.Windows.Forms.Button
End Class
