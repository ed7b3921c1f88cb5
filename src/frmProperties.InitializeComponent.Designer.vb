Partial Class frmProperties
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProperties))
        Me.tabProperaties = New System.Windows.Forms.TabControl
        Me.pagSummanry = New System.Windows.Forms.TabPage
        Me.picInfo = New System.Windows.Forms.PictureBox
        Me.btnSHgo = New System.Windows.Forms.Button
        Me.btnSBgo = New System.Windows.Forms.Button
        Me.txtS_BusinessWP = New System.Windows.Forms.TextBox
        Me.txtS_Office = New System.Windows.Forms.TextBox
        Me.txtS_Company = New System.Windows.Forms.TextBox
        Me.txtS_Department = New System.Windows.Forms.TextBox
        Me.txtS_jobTitle = New System.Windows.Forms.TextBox
        Me.txtS_BusinessFax = New System.Windows.Forms.TextBox
        Me.txtS_BusinessPhone = New System.Windows.Forms.TextBox
        Me.txtS_PersonalWP = New System.Windows.Forms.TextBox
        Me.txtS_Mobile = New System.Windows.Forms.TextBox
        Me.txtS_Pager = New System.Windows.Forms.TextBox
        Me.txtS_HomePhone = New System.Windows.Forms.TextBox
        Me.txtS_EmailAddress = New System.Windows.Forms.TextBox
        Me.txtS_Name = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblSS_HomPhone = New System.Windows.Forms.Label
        Me.lblSS_BusinessFax = New System.Windows.Forms.Label
        Me.lblSS_EmailAddress = New System.Windows.Forms.Label
        Me.lblSS_BusinessWP = New System.Windows.Forms.Label
        Me.lblSS_PersonalWP = New System.Windows.Forms.Label
        Me.lblSS_Name = New System.Windows.Forms.Label
        Me.lblSS_Pager = New System.Windows.Forms.Label
        Me.lblSS_Company = New System.Windows.Forms.Label
        Me.lblSS_Department = New System.Windows.Forms.Label
        Me.lblSS_Office = New System.Windows.Forms.Label
        Me.lblSS_Mobile = New System.Windows.Forms.Label
        Me.lblSS_BusinessPhone = New System.Windows.Forms.Label
        Me.lblSS_JobTitle = New System.Windows.Forms.Label
        Me.pagName = New System.Windows.Forms.TabPage
        Me.lstEmails = New System.Windows.Forms.ListView
        Me.col1 = New System.Windows.Forms.ColumnHeader
        Me.chkPlanText = New System.Windows.Forms.CheckBox
        Me.btnSetAsDefault = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.lblEmailAddress = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.comDisplay = New System.Windows.Forms.ComboBox
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.txtLast = New System.Windows.Forms.TextBox
        Me.txtMiddle = New System.Windows.Forms.TextBox
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.txtNickName = New System.Windows.Forms.TextBox
        Me.lblHelp = New System.Windows.Forms.Label
        Me.picName = New System.Windows.Forms.PictureBox
        Me.lblLast = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblDisplay = New System.Windows.Forms.Label
        Me.lblMiddle = New System.Windows.Forms.Label
        Me.lblNickName = New System.Windows.Forms.Label
        Me.lblFirst = New System.Windows.Forms.Label
        Me.pagHome = New System.Windows.Forms.TabPage
        Me.chkDefault = New System.Windows.Forms.CheckBox
        Me.btnViewMap = New System.Windows.Forms.Button
        Me.btnGo = New System.Windows.Forms.Button
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.txtZipCode = New System.Windows.Forms.TextBox
        Me.txtState = New System.Windows.Forms.TextBox
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtStreet = New System.Windows.Forms.TextBox
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.txtWebPage = New System.Windows.Forms.TextBox
        Me.lblWebPage = New System.Windows.Forms.Label
        Me.lblMobil = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.lblCountry = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblStreet = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.picHome = New System.Windows.Forms.PictureBox
        Me.pagBusiness = New System.Windows.Forms.TabPage
        Me.lblBIPPhone = New System.Windows.Forms.Label
        Me.lblBPager = New System.Windows.Forms.Label
        Me.lblBFax = New System.Windows.Forms.Label
        Me.lblBPhone = New System.Windows.Forms.Label
        Me.lblBOffice = New System.Windows.Forms.Label
        Me.lblBDept = New System.Windows.Forms.Label
        Me.lblBjob = New System.Windows.Forms.Label
        Me.lblCompany = New System.Windows.Forms.Label
        Me.lblBCountry = New System.Windows.Forms.Label
        Me.lblBZipCode = New System.Windows.Forms.Label
        Me.lblBState = New System.Windows.Forms.Label
        Me.lblBCity = New System.Windows.Forms.Label
        Me.lblBStreet = New System.Windows.Forms.Label
        Me.txtBIPPhone = New System.Windows.Forms.TextBox
        Me.txtBPager = New System.Windows.Forms.TextBox
        Me.txtBFax = New System.Windows.Forms.TextBox
        Me.txtBPhone = New System.Windows.Forms.TextBox
        Me.txtBOffice = New System.Windows.Forms.TextBox
        Me.txtBDept = New System.Windows.Forms.TextBox
        Me.txtBJob = New System.Windows.Forms.TextBox
        Me.txtBCompany = New System.Windows.Forms.TextBox
        Me.chkBDefault = New System.Windows.Forms.CheckBox
        Me.btnBViewMap = New System.Windows.Forms.Button
        Me.btnBGo = New System.Windows.Forms.Button
        Me.txtBCountry = New System.Windows.Forms.TextBox
        Me.txtBZipCode = New System.Windows.Forms.TextBox
        Me.txtBState = New System.Windows.Forms.TextBox
        Me.txtBCity = New System.Windows.Forms.TextBox
        Me.txtBStreet = New System.Windows.Forms.TextBox
        Me.txtBWebPage = New System.Windows.Forms.TextBox
        Me.lblBWebPage = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.picWork = New System.Windows.Forms.PictureBox
        Me.pagPersonal = New System.Windows.Forms.TabPage
        Me.lstChildren = New System.Windows.Forms.ListView
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblPinfo = New System.Windows.Forms.Label
        Me.picPlogo = New System.Windows.Forms.PictureBox
        Me.comGender = New System.Windows.Forms.ComboBox
        Me.dtpBirthday = New System.Windows.Forms.DateTimePicker
        Me.dtpAnniversary = New System.Windows.Forms.DateTimePicker
        Me.btnPRemove = New System.Windows.Forms.Button
        Me.btnPEdit = New System.Windows.Forms.Button
        Me.txtSpouse = New System.Windows.Forms.TextBox
        Me.lblSpouse = New System.Windows.Forms.Label
        Me.lblChildren = New System.Windows.Forms.Label
        Me.lblGender = New System.Windows.Forms.Label
        Me.lblBirthday = New System.Windows.Forms.Label
        Me.lblAnniversary = New System.Windows.Forms.Label
        Me.btnPAdd = New System.Windows.Forms.Button
        Me.pagOther = New System.Windows.Forms.TabPage
        Me.txtGroup = New System.Windows.Forms.TextBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.lblOGroup = New System.Windows.Forms.Label
        Me.lblONotes = New System.Windows.Forms.Label
        Me.lblOFolder = New System.Windows.Forms.Label
        Me.lblOline = New System.Windows.Forms.Label
        Me.lblOinfo = New System.Windows.Forms.Label
        Me.picOlogo = New System.Windows.Forms.PictureBox
        Me.pagNetMeeting = New System.Windows.Forms.TabPage
        Me.lblNline = New System.Windows.Forms.Label
        Me.lblNinfo = New System.Windows.Forms.Label
        Me.picNlogo = New System.Windows.Forms.PictureBox
        Me.btnNCallNow = New System.Windows.Forms.Button
        Me.comNCAddress = New System.Windows.Forms.ComboBox
        Me.txtNCServer = New System.Windows.Forms.TextBox
        Me.lblNCAddress = New System.Windows.Forms.Label
        Me.lblNCServer = New System.Windows.Forms.Label
        Me.btnNsetAsBackup = New System.Windows.Forms.Button
        Me.btnNSetAsDefault = New System.Windows.Forms.Button
        Me.btnNRemove = New System.Windows.Forms.Button
        Me.btnNEdit = New System.Windows.Forms.Button
        Me.btnNAdd = New System.Windows.Forms.Button
        Me.lstvNserverAddress = New System.Windows.Forms.ListView
        Me.colNserver = New System.Windows.Forms.ColumnHeader
        Me.colNaddress = New System.Windows.Forms.ColumnHeader
        Me.pagDigitalIDs = New System.Windows.Forms.TabPage
        Me.btnDExport = New System.Windows.Forms.Button
        Me.btnDImport = New System.Windows.Forms.Button
        Me.btnDsetAsDefault = New System.Windows.Forms.Button
        Me.btnDRemov = New System.Windows.Forms.Button
        Me.btnDProperties = New System.Windows.Forms.Button
        Me.lstDDigitalIDs = New System.Windows.Forms.ListBox
        Me.comDEmailAdd = New System.Windows.Forms.ComboBox
        Me.lblDEmailAdd = New System.Windows.Forms.Label
        Me.lblDdigitalIDs = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.picdigitalId = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.tabProperaties.SuspendLayout()
        Me.pagSummanry.SuspendLayout()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagName.SuspendLayout()
        CType(Me.picName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagHome.SuspendLayout()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagBusiness.SuspendLayout()
        CType(Me.picWork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagPersonal.SuspendLayout()
        CType(Me.picPlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagOther.SuspendLayout()
        CType(Me.picOlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagNetMeeting.SuspendLayout()
        CType(Me.picNlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagDigitalIDs.SuspendLayout()
        CType(Me.picdigitalId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabProperaties
        '
        Me.tabProperaties.AccessibleDescription = Nothing
        Me.tabProperaties.AccessibleName = Nothing
        resources.ApplyResources(Me.tabProperaties, "tabProperaties")
        Me.tabProperaties.BackgroundImage = Nothing
        Me.tabProperaties.Controls.Add(Me.pagSummanry)
        Me.tabProperaties.Controls.Add(Me.pagName)
        Me.tabProperaties.Controls.Add(Me.pagHome)
        Me.tabProperaties.Controls.Add(Me.pagBusiness)
        Me.tabProperaties.Controls.Add(Me.pagPersonal)
        Me.tabProperaties.Controls.Add(Me.pagOther)
        Me.tabProperaties.Controls.Add(Me.pagNetMeeting)
        Me.tabProperaties.Controls.Add(Me.pagDigitalIDs)
        Me.tabProperaties.Font = Nothing
        Me.tabProperaties.Name = "tabProperaties"
        Me.tabProperaties.SelectedIndex = 0
        '
        'pagSummanry
        '
        Me.pagSummanry.AccessibleDescription = Nothing
        Me.pagSummanry.AccessibleName = Nothing
        resources.ApplyResources(Me.pagSummanry, "pagSummanry")
        Me.pagSummanry.BackgroundImage = Nothing
        Me.pagSummanry.Controls.Add(Me.picInfo)
        Me.pagSummanry.Controls.Add(Me.btnSHgo)
        Me.pagSummanry.Controls.Add(Me.btnSBgo)
        Me.pagSummanry.Controls.Add(Me.txtS_BusinessWP)
        Me.pagSummanry.Controls.Add(Me.txtS_Office)
        Me.pagSummanry.Controls.Add(Me.txtS_Company)
        Me.pagSummanry.Controls.Add(Me.txtS_Department)
        Me.pagSummanry.Controls.Add(Me.txtS_jobTitle)
        Me.pagSummanry.Controls.Add(Me.txtS_BusinessFax)
        Me.pagSummanry.Controls.Add(Me.txtS_BusinessPhone)
        Me.pagSummanry.Controls.Add(Me.txtS_PersonalWP)
        Me.pagSummanry.Controls.Add(Me.txtS_Mobile)
        Me.pagSummanry.Controls.Add(Me.txtS_Pager)
        Me.pagSummanry.Controls.Add(Me.txtS_HomePhone)
        Me.pagSummanry.Controls.Add(Me.txtS_EmailAddress)
        Me.pagSummanry.Controls.Add(Me.txtS_Name)
        Me.pagSummanry.Controls.Add(Me.Label9)
        Me.pagSummanry.Controls.Add(Me.Label10)
        Me.pagSummanry.Controls.Add(Me.lblSS_HomPhone)
        Me.pagSummanry.Controls.Add(Me.lblSS_BusinessFax)
        Me.pagSummanry.Controls.Add(Me.lblSS_EmailAddress)
        Me.pagSummanry.Controls.Add(Me.lblSS_BusinessWP)
        Me.pagSummanry.Controls.Add(Me.lblSS_PersonalWP)
        Me.pagSummanry.Controls.Add(Me.lblSS_Name)
        Me.pagSummanry.Controls.Add(Me.lblSS_Pager)
        Me.pagSummanry.Controls.Add(Me.lblSS_Company)
        Me.pagSummanry.Controls.Add(Me.lblSS_Department)
        Me.pagSummanry.Controls.Add(Me.lblSS_Office)
        Me.pagSummanry.Controls.Add(Me.lblSS_Mobile)
        Me.pagSummanry.Controls.Add(Me.lblSS_BusinessPhone)
        Me.pagSummanry.Controls.Add(Me.lblSS_JobTitle)
        Me.pagSummanry.Font = Nothing
        Me.pagSummanry.Name = "pagSummanry"
        Me.pagSummanry.UseVisualStyleBackColor = True
        '
        'picInfo
        '
        Me.picInfo.AccessibleDescription = Nothing
        Me.picInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.picInfo, "picInfo")
        Me.picInfo.BackgroundImage = Nothing
        Me.picInfo.Font = Nothing
        Me.picInfo.ImageLocation = Nothing
        Me.picInfo.Name = "picInfo"
        Me.picInfo.TabStop = False
        '
        'btnSHgo
        '
        Me.btnSHgo.AccessibleDescription = Nothing
        Me.btnSHgo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSHgo, "btnSHgo")
        Me.btnSHgo.BackgroundImage = Nothing
        Me.btnSHgo.Name = "btnSHgo"
        '
        'btnSBgo
        '
        Me.btnSBgo.AccessibleDescription = Nothing
        Me.btnSBgo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSBgo, "btnSBgo")
        Me.btnSBgo.BackgroundImage = Nothing
        Me.btnSBgo.Name = "btnSBgo"
        '
        'txtS_BusinessWP
        '
        Me.txtS_BusinessWP.AccessibleDescription = Nothing
        Me.txtS_BusinessWP.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_BusinessWP, "txtS_BusinessWP")
        Me.txtS_BusinessWP.BackgroundImage = Nothing
        Me.txtS_BusinessWP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_BusinessWP.Name = "txtS_BusinessWP"
        Me.txtS_BusinessWP.ReadOnly = True
        '
        'txtS_Office
        '
        Me.txtS_Office.AccessibleDescription = Nothing
        Me.txtS_Office.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Office, "txtS_Office")
        Me.txtS_Office.BackgroundImage = Nothing
        Me.txtS_Office.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Office.Name = "txtS_Office"
        Me.txtS_Office.ReadOnly = True
        '
        'txtS_Company
        '
        Me.txtS_Company.AccessibleDescription = Nothing
        Me.txtS_Company.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Company, "txtS_Company")
        Me.txtS_Company.BackgroundImage = Nothing
        Me.txtS_Company.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Company.Name = "txtS_Company"
        Me.txtS_Company.ReadOnly = True
        '
        'txtS_Department
        '
        Me.txtS_Department.AccessibleDescription = Nothing
        Me.txtS_Department.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Department, "txtS_Department")
        Me.txtS_Department.BackgroundImage = Nothing
        Me.txtS_Department.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Department.Name = "txtS_Department"
        Me.txtS_Department.ReadOnly = True
        '
        'txtS_jobTitle
        '
        Me.txtS_jobTitle.AccessibleDescription = Nothing
        Me.txtS_jobTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_jobTitle, "txtS_jobTitle")
        Me.txtS_jobTitle.BackgroundImage = Nothing
        Me.txtS_jobTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_jobTitle.Name = "txtS_jobTitle"
        Me.txtS_jobTitle.ReadOnly = True
        '
        'txtS_BusinessFax
        '
        Me.txtS_BusinessFax.AccessibleDescription = Nothing
        Me.txtS_BusinessFax.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_BusinessFax, "txtS_BusinessFax")
        Me.txtS_BusinessFax.BackgroundImage = Nothing
        Me.txtS_BusinessFax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_BusinessFax.Name = "txtS_BusinessFax"
        Me.txtS_BusinessFax.ReadOnly = True
        '
        'txtS_BusinessPhone
        '
        Me.txtS_BusinessPhone.AccessibleDescription = Nothing
        Me.txtS_BusinessPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_BusinessPhone, "txtS_BusinessPhone")
        Me.txtS_BusinessPhone.BackgroundImage = Nothing
        Me.txtS_BusinessPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_BusinessPhone.Name = "txtS_BusinessPhone"
        Me.txtS_BusinessPhone.ReadOnly = True
        '
        'txtS_PersonalWP
        '
        Me.txtS_PersonalWP.AccessibleDescription = Nothing
        Me.txtS_PersonalWP.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_PersonalWP, "txtS_PersonalWP")
        Me.txtS_PersonalWP.BackgroundImage = Nothing
        Me.txtS_PersonalWP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_PersonalWP.Name = "txtS_PersonalWP"
        Me.txtS_PersonalWP.ReadOnly = True
        '
        'txtS_Mobile
        '
        Me.txtS_Mobile.AccessibleDescription = Nothing
        Me.txtS_Mobile.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Mobile, "txtS_Mobile")
        Me.txtS_Mobile.BackgroundImage = Nothing
        Me.txtS_Mobile.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Mobile.Name = "txtS_Mobile"
        Me.txtS_Mobile.ReadOnly = True
        '
        'txtS_Pager
        '
        Me.txtS_Pager.AccessibleDescription = Nothing
        Me.txtS_Pager.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Pager, "txtS_Pager")
        Me.txtS_Pager.BackgroundImage = Nothing
        Me.txtS_Pager.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Pager.Name = "txtS_Pager"
        Me.txtS_Pager.ReadOnly = True
        '
        'txtS_HomePhone
        '
        Me.txtS_HomePhone.AccessibleDescription = Nothing
        Me.txtS_HomePhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_HomePhone, "txtS_HomePhone")
        Me.txtS_HomePhone.BackgroundImage = Nothing
        Me.txtS_HomePhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_HomePhone.Name = "txtS_HomePhone"
        Me.txtS_HomePhone.ReadOnly = True
        '
        'txtS_EmailAddress
        '
        Me.txtS_EmailAddress.AccessibleDescription = Nothing
        Me.txtS_EmailAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_EmailAddress, "txtS_EmailAddress")
        Me.txtS_EmailAddress.BackgroundImage = Nothing
        Me.txtS_EmailAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_EmailAddress.Name = "txtS_EmailAddress"
        Me.txtS_EmailAddress.ReadOnly = True
        '
        'txtS_Name
        '
        Me.txtS_Name.AccessibleDescription = Nothing
        Me.txtS_Name.AccessibleName = Nothing
        resources.ApplyResources(Me.txtS_Name, "txtS_Name")
        Me.txtS_Name.BackgroundImage = Nothing
        Me.txtS_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtS_Name.Name = "txtS_Name"
        Me.txtS_Name.ReadOnly = True
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'lblSS_HomPhone
        '
        Me.lblSS_HomPhone.AccessibleDescription = Nothing
        Me.lblSS_HomPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_HomPhone, "lblSS_HomPhone")
        Me.lblSS_HomPhone.Name = "lblSS_HomPhone"
        '
        'lblSS_BusinessFax
        '
        Me.lblSS_BusinessFax.AccessibleDescription = Nothing
        Me.lblSS_BusinessFax.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_BusinessFax, "lblSS_BusinessFax")
        Me.lblSS_BusinessFax.Name = "lblSS_BusinessFax"
        '
        'lblSS_EmailAddress
        '
        Me.lblSS_EmailAddress.AccessibleDescription = Nothing
        Me.lblSS_EmailAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_EmailAddress, "lblSS_EmailAddress")
        Me.lblSS_EmailAddress.Name = "lblSS_EmailAddress"
        '
        'lblSS_BusinessWP
        '
        Me.lblSS_BusinessWP.AccessibleDescription = Nothing
        Me.lblSS_BusinessWP.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_BusinessWP, "lblSS_BusinessWP")
        Me.lblSS_BusinessWP.Name = "lblSS_BusinessWP"
        '
        'lblSS_PersonalWP
        '
        Me.lblSS_PersonalWP.AccessibleDescription = Nothing
        Me.lblSS_PersonalWP.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_PersonalWP, "lblSS_PersonalWP")
        Me.lblSS_PersonalWP.Name = "lblSS_PersonalWP"
        '
        'lblSS_Name
        '
        Me.lblSS_Name.AccessibleDescription = Nothing
        Me.lblSS_Name.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Name, "lblSS_Name")
        Me.lblSS_Name.Name = "lblSS_Name"
        '
        'lblSS_Pager
        '
        Me.lblSS_Pager.AccessibleDescription = Nothing
        Me.lblSS_Pager.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Pager, "lblSS_Pager")
        Me.lblSS_Pager.Name = "lblSS_Pager"
        '
        'lblSS_Company
        '
        Me.lblSS_Company.AccessibleDescription = Nothing
        Me.lblSS_Company.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Company, "lblSS_Company")
        Me.lblSS_Company.Name = "lblSS_Company"
        '
        'lblSS_Department
        '
        Me.lblSS_Department.AccessibleDescription = Nothing
        Me.lblSS_Department.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Department, "lblSS_Department")
        Me.lblSS_Department.Name = "lblSS_Department"
        '
        'lblSS_Office
        '
        Me.lblSS_Office.AccessibleDescription = Nothing
        Me.lblSS_Office.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Office, "lblSS_Office")
        Me.lblSS_Office.Name = "lblSS_Office"
        '
        'lblSS_Mobile
        '
        Me.lblSS_Mobile.AccessibleDescription = Nothing
        Me.lblSS_Mobile.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_Mobile, "lblSS_Mobile")
        Me.lblSS_Mobile.Name = "lblSS_Mobile"
        '
        'lblSS_BusinessPhone
        '
        Me.lblSS_BusinessPhone.AccessibleDescription = Nothing
        Me.lblSS_BusinessPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_BusinessPhone, "lblSS_BusinessPhone")
        Me.lblSS_BusinessPhone.Name = "lblSS_BusinessPhone"
        '
        'lblSS_JobTitle
        '
        Me.lblSS_JobTitle.AccessibleDescription = Nothing
        Me.lblSS_JobTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSS_JobTitle, "lblSS_JobTitle")
        Me.lblSS_JobTitle.Name = "lblSS_JobTitle"
        '
        'pagName
        '
        Me.pagName.AccessibleDescription = Nothing
        Me.pagName.AccessibleName = Nothing
        resources.ApplyResources(Me.pagName, "pagName")
        Me.pagName.BackColor = System.Drawing.Color.Transparent
        Me.pagName.BackgroundImage = Nothing
        Me.pagName.Controls.Add(Me.lstEmails)
        Me.pagName.Controls.Add(Me.chkPlanText)
        Me.pagName.Controls.Add(Me.btnSetAsDefault)
        Me.pagName.Controls.Add(Me.btnRemove)
        Me.pagName.Controls.Add(Me.btnEdit)
        Me.pagName.Controls.Add(Me.btnAdd)
        Me.pagName.Controls.Add(Me.txtEmailAddress)
        Me.pagName.Controls.Add(Me.lblEmailAddress)
        Me.pagName.Controls.Add(Me.Label1)
        Me.pagName.Controls.Add(Me.comDisplay)
        Me.pagName.Controls.Add(Me.txtFirst)
        Me.pagName.Controls.Add(Me.txtLast)
        Me.pagName.Controls.Add(Me.txtMiddle)
        Me.pagName.Controls.Add(Me.txtTitle)
        Me.pagName.Controls.Add(Me.txtNickName)
        Me.pagName.Controls.Add(Me.lblHelp)
        Me.pagName.Controls.Add(Me.picName)
        Me.pagName.Controls.Add(Me.lblLast)
        Me.pagName.Controls.Add(Me.lblTitle)
        Me.pagName.Controls.Add(Me.lblDisplay)
        Me.pagName.Controls.Add(Me.lblMiddle)
        Me.pagName.Controls.Add(Me.lblNickName)
        Me.pagName.Controls.Add(Me.lblFirst)
        Me.pagName.Font = Nothing
        Me.pagName.Name = "pagName"
        Me.pagName.UseVisualStyleBackColor = True
        '
        'lstEmails
        '
        Me.lstEmails.AccessibleDescription = Nothing
        Me.lstEmails.AccessibleName = Nothing
        resources.ApplyResources(Me.lstEmails, "lstEmails")
        Me.lstEmails.BackgroundImage = Nothing
        Me.lstEmails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.col1})
        Me.lstEmails.FullRowSelect = True
        Me.lstEmails.HideSelection = False
        Me.lstEmails.LabelEdit = True
        Me.lstEmails.Name = "lstEmails"
        Me.lstEmails.Tag = "0"
        Me.lstEmails.UseCompatibleStateImageBehavior = False
        Me.lstEmails.View = System.Windows.Forms.View.List
        '
        'col1
        '
        resources.ApplyResources(Me.col1, "col1")
        '
        'chkPlanText
        '
        Me.chkPlanText.AccessibleDescription = Nothing
        Me.chkPlanText.AccessibleName = Nothing
        resources.ApplyResources(Me.chkPlanText, "chkPlanText")
        Me.chkPlanText.BackgroundImage = Nothing
        Me.chkPlanText.Name = "chkPlanText"
        '
        'btnSetAsDefault
        '
        Me.btnSetAsDefault.AccessibleDescription = Nothing
        Me.btnSetAsDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSetAsDefault, "btnSetAsDefault")
        Me.btnSetAsDefault.BackgroundImage = Nothing
        Me.btnSetAsDefault.Name = "btnSetAsDefault"
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = Nothing
        Me.btnRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.BackgroundImage = Nothing
        Me.btnRemove.Name = "btnRemove"
        '
        'btnEdit
        '
        Me.btnEdit.AccessibleDescription = Nothing
        Me.btnEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEdit, "btnEdit")
        Me.btnEdit.BackgroundImage = Nothing
        Me.btnEdit.Name = "btnEdit"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = Nothing
        Me.btnAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.BackgroundImage = Nothing
        Me.btnAdd.Name = "btnAdd"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.AccessibleDescription = Nothing
        Me.txtEmailAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtEmailAddress, "txtEmailAddress")
        Me.txtEmailAddress.BackgroundImage = Nothing
        Me.txtEmailAddress.Name = "txtEmailAddress"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.AccessibleDescription = Nothing
        Me.lblEmailAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEmailAddress, "lblEmailAddress")
        Me.lblEmailAddress.Name = "lblEmailAddress"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'comDisplay
        '
        Me.comDisplay.AccessibleDescription = Nothing
        Me.comDisplay.AccessibleName = Nothing
        resources.ApplyResources(Me.comDisplay, "comDisplay")
        Me.comDisplay.BackgroundImage = Nothing
        Me.comDisplay.Name = "comDisplay"
        '
        'txtFirst
        '
        Me.txtFirst.AccessibleDescription = Nothing
        Me.txtFirst.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFirst, "txtFirst")
        Me.txtFirst.BackgroundImage = Nothing
        Me.txtFirst.Name = "txtFirst"
        '
        'txtLast
        '
        Me.txtLast.AccessibleDescription = Nothing
        Me.txtLast.AccessibleName = Nothing
        resources.ApplyResources(Me.txtLast, "txtLast")
        Me.txtLast.BackgroundImage = Nothing
        Me.txtLast.Name = "txtLast"
        '
        'txtMiddle
        '
        Me.txtMiddle.AccessibleDescription = Nothing
        Me.txtMiddle.AccessibleName = Nothing
        resources.ApplyResources(Me.txtMiddle, "txtMiddle")
        Me.txtMiddle.BackgroundImage = Nothing
        Me.txtMiddle.Name = "txtMiddle"
        '
        'txtTitle
        '
        Me.txtTitle.AccessibleDescription = Nothing
        Me.txtTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.txtTitle, "txtTitle")
        Me.txtTitle.BackgroundImage = Nothing
        Me.txtTitle.Name = "txtTitle"
        '
        'txtNickName
        '
        Me.txtNickName.AccessibleDescription = Nothing
        Me.txtNickName.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNickName, "txtNickName")
        Me.txtNickName.BackgroundImage = Nothing
        Me.txtNickName.Name = "txtNickName"
        '
        'lblHelp
        '
        Me.lblHelp.AccessibleDescription = Nothing
        Me.lblHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHelp, "lblHelp")
        Me.lblHelp.Name = "lblHelp"
        '
        'picName
        '
        Me.picName.AccessibleDescription = Nothing
        Me.picName.AccessibleName = Nothing
        resources.ApplyResources(Me.picName, "picName")
        Me.picName.BackgroundImage = Nothing
        Me.picName.Font = Nothing
        Me.picName.ImageLocation = Nothing
        Me.picName.Name = "picName"
        Me.picName.TabStop = False
        '
        'lblLast
        '
        Me.lblLast.AccessibleDescription = Nothing
        Me.lblLast.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLast, "lblLast")
        Me.lblLast.Name = "lblLast"
        '
        'lblTitle
        '
        Me.lblTitle.AccessibleDescription = Nothing
        Me.lblTitle.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTitle, "lblTitle")
        Me.lblTitle.Name = "lblTitle"
        '
        'lblDisplay
        '
        Me.lblDisplay.AccessibleDescription = Nothing
        Me.lblDisplay.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDisplay, "lblDisplay")
        Me.lblDisplay.Name = "lblDisplay"
        '
        'lblMiddle
        '
        Me.lblMiddle.AccessibleDescription = Nothing
        Me.lblMiddle.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMiddle, "lblMiddle")
        Me.lblMiddle.Name = "lblMiddle"
        '
        'lblNickName
        '
        Me.lblNickName.AccessibleDescription = Nothing
        Me.lblNickName.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNickName, "lblNickName")
        Me.lblNickName.Name = "lblNickName"
        '
        'lblFirst
        '
        Me.lblFirst.AccessibleDescription = Nothing
        Me.lblFirst.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFirst, "lblFirst")
        Me.lblFirst.Name = "lblFirst"
        '
        'pagHome
        '
        Me.pagHome.AccessibleDescription = Nothing
        Me.pagHome.AccessibleName = Nothing
        resources.ApplyResources(Me.pagHome, "pagHome")
        Me.pagHome.BackgroundImage = Nothing
        Me.pagHome.Controls.Add(Me.chkDefault)
        Me.pagHome.Controls.Add(Me.btnViewMap)
        Me.pagHome.Controls.Add(Me.btnGo)
        Me.pagHome.Controls.Add(Me.txtCountry)
        Me.pagHome.Controls.Add(Me.txtZipCode)
        Me.pagHome.Controls.Add(Me.txtState)
        Me.pagHome.Controls.Add(Me.txtCity)
        Me.pagHome.Controls.Add(Me.txtStreet)
        Me.pagHome.Controls.Add(Me.txtMobile)
        Me.pagHome.Controls.Add(Me.txtFax)
        Me.pagHome.Controls.Add(Me.txtPhone)
        Me.pagHome.Controls.Add(Me.txtWebPage)
        Me.pagHome.Controls.Add(Me.lblWebPage)
        Me.pagHome.Controls.Add(Me.lblMobil)
        Me.pagHome.Controls.Add(Me.lblFax)
        Me.pagHome.Controls.Add(Me.lblPhone)
        Me.pagHome.Controls.Add(Me.lblCountry)
        Me.pagHome.Controls.Add(Me.lblZipCode)
        Me.pagHome.Controls.Add(Me.lblState)
        Me.pagHome.Controls.Add(Me.lblCity)
        Me.pagHome.Controls.Add(Me.lblStreet)
        Me.pagHome.Controls.Add(Me.Label2)
        Me.pagHome.Controls.Add(Me.Label3)
        Me.pagHome.Controls.Add(Me.picHome)
        Me.pagHome.Font = Nothing
        Me.pagHome.Name = "pagHome"
        Me.pagHome.UseVisualStyleBackColor = True
        '
        'chkDefault
        '
        Me.chkDefault.AccessibleDescription = Nothing
        Me.chkDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.chkDefault, "chkDefault")
        Me.chkDefault.BackgroundImage = Nothing
        Me.chkDefault.Name = "chkDefault"
        '
        'btnViewMap
        '
        Me.btnViewMap.AccessibleDescription = Nothing
        Me.btnViewMap.AccessibleName = Nothing
        resources.ApplyResources(Me.btnViewMap, "btnViewMap")
        Me.btnViewMap.BackgroundImage = Nothing
        Me.btnViewMap.Name = "btnViewMap"
        '
        'btnGo
        '
        Me.btnGo.AccessibleDescription = Nothing
        Me.btnGo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnGo, "btnGo")
        Me.btnGo.BackgroundImage = Nothing
        Me.btnGo.Name = "btnGo"
        '
        'txtCountry
        '
        Me.txtCountry.AccessibleDescription = Nothing
        Me.txtCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCountry, "txtCountry")
        Me.txtCountry.BackgroundImage = Nothing
        Me.txtCountry.Name = "txtCountry"
        '
        'txtZipCode
        '
        Me.txtZipCode.AccessibleDescription = Nothing
        Me.txtZipCode.AccessibleName = Nothing
        resources.ApplyResources(Me.txtZipCode, "txtZipCode")
        Me.txtZipCode.BackgroundImage = Nothing
        Me.txtZipCode.Name = "txtZipCode"
        '
        'txtState
        '
        Me.txtState.AccessibleDescription = Nothing
        Me.txtState.AccessibleName = Nothing
        resources.ApplyResources(Me.txtState, "txtState")
        Me.txtState.BackgroundImage = Nothing
        Me.txtState.Name = "txtState"
        '
        'txtCity
        '
        Me.txtCity.AccessibleDescription = Nothing
        Me.txtCity.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCity, "txtCity")
        Me.txtCity.BackgroundImage = Nothing
        Me.txtCity.Name = "txtCity"
        '
        'txtStreet
        '
        Me.txtStreet.AccessibleDescription = Nothing
        Me.txtStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStreet, "txtStreet")
        Me.txtStreet.BackgroundImage = Nothing
        Me.txtStreet.Name = "txtStreet"
        '
        'txtMobile
        '
        Me.txtMobile.AccessibleDescription = Nothing
        Me.txtMobile.AccessibleName = Nothing
        resources.ApplyResources(Me.txtMobile, "txtMobile")
        Me.txtMobile.BackgroundImage = Nothing
        Me.txtMobile.Font = Nothing
        Me.txtMobile.Name = "txtMobile"
        '
        'txtFax
        '
        Me.txtFax.AccessibleDescription = Nothing
        Me.txtFax.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.BackgroundImage = Nothing
        Me.txtFax.Name = "txtFax"
        '
        'txtPhone
        '
        Me.txtPhone.AccessibleDescription = Nothing
        Me.txtPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPhone, "txtPhone")
        Me.txtPhone.BackgroundImage = Nothing
        Me.txtPhone.Name = "txtPhone"
        '
        'txtWebPage
        '
        Me.txtWebPage.AccessibleDescription = Nothing
        Me.txtWebPage.AccessibleName = Nothing
        resources.ApplyResources(Me.txtWebPage, "txtWebPage")
        Me.txtWebPage.BackgroundImage = Nothing
        Me.txtWebPage.Name = "txtWebPage"
        '
        'lblWebPage
        '
        Me.lblWebPage.AccessibleDescription = Nothing
        Me.lblWebPage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWebPage, "lblWebPage")
        Me.lblWebPage.BackColor = System.Drawing.Color.Transparent
        Me.lblWebPage.Name = "lblWebPage"
        '
        'lblMobil
        '
        Me.lblMobil.AccessibleDescription = Nothing
        Me.lblMobil.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMobil, "lblMobil")
        Me.lblMobil.BackColor = System.Drawing.Color.Transparent
        Me.lblMobil.Name = "lblMobil"
        '
        'lblFax
        '
        Me.lblFax.AccessibleDescription = Nothing
        Me.lblFax.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFax, "lblFax")
        Me.lblFax.BackColor = System.Drawing.Color.Transparent
        Me.lblFax.Name = "lblFax"
        '
        'lblPhone
        '
        Me.lblPhone.AccessibleDescription = Nothing
        Me.lblPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPhone, "lblPhone")
        Me.lblPhone.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone.Name = "lblPhone"
        '
        'lblCountry
        '
        Me.lblCountry.AccessibleDescription = Nothing
        Me.lblCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCountry, "lblCountry")
        Me.lblCountry.BackColor = System.Drawing.Color.Transparent
        Me.lblCountry.Name = "lblCountry"
        '
        'lblZipCode
        '
        Me.lblZipCode.AccessibleDescription = Nothing
        Me.lblZipCode.AccessibleName = Nothing
        resources.ApplyResources(Me.lblZipCode, "lblZipCode")
        Me.lblZipCode.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCode.Name = "lblZipCode"
        '
        'lblState
        '
        Me.lblState.AccessibleDescription = Nothing
        Me.lblState.AccessibleName = Nothing
        resources.ApplyResources(Me.lblState, "lblState")
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.Name = "lblState"
        '
        'lblCity
        '
        Me.lblCity.AccessibleDescription = Nothing
        Me.lblCity.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCity, "lblCity")
        Me.lblCity.BackColor = System.Drawing.Color.Transparent
        Me.lblCity.Name = "lblCity"
        '
        'lblStreet
        '
        Me.lblStreet.AccessibleDescription = Nothing
        Me.lblStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStreet, "lblStreet")
        Me.lblStreet.BackColor = System.Drawing.Color.Transparent
        Me.lblStreet.Name = "lblStreet"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Name = "Label3"
        '
        'picHome
        '
        Me.picHome.AccessibleDescription = Nothing
        Me.picHome.AccessibleName = Nothing
        resources.ApplyResources(Me.picHome, "picHome")
        Me.picHome.BackgroundImage = Nothing
        Me.picHome.Font = Nothing
        Me.picHome.ImageLocation = Nothing
        Me.picHome.Name = "picHome"
        Me.picHome.TabStop = False
        '
        'pagBusiness
        '
        Me.pagBusiness.AccessibleDescription = Nothing
        Me.pagBusiness.AccessibleName = Nothing
        resources.ApplyResources(Me.pagBusiness, "pagBusiness")
        Me.pagBusiness.BackgroundImage = Nothing
        Me.pagBusiness.Controls.Add(Me.lblBIPPhone)
        Me.pagBusiness.Controls.Add(Me.lblBPager)
        Me.pagBusiness.Controls.Add(Me.lblBFax)
        Me.pagBusiness.Controls.Add(Me.lblBPhone)
        Me.pagBusiness.Controls.Add(Me.lblBOffice)
        Me.pagBusiness.Controls.Add(Me.lblBDept)
        Me.pagBusiness.Controls.Add(Me.lblBjob)
        Me.pagBusiness.Controls.Add(Me.lblCompany)
        Me.pagBusiness.Controls.Add(Me.lblBCountry)
        Me.pagBusiness.Controls.Add(Me.lblBZipCode)
        Me.pagBusiness.Controls.Add(Me.lblBState)
        Me.pagBusiness.Controls.Add(Me.lblBCity)
        Me.pagBusiness.Controls.Add(Me.lblBStreet)
        Me.pagBusiness.Controls.Add(Me.txtBIPPhone)
        Me.pagBusiness.Controls.Add(Me.txtBPager)
        Me.pagBusiness.Controls.Add(Me.txtBFax)
        Me.pagBusiness.Controls.Add(Me.txtBPhone)
        Me.pagBusiness.Controls.Add(Me.txtBOffice)
        Me.pagBusiness.Controls.Add(Me.txtBDept)
        Me.pagBusiness.Controls.Add(Me.txtBJob)
        Me.pagBusiness.Controls.Add(Me.txtBCompany)
        Me.pagBusiness.Controls.Add(Me.chkBDefault)
        Me.pagBusiness.Controls.Add(Me.btnBViewMap)
        Me.pagBusiness.Controls.Add(Me.btnBGo)
        Me.pagBusiness.Controls.Add(Me.txtBCountry)
        Me.pagBusiness.Controls.Add(Me.txtBZipCode)
        Me.pagBusiness.Controls.Add(Me.txtBState)
        Me.pagBusiness.Controls.Add(Me.txtBCity)
        Me.pagBusiness.Controls.Add(Me.txtBStreet)
        Me.pagBusiness.Controls.Add(Me.txtBWebPage)
        Me.pagBusiness.Controls.Add(Me.lblBWebPage)
        Me.pagBusiness.Controls.Add(Me.Label5)
        Me.pagBusiness.Controls.Add(Me.Label6)
        Me.pagBusiness.Controls.Add(Me.picWork)
        Me.pagBusiness.Font = Nothing
        Me.pagBusiness.Name = "pagBusiness"
        Me.pagBusiness.UseVisualStyleBackColor = True
        '
        'lblBIPPhone
        '
        Me.lblBIPPhone.AccessibleDescription = Nothing
        Me.lblBIPPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBIPPhone, "lblBIPPhone")
        Me.lblBIPPhone.Name = "lblBIPPhone"
        '
        'lblBPager
        '
        Me.lblBPager.AccessibleDescription = Nothing
        Me.lblBPager.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBPager, "lblBPager")
        Me.lblBPager.Name = "lblBPager"
        '
        'lblBFax
        '
        Me.lblBFax.AccessibleDescription = Nothing
        Me.lblBFax.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBFax, "lblBFax")
        Me.lblBFax.Name = "lblBFax"
        '
        'lblBPhone
        '
        Me.lblBPhone.AccessibleDescription = Nothing
        Me.lblBPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBPhone, "lblBPhone")
        Me.lblBPhone.Name = "lblBPhone"
        '
        'lblBOffice
        '
        Me.lblBOffice.AccessibleDescription = Nothing
        Me.lblBOffice.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBOffice, "lblBOffice")
        Me.lblBOffice.Name = "lblBOffice"
        '
        'lblBDept
        '
        Me.lblBDept.AccessibleDescription = Nothing
        Me.lblBDept.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBDept, "lblBDept")
        Me.lblBDept.Name = "lblBDept"
        '
        'lblBjob
        '
        Me.lblBjob.AccessibleDescription = Nothing
        Me.lblBjob.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBjob, "lblBjob")
        Me.lblBjob.Name = "lblBjob"
        '
        'lblCompany
        '
        Me.lblCompany.AccessibleDescription = Nothing
        Me.lblCompany.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCompany, "lblCompany")
        Me.lblCompany.Name = "lblCompany"
        '
        'lblBCountry
        '
        Me.lblBCountry.AccessibleDescription = Nothing
        Me.lblBCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBCountry, "lblBCountry")
        Me.lblBCountry.BackColor = System.Drawing.Color.Transparent
        Me.lblBCountry.Name = "lblBCountry"
        '
        'lblBZipCode
        '
        Me.lblBZipCode.AccessibleDescription = Nothing
        Me.lblBZipCode.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBZipCode, "lblBZipCode")
        Me.lblBZipCode.BackColor = System.Drawing.Color.Transparent
        Me.lblBZipCode.Name = "lblBZipCode"
        '
        'lblBState
        '
        Me.lblBState.AccessibleDescription = Nothing
        Me.lblBState.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBState, "lblBState")
        Me.lblBState.BackColor = System.Drawing.Color.Transparent
        Me.lblBState.Name = "lblBState"
        '
        'lblBCity
        '
        Me.lblBCity.AccessibleDescription = Nothing
        Me.lblBCity.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBCity, "lblBCity")
        Me.lblBCity.BackColor = System.Drawing.Color.Transparent
        Me.lblBCity.Name = "lblBCity"
        '
        'lblBStreet
        '
        Me.lblBStreet.AccessibleDescription = Nothing
        Me.lblBStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBStreet, "lblBStreet")
        Me.lblBStreet.BackColor = System.Drawing.Color.Transparent
        Me.lblBStreet.Name = "lblBStreet"
        '
        'txtBIPPhone
        '
        Me.txtBIPPhone.AccessibleDescription = Nothing
        Me.txtBIPPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBIPPhone, "txtBIPPhone")
        Me.txtBIPPhone.BackgroundImage = Nothing
        Me.txtBIPPhone.Name = "txtBIPPhone"
        '
        'txtBPager
        '
        Me.txtBPager.AccessibleDescription = Nothing
        Me.txtBPager.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBPager, "txtBPager")
        Me.txtBPager.BackgroundImage = Nothing
        Me.txtBPager.Name = "txtBPager"
        '
        'txtBFax
        '
        Me.txtBFax.AccessibleDescription = Nothing
        Me.txtBFax.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBFax, "txtBFax")
        Me.txtBFax.BackgroundImage = Nothing
        Me.txtBFax.Name = "txtBFax"
        '
        'txtBPhone
        '
        Me.txtBPhone.AccessibleDescription = Nothing
        Me.txtBPhone.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBPhone, "txtBPhone")
        Me.txtBPhone.BackgroundImage = Nothing
        Me.txtBPhone.Name = "txtBPhone"
        '
        'txtBOffice
        '
        Me.txtBOffice.AccessibleDescription = Nothing
        Me.txtBOffice.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBOffice, "txtBOffice")
        Me.txtBOffice.BackgroundImage = Nothing
        Me.txtBOffice.Name = "txtBOffice"
        '
        'txtBDept
        '
        Me.txtBDept.AccessibleDescription = Nothing
        Me.txtBDept.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBDept, "txtBDept")
        Me.txtBDept.BackgroundImage = Nothing
        Me.txtBDept.Name = "txtBDept"
        '
        'txtBJob
        '
        Me.txtBJob.AccessibleDescription = Nothing
        Me.txtBJob.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBJob, "txtBJob")
        Me.txtBJob.BackgroundImage = Nothing
        Me.txtBJob.Name = "txtBJob"
        '
        'txtBCompany
        '
        Me.txtBCompany.AccessibleDescription = Nothing
        Me.txtBCompany.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBCompany, "txtBCompany")
        Me.txtBCompany.BackgroundImage = Nothing
        Me.txtBCompany.Name = "txtBCompany"
        '
        'chkBDefault
        '
        Me.chkBDefault.AccessibleDescription = Nothing
        Me.chkBDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.chkBDefault, "chkBDefault")
        Me.chkBDefault.BackgroundImage = Nothing
        Me.chkBDefault.Name = "chkBDefault"
        '
        'btnBViewMap
        '
        Me.btnBViewMap.AccessibleDescription = Nothing
        Me.btnBViewMap.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBViewMap, "btnBViewMap")
        Me.btnBViewMap.BackgroundImage = Nothing
        Me.btnBViewMap.Name = "btnBViewMap"
        '
        'btnBGo
        '
        Me.btnBGo.AccessibleDescription = Nothing
        Me.btnBGo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBGo, "btnBGo")
        Me.btnBGo.BackgroundImage = Nothing
        Me.btnBGo.Name = "btnBGo"
        '
        'txtBCountry
        '
        Me.txtBCountry.AccessibleDescription = Nothing
        Me.txtBCountry.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBCountry, "txtBCountry")
        Me.txtBCountry.BackgroundImage = Nothing
        Me.txtBCountry.Name = "txtBCountry"
        '
        'txtBZipCode
        '
        Me.txtBZipCode.AccessibleDescription = Nothing
        Me.txtBZipCode.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBZipCode, "txtBZipCode")
        Me.txtBZipCode.BackgroundImage = Nothing
        Me.txtBZipCode.Name = "txtBZipCode"
        '
        'txtBState
        '
        Me.txtBState.AccessibleDescription = Nothing
        Me.txtBState.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBState, "txtBState")
        Me.txtBState.BackgroundImage = Nothing
        Me.txtBState.Name = "txtBState"
        '
        'txtBCity
        '
        Me.txtBCity.AccessibleDescription = Nothing
        Me.txtBCity.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBCity, "txtBCity")
        Me.txtBCity.BackgroundImage = Nothing
        Me.txtBCity.Name = "txtBCity"
        '
        'txtBStreet
        '
        Me.txtBStreet.AccessibleDescription = Nothing
        Me.txtBStreet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBStreet, "txtBStreet")
        Me.txtBStreet.BackgroundImage = Nothing
        Me.txtBStreet.Name = "txtBStreet"
        '
        'txtBWebPage
        '
        Me.txtBWebPage.AccessibleDescription = Nothing
        Me.txtBWebPage.AccessibleName = Nothing
        resources.ApplyResources(Me.txtBWebPage, "txtBWebPage")
        Me.txtBWebPage.BackgroundImage = Nothing
        Me.txtBWebPage.Name = "txtBWebPage"
        '
        'lblBWebPage
        '
        Me.lblBWebPage.AccessibleDescription = Nothing
        Me.lblBWebPage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBWebPage, "lblBWebPage")
        Me.lblBWebPage.BackColor = System.Drawing.Color.Transparent
        Me.lblBWebPage.Name = "lblBWebPage"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'picWork
        '
        Me.picWork.AccessibleDescription = Nothing
        Me.picWork.AccessibleName = Nothing
        resources.ApplyResources(Me.picWork, "picWork")
        Me.picWork.BackgroundImage = Nothing
        Me.picWork.Font = Nothing
        Me.picWork.ImageLocation = Nothing
        Me.picWork.Name = "picWork"
        Me.picWork.TabStop = False
        '
        'pagPersonal
        '
        Me.pagPersonal.AccessibleDescription = Nothing
        Me.pagPersonal.AccessibleName = Nothing
        resources.ApplyResources(Me.pagPersonal, "pagPersonal")
        Me.pagPersonal.BackgroundImage = Nothing
        Me.pagPersonal.Controls.Add(Me.lstChildren)
        Me.pagPersonal.Controls.Add(Me.Label4)
        Me.pagPersonal.Controls.Add(Me.lblPinfo)
        Me.pagPersonal.Controls.Add(Me.picPlogo)
        Me.pagPersonal.Controls.Add(Me.comGender)
        Me.pagPersonal.Controls.Add(Me.dtpBirthday)
        Me.pagPersonal.Controls.Add(Me.dtpAnniversary)
        Me.pagPersonal.Controls.Add(Me.btnPRemove)
        Me.pagPersonal.Controls.Add(Me.btnPEdit)
        Me.pagPersonal.Controls.Add(Me.txtSpouse)
        Me.pagPersonal.Controls.Add(Me.lblSpouse)
        Me.pagPersonal.Controls.Add(Me.lblChildren)
        Me.pagPersonal.Controls.Add(Me.lblGender)
        Me.pagPersonal.Controls.Add(Me.lblBirthday)
        Me.pagPersonal.Controls.Add(Me.lblAnniversary)
        Me.pagPersonal.Controls.Add(Me.btnPAdd)
        Me.pagPersonal.Font = Nothing
        Me.pagPersonal.Name = "pagPersonal"
        Me.pagPersonal.UseVisualStyleBackColor = True
        '
        'lstChildren
        '
        Me.lstChildren.AccessibleDescription = Nothing
        Me.lstChildren.AccessibleName = Nothing
        resources.ApplyResources(Me.lstChildren, "lstChildren")
        Me.lstChildren.BackgroundImage = Nothing
        Me.lstChildren.FullRowSelect = True
        Me.lstChildren.HideSelection = False
        Me.lstChildren.LabelEdit = True
        Me.lstChildren.Name = "lstChildren"
        Me.lstChildren.UseCompatibleStateImageBehavior = False
        Me.lstChildren.View = System.Windows.Forms.View.List
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'lblPinfo
        '
        Me.lblPinfo.AccessibleDescription = Nothing
        Me.lblPinfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPinfo, "lblPinfo")
        Me.lblPinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblPinfo.Name = "lblPinfo"
        '
        'picPlogo
        '
        Me.picPlogo.AccessibleDescription = Nothing
        Me.picPlogo.AccessibleName = Nothing
        resources.ApplyResources(Me.picPlogo, "picPlogo")
        Me.picPlogo.BackgroundImage = Nothing
        Me.picPlogo.Font = Nothing
        Me.picPlogo.ImageLocation = Nothing
        Me.picPlogo.Name = "picPlogo"
        Me.picPlogo.TabStop = False
        '
        'comGender
        '
        Me.comGender.AccessibleDescription = Nothing
        Me.comGender.AccessibleName = Nothing
        resources.ApplyResources(Me.comGender, "comGender")
        Me.comGender.BackgroundImage = Nothing
        Me.comGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comGender.Items.AddRange(New Object() {resources.GetString("comGender.Items"), resources.GetString("comGender.Items1"), resources.GetString("comGender.Items2")})
        Me.comGender.Name = "comGender"
        '
        'dtpBirthday
        '
        Me.dtpBirthday.AccessibleDescription = Nothing
        Me.dtpBirthday.AccessibleName = Nothing
        resources.ApplyResources(Me.dtpBirthday, "dtpBirthday")
        Me.dtpBirthday.BackgroundImage = Nothing
        Me.dtpBirthday.CalendarFont = Nothing
        Me.dtpBirthday.Checked = False
        Me.dtpBirthday.CustomFormat = Nothing
        Me.dtpBirthday.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpBirthday.Name = "dtpBirthday"
        Me.dtpBirthday.ShowCheckBox = True
        '
        'dtpAnniversary
        '
        Me.dtpAnniversary.AccessibleDescription = Nothing
        Me.dtpAnniversary.AccessibleName = Nothing
        resources.ApplyResources(Me.dtpAnniversary, "dtpAnniversary")
        Me.dtpAnniversary.BackgroundImage = Nothing
        Me.dtpAnniversary.CalendarFont = Nothing
        Me.dtpAnniversary.Checked = False
        Me.dtpAnniversary.CustomFormat = Nothing
        Me.dtpAnniversary.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpAnniversary.Name = "dtpAnniversary"
        Me.dtpAnniversary.ShowCheckBox = True
        '
        'btnPRemove
        '
        Me.btnPRemove.AccessibleDescription = Nothing
        Me.btnPRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPRemove, "btnPRemove")
        Me.btnPRemove.BackgroundImage = Nothing
        Me.btnPRemove.Name = "btnPRemove"
        '
        'btnPEdit
        '
        Me.btnPEdit.AccessibleDescription = Nothing
        Me.btnPEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPEdit, "btnPEdit")
        Me.btnPEdit.BackgroundImage = Nothing
        Me.btnPEdit.Name = "btnPEdit"
        '
        'txtSpouse
        '
        Me.txtSpouse.AccessibleDescription = Nothing
        Me.txtSpouse.AccessibleName = Nothing
        resources.ApplyResources(Me.txtSpouse, "txtSpouse")
        Me.txtSpouse.BackgroundImage = Nothing
        Me.txtSpouse.Name = "txtSpouse"
        '
        'lblSpouse
        '
        Me.lblSpouse.AccessibleDescription = Nothing
        Me.lblSpouse.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpouse, "lblSpouse")
        Me.lblSpouse.Name = "lblSpouse"
        '
        'lblChildren
        '
        Me.lblChildren.AccessibleDescription = Nothing
        Me.lblChildren.AccessibleName = Nothing
        resources.ApplyResources(Me.lblChildren, "lblChildren")
        Me.lblChildren.Name = "lblChildren"
        '
        'lblGender
        '
        Me.lblGender.AccessibleDescription = Nothing
        Me.lblGender.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGender, "lblGender")
        Me.lblGender.Name = "lblGender"
        '
        'lblBirthday
        '
        Me.lblBirthday.AccessibleDescription = Nothing
        Me.lblBirthday.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBirthday, "lblBirthday")
        Me.lblBirthday.Name = "lblBirthday"
        '
        'lblAnniversary
        '
        Me.lblAnniversary.AccessibleDescription = Nothing
        Me.lblAnniversary.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAnniversary, "lblAnniversary")
        Me.lblAnniversary.Name = "lblAnniversary"
        '
        'btnPAdd
        '
        Me.btnPAdd.AccessibleDescription = Nothing
        Me.btnPAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPAdd, "btnPAdd")
        Me.btnPAdd.BackgroundImage = Nothing
        Me.btnPAdd.Name = "btnPAdd"
        '
        'pagOther
        '
        Me.pagOther.AccessibleDescription = Nothing
        Me.pagOther.AccessibleName = Nothing
        resources.ApplyResources(Me.pagOther, "pagOther")
        Me.pagOther.BackgroundImage = Nothing
        Me.pagOther.Controls.Add(Me.txtGroup)
        Me.pagOther.Controls.Add(Me.txtNotes)
        Me.pagOther.Controls.Add(Me.lblOGroup)
        Me.pagOther.Controls.Add(Me.lblONotes)
        Me.pagOther.Controls.Add(Me.lblOFolder)
        Me.pagOther.Controls.Add(Me.lblOline)
        Me.pagOther.Controls.Add(Me.lblOinfo)
        Me.pagOther.Controls.Add(Me.picOlogo)
        Me.pagOther.Name = "pagOther"
        Me.pagOther.UseVisualStyleBackColor = True
        '
        'txtGroup
        '
        Me.txtGroup.AccessibleDescription = Nothing
        Me.txtGroup.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGroup, "txtGroup")
        Me.txtGroup.BackgroundImage = Nothing
        Me.txtGroup.Font = Nothing
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.ReadOnly = True
        '
        'txtNotes
        '
        Me.txtNotes.AccessibleDescription = Nothing
        Me.txtNotes.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNotes, "txtNotes")
        Me.txtNotes.BackgroundImage = Nothing
        Me.txtNotes.Font = Nothing
        Me.txtNotes.Name = "txtNotes"
        '
        'lblOGroup
        '
        Me.lblOGroup.AccessibleDescription = Nothing
        Me.lblOGroup.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOGroup, "lblOGroup")
        Me.lblOGroup.Name = "lblOGroup"
        '
        'lblONotes
        '
        Me.lblONotes.AccessibleDescription = Nothing
        Me.lblONotes.AccessibleName = Nothing
        resources.ApplyResources(Me.lblONotes, "lblONotes")
        Me.lblONotes.Name = "lblONotes"
        '
        'lblOFolder
        '
        Me.lblOFolder.AccessibleDescription = Nothing
        Me.lblOFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOFolder, "lblOFolder")
        Me.lblOFolder.Name = "lblOFolder"
        '
        'lblOline
        '
        Me.lblOline.AccessibleDescription = Nothing
        Me.lblOline.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOline, "lblOline")
        Me.lblOline.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOline.Font = Nothing
        Me.lblOline.Name = "lblOline"
        '
        'lblOinfo
        '
        Me.lblOinfo.AccessibleDescription = Nothing
        Me.lblOinfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblOinfo, "lblOinfo")
        Me.lblOinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblOinfo.Name = "lblOinfo"
        '
        'picOlogo
        '
        Me.picOlogo.AccessibleDescription = Nothing
        Me.picOlogo.AccessibleName = Nothing
        resources.ApplyResources(Me.picOlogo, "picOlogo")
        Me.picOlogo.BackgroundImage = Nothing
        Me.picOlogo.Font = Nothing
        Me.picOlogo.ImageLocation = Nothing
        Me.picOlogo.Name = "picOlogo"
        Me.picOlogo.TabStop = False
        '
        'pagNetMeeting
        '
        Me.pagNetMeeting.AccessibleDescription = Nothing
        Me.pagNetMeeting.AccessibleName = Nothing
        resources.ApplyResources(Me.pagNetMeeting, "pagNetMeeting")
        Me.pagNetMeeting.BackgroundImage = Nothing
        Me.pagNetMeeting.Controls.Add(Me.lblNline)
        Me.pagNetMeeting.Controls.Add(Me.lblNinfo)
        Me.pagNetMeeting.Controls.Add(Me.picNlogo)
        Me.pagNetMeeting.Controls.Add(Me.btnNCallNow)
        Me.pagNetMeeting.Controls.Add(Me.comNCAddress)
        Me.pagNetMeeting.Controls.Add(Me.txtNCServer)
        Me.pagNetMeeting.Controls.Add(Me.lblNCAddress)
        Me.pagNetMeeting.Controls.Add(Me.lblNCServer)
        Me.pagNetMeeting.Controls.Add(Me.btnNsetAsBackup)
        Me.pagNetMeeting.Controls.Add(Me.btnNSetAsDefault)
        Me.pagNetMeeting.Controls.Add(Me.btnNRemove)
        Me.pagNetMeeting.Controls.Add(Me.btnNEdit)
        Me.pagNetMeeting.Controls.Add(Me.btnNAdd)
        Me.pagNetMeeting.Controls.Add(Me.lstvNserverAddress)
        Me.pagNetMeeting.Name = "pagNetMeeting"
        Me.pagNetMeeting.UseVisualStyleBackColor = True
        '
        'lblNline
        '
        Me.lblNline.AccessibleDescription = Nothing
        Me.lblNline.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNline, "lblNline")
        Me.lblNline.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNline.Font = Nothing
        Me.lblNline.Name = "lblNline"
        '
        'lblNinfo
        '
        Me.lblNinfo.AccessibleDescription = Nothing
        Me.lblNinfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNinfo, "lblNinfo")
        Me.lblNinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblNinfo.Name = "lblNinfo"
        '
        'picNlogo
        '
        Me.picNlogo.AccessibleDescription = Nothing
        Me.picNlogo.AccessibleName = Nothing
        resources.ApplyResources(Me.picNlogo, "picNlogo")
        Me.picNlogo.BackgroundImage = Nothing
        Me.picNlogo.Font = Nothing
        Me.picNlogo.ImageLocation = Nothing
        Me.picNlogo.Name = "picNlogo"
        Me.picNlogo.TabStop = False
        '
        'btnNCallNow
        '
        Me.btnNCallNow.AccessibleDescription = Nothing
        Me.btnNCallNow.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNCallNow, "btnNCallNow")
        Me.btnNCallNow.BackgroundImage = Nothing
        Me.btnNCallNow.Name = "btnNCallNow"
        '
        'comNCAddress
        '
        Me.comNCAddress.AccessibleDescription = Nothing
        Me.comNCAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.comNCAddress, "comNCAddress")
        Me.comNCAddress.BackgroundImage = Nothing
        Me.comNCAddress.Name = "comNCAddress"
        '
        'txtNCServer
        '
        Me.txtNCServer.AccessibleDescription = Nothing
        Me.txtNCServer.AccessibleName = Nothing
        resources.ApplyResources(Me.txtNCServer, "txtNCServer")
        Me.txtNCServer.BackgroundImage = Nothing
        Me.txtNCServer.Name = "txtNCServer"
        '
        'lblNCAddress
        '
        Me.lblNCAddress.AccessibleDescription = Nothing
        Me.lblNCAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNCAddress, "lblNCAddress")
        Me.lblNCAddress.Name = "lblNCAddress"
        '
        'lblNCServer
        '
        Me.lblNCServer.AccessibleDescription = Nothing
        Me.lblNCServer.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNCServer, "lblNCServer")
        Me.lblNCServer.Name = "lblNCServer"
        '
        'btnNsetAsBackup
        '
        Me.btnNsetAsBackup.AccessibleDescription = Nothing
        Me.btnNsetAsBackup.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNsetAsBackup, "btnNsetAsBackup")
        Me.btnNsetAsBackup.BackgroundImage = Nothing
        Me.btnNsetAsBackup.Name = "btnNsetAsBackup"
        '
        'btnNSetAsDefault
        '
        Me.btnNSetAsDefault.AccessibleDescription = Nothing
        Me.btnNSetAsDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNSetAsDefault, "btnNSetAsDefault")
        Me.btnNSetAsDefault.BackgroundImage = Nothing
        Me.btnNSetAsDefault.Name = "btnNSetAsDefault"
        '
        'btnNRemove
        '
        Me.btnNRemove.AccessibleDescription = Nothing
        Me.btnNRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNRemove, "btnNRemove")
        Me.btnNRemove.BackgroundImage = Nothing
        Me.btnNRemove.Name = "btnNRemove"
        '
        'btnNEdit
        '
        Me.btnNEdit.AccessibleDescription = Nothing
        Me.btnNEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNEdit, "btnNEdit")
        Me.btnNEdit.BackgroundImage = Nothing
        Me.btnNEdit.Name = "btnNEdit"
        '
        'btnNAdd
        '
        Me.btnNAdd.AccessibleDescription = Nothing
        Me.btnNAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNAdd, "btnNAdd")
        Me.btnNAdd.BackgroundImage = Nothing
        Me.btnNAdd.Name = "btnNAdd"
        '
        'lstvNserverAddress
        '
        Me.lstvNserverAddress.AccessibleDescription = Nothing
        Me.lstvNserverAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvNserverAddress, "lstvNserverAddress")
        Me.lstvNserverAddress.BackgroundImage = Nothing
        Me.lstvNserverAddress.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colNserver, Me.colNaddress})
        Me.lstvNserverAddress.FullRowSelect = True
        Me.lstvNserverAddress.HideSelection = False
        Me.lstvNserverAddress.MultiSelect = False
        Me.lstvNserverAddress.Name = "lstvNserverAddress"
        Me.lstvNserverAddress.UseCompatibleStateImageBehavior = False
        Me.lstvNserverAddress.View = System.Windows.Forms.View.Details
        '
        'colNserver
        '
        resources.ApplyResources(Me.colNserver, "colNserver")
        '
        'colNaddress
        '
        resources.ApplyResources(Me.colNaddress, "colNaddress")
        '
        'pagDigitalIDs
        '
        Me.pagDigitalIDs.AccessibleDescription = Nothing
        Me.pagDigitalIDs.AccessibleName = Nothing
        resources.ApplyResources(Me.pagDigitalIDs, "pagDigitalIDs")
        Me.pagDigitalIDs.BackgroundImage = Nothing
        Me.pagDigitalIDs.Controls.Add(Me.btnDExport)
        Me.pagDigitalIDs.Controls.Add(Me.btnDImport)
        Me.pagDigitalIDs.Controls.Add(Me.btnDsetAsDefault)
        Me.pagDigitalIDs.Controls.Add(Me.btnDRemov)
        Me.pagDigitalIDs.Controls.Add(Me.btnDProperties)
        Me.pagDigitalIDs.Controls.Add(Me.lstDDigitalIDs)
        Me.pagDigitalIDs.Controls.Add(Me.comDEmailAdd)
        Me.pagDigitalIDs.Controls.Add(Me.lblDEmailAdd)
        Me.pagDigitalIDs.Controls.Add(Me.lblDdigitalIDs)
        Me.pagDigitalIDs.Controls.Add(Me.Label7)
        Me.pagDigitalIDs.Controls.Add(Me.Label8)
        Me.pagDigitalIDs.Controls.Add(Me.picdigitalId)
        Me.pagDigitalIDs.Name = "pagDigitalIDs"
        Me.pagDigitalIDs.UseVisualStyleBackColor = True
        '
        'btnDExport
        '
        Me.btnDExport.AccessibleDescription = Nothing
        Me.btnDExport.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDExport, "btnDExport")
        Me.btnDExport.BackgroundImage = Nothing
        Me.btnDExport.Name = "btnDExport"
        '
        'btnDImport
        '
        Me.btnDImport.AccessibleDescription = Nothing
        Me.btnDImport.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDImport, "btnDImport")
        Me.btnDImport.BackgroundImage = Nothing
        Me.btnDImport.Name = "btnDImport"
        '
        'btnDsetAsDefault
        '
        Me.btnDsetAsDefault.AccessibleDescription = Nothing
        Me.btnDsetAsDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDsetAsDefault, "btnDsetAsDefault")
        Me.btnDsetAsDefault.BackgroundImage = Nothing
        Me.btnDsetAsDefault.Name = "btnDsetAsDefault"
        '
        'btnDRemov
        '
        Me.btnDRemov.AccessibleDescription = Nothing
        Me.btnDRemov.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDRemov, "btnDRemov")
        Me.btnDRemov.BackgroundImage = Nothing
        Me.btnDRemov.Name = "btnDRemov"
        '
        'btnDProperties
        '
        Me.btnDProperties.AccessibleDescription = Nothing
        Me.btnDProperties.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDProperties, "btnDProperties")
        Me.btnDProperties.BackgroundImage = Nothing
        Me.btnDProperties.Name = "btnDProperties"
        '
        'lstDDigitalIDs
        '
        Me.lstDDigitalIDs.AccessibleDescription = Nothing
        Me.lstDDigitalIDs.AccessibleName = Nothing
        resources.ApplyResources(Me.lstDDigitalIDs, "lstDDigitalIDs")
        Me.lstDDigitalIDs.BackgroundImage = Nothing
        Me.lstDDigitalIDs.Font = Nothing
        Me.lstDDigitalIDs.Name = "lstDDigitalIDs"
        '
        'comDEmailAdd
        '
        Me.comDEmailAdd.AccessibleDescription = Nothing
        Me.comDEmailAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.comDEmailAdd, "comDEmailAdd")
        Me.comDEmailAdd.BackgroundImage = Nothing
        Me.comDEmailAdd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comDEmailAdd.Font = Nothing
        Me.comDEmailAdd.Items.AddRange(New Object() {resources.GetString("comDEmailAdd.Items")})
        Me.comDEmailAdd.Name = "comDEmailAdd"
        '
        'lblDEmailAdd
        '
        Me.lblDEmailAdd.AccessibleDescription = Nothing
        Me.lblDEmailAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDEmailAdd, "lblDEmailAdd")
        Me.lblDEmailAdd.Name = "lblDEmailAdd"
        '
        'lblDdigitalIDs
        '
        Me.lblDdigitalIDs.AccessibleDescription = Nothing
        Me.lblDdigitalIDs.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDdigitalIDs, "lblDdigitalIDs")
        Me.lblDdigitalIDs.Name = "lblDdigitalIDs"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Name = "Label8"
        '
        'picdigitalId
        '
        Me.picdigitalId.AccessibleDescription = Nothing
        Me.picdigitalId.AccessibleName = Nothing
        resources.ApplyResources(Me.picdigitalId, "picdigitalId")
        Me.picdigitalId.BackgroundImage = Nothing
        Me.picdigitalId.Font = Nothing
        Me.picdigitalId.ImageLocation = Nothing
        Me.picdigitalId.Name = "picdigitalId"
        Me.picdigitalId.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = Nothing
        Me.btnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.BackgroundImage = Nothing
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Name = "btnCancel"
        '
        'btnOK
        '
        Me.btnOK.AccessibleDescription = Nothing
        Me.btnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOK, "btnOK")
        Me.btnOK.BackgroundImage = Nothing
        Me.btnOK.Name = "btnOK"
        '
        'frmProperties
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.tabProperaties)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProperties"
        Me.tabProperaties.ResumeLayout(False)
        Me.pagSummanry.ResumeLayout(False)
        Me.pagSummanry.PerformLayout()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagName.ResumeLayout(False)
        Me.pagName.PerformLayout()
        CType(Me.picName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagHome.ResumeLayout(False)
        Me.pagHome.PerformLayout()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagBusiness.ResumeLayout(False)
        Me.pagBusiness.PerformLayout()
        CType(Me.picWork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagPersonal.ResumeLayout(False)
        Me.pagPersonal.PerformLayout()
        CType(Me.picPlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagOther.ResumeLayout(False)
        Me.pagOther.PerformLayout()
        CType(Me.picOlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagNetMeeting.ResumeLayout(False)
        Me.pagNetMeeting.PerformLayout()
        CType(Me.picNlogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagDigitalIDs.ResumeLayout(False)
        Me.pagDigitalIDs.PerformLayout()
        CType(Me.picdigitalId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
