<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewInternetOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewInternetOptions))
        Me.tabOptions = New System.Windows.Forms.TabControl
        Me.pagGeneral = New System.Windows.Forms.TabPage
        Me.btnAccessibility = New System.Windows.Forms.Button
        Me.btnLanguage = New System.Windows.Forms.Button
        Me.btnFonts = New System.Windows.Forms.Button
        Me.btnColors = New System.Windows.Forms.Button
        Me.grpHistory = New System.Windows.Forms.GroupBox
        Me.btnClearHistory = New System.Windows.Forms.Button
        Me.domDuration = New System.Windows.Forms.DomainUpDown
        Me.lblDuration = New System.Windows.Forms.Label
        Me.lblInfo3 = New System.Windows.Forms.Label
        Me.picInfo3 = New System.Windows.Forms.PictureBox
        Me.grpTempFiles = New System.Windows.Forms.GroupBox
        Me.btnSettings = New System.Windows.Forms.Button
        Me.btnDeleteFiles = New System.Windows.Forms.Button
        Me.btnDeleteCookies = New System.Windows.Forms.Button
        Me.lblInfo2 = New System.Windows.Forms.Label
        Me.picInfo2 = New System.Windows.Forms.PictureBox
        Me.grpHomePage = New System.Windows.Forms.GroupBox
        Me.btnUseBlank = New System.Windows.Forms.Button
        Me.btnUseDefault = New System.Windows.Forms.Button
        Me.btnUseCurrent = New System.Windows.Forms.Button
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblInfo1 = New System.Windows.Forms.Label
        Me.picInfo1 = New System.Windows.Forms.PictureBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.pagSecurity = New System.Windows.Forms.TabPage
        Me.grpSecurityLevel = New System.Windows.Forms.GroupBox
        Me.lblSInfo3 = New System.Windows.Forms.Label
        Me.lblSecurityLevel = New System.Windows.Forms.Label
        Me.lblSInfo4 = New System.Windows.Forms.Label
        Me.lblSInfo5 = New System.Windows.Forms.Label
        Me.btnCustomLevel = New System.Windows.Forms.Button
        Me.btnDefaultLevel = New System.Windows.Forms.Button
        Me.btnSites = New System.Windows.Forms.Button
        Me.picsecInfo1 = New System.Windows.Forms.PictureBox
        Me.lblSInfo2 = New System.Windows.Forms.Label
        Me.lblWebContent = New System.Windows.Forms.Label
        Me.lbSlInfo1 = New System.Windows.Forms.Label
        Me.lstvWebContent = New System.Windows.Forms.ListView
        Me.imglConSettings = New System.Windows.Forms.ImageList(Me.components)
        Me.pagPrivacy = New System.Windows.Forms.TabPage
        Me.grpWebSite = New System.Windows.Forms.GroupBox
        Me.btnEdit = New System.Windows.Forms.Button
        Me.lblPInfo3 = New System.Windows.Forms.Label
        Me.grpSettings = New System.Windows.Forms.GroupBox
        Me.btnDefault = New System.Windows.Forms.Button
        Me.btnAdvansed = New System.Windows.Forms.Button
        Me.lblPInfo2 = New System.Windows.Forms.Label
        Me.lblCustom = New System.Windows.Forms.Label
        Me.picPInfo1 = New System.Windows.Forms.PictureBox
        Me.lblPInfo1 = New System.Windows.Forms.Label
        Me.btnImport = New System.Windows.Forms.Button
        Me.pagContent = New System.Windows.Forms.TabPage
        Me.grpPersonalInfo = New System.Windows.Forms.GroupBox
        Me.btnAutoComplete = New System.Windows.Forms.Button
        Me.btmMyProfile = New System.Windows.Forms.Button
        Me.picCInfo3 = New System.Windows.Forms.PictureBox
        Me.lblCInfo3 = New System.Windows.Forms.Label
        Me.lblCInfo4 = New System.Windows.Forms.Label
        Me.grpCertificates = New System.Windows.Forms.GroupBox
        Me.btnPublisher = New System.Windows.Forms.Button
        Me.btnCertificates = New System.Windows.Forms.Button
        Me.btnClearSSLstate = New System.Windows.Forms.Button
        Me.picCInfo2 = New System.Windows.Forms.PictureBox
        Me.lblCInfo2 = New System.Windows.Forms.Label
        Me.grpContentAdvisor = New System.Windows.Forms.GroupBox
        Me.btnCSettings = New System.Windows.Forms.Button
        Me.btnEnable = New System.Windows.Forms.Button
        Me.picCInfo1 = New System.Windows.Forms.PictureBox
        Me.lblCInfo1 = New System.Windows.Forms.Label
        Me.pagConnections = New System.Windows.Forms.TabPage
        Me.grpLAN = New System.Windows.Forms.GroupBox
        Me.lblConInfo3 = New System.Windows.Forms.Label
        Me.btnLANsettings = New System.Windows.Forms.Button
        Me.grpConSettings = New System.Windows.Forms.GroupBox
        Me.lblNode = New System.Windows.Forms.Label
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.rdAlwaysDial = New System.Windows.Forms.RadioButton
        Me.lblConInfo2 = New System.Windows.Forms.Label
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnConSettings = New System.Windows.Forms.Button
        Me.btnSetDefault = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lstvConSettings = New System.Windows.Forms.ListView
        Me.rdPresentDial = New System.Windows.Forms.RadioButton
        Me.rdNeverDial = New System.Windows.Forms.RadioButton
        Me.btnConEnable = New System.Windows.Forms.Button
        Me.picConInfo1 = New System.Windows.Forms.PictureBox
        Me.lblConInfo1 = New System.Windows.Forms.Label
        Me.pagProgram = New System.Windows.Forms.TabPage
        Me.chkDefaultBrowser = New System.Windows.Forms.CheckBox
        Me.btnResetWebSettings = New System.Windows.Forms.Button
        Me.lblProgInfo2 = New System.Windows.Forms.Label
        Me.grpProgrames = New System.Windows.Forms.GroupBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblHTMLeditor = New System.Windows.Forms.Label
        Me.picProgInfo1 = New System.Windows.Forms.PictureBox
        Me.lblProgInfo1 = New System.Windows.Forms.Label
        Me.lblNewsGroups = New System.Windows.Forms.Label
        Me.lblInternetCalls = New System.Windows.Forms.Label
        Me.lblCalender = New System.Windows.Forms.Label
        Me.lblContacts = New System.Windows.Forms.Label
        Me.comHTMLeditor = New System.Windows.Forms.ComboBox
        Me.comEmail = New System.Windows.Forms.ComboBox
        Me.comNewsGroups = New System.Windows.Forms.ComboBox
        Me.comInternetCalls = New System.Windows.Forms.ComboBox
        Me.comCalender = New System.Windows.Forms.ComboBox
        Me.comContacts = New System.Windows.Forms.ComboBox
        Me.pagAdvanced = New System.Windows.Forms.TabPage
        Me.pnlInternetOption = New System.Windows.Forms.Panel
        Me.lblUnderlinelinks = New System.Windows.Forms.Label
        Me.chlBrowsing = New System.Windows.Forms.CheckedListBox
        Me.lblInternational = New System.Windows.Forms.Label
        Me.chlPhishingFilter = New System.Windows.Forms.CheckedListBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.rbNever = New System.Windows.Forms.RadioButton
        Me.rbHover = New System.Windows.Forms.RadioButton
        Me.rbAlways = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbJustDisplay = New System.Windows.Forms.RadioButton
        Me.rbDoNotSearch = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbTurnOn = New System.Windows.Forms.RadioButton
        Me.rbTurnOff = New System.Windows.Forms.RadioButton
        Me.rbDisableFilter = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.chlSecurity = New System.Windows.Forms.CheckedListBox
        Me.lblSecurity = New System.Windows.Forms.Label
        Me.lblSearch = New System.Windows.Forms.Label
        Me.chlPrinting = New System.Windows.Forms.CheckedListBox
        Me.lblPrinting = New System.Windows.Forms.Label
        Me.chlMutlimedia = New System.Windows.Forms.CheckedListBox
        Me.lblMultimedia = New System.Windows.Forms.Label
        Me.chlInternational = New System.Windows.Forms.CheckedListBox
        Me.chlHttp = New System.Windows.Forms.CheckedListBox
        Me.lblHttp = New System.Windows.Forms.Label
        Me.chlUnderline = New System.Windows.Forms.CheckedListBox
        Me.lblBrowsing = New System.Windows.Forms.Label
        Me.btnRestoreDefaults = New System.Windows.Forms.Button
        Me.lblAdvSettings = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.tabOptions.SuspendLayout()
        Me.pagGeneral.SuspendLayout()
        Me.grpHistory.SuspendLayout()
        CType(Me.picInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTempFiles.SuspendLayout()
        CType(Me.picInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHomePage.SuspendLayout()
        CType(Me.picInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagSecurity.SuspendLayout()
        Me.grpSecurityLevel.SuspendLayout()
        CType(Me.picsecInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagPrivacy.SuspendLayout()
        Me.grpWebSite.SuspendLayout()
        Me.grpSettings.SuspendLayout()
        CType(Me.picPInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagContent.SuspendLayout()
        Me.grpPersonalInfo.SuspendLayout()
        CType(Me.picCInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCertificates.SuspendLayout()
        CType(Me.picCInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpContentAdvisor.SuspendLayout()
        CType(Me.picCInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagConnections.SuspendLayout()
        Me.grpLAN.SuspendLayout()
        Me.grpConSettings.SuspendLayout()
        CType(Me.picConInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagProgram.SuspendLayout()
        Me.grpProgrames.SuspendLayout()
        CType(Me.picProgInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pagAdvanced.SuspendLayout()
        Me.pnlInternetOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabOptions
        '
        Me.tabOptions.AccessibleDescription = Nothing
        Me.tabOptions.AccessibleName = Nothing
        resources.ApplyResources(Me.tabOptions, "tabOptions")
        Me.tabOptions.BackgroundImage = Nothing
        Me.tabOptions.Controls.Add(Me.pagGeneral)
        Me.tabOptions.Controls.Add(Me.pagSecurity)
        Me.tabOptions.Controls.Add(Me.pagPrivacy)
        Me.tabOptions.Controls.Add(Me.pagContent)
        Me.tabOptions.Controls.Add(Me.pagConnections)
        Me.tabOptions.Controls.Add(Me.pagProgram)
        Me.tabOptions.Controls.Add(Me.pagAdvanced)
        Me.tabOptions.Font = Nothing
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.SelectedIndex = 0
        '
        'pagGeneral
        '
        Me.pagGeneral.AccessibleDescription = Nothing
        Me.pagGeneral.AccessibleName = Nothing
        resources.ApplyResources(Me.pagGeneral, "pagGeneral")
        Me.pagGeneral.BackgroundImage = Nothing
        Me.pagGeneral.Controls.Add(Me.btnAccessibility)
        Me.pagGeneral.Controls.Add(Me.btnLanguage)
        Me.pagGeneral.Controls.Add(Me.btnFonts)
        Me.pagGeneral.Controls.Add(Me.btnColors)
        Me.pagGeneral.Controls.Add(Me.grpHistory)
        Me.pagGeneral.Controls.Add(Me.grpTempFiles)
        Me.pagGeneral.Controls.Add(Me.grpHomePage)
        Me.pagGeneral.Font = Nothing
        Me.pagGeneral.Name = "pagGeneral"
        '
        'btnAccessibility
        '
        Me.btnAccessibility.AccessibleDescription = Nothing
        Me.btnAccessibility.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAccessibility, "btnAccessibility")
        Me.btnAccessibility.BackgroundImage = Nothing
        Me.btnAccessibility.Font = Nothing
        Me.btnAccessibility.Name = "btnAccessibility"
        '
        'btnLanguage
        '
        Me.btnLanguage.AccessibleDescription = Nothing
        Me.btnLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLanguage, "btnLanguage")
        Me.btnLanguage.BackgroundImage = Nothing
        Me.btnLanguage.Font = Nothing
        Me.btnLanguage.Name = "btnLanguage"
        '
        'btnFonts
        '
        Me.btnFonts.AccessibleDescription = Nothing
        Me.btnFonts.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFonts, "btnFonts")
        Me.btnFonts.BackgroundImage = Nothing
        Me.btnFonts.Font = Nothing
        Me.btnFonts.Name = "btnFonts"
        '
        'btnColors
        '
        Me.btnColors.AccessibleDescription = Nothing
        Me.btnColors.AccessibleName = Nothing
        resources.ApplyResources(Me.btnColors, "btnColors")
        Me.btnColors.BackgroundImage = Nothing
        Me.btnColors.Font = Nothing
        Me.btnColors.Name = "btnColors"
        '
        'grpHistory
        '
        Me.grpHistory.AccessibleDescription = Nothing
        Me.grpHistory.AccessibleName = Nothing
        resources.ApplyResources(Me.grpHistory, "grpHistory")
        Me.grpHistory.BackgroundImage = Nothing
        Me.grpHistory.Controls.Add(Me.btnClearHistory)
        Me.grpHistory.Controls.Add(Me.domDuration)
        Me.grpHistory.Controls.Add(Me.lblDuration)
        Me.grpHistory.Controls.Add(Me.lblInfo3)
        Me.grpHistory.Controls.Add(Me.picInfo3)
        Me.grpHistory.Font = Nothing
        Me.grpHistory.Name = "grpHistory"
        Me.grpHistory.TabStop = False
        '
        'btnClearHistory
        '
        Me.btnClearHistory.AccessibleDescription = Nothing
        Me.btnClearHistory.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClearHistory, "btnClearHistory")
        Me.btnClearHistory.BackgroundImage = Nothing
        Me.btnClearHistory.Font = Nothing
        Me.btnClearHistory.Name = "btnClearHistory"
        '
        'domDuration
        '
        Me.domDuration.AccessibleDescription = Nothing
        Me.domDuration.AccessibleName = Nothing
        resources.ApplyResources(Me.domDuration, "domDuration")
        Me.domDuration.Font = Nothing
        Me.domDuration.Name = "domDuration"
        '
        'lblDuration
        '
        Me.lblDuration.AccessibleDescription = Nothing
        Me.lblDuration.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDuration, "lblDuration")
        Me.lblDuration.Font = Nothing
        Me.lblDuration.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDuration.Name = "lblDuration"
        '
        'lblInfo3
        '
        Me.lblInfo3.AccessibleDescription = Nothing
        Me.lblInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo3, "lblInfo3")
        Me.lblInfo3.Font = Nothing
        Me.lblInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo3.Name = "lblInfo3"
        '
        'picInfo3
        '
        Me.picInfo3.AccessibleDescription = Nothing
        Me.picInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.picInfo3, "picInfo3")
        Me.picInfo3.BackgroundImage = Nothing
        Me.picInfo3.Font = Nothing
        Me.picInfo3.ImageLocation = Nothing
        Me.picInfo3.Name = "picInfo3"
        Me.picInfo3.TabStop = False
        '
        'grpTempFiles
        '
        Me.grpTempFiles.AccessibleDescription = Nothing
        Me.grpTempFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.grpTempFiles, "grpTempFiles")
        Me.grpTempFiles.BackgroundImage = Nothing
        Me.grpTempFiles.Controls.Add(Me.btnSettings)
        Me.grpTempFiles.Controls.Add(Me.btnDeleteFiles)
        Me.grpTempFiles.Controls.Add(Me.btnDeleteCookies)
        Me.grpTempFiles.Controls.Add(Me.lblInfo2)
        Me.grpTempFiles.Controls.Add(Me.picInfo2)
        Me.grpTempFiles.Font = Nothing
        Me.grpTempFiles.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpTempFiles.Name = "grpTempFiles"
        Me.grpTempFiles.TabStop = False
        '
        'btnSettings
        '
        Me.btnSettings.AccessibleDescription = Nothing
        Me.btnSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSettings, "btnSettings")
        Me.btnSettings.BackgroundImage = Nothing
        Me.btnSettings.Font = Nothing
        Me.btnSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSettings.Name = "btnSettings"
        '
        'btnDeleteFiles
        '
        Me.btnDeleteFiles.AccessibleDescription = Nothing
        Me.btnDeleteFiles.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDeleteFiles, "btnDeleteFiles")
        Me.btnDeleteFiles.BackgroundImage = Nothing
        Me.btnDeleteFiles.Font = Nothing
        Me.btnDeleteFiles.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDeleteFiles.Name = "btnDeleteFiles"
        '
        'btnDeleteCookies
        '
        Me.btnDeleteCookies.AccessibleDescription = Nothing
        Me.btnDeleteCookies.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDeleteCookies, "btnDeleteCookies")
        Me.btnDeleteCookies.BackgroundImage = Nothing
        Me.btnDeleteCookies.Font = Nothing
        Me.btnDeleteCookies.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDeleteCookies.Name = "btnDeleteCookies"
        '
        'lblInfo2
        '
        Me.lblInfo2.AccessibleDescription = Nothing
        Me.lblInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo2, "lblInfo2")
        Me.lblInfo2.Font = Nothing
        Me.lblInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo2.Name = "lblInfo2"
        '
        'picInfo2
        '
        Me.picInfo2.AccessibleDescription = Nothing
        Me.picInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.picInfo2, "picInfo2")
        Me.picInfo2.BackgroundImage = Nothing
        Me.picInfo2.Font = Nothing
        Me.picInfo2.ImageLocation = Nothing
        Me.picInfo2.Name = "picInfo2"
        Me.picInfo2.TabStop = False
        '
        'grpHomePage
        '
        Me.grpHomePage.AccessibleDescription = Nothing
        Me.grpHomePage.AccessibleName = Nothing
        resources.ApplyResources(Me.grpHomePage, "grpHomePage")
        Me.grpHomePage.BackgroundImage = Nothing
        Me.grpHomePage.Controls.Add(Me.btnUseBlank)
        Me.grpHomePage.Controls.Add(Me.btnUseDefault)
        Me.grpHomePage.Controls.Add(Me.btnUseCurrent)
        Me.grpHomePage.Controls.Add(Me.txtAddress)
        Me.grpHomePage.Controls.Add(Me.lblInfo1)
        Me.grpHomePage.Controls.Add(Me.picInfo1)
        Me.grpHomePage.Controls.Add(Me.lblAddress)
        Me.grpHomePage.Font = Nothing
        Me.grpHomePage.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpHomePage.Name = "grpHomePage"
        Me.grpHomePage.TabStop = False
        '
        'btnUseBlank
        '
        Me.btnUseBlank.AccessibleDescription = Nothing
        Me.btnUseBlank.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUseBlank, "btnUseBlank")
        Me.btnUseBlank.BackgroundImage = Nothing
        Me.btnUseBlank.Font = Nothing
        Me.btnUseBlank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUseBlank.Name = "btnUseBlank"
        '
        'btnUseDefault
        '
        Me.btnUseDefault.AccessibleDescription = Nothing
        Me.btnUseDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUseDefault, "btnUseDefault")
        Me.btnUseDefault.BackgroundImage = Nothing
        Me.btnUseDefault.Font = Nothing
        Me.btnUseDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUseDefault.Name = "btnUseDefault"
        '
        'btnUseCurrent
        '
        Me.btnUseCurrent.AccessibleDescription = Nothing
        Me.btnUseCurrent.AccessibleName = Nothing
        resources.ApplyResources(Me.btnUseCurrent, "btnUseCurrent")
        Me.btnUseCurrent.BackgroundImage = Nothing
        Me.btnUseCurrent.Font = Nothing
        Me.btnUseCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnUseCurrent.Name = "btnUseCurrent"
        '
        'txtAddress
        '
        Me.txtAddress.AccessibleDescription = Nothing
        Me.txtAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.BackgroundImage = Nothing
        Me.txtAddress.Font = Nothing
        Me.txtAddress.Name = "txtAddress"
        '
        'lblInfo1
        '
        Me.lblInfo1.AccessibleDescription = Nothing
        Me.lblInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfo1, "lblInfo1")
        Me.lblInfo1.Font = Nothing
        Me.lblInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInfo1.Name = "lblInfo1"
        '
        'picInfo1
        '
        Me.picInfo1.AccessibleDescription = Nothing
        Me.picInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picInfo1, "picInfo1")
        Me.picInfo1.BackgroundImage = Nothing
        Me.picInfo1.Font = Nothing
        Me.picInfo1.ImageLocation = Nothing
        Me.picInfo1.Name = "picInfo1"
        Me.picInfo1.TabStop = False
        '
        'lblAddress
        '
        Me.lblAddress.AccessibleDescription = Nothing
        Me.lblAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAddress, "lblAddress")
        Me.lblAddress.Font = Nothing
        Me.lblAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAddress.Name = "lblAddress"
        '
        'pagSecurity
        '
        Me.pagSecurity.AccessibleDescription = Nothing
        Me.pagSecurity.AccessibleName = Nothing
        resources.ApplyResources(Me.pagSecurity, "pagSecurity")
        Me.pagSecurity.BackgroundImage = Nothing
        Me.pagSecurity.Controls.Add(Me.grpSecurityLevel)
        Me.pagSecurity.Controls.Add(Me.btnSites)
        Me.pagSecurity.Controls.Add(Me.picsecInfo1)
        Me.pagSecurity.Controls.Add(Me.lblSInfo2)
        Me.pagSecurity.Controls.Add(Me.lblWebContent)
        Me.pagSecurity.Controls.Add(Me.lbSlInfo1)
        Me.pagSecurity.Controls.Add(Me.lstvWebContent)
        Me.pagSecurity.Font = Nothing
        Me.pagSecurity.Name = "pagSecurity"
        '
        'grpSecurityLevel
        '
        Me.grpSecurityLevel.AccessibleDescription = Nothing
        Me.grpSecurityLevel.AccessibleName = Nothing
        resources.ApplyResources(Me.grpSecurityLevel, "grpSecurityLevel")
        Me.grpSecurityLevel.BackgroundImage = Nothing
        Me.grpSecurityLevel.Controls.Add(Me.lblSInfo3)
        Me.grpSecurityLevel.Controls.Add(Me.lblSecurityLevel)
        Me.grpSecurityLevel.Controls.Add(Me.lblSInfo4)
        Me.grpSecurityLevel.Controls.Add(Me.lblSInfo5)
        Me.grpSecurityLevel.Controls.Add(Me.btnCustomLevel)
        Me.grpSecurityLevel.Controls.Add(Me.btnDefaultLevel)
        Me.grpSecurityLevel.Font = Nothing
        Me.grpSecurityLevel.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpSecurityLevel.Name = "grpSecurityLevel"
        Me.grpSecurityLevel.TabStop = False
        '
        'lblSInfo3
        '
        Me.lblSInfo3.AccessibleDescription = Nothing
        Me.lblSInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSInfo3, "lblSInfo3")
        Me.lblSInfo3.Font = Nothing
        Me.lblSInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSInfo3.Name = "lblSInfo3"
        '
        'lblSecurityLevel
        '
        Me.lblSecurityLevel.AccessibleDescription = Nothing
        Me.lblSecurityLevel.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecurityLevel, "lblSecurityLevel")
        Me.lblSecurityLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSecurityLevel.Name = "lblSecurityLevel"
        '
        'lblSInfo4
        '
        Me.lblSInfo4.AccessibleDescription = Nothing
        Me.lblSInfo4.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSInfo4, "lblSInfo4")
        Me.lblSInfo4.Font = Nothing
        Me.lblSInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSInfo4.Name = "lblSInfo4"
        '
        'lblSInfo5
        '
        Me.lblSInfo5.AccessibleDescription = Nothing
        Me.lblSInfo5.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSInfo5, "lblSInfo5")
        Me.lblSInfo5.Font = Nothing
        Me.lblSInfo5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSInfo5.Name = "lblSInfo5"
        '
        'btnCustomLevel
        '
        Me.btnCustomLevel.AccessibleDescription = Nothing
        Me.btnCustomLevel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCustomLevel, "btnCustomLevel")
        Me.btnCustomLevel.BackgroundImage = Nothing
        Me.btnCustomLevel.Font = Nothing
        Me.btnCustomLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCustomLevel.Name = "btnCustomLevel"
        '
        'btnDefaultLevel
        '
        Me.btnDefaultLevel.AccessibleDescription = Nothing
        Me.btnDefaultLevel.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDefaultLevel, "btnDefaultLevel")
        Me.btnDefaultLevel.BackgroundImage = Nothing
        Me.btnDefaultLevel.Font = Nothing
        Me.btnDefaultLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDefaultLevel.Name = "btnDefaultLevel"
        '
        'btnSites
        '
        Me.btnSites.AccessibleDescription = Nothing
        Me.btnSites.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSites, "btnSites")
        Me.btnSites.BackgroundImage = Nothing
        Me.btnSites.Font = Nothing
        Me.btnSites.Name = "btnSites"
        '
        'picsecInfo1
        '
        Me.picsecInfo1.AccessibleDescription = Nothing
        Me.picsecInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picsecInfo1, "picsecInfo1")
        Me.picsecInfo1.BackgroundImage = Nothing
        Me.picsecInfo1.Font = Nothing
        Me.picsecInfo1.ImageLocation = Nothing
        Me.picsecInfo1.Name = "picsecInfo1"
        Me.picsecInfo1.TabStop = False
        '
        'lblSInfo2
        '
        Me.lblSInfo2.AccessibleDescription = Nothing
        Me.lblSInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSInfo2, "lblSInfo2")
        Me.lblSInfo2.Font = Nothing
        Me.lblSInfo2.Name = "lblSInfo2"
        '
        'lblWebContent
        '
        Me.lblWebContent.AccessibleDescription = Nothing
        Me.lblWebContent.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWebContent, "lblWebContent")
        Me.lblWebContent.Name = "lblWebContent"
        '
        'lbSlInfo1
        '
        Me.lbSlInfo1.AccessibleDescription = Nothing
        Me.lbSlInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lbSlInfo1, "lbSlInfo1")
        Me.lbSlInfo1.Font = Nothing
        Me.lbSlInfo1.Name = "lbSlInfo1"
        '
        'lstvWebContent
        '
        Me.lstvWebContent.AccessibleDescription = Nothing
        Me.lstvWebContent.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvWebContent, "lstvWebContent")
        Me.lstvWebContent.BackgroundImage = Nothing
        Me.lstvWebContent.Font = Nothing
        Me.lstvWebContent.HideSelection = False
        Me.lstvWebContent.Items.AddRange(New System.Windows.Forms.ListViewItem() {CType(resources.GetObject("lstvWebContent.Items"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("lstvWebContent.Items1"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("lstvWebContent.Items2"), System.Windows.Forms.ListViewItem), CType(resources.GetObject("lstvWebContent.Items3"), System.Windows.Forms.ListViewItem)})
        Me.lstvWebContent.LargeImageList = Me.imglConSettings
        Me.lstvWebContent.MultiSelect = False
        Me.lstvWebContent.Name = "lstvWebContent"
        Me.lstvWebContent.UseCompatibleStateImageBehavior = False
        '
        'imglConSettings
        '
        Me.imglConSettings.ImageStream = CType(resources.GetObject("imglConSettings.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imglConSettings.TransparentColor = System.Drawing.Color.Transparent
        Me.imglConSettings.Images.SetKeyName(0, "")
        Me.imglConSettings.Images.SetKeyName(1, "")
        Me.imglConSettings.Images.SetKeyName(2, "")
        Me.imglConSettings.Images.SetKeyName(3, "")
        '
        'pagPrivacy
        '
        Me.pagPrivacy.AccessibleDescription = Nothing
        Me.pagPrivacy.AccessibleName = Nothing
        resources.ApplyResources(Me.pagPrivacy, "pagPrivacy")
        Me.pagPrivacy.BackgroundImage = Nothing
        Me.pagPrivacy.Controls.Add(Me.grpWebSite)
        Me.pagPrivacy.Controls.Add(Me.grpSettings)
        Me.pagPrivacy.Font = Nothing
        Me.pagPrivacy.Name = "pagPrivacy"
        '
        'grpWebSite
        '
        Me.grpWebSite.AccessibleDescription = Nothing
        Me.grpWebSite.AccessibleName = Nothing
        resources.ApplyResources(Me.grpWebSite, "grpWebSite")
        Me.grpWebSite.BackgroundImage = Nothing
        Me.grpWebSite.Controls.Add(Me.btnEdit)
        Me.grpWebSite.Controls.Add(Me.lblPInfo3)
        Me.grpWebSite.Font = Nothing
        Me.grpWebSite.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpWebSite.Name = "grpWebSite"
        Me.grpWebSite.TabStop = False
        '
        'btnEdit
        '
        Me.btnEdit.AccessibleDescription = Nothing
        Me.btnEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEdit, "btnEdit")
        Me.btnEdit.BackgroundImage = Nothing
        Me.btnEdit.Font = Nothing
        Me.btnEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEdit.Name = "btnEdit"
        '
        'lblPInfo3
        '
        Me.lblPInfo3.AccessibleDescription = Nothing
        Me.lblPInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPInfo3, "lblPInfo3")
        Me.lblPInfo3.Font = Nothing
        Me.lblPInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPInfo3.Name = "lblPInfo3"
        '
        'grpSettings
        '
        Me.grpSettings.AccessibleDescription = Nothing
        Me.grpSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.grpSettings, "grpSettings")
        Me.grpSettings.BackgroundImage = Nothing
        Me.grpSettings.Controls.Add(Me.btnDefault)
        Me.grpSettings.Controls.Add(Me.btnAdvansed)
        Me.grpSettings.Controls.Add(Me.lblPInfo2)
        Me.grpSettings.Controls.Add(Me.lblCustom)
        Me.grpSettings.Controls.Add(Me.picPInfo1)
        Me.grpSettings.Controls.Add(Me.lblPInfo1)
        Me.grpSettings.Controls.Add(Me.btnImport)
        Me.grpSettings.Font = Nothing
        Me.grpSettings.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpSettings.Name = "grpSettings"
        Me.grpSettings.TabStop = False
        '
        'btnDefault
        '
        Me.btnDefault.AccessibleDescription = Nothing
        Me.btnDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDefault, "btnDefault")
        Me.btnDefault.BackgroundImage = Nothing
        Me.btnDefault.Font = Nothing
        Me.btnDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDefault.Name = "btnDefault"
        '
        'btnAdvansed
        '
        Me.btnAdvansed.AccessibleDescription = Nothing
        Me.btnAdvansed.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdvansed, "btnAdvansed")
        Me.btnAdvansed.BackgroundImage = Nothing
        Me.btnAdvansed.Font = Nothing
        Me.btnAdvansed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdvansed.Name = "btnAdvansed"
        '
        'lblPInfo2
        '
        Me.lblPInfo2.AccessibleDescription = Nothing
        Me.lblPInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPInfo2, "lblPInfo2")
        Me.lblPInfo2.Font = Nothing
        Me.lblPInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPInfo2.Name = "lblPInfo2"
        '
        'lblCustom
        '
        Me.lblCustom.AccessibleDescription = Nothing
        Me.lblCustom.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCustom, "lblCustom")
        Me.lblCustom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCustom.Name = "lblCustom"
        '
        'picPInfo1
        '
        Me.picPInfo1.AccessibleDescription = Nothing
        Me.picPInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picPInfo1, "picPInfo1")
        Me.picPInfo1.BackgroundImage = Nothing
        Me.picPInfo1.Font = Nothing
        Me.picPInfo1.ImageLocation = Nothing
        Me.picPInfo1.Name = "picPInfo1"
        Me.picPInfo1.TabStop = False
        '
        'lblPInfo1
        '
        Me.lblPInfo1.AccessibleDescription = Nothing
        Me.lblPInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPInfo1, "lblPInfo1")
        Me.lblPInfo1.Font = Nothing
        Me.lblPInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPInfo1.Name = "lblPInfo1"
        '
        'btnImport
        '
        Me.btnImport.AccessibleDescription = Nothing
        Me.btnImport.AccessibleName = Nothing
        resources.ApplyResources(Me.btnImport, "btnImport")
        Me.btnImport.BackgroundImage = Nothing
        Me.btnImport.Font = Nothing
        Me.btnImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnImport.Name = "btnImport"
        '
        'pagContent
        '
        Me.pagContent.AccessibleDescription = Nothing
        Me.pagContent.AccessibleName = Nothing
        resources.ApplyResources(Me.pagContent, "pagContent")
        Me.pagContent.BackgroundImage = Nothing
        Me.pagContent.Controls.Add(Me.grpPersonalInfo)
        Me.pagContent.Controls.Add(Me.grpCertificates)
        Me.pagContent.Controls.Add(Me.grpContentAdvisor)
        Me.pagContent.Font = Nothing
        Me.pagContent.Name = "pagContent"
        '
        'grpPersonalInfo
        '
        Me.grpPersonalInfo.AccessibleDescription = Nothing
        Me.grpPersonalInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPersonalInfo, "grpPersonalInfo")
        Me.grpPersonalInfo.BackgroundImage = Nothing
        Me.grpPersonalInfo.Controls.Add(Me.btnAutoComplete)
        Me.grpPersonalInfo.Controls.Add(Me.btmMyProfile)
        Me.grpPersonalInfo.Controls.Add(Me.picCInfo3)
        Me.grpPersonalInfo.Controls.Add(Me.lblCInfo3)
        Me.grpPersonalInfo.Controls.Add(Me.lblCInfo4)
        Me.grpPersonalInfo.Font = Nothing
        Me.grpPersonalInfo.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpPersonalInfo.Name = "grpPersonalInfo"
        Me.grpPersonalInfo.TabStop = False
        '
        'btnAutoComplete
        '
        Me.btnAutoComplete.AccessibleDescription = Nothing
        Me.btnAutoComplete.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAutoComplete, "btnAutoComplete")
        Me.btnAutoComplete.BackgroundImage = Nothing
        Me.btnAutoComplete.Font = Nothing
        Me.btnAutoComplete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAutoComplete.Name = "btnAutoComplete"
        '
        'btmMyProfile
        '
        Me.btmMyProfile.AccessibleDescription = Nothing
        Me.btmMyProfile.AccessibleName = Nothing
        resources.ApplyResources(Me.btmMyProfile, "btmMyProfile")
        Me.btmMyProfile.BackgroundImage = Nothing
        Me.btmMyProfile.Font = Nothing
        Me.btmMyProfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btmMyProfile.Name = "btmMyProfile"
        '
        'picCInfo3
        '
        Me.picCInfo3.AccessibleDescription = Nothing
        Me.picCInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.picCInfo3, "picCInfo3")
        Me.picCInfo3.BackgroundImage = Nothing
        Me.picCInfo3.Font = Nothing
        Me.picCInfo3.ImageLocation = Nothing
        Me.picCInfo3.Name = "picCInfo3"
        Me.picCInfo3.TabStop = False
        '
        'lblCInfo3
        '
        Me.lblCInfo3.AccessibleDescription = Nothing
        Me.lblCInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCInfo3, "lblCInfo3")
        Me.lblCInfo3.Font = Nothing
        Me.lblCInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCInfo3.Name = "lblCInfo3"
        '
        'lblCInfo4
        '
        Me.lblCInfo4.AccessibleDescription = Nothing
        Me.lblCInfo4.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCInfo4, "lblCInfo4")
        Me.lblCInfo4.Font = Nothing
        Me.lblCInfo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCInfo4.Name = "lblCInfo4"
        '
        'grpCertificates
        '
        Me.grpCertificates.AccessibleDescription = Nothing
        Me.grpCertificates.AccessibleName = Nothing
        resources.ApplyResources(Me.grpCertificates, "grpCertificates")
        Me.grpCertificates.BackgroundImage = Nothing
        Me.grpCertificates.Controls.Add(Me.btnPublisher)
        Me.grpCertificates.Controls.Add(Me.btnCertificates)
        Me.grpCertificates.Controls.Add(Me.btnClearSSLstate)
        Me.grpCertificates.Controls.Add(Me.picCInfo2)
        Me.grpCertificates.Controls.Add(Me.lblCInfo2)
        Me.grpCertificates.Font = Nothing
        Me.grpCertificates.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpCertificates.Name = "grpCertificates"
        Me.grpCertificates.TabStop = False
        '
        'btnPublisher
        '
        Me.btnPublisher.AccessibleDescription = Nothing
        Me.btnPublisher.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPublisher, "btnPublisher")
        Me.btnPublisher.BackgroundImage = Nothing
        Me.btnPublisher.Font = Nothing
        Me.btnPublisher.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPublisher.Name = "btnPublisher"
        '
        'btnCertificates
        '
        Me.btnCertificates.AccessibleDescription = Nothing
        Me.btnCertificates.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCertificates, "btnCertificates")
        Me.btnCertificates.BackgroundImage = Nothing
        Me.btnCertificates.Font = Nothing
        Me.btnCertificates.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCertificates.Name = "btnCertificates"
        '
        'btnClearSSLstate
        '
        Me.btnClearSSLstate.AccessibleDescription = Nothing
        Me.btnClearSSLstate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClearSSLstate, "btnClearSSLstate")
        Me.btnClearSSLstate.BackgroundImage = Nothing
        Me.btnClearSSLstate.Font = Nothing
        Me.btnClearSSLstate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnClearSSLstate.Name = "btnClearSSLstate"
        '
        'picCInfo2
        '
        Me.picCInfo2.AccessibleDescription = Nothing
        Me.picCInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.picCInfo2, "picCInfo2")
        Me.picCInfo2.BackgroundImage = Nothing
        Me.picCInfo2.Font = Nothing
        Me.picCInfo2.ImageLocation = Nothing
        Me.picCInfo2.Name = "picCInfo2"
        Me.picCInfo2.TabStop = False
        '
        'lblCInfo2
        '
        Me.lblCInfo2.AccessibleDescription = Nothing
        Me.lblCInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCInfo2, "lblCInfo2")
        Me.lblCInfo2.Font = Nothing
        Me.lblCInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCInfo2.Name = "lblCInfo2"
        '
        'grpContentAdvisor
        '
        Me.grpContentAdvisor.AccessibleDescription = Nothing
        Me.grpContentAdvisor.AccessibleName = Nothing
        resources.ApplyResources(Me.grpContentAdvisor, "grpContentAdvisor")
        Me.grpContentAdvisor.BackgroundImage = Nothing
        Me.grpContentAdvisor.Controls.Add(Me.btnCSettings)
        Me.grpContentAdvisor.Controls.Add(Me.btnEnable)
        Me.grpContentAdvisor.Controls.Add(Me.picCInfo1)
        Me.grpContentAdvisor.Controls.Add(Me.lblCInfo1)
        Me.grpContentAdvisor.Font = Nothing
        Me.grpContentAdvisor.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpContentAdvisor.Name = "grpContentAdvisor"
        Me.grpContentAdvisor.TabStop = False
        '
        'btnCSettings
        '
        Me.btnCSettings.AccessibleDescription = Nothing
        Me.btnCSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCSettings, "btnCSettings")
        Me.btnCSettings.BackgroundImage = Nothing
        Me.btnCSettings.Font = Nothing
        Me.btnCSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCSettings.Name = "btnCSettings"
        '
        'btnEnable
        '
        Me.btnEnable.AccessibleDescription = Nothing
        Me.btnEnable.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEnable, "btnEnable")
        Me.btnEnable.BackgroundImage = Nothing
        Me.btnEnable.Font = Nothing
        Me.btnEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEnable.Name = "btnEnable"
        '
        'picCInfo1
        '
        Me.picCInfo1.AccessibleDescription = Nothing
        Me.picCInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picCInfo1, "picCInfo1")
        Me.picCInfo1.BackgroundImage = Nothing
        Me.picCInfo1.Font = Nothing
        Me.picCInfo1.ImageLocation = Nothing
        Me.picCInfo1.Name = "picCInfo1"
        Me.picCInfo1.TabStop = False
        '
        'lblCInfo1
        '
        Me.lblCInfo1.AccessibleDescription = Nothing
        Me.lblCInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCInfo1, "lblCInfo1")
        Me.lblCInfo1.Font = Nothing
        Me.lblCInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCInfo1.Name = "lblCInfo1"
        '
        'pagConnections
        '
        Me.pagConnections.AccessibleDescription = Nothing
        Me.pagConnections.AccessibleName = Nothing
        resources.ApplyResources(Me.pagConnections, "pagConnections")
        Me.pagConnections.BackgroundImage = Nothing
        Me.pagConnections.Controls.Add(Me.grpLAN)
        Me.pagConnections.Controls.Add(Me.grpConSettings)
        Me.pagConnections.Controls.Add(Me.btnConEnable)
        Me.pagConnections.Controls.Add(Me.picConInfo1)
        Me.pagConnections.Controls.Add(Me.lblConInfo1)
        Me.pagConnections.Font = Nothing
        Me.pagConnections.Name = "pagConnections"
        '
        'grpLAN
        '
        Me.grpLAN.AccessibleDescription = Nothing
        Me.grpLAN.AccessibleName = Nothing
        resources.ApplyResources(Me.grpLAN, "grpLAN")
        Me.grpLAN.BackgroundImage = Nothing
        Me.grpLAN.Controls.Add(Me.lblConInfo3)
        Me.grpLAN.Controls.Add(Me.btnLANsettings)
        Me.grpLAN.Font = Nothing
        Me.grpLAN.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpLAN.Name = "grpLAN"
        Me.grpLAN.TabStop = False
        '
        'lblConInfo3
        '
        Me.lblConInfo3.AccessibleDescription = Nothing
        Me.lblConInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblConInfo3, "lblConInfo3")
        Me.lblConInfo3.Font = Nothing
        Me.lblConInfo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConInfo3.Name = "lblConInfo3"
        '
        'btnLANsettings
        '
        Me.btnLANsettings.AccessibleDescription = Nothing
        Me.btnLANsettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLANsettings, "btnLANsettings")
        Me.btnLANsettings.BackgroundImage = Nothing
        Me.btnLANsettings.Font = Nothing
        Me.btnLANsettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLANsettings.Name = "btnLANsettings"
        '
        'grpConSettings
        '
        Me.grpConSettings.AccessibleDescription = Nothing
        Me.grpConSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.grpConSettings, "grpConSettings")
        Me.grpConSettings.BackgroundImage = Nothing
        Me.grpConSettings.Controls.Add(Me.lblNode)
        Me.grpConSettings.Controls.Add(Me.lblCurrent)
        Me.grpConSettings.Controls.Add(Me.rdAlwaysDial)
        Me.grpConSettings.Controls.Add(Me.lblConInfo2)
        Me.grpConSettings.Controls.Add(Me.btnRemove)
        Me.grpConSettings.Controls.Add(Me.btnConSettings)
        Me.grpConSettings.Controls.Add(Me.btnSetDefault)
        Me.grpConSettings.Controls.Add(Me.btnAdd)
        Me.grpConSettings.Controls.Add(Me.lstvConSettings)
        Me.grpConSettings.Controls.Add(Me.rdPresentDial)
        Me.grpConSettings.Controls.Add(Me.rdNeverDial)
        Me.grpConSettings.Font = Nothing
        Me.grpConSettings.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpConSettings.Name = "grpConSettings"
        Me.grpConSettings.TabStop = False
        '
        'lblNode
        '
        Me.lblNode.AccessibleDescription = Nothing
        Me.lblNode.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNode, "lblNode")
        Me.lblNode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNode.Name = "lblNode"
        '
        'lblCurrent
        '
        Me.lblCurrent.AccessibleDescription = Nothing
        Me.lblCurrent.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCurrent, "lblCurrent")
        Me.lblCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrent.Name = "lblCurrent"
        '
        'rdAlwaysDial
        '
        Me.rdAlwaysDial.AccessibleDescription = Nothing
        Me.rdAlwaysDial.AccessibleName = Nothing
        resources.ApplyResources(Me.rdAlwaysDial, "rdAlwaysDial")
        Me.rdAlwaysDial.BackgroundImage = Nothing
        Me.rdAlwaysDial.Font = Nothing
        Me.rdAlwaysDial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdAlwaysDial.Name = "rdAlwaysDial"
        '
        'lblConInfo2
        '
        Me.lblConInfo2.AccessibleDescription = Nothing
        Me.lblConInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblConInfo2, "lblConInfo2")
        Me.lblConInfo2.Font = Nothing
        Me.lblConInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConInfo2.Name = "lblConInfo2"
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = Nothing
        Me.btnRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.BackgroundImage = Nothing
        Me.btnRemove.Font = Nothing
        Me.btnRemove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRemove.Name = "btnRemove"
        '
        'btnConSettings
        '
        Me.btnConSettings.AccessibleDescription = Nothing
        Me.btnConSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnConSettings, "btnConSettings")
        Me.btnConSettings.BackgroundImage = Nothing
        Me.btnConSettings.Font = Nothing
        Me.btnConSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnConSettings.Name = "btnConSettings"
        '
        'btnSetDefault
        '
        Me.btnSetDefault.AccessibleDescription = Nothing
        Me.btnSetDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSetDefault, "btnSetDefault")
        Me.btnSetDefault.BackgroundImage = Nothing
        Me.btnSetDefault.Font = Nothing
        Me.btnSetDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSetDefault.Name = "btnSetDefault"
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = Nothing
        Me.btnAdd.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdd, "btnAdd")
        Me.btnAdd.BackgroundImage = Nothing
        Me.btnAdd.Font = Nothing
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdd.Name = "btnAdd"
        '
        'lstvConSettings
        '
        Me.lstvConSettings.AccessibleDescription = Nothing
        Me.lstvConSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvConSettings, "lstvConSettings")
        Me.lstvConSettings.BackgroundImage = Nothing
        Me.lstvConSettings.Font = Nothing
        Me.lstvConSettings.Name = "lstvConSettings"
        Me.lstvConSettings.UseCompatibleStateImageBehavior = False
        '
        'rdPresentDial
        '
        Me.rdPresentDial.AccessibleDescription = Nothing
        Me.rdPresentDial.AccessibleName = Nothing
        resources.ApplyResources(Me.rdPresentDial, "rdPresentDial")
        Me.rdPresentDial.BackgroundImage = Nothing
        Me.rdPresentDial.Font = Nothing
        Me.rdPresentDial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdPresentDial.Name = "rdPresentDial"
        '
        'rdNeverDial
        '
        Me.rdNeverDial.AccessibleDescription = Nothing
        Me.rdNeverDial.AccessibleName = Nothing
        resources.ApplyResources(Me.rdNeverDial, "rdNeverDial")
        Me.rdNeverDial.BackgroundImage = Nothing
        Me.rdNeverDial.Checked = True
        Me.rdNeverDial.Font = Nothing
        Me.rdNeverDial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdNeverDial.Name = "rdNeverDial"
        Me.rdNeverDial.TabStop = True
        '
        'btnConEnable
        '
        Me.btnConEnable.AccessibleDescription = Nothing
        Me.btnConEnable.AccessibleName = Nothing
        resources.ApplyResources(Me.btnConEnable, "btnConEnable")
        Me.btnConEnable.BackgroundImage = Nothing
        Me.btnConEnable.Font = Nothing
        Me.btnConEnable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnConEnable.Name = "btnConEnable"
        '
        'picConInfo1
        '
        Me.picConInfo1.AccessibleDescription = Nothing
        Me.picConInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picConInfo1, "picConInfo1")
        Me.picConInfo1.BackgroundImage = Nothing
        Me.picConInfo1.Font = Nothing
        Me.picConInfo1.ImageLocation = Nothing
        Me.picConInfo1.Name = "picConInfo1"
        Me.picConInfo1.TabStop = False
        '
        'lblConInfo1
        '
        Me.lblConInfo1.AccessibleDescription = Nothing
        Me.lblConInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblConInfo1, "lblConInfo1")
        Me.lblConInfo1.Font = Nothing
        Me.lblConInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConInfo1.Name = "lblConInfo1"
        '
        'pagProgram
        '
        Me.pagProgram.AccessibleDescription = Nothing
        Me.pagProgram.AccessibleName = Nothing
        resources.ApplyResources(Me.pagProgram, "pagProgram")
        Me.pagProgram.BackgroundImage = Nothing
        Me.pagProgram.Controls.Add(Me.chkDefaultBrowser)
        Me.pagProgram.Controls.Add(Me.btnResetWebSettings)
        Me.pagProgram.Controls.Add(Me.lblProgInfo2)
        Me.pagProgram.Controls.Add(Me.grpProgrames)
        Me.pagProgram.Font = Nothing
        Me.pagProgram.Name = "pagProgram"
        '
        'chkDefaultBrowser
        '
        Me.chkDefaultBrowser.AccessibleDescription = Nothing
        Me.chkDefaultBrowser.AccessibleName = Nothing
        resources.ApplyResources(Me.chkDefaultBrowser, "chkDefaultBrowser")
        Me.chkDefaultBrowser.BackgroundImage = Nothing
        Me.chkDefaultBrowser.Font = Nothing
        Me.chkDefaultBrowser.Name = "chkDefaultBrowser"
        '
        'btnResetWebSettings
        '
        Me.btnResetWebSettings.AccessibleDescription = Nothing
        Me.btnResetWebSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnResetWebSettings, "btnResetWebSettings")
        Me.btnResetWebSettings.BackgroundImage = Nothing
        Me.btnResetWebSettings.Font = Nothing
        Me.btnResetWebSettings.Name = "btnResetWebSettings"
        '
        'lblProgInfo2
        '
        Me.lblProgInfo2.AccessibleDescription = Nothing
        Me.lblProgInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblProgInfo2, "lblProgInfo2")
        Me.lblProgInfo2.Font = Nothing
        Me.lblProgInfo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgInfo2.Name = "lblProgInfo2"
        '
        'grpProgrames
        '
        Me.grpProgrames.AccessibleDescription = Nothing
        Me.grpProgrames.AccessibleName = Nothing
        resources.ApplyResources(Me.grpProgrames, "grpProgrames")
        Me.grpProgrames.BackgroundImage = Nothing
        Me.grpProgrames.Controls.Add(Me.lblEmail)
        Me.grpProgrames.Controls.Add(Me.lblHTMLeditor)
        Me.grpProgrames.Controls.Add(Me.picProgInfo1)
        Me.grpProgrames.Controls.Add(Me.lblProgInfo1)
        Me.grpProgrames.Controls.Add(Me.lblNewsGroups)
        Me.grpProgrames.Controls.Add(Me.lblInternetCalls)
        Me.grpProgrames.Controls.Add(Me.lblCalender)
        Me.grpProgrames.Controls.Add(Me.lblContacts)
        Me.grpProgrames.Controls.Add(Me.comHTMLeditor)
        Me.grpProgrames.Controls.Add(Me.comEmail)
        Me.grpProgrames.Controls.Add(Me.comNewsGroups)
        Me.grpProgrames.Controls.Add(Me.comInternetCalls)
        Me.grpProgrames.Controls.Add(Me.comCalender)
        Me.grpProgrames.Controls.Add(Me.comContacts)
        Me.grpProgrames.Font = Nothing
        Me.grpProgrames.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.grpProgrames.Name = "grpProgrames"
        Me.grpProgrames.TabStop = False
        '
        'lblEmail
        '
        Me.lblEmail.AccessibleDescription = Nothing
        Me.lblEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEmail, "lblEmail")
        Me.lblEmail.Font = Nothing
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmail.Name = "lblEmail"
        '
        'lblHTMLeditor
        '
        Me.lblHTMLeditor.AccessibleDescription = Nothing
        Me.lblHTMLeditor.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHTMLeditor, "lblHTMLeditor")
        Me.lblHTMLeditor.Font = Nothing
        Me.lblHTMLeditor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHTMLeditor.Name = "lblHTMLeditor"
        '
        'picProgInfo1
        '
        Me.picProgInfo1.AccessibleDescription = Nothing
        Me.picProgInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.picProgInfo1, "picProgInfo1")
        Me.picProgInfo1.BackgroundImage = Nothing
        Me.picProgInfo1.Font = Nothing
        Me.picProgInfo1.ImageLocation = Nothing
        Me.picProgInfo1.Name = "picProgInfo1"
        Me.picProgInfo1.TabStop = False
        '
        'lblProgInfo1
        '
        Me.lblProgInfo1.AccessibleDescription = Nothing
        Me.lblProgInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblProgInfo1, "lblProgInfo1")
        Me.lblProgInfo1.Font = Nothing
        Me.lblProgInfo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProgInfo1.Name = "lblProgInfo1"
        '
        'lblNewsGroups
        '
        Me.lblNewsGroups.AccessibleDescription = Nothing
        Me.lblNewsGroups.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNewsGroups, "lblNewsGroups")
        Me.lblNewsGroups.Font = Nothing
        Me.lblNewsGroups.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblNewsGroups.Name = "lblNewsGroups"
        '
        'lblInternetCalls
        '
        Me.lblInternetCalls.AccessibleDescription = Nothing
        Me.lblInternetCalls.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInternetCalls, "lblInternetCalls")
        Me.lblInternetCalls.Font = Nothing
        Me.lblInternetCalls.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInternetCalls.Name = "lblInternetCalls"
        '
        'lblCalender
        '
        Me.lblCalender.AccessibleDescription = Nothing
        Me.lblCalender.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCalender, "lblCalender")
        Me.lblCalender.Font = Nothing
        Me.lblCalender.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalender.Name = "lblCalender"
        '
        'lblContacts
        '
        Me.lblContacts.AccessibleDescription = Nothing
        Me.lblContacts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblContacts, "lblContacts")
        Me.lblContacts.Font = Nothing
        Me.lblContacts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContacts.Name = "lblContacts"
        '
        'comHTMLeditor
        '
        Me.comHTMLeditor.AccessibleDescription = Nothing
        Me.comHTMLeditor.AccessibleName = Nothing
        resources.ApplyResources(Me.comHTMLeditor, "comHTMLeditor")
        Me.comHTMLeditor.BackgroundImage = Nothing
        Me.comHTMLeditor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comHTMLeditor.Font = Nothing
        Me.comHTMLeditor.Items.AddRange(New Object() {resources.GetString("comHTMLeditor.Items")})
        Me.comHTMLeditor.Name = "comHTMLeditor"
        '
        'comEmail
        '
        Me.comEmail.AccessibleDescription = Nothing
        Me.comEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.comEmail, "comEmail")
        Me.comEmail.BackgroundImage = Nothing
        Me.comEmail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comEmail.Font = Nothing
        Me.comEmail.Items.AddRange(New Object() {resources.GetString("comEmail.Items")})
        Me.comEmail.Name = "comEmail"
        '
        'comNewsGroups
        '
        Me.comNewsGroups.AccessibleDescription = Nothing
        Me.comNewsGroups.AccessibleName = Nothing
        resources.ApplyResources(Me.comNewsGroups, "comNewsGroups")
        Me.comNewsGroups.BackgroundImage = Nothing
        Me.comNewsGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comNewsGroups.Font = Nothing
        Me.comNewsGroups.Items.AddRange(New Object() {resources.GetString("comNewsGroups.Items")})
        Me.comNewsGroups.Name = "comNewsGroups"
        '
        'comInternetCalls
        '
        Me.comInternetCalls.AccessibleDescription = Nothing
        Me.comInternetCalls.AccessibleName = Nothing
        resources.ApplyResources(Me.comInternetCalls, "comInternetCalls")
        Me.comInternetCalls.BackgroundImage = Nothing
        Me.comInternetCalls.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comInternetCalls.Font = Nothing
        Me.comInternetCalls.Items.AddRange(New Object() {resources.GetString("comInternetCalls.Items")})
        Me.comInternetCalls.Name = "comInternetCalls"
        '
        'comCalender
        '
        Me.comCalender.AccessibleDescription = Nothing
        Me.comCalender.AccessibleName = Nothing
        resources.ApplyResources(Me.comCalender, "comCalender")
        Me.comCalender.BackgroundImage = Nothing
        Me.comCalender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comCalender.Font = Nothing
        Me.comCalender.Items.AddRange(New Object() {resources.GetString("comCalender.Items")})
        Me.comCalender.Name = "comCalender"
        '
        'comContacts
        '
        Me.comContacts.AccessibleDescription = Nothing
        Me.comContacts.AccessibleName = Nothing
        resources.ApplyResources(Me.comContacts, "comContacts")
        Me.comContacts.BackgroundImage = Nothing
        Me.comContacts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comContacts.Font = Nothing
        Me.comContacts.Items.AddRange(New Object() {resources.GetString("comContacts.Items")})
        Me.comContacts.Name = "comContacts"
        '
        'pagAdvanced
        '
        Me.pagAdvanced.AccessibleDescription = Nothing
        Me.pagAdvanced.AccessibleName = Nothing
        resources.ApplyResources(Me.pagAdvanced, "pagAdvanced")
        Me.pagAdvanced.BackgroundImage = Nothing
        Me.pagAdvanced.Controls.Add(Me.pnlInternetOption)
        Me.pagAdvanced.Controls.Add(Me.btnRestoreDefaults)
        Me.pagAdvanced.Controls.Add(Me.lblAdvSettings)
        Me.pagAdvanced.Font = Nothing
        Me.pagAdvanced.Name = "pagAdvanced"
        '
        'pnlInternetOption
        '
        Me.pnlInternetOption.AccessibleDescription = Nothing
        Me.pnlInternetOption.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlInternetOption, "pnlInternetOption")
        Me.pnlInternetOption.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlInternetOption.BackgroundImage = Nothing
        Me.pnlInternetOption.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlInternetOption.Controls.Add(Me.lblUnderlinelinks)
        Me.pnlInternetOption.Controls.Add(Me.chlBrowsing)
        Me.pnlInternetOption.Controls.Add(Me.lblInternational)
        Me.pnlInternetOption.Controls.Add(Me.chlPhishingFilter)
        Me.pnlInternetOption.Controls.Add(Me.Panel3)
        Me.pnlInternetOption.Controls.Add(Me.Panel2)
        Me.pnlInternetOption.Controls.Add(Me.Panel1)
        Me.pnlInternetOption.Controls.Add(Me.Label1)
        Me.pnlInternetOption.Controls.Add(Me.chlSecurity)
        Me.pnlInternetOption.Controls.Add(Me.lblSecurity)
        Me.pnlInternetOption.Controls.Add(Me.lblSearch)
        Me.pnlInternetOption.Controls.Add(Me.chlPrinting)
        Me.pnlInternetOption.Controls.Add(Me.lblPrinting)
        Me.pnlInternetOption.Controls.Add(Me.chlMutlimedia)
        Me.pnlInternetOption.Controls.Add(Me.lblMultimedia)
        Me.pnlInternetOption.Controls.Add(Me.chlInternational)
        Me.pnlInternetOption.Controls.Add(Me.chlHttp)
        Me.pnlInternetOption.Controls.Add(Me.lblHttp)
        Me.pnlInternetOption.Controls.Add(Me.chlUnderline)
        Me.pnlInternetOption.Controls.Add(Me.lblBrowsing)
        Me.pnlInternetOption.Font = Nothing
        Me.pnlInternetOption.Name = "pnlInternetOption"
        '
        'lblUnderlinelinks
        '
        Me.lblUnderlinelinks.AccessibleDescription = Nothing
        Me.lblUnderlinelinks.AccessibleName = Nothing
        resources.ApplyResources(Me.lblUnderlinelinks, "lblUnderlinelinks")
        Me.lblUnderlinelinks.Font = Nothing
        Me.lblUnderlinelinks.Name = "lblUnderlinelinks"
        '
        'chlBrowsing
        '
        Me.chlBrowsing.AccessibleDescription = Nothing
        Me.chlBrowsing.AccessibleName = Nothing
        resources.ApplyResources(Me.chlBrowsing, "chlBrowsing")
        Me.chlBrowsing.BackgroundImage = Nothing
        Me.chlBrowsing.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlBrowsing.CheckOnClick = True
        Me.chlBrowsing.Font = Nothing
        Me.chlBrowsing.Items.AddRange(New Object() {resources.GetString("chlBrowsing.Items"), resources.GetString("chlBrowsing.Items1"), resources.GetString("chlBrowsing.Items2"), resources.GetString("chlBrowsing.Items3"), resources.GetString("chlBrowsing.Items4"), resources.GetString("chlBrowsing.Items5"), resources.GetString("chlBrowsing.Items6"), resources.GetString("chlBrowsing.Items7"), resources.GetString("chlBrowsing.Items8"), resources.GetString("chlBrowsing.Items9"), resources.GetString("chlBrowsing.Items10")})
        Me.chlBrowsing.Name = "chlBrowsing"
        '
        'lblInternational
        '
        Me.lblInternational.AccessibleDescription = Nothing
        Me.lblInternational.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInternational, "lblInternational")
        Me.lblInternational.Font = Nothing
        Me.lblInternational.Name = "lblInternational"
        '
        'chlPhishingFilter
        '
        Me.chlPhishingFilter.AccessibleDescription = Nothing
        Me.chlPhishingFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.chlPhishingFilter, "chlPhishingFilter")
        Me.chlPhishingFilter.BackgroundImage = Nothing
        Me.chlPhishingFilter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlPhishingFilter.CheckOnClick = True
        Me.chlPhishingFilter.Font = Nothing
        Me.chlPhishingFilter.Items.AddRange(New Object() {resources.GetString("chlPhishingFilter.Items"), resources.GetString("chlPhishingFilter.Items1"), resources.GetString("chlPhishingFilter.Items2"), resources.GetString("chlPhishingFilter.Items3"), resources.GetString("chlPhishingFilter.Items4"), resources.GetString("chlPhishingFilter.Items5")})
        Me.chlPhishingFilter.Name = "chlPhishingFilter"
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = Nothing
        Me.Panel3.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackgroundImage = Nothing
        Me.Panel3.Controls.Add(Me.rbNever)
        Me.Panel3.Controls.Add(Me.rbHover)
        Me.Panel3.Controls.Add(Me.rbAlways)
        Me.Panel3.Font = Nothing
        Me.Panel3.Name = "Panel3"
        '
        'rbNever
        '
        Me.rbNever.AccessibleDescription = Nothing
        Me.rbNever.AccessibleName = Nothing
        resources.ApplyResources(Me.rbNever, "rbNever")
        Me.rbNever.BackgroundImage = Nothing
        Me.rbNever.Font = Nothing
        Me.rbNever.Name = "rbNever"
        '
        'rbHover
        '
        Me.rbHover.AccessibleDescription = Nothing
        Me.rbHover.AccessibleName = Nothing
        resources.ApplyResources(Me.rbHover, "rbHover")
        Me.rbHover.BackgroundImage = Nothing
        Me.rbHover.Font = Nothing
        Me.rbHover.Name = "rbHover"
        '
        'rbAlways
        '
        Me.rbAlways.AccessibleDescription = Nothing
        Me.rbAlways.AccessibleName = Nothing
        resources.ApplyResources(Me.rbAlways, "rbAlways")
        Me.rbAlways.BackgroundImage = Nothing
        Me.rbAlways.Font = Nothing
        Me.rbAlways.Name = "rbAlways"
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = Nothing
        Me.Panel2.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.BackgroundImage = Nothing
        Me.Panel2.Controls.Add(Me.rbJustDisplay)
        Me.Panel2.Controls.Add(Me.rbDoNotSearch)
        Me.Panel2.Font = Nothing
        Me.Panel2.Name = "Panel2"
        '
        'rbJustDisplay
        '
        Me.rbJustDisplay.AccessibleDescription = Nothing
        Me.rbJustDisplay.AccessibleName = Nothing
        resources.ApplyResources(Me.rbJustDisplay, "rbJustDisplay")
        Me.rbJustDisplay.BackgroundImage = Nothing
        Me.rbJustDisplay.Font = Nothing
        Me.rbJustDisplay.Name = "rbJustDisplay"
        '
        'rbDoNotSearch
        '
        Me.rbDoNotSearch.AccessibleDescription = Nothing
        Me.rbDoNotSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.rbDoNotSearch, "rbDoNotSearch")
        Me.rbDoNotSearch.BackgroundImage = Nothing
        Me.rbDoNotSearch.Font = Nothing
        Me.rbDoNotSearch.Name = "rbDoNotSearch"
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.Controls.Add(Me.rbTurnOn)
        Me.Panel1.Controls.Add(Me.rbTurnOff)
        Me.Panel1.Controls.Add(Me.rbDisableFilter)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        '
        'rbTurnOn
        '
        Me.rbTurnOn.AccessibleDescription = Nothing
        Me.rbTurnOn.AccessibleName = Nothing
        resources.ApplyResources(Me.rbTurnOn, "rbTurnOn")
        Me.rbTurnOn.BackgroundImage = Nothing
        Me.rbTurnOn.Font = Nothing
        Me.rbTurnOn.Name = "rbTurnOn"
        '
        'rbTurnOff
        '
        Me.rbTurnOff.AccessibleDescription = Nothing
        Me.rbTurnOff.AccessibleName = Nothing
        resources.ApplyResources(Me.rbTurnOff, "rbTurnOff")
        Me.rbTurnOff.BackgroundImage = Nothing
        Me.rbTurnOff.Font = Nothing
        Me.rbTurnOff.Name = "rbTurnOff"
        '
        'rbDisableFilter
        '
        Me.rbDisableFilter.AccessibleDescription = Nothing
        Me.rbDisableFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.rbDisableFilter, "rbDisableFilter")
        Me.rbDisableFilter.BackgroundImage = Nothing
        Me.rbDisableFilter.Font = Nothing
        Me.rbDisableFilter.Name = "rbDisableFilter"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'chlSecurity
        '
        Me.chlSecurity.AccessibleDescription = Nothing
        Me.chlSecurity.AccessibleName = Nothing
        resources.ApplyResources(Me.chlSecurity, "chlSecurity")
        Me.chlSecurity.BackgroundImage = Nothing
        Me.chlSecurity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlSecurity.CheckOnClick = True
        Me.chlSecurity.Font = Nothing
        Me.chlSecurity.Items.AddRange(New Object() {resources.GetString("chlSecurity.Items"), resources.GetString("chlSecurity.Items1"), resources.GetString("chlSecurity.Items2"), resources.GetString("chlSecurity.Items3"), resources.GetString("chlSecurity.Items4"), resources.GetString("chlSecurity.Items5"), resources.GetString("chlSecurity.Items6"), resources.GetString("chlSecurity.Items7"), resources.GetString("chlSecurity.Items8"), resources.GetString("chlSecurity.Items9")})
        Me.chlSecurity.Name = "chlSecurity"
        '
        'lblSecurity
        '
        Me.lblSecurity.AccessibleDescription = Nothing
        Me.lblSecurity.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecurity, "lblSecurity")
        Me.lblSecurity.Font = Nothing
        Me.lblSecurity.Name = "lblSecurity"
        '
        'lblSearch
        '
        Me.lblSearch.AccessibleDescription = Nothing
        Me.lblSearch.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSearch, "lblSearch")
        Me.lblSearch.Font = Nothing
        Me.lblSearch.Name = "lblSearch"
        '
        'chlPrinting
        '
        Me.chlPrinting.AccessibleDescription = Nothing
        Me.chlPrinting.AccessibleName = Nothing
        resources.ApplyResources(Me.chlPrinting, "chlPrinting")
        Me.chlPrinting.BackgroundImage = Nothing
        Me.chlPrinting.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlPrinting.CheckOnClick = True
        Me.chlPrinting.Font = Nothing
        Me.chlPrinting.Items.AddRange(New Object() {resources.GetString("chlPrinting.Items")})
        Me.chlPrinting.Name = "chlPrinting"
        '
        'lblPrinting
        '
        Me.lblPrinting.AccessibleDescription = Nothing
        Me.lblPrinting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPrinting, "lblPrinting")
        Me.lblPrinting.Font = Nothing
        Me.lblPrinting.Name = "lblPrinting"
        '
        'chlMutlimedia
        '
        Me.chlMutlimedia.AccessibleDescription = Nothing
        Me.chlMutlimedia.AccessibleName = Nothing
        resources.ApplyResources(Me.chlMutlimedia, "chlMutlimedia")
        Me.chlMutlimedia.BackgroundImage = Nothing
        Me.chlMutlimedia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlMutlimedia.CheckOnClick = True
        Me.chlMutlimedia.Font = Nothing
        Me.chlMutlimedia.Items.AddRange(New Object() {resources.GetString("chlMutlimedia.Items"), resources.GetString("chlMutlimedia.Items1"), resources.GetString("chlMutlimedia.Items2"), resources.GetString("chlMutlimedia.Items3"), resources.GetString("chlMutlimedia.Items4"), resources.GetString("chlMutlimedia.Items5"), resources.GetString("chlMutlimedia.Items6")})
        Me.chlMutlimedia.Name = "chlMutlimedia"
        '
        'lblMultimedia
        '
        Me.lblMultimedia.AccessibleDescription = Nothing
        Me.lblMultimedia.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMultimedia, "lblMultimedia")
        Me.lblMultimedia.Font = Nothing
        Me.lblMultimedia.Name = "lblMultimedia"
        '
        'chlInternational
        '
        Me.chlInternational.AccessibleDescription = Nothing
        Me.chlInternational.AccessibleName = Nothing
        resources.ApplyResources(Me.chlInternational, "chlInternational")
        Me.chlInternational.BackgroundImage = Nothing
        Me.chlInternational.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlInternational.CheckOnClick = True
        Me.chlInternational.Font = Nothing
        Me.chlInternational.Items.AddRange(New Object() {resources.GetString("chlInternational.Items"), resources.GetString("chlInternational.Items1"), resources.GetString("chlInternational.Items2"), resources.GetString("chlInternational.Items3"), resources.GetString("chlInternational.Items4")})
        Me.chlInternational.Name = "chlInternational"
        '
        'chlHttp
        '
        Me.chlHttp.AccessibleDescription = Nothing
        Me.chlHttp.AccessibleName = Nothing
        resources.ApplyResources(Me.chlHttp, "chlHttp")
        Me.chlHttp.BackgroundImage = Nothing
        Me.chlHttp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlHttp.CheckOnClick = True
        Me.chlHttp.Font = Nothing
        Me.chlHttp.Items.AddRange(New Object() {resources.GetString("chlHttp.Items"), resources.GetString("chlHttp.Items1")})
        Me.chlHttp.Name = "chlHttp"
        '
        'lblHttp
        '
        Me.lblHttp.AccessibleDescription = Nothing
        Me.lblHttp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHttp, "lblHttp")
        Me.lblHttp.Font = Nothing
        Me.lblHttp.Name = "lblHttp"
        '
        'chlUnderline
        '
        Me.chlUnderline.AccessibleDescription = Nothing
        Me.chlUnderline.AccessibleName = Nothing
        resources.ApplyResources(Me.chlUnderline, "chlUnderline")
        Me.chlUnderline.BackgroundImage = Nothing
        Me.chlUnderline.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chlUnderline.CheckOnClick = True
        Me.chlUnderline.Font = Nothing
        Me.chlUnderline.Items.AddRange(New Object() {resources.GetString("chlUnderline.Items"), resources.GetString("chlUnderline.Items1"), resources.GetString("chlUnderline.Items2"), resources.GetString("chlUnderline.Items3"), resources.GetString("chlUnderline.Items4"), resources.GetString("chlUnderline.Items5"), resources.GetString("chlUnderline.Items6"), resources.GetString("chlUnderline.Items7"), resources.GetString("chlUnderline.Items8"), resources.GetString("chlUnderline.Items9"), resources.GetString("chlUnderline.Items10"), resources.GetString("chlUnderline.Items11"), resources.GetString("chlUnderline.Items12")})
        Me.chlUnderline.Name = "chlUnderline"
        '
        'lblBrowsing
        '
        Me.lblBrowsing.AccessibleDescription = Nothing
        Me.lblBrowsing.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBrowsing, "lblBrowsing")
        Me.lblBrowsing.Font = Nothing
        Me.lblBrowsing.Name = "lblBrowsing"
        '
        'btnRestoreDefaults
        '
        Me.btnRestoreDefaults.AccessibleDescription = Nothing
        Me.btnRestoreDefaults.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRestoreDefaults, "btnRestoreDefaults")
        Me.btnRestoreDefaults.BackgroundImage = Nothing
        Me.btnRestoreDefaults.Font = Nothing
        Me.btnRestoreDefaults.Name = "btnRestoreDefaults"
        '
        'lblAdvSettings
        '
        Me.lblAdvSettings.AccessibleDescription = Nothing
        Me.lblAdvSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.lblAdvSettings, "lblAdvSettings")
        Me.lblAdvSettings.Font = Nothing
        Me.lblAdvSettings.Name = "lblAdvSettings"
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
        'btnApply
        '
        Me.btnApply.AccessibleDescription = Nothing
        Me.btnApply.AccessibleName = Nothing
        resources.ApplyResources(Me.btnApply, "btnApply")
        Me.btnApply.BackgroundImage = Nothing
        Me.btnApply.Font = Nothing
        Me.btnApply.Name = "btnApply"
        '
        'frmNewInternetOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tabOptions)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewInternetOptions"
        Me.ShowInTaskbar = False
        Me.tabOptions.ResumeLayout(False)
        Me.pagGeneral.ResumeLayout(False)
        Me.grpHistory.ResumeLayout(False)
        Me.grpHistory.PerformLayout()
        CType(Me.picInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTempFiles.ResumeLayout(False)
        Me.grpTempFiles.PerformLayout()
        CType(Me.picInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHomePage.ResumeLayout(False)
        Me.grpHomePage.PerformLayout()
        CType(Me.picInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagSecurity.ResumeLayout(False)
        Me.pagSecurity.PerformLayout()
        Me.grpSecurityLevel.ResumeLayout(False)
        Me.grpSecurityLevel.PerformLayout()
        CType(Me.picsecInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagPrivacy.ResumeLayout(False)
        Me.grpWebSite.ResumeLayout(False)
        Me.grpSettings.ResumeLayout(False)
        Me.grpSettings.PerformLayout()
        CType(Me.picPInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagContent.ResumeLayout(False)
        Me.grpPersonalInfo.ResumeLayout(False)
        Me.grpPersonalInfo.PerformLayout()
        CType(Me.picCInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCertificates.ResumeLayout(False)
        Me.grpCertificates.PerformLayout()
        CType(Me.picCInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpContentAdvisor.ResumeLayout(False)
        Me.grpContentAdvisor.PerformLayout()
        CType(Me.picCInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagConnections.ResumeLayout(False)
        Me.pagConnections.PerformLayout()
        Me.grpLAN.ResumeLayout(False)
        Me.grpConSettings.ResumeLayout(False)
        Me.grpConSettings.PerformLayout()
        CType(Me.picConInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagProgram.ResumeLayout(False)
        Me.grpProgrames.ResumeLayout(False)
        Me.grpProgrames.PerformLayout()
        CType(Me.picProgInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pagAdvanced.ResumeLayout(False)
        Me.pagAdvanced.PerformLayout()
        Me.pnlInternetOption.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabOptions As System.Windows.Forms.TabControl
    Friend WithEvents pagGeneral As System.Windows.Forms.TabPage
    Friend WithEvents pagSecurity As System.Windows.Forms.TabPage
    Friend WithEvents pagContent As System.Windows.Forms.TabPage
    Friend WithEvents pagConnections As System.Windows.Forms.TabPage
    Friend WithEvents pagProgram As System.Windows.Forms.TabPage
    Friend WithEvents pagAdvanced As System.Windows.Forms.TabPage
    Friend WithEvents grpHomePage As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfo1 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents btnUseCurrent As System.Windows.Forms.Button
    Friend WithEvents btnUseDefault As System.Windows.Forms.Button
    Friend WithEvents btnUseBlank As System.Windows.Forms.Button
    Friend WithEvents picInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents grpTempFiles As System.Windows.Forms.GroupBox
    Friend WithEvents picInfo2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo2 As System.Windows.Forms.Label
    Friend WithEvents btnDeleteCookies As System.Windows.Forms.Button
    Friend WithEvents btnDeleteFiles As System.Windows.Forms.Button
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents grpHistory As System.Windows.Forms.GroupBox
    Friend WithEvents picInfo3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDuration As System.Windows.Forms.Label
    Friend WithEvents lblInfo3 As System.Windows.Forms.Label
    Friend WithEvents domDuration As System.Windows.Forms.DomainUpDown
    Friend WithEvents btnClearHistory As System.Windows.Forms.Button
    Friend WithEvents btnColors As System.Windows.Forms.Button
    Friend WithEvents btnFonts As System.Windows.Forms.Button
    Friend WithEvents btnLanguage As System.Windows.Forms.Button
    Friend WithEvents btnAccessibility As System.Windows.Forms.Button
    Friend WithEvents lbSlInfo1 As System.Windows.Forms.Label
    Friend WithEvents lblWebContent As System.Windows.Forms.Label
    Friend WithEvents lblSInfo2 As System.Windows.Forms.Label
    Friend WithEvents btnSites As System.Windows.Forms.Button
    Friend WithEvents grpSecurityLevel As System.Windows.Forms.GroupBox
    Friend WithEvents lblSecurityLevel As System.Windows.Forms.Label
    Friend WithEvents lblSInfo3 As System.Windows.Forms.Label
    Friend WithEvents lblSInfo4 As System.Windows.Forms.Label
    Friend WithEvents lblSInfo5 As System.Windows.Forms.Label
    Friend WithEvents btnCustomLevel As System.Windows.Forms.Button
    Friend WithEvents btnDefaultLevel As System.Windows.Forms.Button
    Friend WithEvents pagPrivacy As System.Windows.Forms.TabPage
    Friend WithEvents grpSettings As System.Windows.Forms.GroupBox
    Friend WithEvents picPInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPInfo1 As System.Windows.Forms.Label
    Friend WithEvents lblCustom As System.Windows.Forms.Label
    Friend WithEvents lblPInfo2 As System.Windows.Forms.Label
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnAdvansed As System.Windows.Forms.Button
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents grpWebSite As System.Windows.Forms.GroupBox
    Friend WithEvents lblPInfo3 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnCSettings As System.Windows.Forms.Button
    Friend WithEvents btnEnable As System.Windows.Forms.Button
    Friend WithEvents picCInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCInfo1 As System.Windows.Forms.Label
    Friend WithEvents picCInfo2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCInfo2 As System.Windows.Forms.Label
    Friend WithEvents btnPublisher As System.Windows.Forms.Button
    Friend WithEvents btnCertificates As System.Windows.Forms.Button
    Friend WithEvents btnClearSSLstate As System.Windows.Forms.Button
    Friend WithEvents grpContentAdvisor As System.Windows.Forms.GroupBox
    Friend WithEvents grpCertificates As System.Windows.Forms.GroupBox
    Friend WithEvents grpPersonalInfo As System.Windows.Forms.GroupBox
    Friend WithEvents btnAutoComplete As System.Windows.Forms.Button
    Friend WithEvents btmMyProfile As System.Windows.Forms.Button
    Friend WithEvents picCInfo3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCInfo3 As System.Windows.Forms.Label
    Friend WithEvents lblCInfo4 As System.Windows.Forms.Label
    Friend WithEvents picConInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblConInfo1 As System.Windows.Forms.Label
    Friend WithEvents grpConSettings As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnConSettings As System.Windows.Forms.Button
    Friend WithEvents btnSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblConInfo2 As System.Windows.Forms.Label
    Friend WithEvents rdNeverDial As System.Windows.Forms.RadioButton
    Friend WithEvents rdPresentDial As System.Windows.Forms.RadioButton
    Friend WithEvents rdAlwaysDial As System.Windows.Forms.RadioButton
    Friend WithEvents lblCurrent As System.Windows.Forms.Label
    Friend WithEvents lblNode As System.Windows.Forms.Label
    Friend WithEvents grpLAN As System.Windows.Forms.GroupBox
    Friend WithEvents lblConInfo3 As System.Windows.Forms.Label
    Friend WithEvents btnLANsettings As System.Windows.Forms.Button
    Friend WithEvents grpProgrames As System.Windows.Forms.GroupBox
    Friend WithEvents picProgInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblProgInfo1 As System.Windows.Forms.Label
    Friend WithEvents lblHTMLeditor As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblNewsGroups As System.Windows.Forms.Label
    Friend WithEvents lblInternetCalls As System.Windows.Forms.Label
    Friend WithEvents lblCalender As System.Windows.Forms.Label
    Friend WithEvents lblContacts As System.Windows.Forms.Label
    Friend WithEvents comHTMLeditor As System.Windows.Forms.ComboBox
    Friend WithEvents comEmail As System.Windows.Forms.ComboBox
    Friend WithEvents comNewsGroups As System.Windows.Forms.ComboBox
    Friend WithEvents comInternetCalls As System.Windows.Forms.ComboBox
    Friend WithEvents comCalender As System.Windows.Forms.ComboBox
    Friend WithEvents comContacts As System.Windows.Forms.ComboBox
    Friend WithEvents lblProgInfo2 As System.Windows.Forms.Label
    Friend WithEvents btnResetWebSettings As System.Windows.Forms.Button
    Friend WithEvents chkDefaultBrowser As System.Windows.Forms.CheckBox
    Friend WithEvents lblAdvSettings As System.Windows.Forms.Label
    Friend WithEvents btnRestoreDefaults As System.Windows.Forms.Button
    Friend WithEvents btnConEnable As System.Windows.Forms.Button
    Friend WithEvents picsecInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents lstvWebContent As System.Windows.Forms.ListView
    Friend WithEvents lstvConSettings As System.Windows.Forms.ListView
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents imglConSettings As System.Windows.Forms.ImageList
    Friend WithEvents pnlInternetOption As System.Windows.Forms.Panel
    Friend WithEvents lblBrowsing As System.Windows.Forms.Label
    Friend WithEvents lblUnderlinelinks As System.Windows.Forms.Label
    Friend WithEvents chlUnderline As System.Windows.Forms.CheckedListBox
    Friend WithEvents chlBrowsing As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblHttp As System.Windows.Forms.Label
    Friend WithEvents chlHttp As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblInternational As System.Windows.Forms.Label
    Friend WithEvents chlInternational As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblMultimedia As System.Windows.Forms.Label
    Friend WithEvents lblPrinting As System.Windows.Forms.Label
    Friend WithEvents chlPrinting As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents lblSecurity As System.Windows.Forms.Label
    Friend WithEvents chlSecurity As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chlMutlimedia As System.Windows.Forms.CheckedListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbTurnOn As System.Windows.Forms.RadioButton
    Friend WithEvents rbTurnOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbDisableFilter As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbJustDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents rbDoNotSearch As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbNever As System.Windows.Forms.RadioButton
    Friend WithEvents rbHover As System.Windows.Forms.RadioButton
    Friend WithEvents rbAlways As System.Windows.Forms.RadioButton
    Friend WithEvents chlPhishingFilter As System.Windows.Forms.CheckedListBox
End Class
