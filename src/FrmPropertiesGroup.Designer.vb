<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPropertiesGroup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPropertiesGroup))
        Me.tcPropertiesGroup = New System.Windows.Forms.TabControl
        Me.tpGroup = New System.Windows.Forms.TabPage
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblname = New System.Windows.Forms.Label
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnProperties = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnNewContact = New System.Windows.Forms.Button
        Me.btnSelectMembers = New System.Windows.Forms.Button
        Me.lstvGroupMembers = New System.Windows.Forms.ListView
        Me.lmglstMessageRecipients = New System.Windows.Forms.ImageList(Me.components)
        Me.lblGroupMembers = New System.Windows.Forms.Label
        Me.lblGroupHowToAdd = New System.Windows.Forms.Label
        Me.lblMembers = New System.Windows.Forms.Label
        Me.txtGroupName = New System.Windows.Forms.TextBox
        Me.lblGroupName = New System.Windows.Forms.Label
        Me.lblSperator = New System.Windows.Forms.Label
        Me.picGroup = New System.Windows.Forms.PictureBox
        Me.lblGorupInfo = New System.Windows.Forms.Label
        Me.tpGroupDetails = New System.Windows.Forms.TabPage
        Me.txtHttp = New System.Windows.Forms.TextBox
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.txtZipCode = New System.Windows.Forms.TextBox
        Me.txtStateProvince = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtStreetAdress = New System.Windows.Forms.TextBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.btnViewMap = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblStateProvince = New System.Windows.Forms.Label
        Me.lblCountry = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblStreetAddress = New System.Windows.Forms.Label
        Me.lblNotes = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblSPGroupDetials = New System.Windows.Forms.Label
        Me.lblEnterAdditionalInformation = New System.Windows.Forms.Label
        Me.picGroupDetials = New System.Windows.Forms.PictureBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.tcPropertiesGroup.SuspendLayout()
        Me.tpGroup.SuspendLayout()
        CType(Me.picGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpGroupDetails.SuspendLayout()
        CType(Me.picGroupDetials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcPropertiesGroup
        '
        Me.tcPropertiesGroup.Controls.Add(Me.tpGroup)
        Me.tcPropertiesGroup.Controls.Add(Me.tpGroupDetails)
        resources.ApplyResources(Me.tcPropertiesGroup, "tcPropertiesGroup")
        Me.tcPropertiesGroup.Name = "tcPropertiesGroup"
        Me.tcPropertiesGroup.SelectedIndex = 0
        '
        'tpGroup
        '
        Me.tpGroup.Controls.Add(Me.txtEmail)
        Me.tpGroup.Controls.Add(Me.txtName)
        Me.tpGroup.Controls.Add(Me.lblEmail)
        Me.tpGroup.Controls.Add(Me.lblname)
        Me.tpGroup.Controls.Add(Me.btnAdd)
        Me.tpGroup.Controls.Add(Me.btnProperties)
        Me.tpGroup.Controls.Add(Me.btnRemove)
        Me.tpGroup.Controls.Add(Me.btnNewContact)
        Me.tpGroup.Controls.Add(Me.btnSelectMembers)
        Me.tpGroup.Controls.Add(Me.lstvGroupMembers)
        Me.tpGroup.Controls.Add(Me.lblGroupMembers)
        Me.tpGroup.Controls.Add(Me.lblGroupHowToAdd)
        Me.tpGroup.Controls.Add(Me.lblMembers)
        Me.tpGroup.Controls.Add(Me.txtGroupName)
        Me.tpGroup.Controls.Add(Me.lblGroupName)
        Me.tpGroup.Controls.Add(Me.lblSperator)
        Me.tpGroup.Controls.Add(Me.picGroup)
        Me.tpGroup.Controls.Add(Me.lblGorupInfo)
        resources.ApplyResources(Me.tpGroup, "tpGroup")
        Me.tpGroup.Name = "tpGroup"
        '
        'txtEmail
        '
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.Name = "txtEmail"
        '
        'txtName
        '
        resources.ApplyResources(Me.txtName, "txtName")
        Me.txtName.Name = "txtName"
        '
        'lblEmail
        '
        resources.ApplyResources(Me.lblEmail, "lblEmail")
        Me.lblEmail.Name = "lblEmail"
        '
        'lblname
        '
        resources.ApplyResources(Me.lblname, "lblname")
        Me.lblname.Name = "lblname"
        '
        'btnAdd
        '
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.Name = "btnAdd"
        '
        'btnProperties
        '
        resources.ApplyResources(Me.btnProperties, "btnProperties")
        Me.btnProperties.Name = "btnProperties"
        '
        'btnRemove
        '
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.Name = "btnRemove"
        '
        'btnNewContact
        '
        resources.ApplyResources(Me.btnNewContact, "btnNewContact")
        Me.btnNewContact.Name = "btnNewContact"
        '
        'btnSelectMembers
        '
        resources.ApplyResources(Me.btnSelectMembers, "btnSelectMembers")
        Me.btnSelectMembers.Name = "btnSelectMembers"
        '
        'lstvGroupMembers
        '
        resources.ApplyResources(Me.lstvGroupMembers, "lstvGroupMembers")
        Me.lstvGroupMembers.Name = "lstvGroupMembers"
        Me.lstvGroupMembers.SmallImageList = Me.lmglstMessageRecipients
        Me.lstvGroupMembers.UseCompatibleStateImageBehavior = False
        Me.lstvGroupMembers.View = System.Windows.Forms.View.List
        '
        'lmglstMessageRecipients
        '
        Me.lmglstMessageRecipients.ImageStream = CType(resources.GetObject("lmglstMessageRecipients.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.lmglstMessageRecipients.TransparentColor = System.Drawing.Color.Transparent
        Me.lmglstMessageRecipients.Images.SetKeyName(0, "")
        '
        'lblGroupMembers
        '
        resources.ApplyResources(Me.lblGroupMembers, "lblGroupMembers")
        Me.lblGroupMembers.Name = "lblGroupMembers"
        '
        'lblGroupHowToAdd
        '
        resources.ApplyResources(Me.lblGroupHowToAdd, "lblGroupHowToAdd")
        Me.lblGroupHowToAdd.Name = "lblGroupHowToAdd"
        '
        'lblMembers
        '
        resources.ApplyResources(Me.lblMembers, "lblMembers")
        Me.lblMembers.Name = "lblMembers"
        '
        'txtGroupName
        '
        resources.ApplyResources(Me.txtGroupName, "txtGroupName")
        Me.txtGroupName.Name = "txtGroupName"
        '
        'lblGroupName
        '
        resources.ApplyResources(Me.lblGroupName, "lblGroupName")
        Me.lblGroupName.Name = "lblGroupName"
        '
        'lblSperator
        '
        Me.lblSperator.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblSperator, "lblSperator")
        Me.lblSperator.Name = "lblSperator"
        '
        'picGroup
        '
        resources.ApplyResources(Me.picGroup, "picGroup")
        Me.picGroup.Name = "picGroup"
        Me.picGroup.TabStop = False
        '
        'lblGorupInfo
        '
        resources.ApplyResources(Me.lblGorupInfo, "lblGorupInfo")
        Me.lblGorupInfo.Name = "lblGorupInfo"
        '
        'tpGroupDetails
        '
        Me.tpGroupDetails.BackColor = System.Drawing.SystemColors.Control
        Me.tpGroupDetails.Controls.Add(Me.txtHttp)
        Me.tpGroupDetails.Controls.Add(Me.txtCountry)
        Me.tpGroupDetails.Controls.Add(Me.txtZipCode)
        Me.tpGroupDetails.Controls.Add(Me.txtStateProvince)
        Me.tpGroupDetails.Controls.Add(Me.txtCity)
        Me.tpGroupDetails.Controls.Add(Me.txtStreetAdress)
        Me.tpGroupDetails.Controls.Add(Me.btnGo)
        Me.tpGroupDetails.Controls.Add(Me.btnViewMap)
        Me.tpGroupDetails.Controls.Add(Me.Label1)
        Me.tpGroupDetails.Controls.Add(Me.lblStateProvince)
        Me.tpGroupDetails.Controls.Add(Me.lblCountry)
        Me.tpGroupDetails.Controls.Add(Me.lblZipCode)
        Me.tpGroupDetails.Controls.Add(Me.lblCity)
        Me.tpGroupDetails.Controls.Add(Me.lblStreetAddress)
        Me.tpGroupDetails.Controls.Add(Me.lblNotes)
        Me.tpGroupDetails.Controls.Add(Me.lblFax)
        Me.tpGroupDetails.Controls.Add(Me.lblPhone)
        Me.tpGroupDetails.Controls.Add(Me.lblSPGroupDetials)
        Me.tpGroupDetails.Controls.Add(Me.lblEnterAdditionalInformation)
        Me.tpGroupDetails.Controls.Add(Me.picGroupDetials)
        Me.tpGroupDetails.Controls.Add(Me.txtNotes)
        Me.tpGroupDetails.Controls.Add(Me.txtFax)
        Me.tpGroupDetails.Controls.Add(Me.txtPhone)
        resources.ApplyResources(Me.tpGroupDetails, "tpGroupDetails")
        Me.tpGroupDetails.Name = "tpGroupDetails"
        '
        'txtHttp
        '
        resources.ApplyResources(Me.txtHttp, "txtHttp")
        Me.txtHttp.Name = "txtHttp"
        '
        'txtCountry
        '
        resources.ApplyResources(Me.txtCountry, "txtCountry")
        Me.txtCountry.Name = "txtCountry"
        '
        'txtZipCode
        '
        resources.ApplyResources(Me.txtZipCode, "txtZipCode")
        Me.txtZipCode.Name = "txtZipCode"
        '
        'txtStateProvince
        '
        resources.ApplyResources(Me.txtStateProvince, "txtStateProvince")
        Me.txtStateProvince.Name = "txtStateProvince"
        '
        'txtCity
        '
        resources.ApplyResources(Me.txtCity, "txtCity")
        Me.txtCity.Name = "txtCity"
        '
        'txtStreetAdress
        '
        resources.ApplyResources(Me.txtStreetAdress, "txtStreetAdress")
        Me.txtStreetAdress.Name = "txtStreetAdress"
        '
        'btnGo
        '
        resources.ApplyResources(Me.btnGo, "btnGo")
        Me.btnGo.Name = "btnGo"
        '
        'btnViewMap
        '
        resources.ApplyResources(Me.btnViewMap, "btnViewMap")
        Me.btnViewMap.Name = "btnViewMap"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'lblStateProvince
        '
        resources.ApplyResources(Me.lblStateProvince, "lblStateProvince")
        Me.lblStateProvince.Name = "lblStateProvince"
        '
        'lblCountry
        '
        resources.ApplyResources(Me.lblCountry, "lblCountry")
        Me.lblCountry.Name = "lblCountry"
        '
        'lblZipCode
        '
        resources.ApplyResources(Me.lblZipCode, "lblZipCode")
        Me.lblZipCode.Name = "lblZipCode"
        '
        'lblCity
        '
        resources.ApplyResources(Me.lblCity, "lblCity")
        Me.lblCity.Name = "lblCity"
        '
        'lblStreetAddress
        '
        resources.ApplyResources(Me.lblStreetAddress, "lblStreetAddress")
        Me.lblStreetAddress.Name = "lblStreetAddress"
        '
        'lblNotes
        '
        resources.ApplyResources(Me.lblNotes, "lblNotes")
        Me.lblNotes.Name = "lblNotes"
        '
        'lblFax
        '
        resources.ApplyResources(Me.lblFax, "lblFax")
        Me.lblFax.Name = "lblFax"
        '
        'lblPhone
        '
        resources.ApplyResources(Me.lblPhone, "lblPhone")
        Me.lblPhone.Name = "lblPhone"
        '
        'lblSPGroupDetials
        '
        Me.lblSPGroupDetials.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblSPGroupDetials, "lblSPGroupDetials")
        Me.lblSPGroupDetials.Name = "lblSPGroupDetials"
        '
        'lblEnterAdditionalInformation
        '
        resources.ApplyResources(Me.lblEnterAdditionalInformation, "lblEnterAdditionalInformation")
        Me.lblEnterAdditionalInformation.Name = "lblEnterAdditionalInformation"
        '
        'picGroupDetials
        '
        Me.picGroupDetials.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.picGroupDetials, "picGroupDetials")
        Me.picGroupDetials.Name = "picGroupDetials"
        Me.picGroupDetials.TabStop = False
        '
        'txtNotes
        '
        resources.ApplyResources(Me.txtNotes, "txtNotes")
        Me.txtNotes.Name = "txtNotes"
        '
        'txtFax
        '
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.Name = "txtFax"
        '
        'txtPhone
        '
        resources.ApplyResources(Me.txtPhone, "txtPhone")
        Me.txtPhone.Name = "txtPhone"
        '
        'btnOK
        '
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.Name = "btnOK"
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        '
        'FrmPropertiesGroup
        '
        Me.AcceptButton = Me.btnOK
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tcPropertiesGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPropertiesGroup"
        Me.ShowInTaskbar = False
        Me.tcPropertiesGroup.ResumeLayout(False)
        Me.tpGroup.ResumeLayout(False)
        Me.tpGroup.PerformLayout()
        CType(Me.picGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpGroupDetails.ResumeLayout(False)
        Me.tpGroupDetails.PerformLayout()
        CType(Me.picGroupDetials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcPropertiesGroup As System.Windows.Forms.TabControl
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents tpGroup As System.Windows.Forms.TabPage
    Friend WithEvents tpGroupDetails As System.Windows.Forms.TabPage
#Region "Group"
    Friend WithEvents lblGorupInfo As System.Windows.Forms.Label
    Friend WithEvents picGroup As System.Windows.Forms.PictureBox
    Friend WithEvents lblSperator As System.Windows.Forms.Label
    Friend WithEvents lblGroupName As System.Windows.Forms.Label
    Friend WithEvents txtGroupName As System.Windows.Forms.TextBox
    Friend WithEvents lblMembers As System.Windows.Forms.Label
    Friend WithEvents lblGroupHowToAdd As System.Windows.Forms.Label
    Friend WithEvents lblGroupMembers As System.Windows.Forms.Label
    Friend WithEvents lstvGroupMembers As System.Windows.Forms.ListView
    Friend WithEvents btnSelectMembers As System.Windows.Forms.Button
    Friend WithEvents btnNewContact As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnProperties As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
#End Region

#Region "Group Details"
    Friend WithEvents picGroupDetials As System.Windows.Forms.PictureBox
    Friend WithEvents lblEnterAdditionalInformation As System.Windows.Forms.Label
    Friend WithEvents lblSPGroupDetials As System.Windows.Forms.Label
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblNotes As System.Windows.Forms.Label
    Friend WithEvents lblStreetAddress As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblStateProvince As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnViewMap As System.Windows.Forms.Button
    Friend WithEvents txtStreetAdress As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtStateProvince As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCode As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents txtHttp As System.Windows.Forms.TextBox
#End Region

    Friend WithEvents lmglstMessageRecipients As System.Windows.Forms.ImageList

End Class
