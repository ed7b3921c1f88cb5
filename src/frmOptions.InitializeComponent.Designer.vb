Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.tcOptions = New System.Windows.Forms.TabControl
        Me.tpGeneral = New System.Windows.Forms.TabPage
        Me.lblSepDefaultMessagingPrograms = New System.Windows.Forms.Label
        Me.lblsepSendRecevieMessage = New System.Windows.Forms.Label
        Me.lblSeparotarGeneral = New System.Windows.Forms.Label
        Me.btnMakeDefault2 = New System.Windows.Forms.Button
        Me.btnMakeDefault = New System.Windows.Forms.Button
        Me.lblNewsHandler = New System.Windows.Forms.Label
        Me.lblMailHandler = New System.Windows.Forms.Label
        Me.picDefaultMessage = New System.Windows.Forms.PictureBox
        Me.lblDefaultMessaging = New System.Windows.Forms.Label
        Me.cmbIfConnected = New System.Windows.Forms.ComboBox
        Me.lblIfConnected = New System.Windows.Forms.Label
        Me.lblMinutes = New System.Windows.Forms.Label
        Me.nudMinutes = New System.Windows.Forms.NumericUpDown
        Me.chbCheckfornew = New System.Windows.Forms.CheckBox
        Me.chbSendReceiveStartup = New System.Windows.Forms.CheckBox
        Me.chbPlaySound = New System.Windows.Forms.CheckBox
        Me.lblSendRecive = New System.Windows.Forms.Label
        Me.picGeneral = New System.Windows.Forms.PictureBox
        Me.chbAutomatically = New System.Windows.Forms.CheckBox
        Me.chbNotify = New System.Windows.Forms.CheckBox
        Me.chbInbox = New System.Windows.Forms.CheckBox
        Me.lblGenerals = New System.Windows.Forms.Label
        Me.picSendRecive = New System.Windows.Forms.PictureBox
        Me.tpRead = New System.Windows.Forms.TabPage
        Me.lblSpFonts = New System.Windows.Forms.Label
        Me.lblspNews = New System.Windows.Forms.Label
        Me.lblSpReading = New System.Windows.Forms.Label
        Me.btnFonts = New System.Windows.Forms.Button
        Me.cmbhighlight = New System.Windows.Forms.ComboBox
        Me.lblInfoFonts = New System.Windows.Forms.Label
        Me.lblHighlight = New System.Windows.Forms.Label
        Me.nudMarkMessage = New System.Windows.Forms.NumericUpDown
        Me.chbAutomaticallyExpand = New System.Windows.Forms.CheckBox
        Me.chbMarkmessagread = New System.Windows.Forms.CheckBox
        Me.lblHeaders = New System.Windows.Forms.Label
        Me.nudGetHeaders = New System.Windows.Forms.NumericUpDown
        Me.chbGet = New System.Windows.Forms.CheckBox
        Me.chbMarkAllMessage = New System.Windows.Forms.CheckBox
        Me.chbShowToolTips = New System.Windows.Forms.CheckBox
        Me.chbReadallmessage = New System.Windows.Forms.CheckBox
        Me.chbAutomaticallyDawnload = New System.Windows.Forms.CheckBox
        Me.lblSeconds = New System.Windows.Forms.Label
        Me.picFonts = New System.Windows.Forms.PictureBox
        Me.picNews = New System.Windows.Forms.PictureBox
        Me.picReading = New System.Windows.Forms.PictureBox
        Me.lblfonts = New System.Windows.Forms.Label
        Me.lblNews = New System.Windows.Forms.Label
        Me.lblReadingMessage = New System.Windows.Forms.Label
        Me.btnInternationalSettings = New System.Windows.Forms.Button
        Me.tpSignatures = New System.Windows.Forms.TabPage
        Me.lblspEditSignature = New System.Windows.Forms.Label
        Me.lblspsignatures = New System.Windows.Forms.Label
        Me.lblsplSignaturesSettings = New System.Windows.Forms.Label
        Me.rbFile = New System.Windows.Forms.RadioButton
        Me.rbText = New System.Windows.Forms.RadioButton
        Me.txtFileEditSignatures = New System.Windows.Forms.TextBox
        Me.lstvEditSignature = New System.Windows.Forms.ListView
        Me.btnRename = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.lstSignatures = New System.Windows.Forms.ListView
        Me.chbDontadd = New System.Windows.Forms.CheckBox
        Me.chbaddsignatures = New System.Windows.Forms.CheckBox
        Me.lblEditSignature = New System.Windows.Forms.Label
        Me.lblSignatures = New System.Windows.Forms.Label
        Me.lblSignatureSettings = New System.Windows.Forms.Label
        Me.picEditSignatures = New System.Windows.Forms.PictureBox
        Me.picSignatures = New System.Windows.Forms.PictureBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.btnAdvanced = New System.Windows.Forms.Button
        Me.btnSetAsDefualt = New System.Windows.Forms.Button
        Me.tpSend = New System.Windows.Forms.TabPage
        Me.lblspNewsSending = New System.Windows.Forms.Label
        Me.lblspMail = New System.Windows.Forms.Label
        Me.lblSPSending = New System.Windows.Forms.Label
        Me.rbNewsPlainText = New System.Windows.Forms.RadioButton
        Me.rbNewsHTML = New System.Windows.Forms.RadioButton
        Me.rbMailPlainText = New System.Windows.Forms.RadioButton
        Me.rbMailHTML = New System.Windows.Forms.RadioButton
        Me.btnNewsPlainTextSettings = New System.Windows.Forms.Button
        Me.btnNewsHTMLSettings = New System.Windows.Forms.Button
        Me.btnMailPalinTextSettings = New System.Windows.Forms.Button
        Me.btnMailHTMLSettings = New System.Windows.Forms.Button
        Me.btnSendInternationalSettings = New System.Windows.Forms.Button
        Me.lblNewsSending = New System.Windows.Forms.Label
        Me.lblMailSending = New System.Windows.Forms.Label
        Me.lblSending = New System.Windows.Forms.Label
        Me.picNewsSending = New System.Windows.Forms.PictureBox
        Me.picMailSending = New System.Windows.Forms.PictureBox
        Me.picSending = New System.Windows.Forms.PictureBox
        Me.chbReplaytoMessage = New System.Windows.Forms.CheckBox
        Me.chbIncludeMessage = New System.Windows.Forms.CheckBox
        Me.chbAutomaticallyCompleteEmail = New System.Windows.Forms.CheckBox
        Me.chbAutomaticallyPutPeopole = New System.Windows.Forms.CheckBox
        Me.chbSendMessages = New System.Windows.Forms.CheckBox
        Me.chbSaveCopy = New System.Windows.Forms.CheckBox
        Me.tpConnection = New System.Windows.Forms.TabPage
        Me.lblspInternetConection = New System.Windows.Forms.Label
        Me.lblSpDialUp = New System.Windows.Forms.Label
        Me.lblClickTheButton = New System.Windows.Forms.Label
        Me.chbHangup = New System.Windows.Forms.CheckBox
        Me.chbAskBefore = New System.Windows.Forms.CheckBox
        Me.lblInternetConectionSetting = New System.Windows.Forms.Label
        Me.lblDailUP = New System.Windows.Forms.Label
        Me.picInternetConection = New System.Windows.Forms.PictureBox
        Me.picDialUp = New System.Windows.Forms.PictureBox
        Me.btnChange = New System.Windows.Forms.Button
        Me.lblInternetConectioninfo = New System.Windows.Forms.Label
        Me.tpSpelling = New System.Windows.Forms.TabPage
        Me.lblSpLanguage = New System.Windows.Forms.Label
        Me.lblspSettingLanguage = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.lblWhenCheckingSpelling = New System.Windows.Forms.Label
        Me.lblSettingLanguage = New System.Windows.Forms.Label
        Me.btnEditCustomeDictionary = New System.Windows.Forms.Button
        Me.cmbLanguage = New System.Windows.Forms.ComboBox
        Me.chbInternetAddress = New System.Windows.Forms.CheckBox
        Me.chbOriginalText = New System.Windows.Forms.CheckBox
        Me.chbWordsWitNumbers = New System.Windows.Forms.CheckBox
        Me.chbWordsUPPERCASE = New System.Windows.Forms.CheckBox
        Me.chbSuggestreplacments = New System.Windows.Forms.CheckBox
        Me.chbAlwayscheckspellings = New System.Windows.Forms.CheckBox
        Me.picLanguage = New System.Windows.Forms.PictureBox
        Me.picCheckingSpilling = New System.Windows.Forms.PictureBox
        Me.picSetting = New System.Windows.Forms.PictureBox
        Me.lblspWhenCheckingSpeling = New System.Windows.Forms.Label
        Me.tpCompose = New System.Windows.Forms.TabPage
        Me.lblSPbusinessCard = New System.Windows.Forms.Label
        Me.lblSPSattionary = New System.Windows.Forms.Label
        Me.lblspComposefont = New System.Windows.Forms.Label
        Me.cmbMailCheck = New System.Windows.Forms.ComboBox
        Me.cmbMailSelect = New System.Windows.Forms.ComboBox
        Me.chbBusenessCheck = New System.Windows.Forms.CheckBox
        Me.chbBusinessMail = New System.Windows.Forms.CheckBox
        Me.btnEditNews = New System.Windows.Forms.Button
        Me.btnEditMail = New System.Windows.Forms.Button
        Me.lblCheckStationery = New System.Windows.Forms.Label
        Me.lblStationeryMail = New System.Windows.Forms.Label
        Me.lblBusinessCardInfo = New System.Windows.Forms.Label
        Me.btnCreateNew = New System.Windows.Forms.Button
        Me.btnComposeNews = New System.Windows.Forms.Button
        Me.btnComposeFontSettings = New System.Windows.Forms.Button
        Me.chbStationeryNews = New System.Windows.Forms.CheckBox
        Me.chbSattioneryMail = New System.Windows.Forms.CheckBox
        Me.lblNewComposeNews = New System.Windows.Forms.Label
        Me.lblComposeMail = New System.Windows.Forms.Label
        Me.txtComposeNewsfont = New System.Windows.Forms.TextBox
        Me.txtComposeMailFont = New System.Windows.Forms.TextBox
        Me.picBussiness = New System.Windows.Forms.PictureBox
        Me.picStationery = New System.Windows.Forms.PictureBox
        Me.picComposefont = New System.Windows.Forms.PictureBox
        Me.lblBusinessCard = New System.Windows.Forms.Label
        Me.lblStationary = New System.Windows.Forms.Label
        Me.lblComposefont = New System.Windows.Forms.Label
        Me.lblStationeryinfo = New System.Windows.Forms.Label
        Me.btnStationarySelect = New System.Windows.Forms.Button
        Me.btnStationaryMailSelect = New System.Windows.Forms.Button
        Me.btnDownloadMore = New System.Windows.Forms.Button
        Me.tpReceipts = New System.Windows.Forms.TabPage
        Me.lblSecureRecipts = New System.Windows.Forms.Label
        Me.lblSpRetuning = New System.Windows.Forms.Label
        Me.lblSPRequesting = New System.Windows.Forms.Label
        Me.lblInfoSecure = New System.Windows.Forms.Label
        Me.btnSecureReceipts = New System.Windows.Forms.Button
        Me.chbUnless = New System.Windows.Forms.CheckBox
        Me.rbAlawasSend = New System.Windows.Forms.RadioButton
        Me.rbNotifyMe = New System.Windows.Forms.RadioButton
        Me.rbNeverSend = New System.Windows.Forms.RadioButton
        Me.chbRequest = New System.Windows.Forms.CheckBox
        Me.lblReqyesting = New System.Windows.Forms.Label
        Me.picSecure = New System.Windows.Forms.PictureBox
        Me.picReturning = New System.Windows.Forms.PictureBox
        Me.picRequesting = New System.Windows.Forms.PictureBox
        Me.lblSecureReceipts = New System.Windows.Forms.Label
        Me.lblReturning = New System.Windows.Forms.Label
        Me.lblRequestingReadReceipts = New System.Windows.Forms.Label
        Me.tpSecurity = New System.Windows.Forms.TabPage
        Me.lblSpSecuremail2 = New System.Windows.Forms.Label
        Me.lblSPSecureMail = New System.Windows.Forms.Label
        Me.spVirusProtection = New System.Windows.Forms.Label
        Me.chbOutgoing = New System.Windows.Forms.CheckBox
        Me.chbEncrypt = New System.Windows.Forms.CheckBox
        Me.lblSecurMailInfo2 = New System.Windows.Forms.Label
        Me.chbDoNotAllowAttachments = New System.Windows.Forms.CheckBox
        Me.chbWarnMe = New System.Windows.Forms.CheckBox
        Me.rbRestricted = New System.Windows.Forms.RadioButton
        Me.rbInternetZone = New System.Windows.Forms.RadioButton
        Me.lblSelectExplorer = New System.Windows.Forms.Label
        Me.lblSecureMail = New System.Windows.Forms.Label
        Me.lblVirusProtection = New System.Windows.Forms.Label
        Me.picVirusProtection = New System.Windows.Forms.PictureBox
        Me.btnOptionAdvanced = New System.Windows.Forms.Button
        Me.btnGetDigitalID = New System.Windows.Forms.Button
        Me.btnTellMeMore = New System.Windows.Forms.Button
        Me.lblSecureMailInfo = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.btnDigitalIDs = New System.Windows.Forms.Button
        Me.tpMaintenance = New System.Windows.Forms.TabPage
        Me.lblTroubleshootinginfo = New System.Windows.Forms.Label
        Me.chbHTTP = New System.Windows.Forms.CheckBox
        Me.lblTroubleshouting = New System.Windows.Forms.Label
        Me.lblSpCleanigUp = New System.Windows.Forms.Label
        Me.chbIMAP = New System.Windows.Forms.CheckBox
        Me.chbNews = New System.Windows.Forms.CheckBox
        Me.chbMail = New System.Windows.Forms.CheckBox
        Me.lblDaysAfterBeingDownload = New System.Windows.Forms.Label
        Me.nudDayAfterbeingdownloaded = New System.Windows.Forms.NumericUpDown
        Me.chbDeleteReadMessage = New System.Windows.Forms.CheckBox
        Me.chbPurgeDelete = New System.Windows.Forms.CheckBox
        Me.chbEmptyMessage = New System.Windows.Forms.CheckBox
        Me.lblTroubleshooting = New System.Windows.Forms.Label
        Me.lblclickStorefolder = New System.Windows.Forms.Label
        Me.lblCleaningUPMessage = New System.Windows.Forms.Label
        Me.btnCleanUPNow = New System.Windows.Forms.Button
        Me.pictroubleShouting = New System.Windows.Forms.PictureBox
        Me.picCleaningUPMessages = New System.Windows.Forms.PictureBox
        Me.chbDeleteNewsMessage = New System.Windows.Forms.CheckBox
        Me.btnStoreFolder = New System.Windows.Forms.Button
        Me.lblClickCleanUp = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancle = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tcOptions.SuspendLayout()
        Me.tpGeneral.SuspendLayout()
        CType(Me.picDefaultMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSendRecive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpRead.SuspendLayout()
        CType(Me.nudMarkMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudGetHeaders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFonts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNews, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReading, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSignatures.SuspendLayout()
        CType(Me.picEditSignatures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSignatures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSend.SuspendLayout()
        CType(Me.picNewsSending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMailSending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpConnection.SuspendLayout()
        CType(Me.picInternetConection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDialUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSpelling.SuspendLayout()
        CType(Me.picLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheckingSpilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpCompose.SuspendLayout()
        CType(Me.picBussiness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStationery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picComposefont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpReceipts.SuspendLayout()
        CType(Me.picSecure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picReturning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRequesting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSecurity.SuspendLayout()
        CType(Me.picVirusProtection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpMaintenance.SuspendLayout()
        CType(Me.nudDayAfterbeingdownloaded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictroubleShouting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCleaningUPMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tcOptions
        '
        Me.tcOptions.AccessibleDescription = Nothing
        Me.tcOptions.AccessibleName = Nothing
        resources.ApplyResources(Me.tcOptions, "tcOptions")
        Me.tcOptions.BackgroundImage = Nothing
        Me.tcOptions.Controls.Add(Me.tpGeneral)
        Me.tcOptions.Controls.Add(Me.tpRead)
        Me.tcOptions.Controls.Add(Me.tpSignatures)
        Me.tcOptions.Controls.Add(Me.tpSend)
        Me.tcOptions.Controls.Add(Me.tpConnection)
        Me.tcOptions.Controls.Add(Me.tpSpelling)
        Me.tcOptions.Controls.Add(Me.tpCompose)
        Me.tcOptions.Controls.Add(Me.tpReceipts)
        Me.tcOptions.Controls.Add(Me.tpSecurity)
        Me.tcOptions.Controls.Add(Me.tpMaintenance)
        Me.tcOptions.Font = Nothing
        Me.tcOptions.Multiline = True
        Me.tcOptions.Name = "tcOptions"
        Me.tcOptions.SelectedIndex = 0
        '
        'tpGeneral
        '
        Me.tpGeneral.AccessibleDescription = Nothing
        Me.tpGeneral.AccessibleName = Nothing
        resources.ApplyResources(Me.tpGeneral, "tpGeneral")
        Me.tpGeneral.BackColor = System.Drawing.Color.Transparent
        Me.tpGeneral.BackgroundImage = Nothing
        Me.tpGeneral.Controls.Add(Me.lblSepDefaultMessagingPrograms)
        Me.tpGeneral.Controls.Add(Me.lblsepSendRecevieMessage)
        Me.tpGeneral.Controls.Add(Me.lblSeparotarGeneral)
        Me.tpGeneral.Controls.Add(Me.btnMakeDefault2)
        Me.tpGeneral.Controls.Add(Me.btnMakeDefault)
        Me.tpGeneral.Controls.Add(Me.lblNewsHandler)
        Me.tpGeneral.Controls.Add(Me.lblMailHandler)
        Me.tpGeneral.Controls.Add(Me.picDefaultMessage)
        Me.tpGeneral.Controls.Add(Me.lblDefaultMessaging)
        Me.tpGeneral.Controls.Add(Me.cmbIfConnected)
        Me.tpGeneral.Controls.Add(Me.lblIfConnected)
        Me.tpGeneral.Controls.Add(Me.lblMinutes)
        Me.tpGeneral.Controls.Add(Me.nudMinutes)
        Me.tpGeneral.Controls.Add(Me.chbCheckfornew)
        Me.tpGeneral.Controls.Add(Me.chbSendReceiveStartup)
        Me.tpGeneral.Controls.Add(Me.chbPlaySound)
        Me.tpGeneral.Controls.Add(Me.lblSendRecive)
        Me.tpGeneral.Controls.Add(Me.picGeneral)
        Me.tpGeneral.Controls.Add(Me.chbAutomatically)
        Me.tpGeneral.Controls.Add(Me.chbNotify)
        Me.tpGeneral.Controls.Add(Me.chbInbox)
        Me.tpGeneral.Controls.Add(Me.lblGenerals)
        Me.tpGeneral.Controls.Add(Me.picSendRecive)
        Me.tpGeneral.Font = Nothing
        Me.tpGeneral.Name = "tpGeneral"
        Me.tpGeneral.UseVisualStyleBackColor = True
        '
        'lblSepDefaultMessagingPrograms
        '
        Me.lblSepDefaultMessagingPrograms.AccessibleDescription = Nothing
        Me.lblSepDefaultMessagingPrograms.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSepDefaultMessagingPrograms, "lblSepDefaultMessagingPrograms")
        Me.lblSepDefaultMessagingPrograms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSepDefaultMessagingPrograms.Font = Nothing
        Me.lblSepDefaultMessagingPrograms.Name = "lblSepDefaultMessagingPrograms"
        '
        'lblsepSendRecevieMessage
        '
        Me.lblsepSendRecevieMessage.AccessibleDescription = Nothing
        Me.lblsepSendRecevieMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblsepSendRecevieMessage, "lblsepSendRecevieMessage")
        Me.lblsepSendRecevieMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsepSendRecevieMessage.Font = Nothing
        Me.lblsepSendRecevieMessage.Name = "lblsepSendRecevieMessage"
        '
        'lblSeparotarGeneral
        '
        Me.lblSeparotarGeneral.AccessibleDescription = Nothing
        Me.lblSeparotarGeneral.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSeparotarGeneral, "lblSeparotarGeneral")
        Me.lblSeparotarGeneral.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeparotarGeneral.Font = Nothing
        Me.lblSeparotarGeneral.Name = "lblSeparotarGeneral"
        '
        'btnMakeDefault2
        '
        Me.btnMakeDefault2.AccessibleDescription = Nothing
        Me.btnMakeDefault2.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMakeDefault2, "btnMakeDefault2")
        Me.btnMakeDefault2.BackColor = System.Drawing.SystemColors.Control
        Me.btnMakeDefault2.BackgroundImage = Nothing
        Me.btnMakeDefault2.Font = Nothing
        Me.btnMakeDefault2.Name = "btnMakeDefault2"
        Me.btnMakeDefault2.UseVisualStyleBackColor = False
        '
        'btnMakeDefault
        '
        Me.btnMakeDefault.AccessibleDescription = Nothing
        Me.btnMakeDefault.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMakeDefault, "btnMakeDefault")
        Me.btnMakeDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnMakeDefault.BackgroundImage = Nothing
        Me.btnMakeDefault.Font = Nothing
        Me.btnMakeDefault.Name = "btnMakeDefault"
        Me.btnMakeDefault.UseVisualStyleBackColor = False
        '
        'lblNewsHandler
        '
        Me.lblNewsHandler.AccessibleDescription = Nothing
        Me.lblNewsHandler.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNewsHandler, "lblNewsHandler")
        Me.lblNewsHandler.BackColor = System.Drawing.Color.Transparent
        Me.lblNewsHandler.Font = Nothing
        Me.lblNewsHandler.Name = "lblNewsHandler"
        '
        'lblMailHandler
        '
        Me.lblMailHandler.AccessibleDescription = Nothing
        Me.lblMailHandler.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMailHandler, "lblMailHandler")
        Me.lblMailHandler.BackColor = System.Drawing.Color.Transparent
        Me.lblMailHandler.Font = Nothing
        Me.lblMailHandler.Name = "lblMailHandler"
        '
        'picDefaultMessage
        '
        Me.picDefaultMessage.AccessibleDescription = Nothing
        Me.picDefaultMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.picDefaultMessage, "picDefaultMessage")
        Me.picDefaultMessage.BackColor = System.Drawing.Color.Transparent
        Me.picDefaultMessage.BackgroundImage = Nothing
        Me.picDefaultMessage.Font = Nothing
        Me.picDefaultMessage.ImageLocation = Nothing
        Me.picDefaultMessage.Name = "picDefaultMessage"
        Me.picDefaultMessage.TabStop = False
        '
        'lblDefaultMessaging
        '
        Me.lblDefaultMessaging.AccessibleDescription = Nothing
        Me.lblDefaultMessaging.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDefaultMessaging, "lblDefaultMessaging")
        Me.lblDefaultMessaging.BackColor = System.Drawing.Color.Transparent
        Me.lblDefaultMessaging.Font = Nothing
        Me.lblDefaultMessaging.Name = "lblDefaultMessaging"
        '
        'cmbIfConnected
        '
        Me.cmbIfConnected.AccessibleDescription = Nothing
        Me.cmbIfConnected.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbIfConnected, "cmbIfConnected")
        Me.cmbIfConnected.BackgroundImage = Nothing
        Me.cmbIfConnected.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.cmbIfConnected.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIfConnected.Font = Nothing
        Me.cmbIfConnected.Items.AddRange(New Object() {resources.GetString("cmbIfConnected.Items"), resources.GetString("cmbIfConnected.Items1"), resources.GetString("cmbIfConnected.Items2")})
        Me.cmbIfConnected.Name = "cmbIfConnected"
        '
        'lblIfConnected
        '
        Me.lblIfConnected.AccessibleDescription = Nothing
        Me.lblIfConnected.AccessibleName = Nothing
        resources.ApplyResources(Me.lblIfConnected, "lblIfConnected")
        Me.lblIfConnected.BackColor = System.Drawing.Color.Transparent
        Me.lblIfConnected.Font = Nothing
        Me.lblIfConnected.Name = "lblIfConnected"
        '
        'lblMinutes
        '
        Me.lblMinutes.AccessibleDescription = Nothing
        Me.lblMinutes.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMinutes, "lblMinutes")
        Me.lblMinutes.BackColor = System.Drawing.Color.Transparent
        Me.lblMinutes.Font = Nothing
        Me.lblMinutes.Name = "lblMinutes"
        '
        'nudMinutes
        '
        Me.nudMinutes.AccessibleDescription = Nothing
        Me.nudMinutes.AccessibleName = Nothing
        resources.ApplyResources(Me.nudMinutes, "nudMinutes")
        Me.nudMinutes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudMinutes.Font = Nothing
        Me.nudMinutes.ForeColor = System.Drawing.Color.Black
        Me.nudMinutes.Maximum = New Decimal(New Integer() {480, 0, 0, 0})
        Me.nudMinutes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMinutes.Name = "nudMinutes"
        Me.nudMinutes.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'chbCheckfornew
        '
        Me.chbCheckfornew.AccessibleDescription = Nothing
        Me.chbCheckfornew.AccessibleName = Nothing
        resources.ApplyResources(Me.chbCheckfornew, "chbCheckfornew")
        Me.chbCheckfornew.BackColor = System.Drawing.Color.Transparent
        Me.chbCheckfornew.BackgroundImage = Nothing
        Me.chbCheckfornew.Checked = True
        Me.chbCheckfornew.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbCheckfornew.Font = Nothing
        Me.chbCheckfornew.Name = "chbCheckfornew"
        Me.chbCheckfornew.UseVisualStyleBackColor = False
        '
        'chbSendReceiveStartup
        '
        Me.chbSendReceiveStartup.AccessibleDescription = Nothing
        Me.chbSendReceiveStartup.AccessibleName = Nothing
        resources.ApplyResources(Me.chbSendReceiveStartup, "chbSendReceiveStartup")
        Me.chbSendReceiveStartup.BackColor = System.Drawing.Color.Transparent
        Me.chbSendReceiveStartup.BackgroundImage = Nothing
        Me.chbSendReceiveStartup.Checked = True
        Me.chbSendReceiveStartup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSendReceiveStartup.Font = Nothing
        Me.chbSendReceiveStartup.Name = "chbSendReceiveStartup"
        Me.chbSendReceiveStartup.UseVisualStyleBackColor = False
        '
        'chbPlaySound
        '
        Me.chbPlaySound.AccessibleDescription = Nothing
        Me.chbPlaySound.AccessibleName = Nothing
        resources.ApplyResources(Me.chbPlaySound, "chbPlaySound")
        Me.chbPlaySound.BackColor = System.Drawing.Color.Transparent
        Me.chbPlaySound.BackgroundImage = Nothing
        Me.chbPlaySound.Checked = True
        Me.chbPlaySound.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbPlaySound.Font = Nothing
        Me.chbPlaySound.Name = "chbPlaySound"
        Me.chbPlaySound.UseVisualStyleBackColor = False
        '
        'lblSendRecive
        '
        Me.lblSendRecive.AccessibleDescription = Nothing
        Me.lblSendRecive.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSendRecive, "lblSendRecive")
        Me.lblSendRecive.BackColor = System.Drawing.Color.Transparent
        Me.lblSendRecive.Font = Nothing
        Me.lblSendRecive.Name = "lblSendRecive"
        '
        'picGeneral
        '
        Me.picGeneral.AccessibleDescription = Nothing
        Me.picGeneral.AccessibleName = Nothing
        resources.ApplyResources(Me.picGeneral, "picGeneral")
        Me.picGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.picGeneral.BackgroundImage = Nothing
        Me.picGeneral.Font = Nothing
        Me.picGeneral.ImageLocation = Nothing
        Me.picGeneral.Name = "picGeneral"
        Me.picGeneral.TabStop = False
        '
        'chbAutomatically
        '
        Me.chbAutomatically.AccessibleDescription = Nothing
        Me.chbAutomatically.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAutomatically, "chbAutomatically")
        Me.chbAutomatically.BackColor = System.Drawing.Color.Transparent
        Me.chbAutomatically.BackgroundImage = Nothing
        Me.chbAutomatically.Checked = True
        Me.chbAutomatically.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbAutomatically.Font = Nothing
        Me.chbAutomatically.Name = "chbAutomatically"
        Me.chbAutomatically.UseVisualStyleBackColor = False
        '
        'chbNotify
        '
        Me.chbNotify.AccessibleDescription = Nothing
        Me.chbNotify.AccessibleName = Nothing
        resources.ApplyResources(Me.chbNotify, "chbNotify")
        Me.chbNotify.BackColor = System.Drawing.Color.Transparent
        Me.chbNotify.BackgroundImage = Nothing
        Me.chbNotify.Checked = True
        Me.chbNotify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbNotify.Font = Nothing
        Me.chbNotify.Name = "chbNotify"
        Me.chbNotify.UseVisualStyleBackColor = False
        '
        'chbInbox
        '
        Me.chbInbox.AccessibleDescription = Nothing
        Me.chbInbox.AccessibleName = Nothing
        resources.ApplyResources(Me.chbInbox, "chbInbox")
        Me.chbInbox.BackColor = System.Drawing.Color.Transparent
        Me.chbInbox.BackgroundImage = Nothing
        Me.chbInbox.Font = Nothing
        Me.chbInbox.Name = "chbInbox"
        Me.chbInbox.UseVisualStyleBackColor = False
        '
        'lblGenerals
        '
        Me.lblGenerals.AccessibleDescription = Nothing
        Me.lblGenerals.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGenerals, "lblGenerals")
        Me.lblGenerals.Font = Nothing
        Me.lblGenerals.Name = "lblGenerals"
        '
        'picSendRecive
        '
        Me.picSendRecive.AccessibleDescription = Nothing
        Me.picSendRecive.AccessibleName = Nothing
        resources.ApplyResources(Me.picSendRecive, "picSendRecive")
        Me.picSendRecive.BackColor = System.Drawing.SystemColors.Control
        Me.picSendRecive.BackgroundImage = Nothing
        Me.picSendRecive.Font = Nothing
        Me.picSendRecive.ImageLocation = Nothing
        Me.picSendRecive.Name = "picSendRecive"
        Me.picSendRecive.TabStop = False
        '
        'tpRead
        '
        Me.tpRead.AccessibleDescription = Nothing
        Me.tpRead.AccessibleName = Nothing
        resources.ApplyResources(Me.tpRead, "tpRead")
        Me.tpRead.BackColor = System.Drawing.Color.Transparent
        Me.tpRead.BackgroundImage = Nothing
        Me.tpRead.Controls.Add(Me.lblSpFonts)
        Me.tpRead.Controls.Add(Me.lblspNews)
        Me.tpRead.Controls.Add(Me.lblSpReading)
        Me.tpRead.Controls.Add(Me.btnFonts)
        Me.tpRead.Controls.Add(Me.cmbhighlight)
        Me.tpRead.Controls.Add(Me.lblInfoFonts)
        Me.tpRead.Controls.Add(Me.lblHighlight)
        Me.tpRead.Controls.Add(Me.nudMarkMessage)
        Me.tpRead.Controls.Add(Me.chbAutomaticallyExpand)
        Me.tpRead.Controls.Add(Me.chbMarkmessagread)
        Me.tpRead.Controls.Add(Me.lblHeaders)
        Me.tpRead.Controls.Add(Me.nudGetHeaders)
        Me.tpRead.Controls.Add(Me.chbGet)
        Me.tpRead.Controls.Add(Me.chbMarkAllMessage)
        Me.tpRead.Controls.Add(Me.chbShowToolTips)
        Me.tpRead.Controls.Add(Me.chbReadallmessage)
        Me.tpRead.Controls.Add(Me.chbAutomaticallyDawnload)
        Me.tpRead.Controls.Add(Me.lblSeconds)
        Me.tpRead.Controls.Add(Me.picFonts)
        Me.tpRead.Controls.Add(Me.picNews)
        Me.tpRead.Controls.Add(Me.picReading)
        Me.tpRead.Controls.Add(Me.lblfonts)
        Me.tpRead.Controls.Add(Me.lblNews)
        Me.tpRead.Controls.Add(Me.lblReadingMessage)
        Me.tpRead.Controls.Add(Me.btnInternationalSettings)
        Me.tpRead.Font = Nothing
        Me.tpRead.Name = "tpRead"
        Me.tpRead.UseVisualStyleBackColor = True
        '
        'lblSpFonts
        '
        Me.lblSpFonts.AccessibleDescription = Nothing
        Me.lblSpFonts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpFonts, "lblSpFonts")
        Me.lblSpFonts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpFonts.Font = Nothing
        Me.lblSpFonts.Name = "lblSpFonts"
        '
        'lblspNews
        '
        Me.lblspNews.AccessibleDescription = Nothing
        Me.lblspNews.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspNews, "lblspNews")
        Me.lblspNews.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspNews.Font = Nothing
        Me.lblspNews.Name = "lblspNews"
        '
        'lblSpReading
        '
        Me.lblSpReading.AccessibleDescription = Nothing
        Me.lblSpReading.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpReading, "lblSpReading")
        Me.lblSpReading.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpReading.Font = Nothing
        Me.lblSpReading.Name = "lblSpReading"
        '
        'btnFonts
        '
        Me.btnFonts.AccessibleDescription = Nothing
        Me.btnFonts.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFonts, "btnFonts")
        Me.btnFonts.BackColor = System.Drawing.SystemColors.Control
        Me.btnFonts.BackgroundImage = Nothing
        Me.btnFonts.Font = Nothing
        Me.btnFonts.Name = "btnFonts"
        Me.btnFonts.UseVisualStyleBackColor = False
        '
        'cmbhighlight
        '
        Me.cmbhighlight.AccessibleDescription = Nothing
        Me.cmbhighlight.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbhighlight, "cmbhighlight")
        Me.cmbhighlight.BackgroundImage = Nothing
        Me.cmbhighlight.Font = Nothing
        Me.cmbhighlight.Name = "cmbhighlight"
        '
        'lblInfoFonts
        '
        Me.lblInfoFonts.AccessibleDescription = Nothing
        Me.lblInfoFonts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfoFonts, "lblInfoFonts")
        Me.lblInfoFonts.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoFonts.Font = Nothing
        Me.lblInfoFonts.Name = "lblInfoFonts"
        '
        'lblHighlight
        '
        Me.lblHighlight.AccessibleDescription = Nothing
        Me.lblHighlight.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHighlight, "lblHighlight")
        Me.lblHighlight.BackColor = System.Drawing.Color.Transparent
        Me.lblHighlight.Font = Nothing
        Me.lblHighlight.Name = "lblHighlight"
        '
        'nudMarkMessage
        '
        Me.nudMarkMessage.AccessibleDescription = Nothing
        Me.nudMarkMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.nudMarkMessage, "nudMarkMessage")
        Me.nudMarkMessage.Font = Nothing
        Me.nudMarkMessage.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMarkMessage.Name = "nudMarkMessage"
        Me.nudMarkMessage.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'chbAutomaticallyExpand
        '
        Me.chbAutomaticallyExpand.AccessibleDescription = Nothing
        Me.chbAutomaticallyExpand.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAutomaticallyExpand, "chbAutomaticallyExpand")
        Me.chbAutomaticallyExpand.BackColor = System.Drawing.Color.Transparent
        Me.chbAutomaticallyExpand.BackgroundImage = Nothing
        Me.chbAutomaticallyExpand.Font = Nothing
        Me.chbAutomaticallyExpand.Name = "chbAutomaticallyExpand"
        Me.chbAutomaticallyExpand.UseVisualStyleBackColor = False
        '
        'chbMarkmessagread
        '
        Me.chbMarkmessagread.AccessibleDescription = Nothing
        Me.chbMarkmessagread.AccessibleName = Nothing
        resources.ApplyResources(Me.chbMarkmessagread, "chbMarkmessagread")
        Me.chbMarkmessagread.BackColor = System.Drawing.Color.Transparent
        Me.chbMarkmessagread.BackgroundImage = Nothing
        Me.chbMarkmessagread.Font = Nothing
        Me.chbMarkmessagread.Name = "chbMarkmessagread"
        Me.chbMarkmessagread.UseVisualStyleBackColor = False
        '
        'lblHeaders
        '
        Me.lblHeaders.AccessibleDescription = Nothing
        Me.lblHeaders.AccessibleName = Nothing
        resources.ApplyResources(Me.lblHeaders, "lblHeaders")
        Me.lblHeaders.BackColor = System.Drawing.Color.Transparent
        Me.lblHeaders.Font = Nothing
        Me.lblHeaders.Name = "lblHeaders"
        '
        'nudGetHeaders
        '
        Me.nudGetHeaders.AccessibleDescription = Nothing
        Me.nudGetHeaders.AccessibleName = Nothing
        resources.ApplyResources(Me.nudGetHeaders, "nudGetHeaders")
        Me.nudGetHeaders.Font = Nothing
        Me.nudGetHeaders.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudGetHeaders.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudGetHeaders.Name = "nudGetHeaders"
        Me.nudGetHeaders.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'chbGet
        '
        Me.chbGet.AccessibleDescription = Nothing
        Me.chbGet.AccessibleName = Nothing
        resources.ApplyResources(Me.chbGet, "chbGet")
        Me.chbGet.BackColor = System.Drawing.Color.Transparent
        Me.chbGet.BackgroundImage = Nothing
        Me.chbGet.Checked = True
        Me.chbGet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbGet.Font = Nothing
        Me.chbGet.Name = "chbGet"
        Me.chbGet.UseVisualStyleBackColor = False
        '
        'chbMarkAllMessage
        '
        Me.chbMarkAllMessage.AccessibleDescription = Nothing
        Me.chbMarkAllMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbMarkAllMessage, "chbMarkAllMessage")
        Me.chbMarkAllMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbMarkAllMessage.BackgroundImage = Nothing
        Me.chbMarkAllMessage.Font = Nothing
        Me.chbMarkAllMessage.Name = "chbMarkAllMessage"
        Me.chbMarkAllMessage.UseVisualStyleBackColor = False
        '
        'chbShowToolTips
        '
        Me.chbShowToolTips.AccessibleDescription = Nothing
        Me.chbShowToolTips.AccessibleName = Nothing
        resources.ApplyResources(Me.chbShowToolTips, "chbShowToolTips")
        Me.chbShowToolTips.BackColor = System.Drawing.Color.Transparent
        Me.chbShowToolTips.BackgroundImage = Nothing
        Me.chbShowToolTips.Font = Nothing
        Me.chbShowToolTips.Name = "chbShowToolTips"
        Me.chbShowToolTips.UseVisualStyleBackColor = False
        '
        'chbReadallmessage
        '
        Me.chbReadallmessage.AccessibleDescription = Nothing
        Me.chbReadallmessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbReadallmessage, "chbReadallmessage")
        Me.chbReadallmessage.BackColor = System.Drawing.Color.Transparent
        Me.chbReadallmessage.BackgroundImage = Nothing
        Me.chbReadallmessage.Font = Nothing
        Me.chbReadallmessage.Name = "chbReadallmessage"
        Me.chbReadallmessage.UseVisualStyleBackColor = False
        '
        'chbAutomaticallyDawnload
        '
        Me.chbAutomaticallyDawnload.AccessibleDescription = Nothing
        Me.chbAutomaticallyDawnload.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAutomaticallyDawnload, "chbAutomaticallyDawnload")
        Me.chbAutomaticallyDawnload.BackColor = System.Drawing.Color.Transparent
        Me.chbAutomaticallyDawnload.BackgroundImage = Nothing
        Me.chbAutomaticallyDawnload.Font = Nothing
        Me.chbAutomaticallyDawnload.Name = "chbAutomaticallyDawnload"
        Me.chbAutomaticallyDawnload.UseVisualStyleBackColor = False
        '
        'lblSeconds
        '
        Me.lblSeconds.AccessibleDescription = Nothing
        Me.lblSeconds.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSeconds, "lblSeconds")
        Me.lblSeconds.BackColor = System.Drawing.Color.Transparent
        Me.lblSeconds.Font = Nothing
        Me.lblSeconds.Name = "lblSeconds"
        '
        'picFonts
        '
        Me.picFonts.AccessibleDescription = Nothing
        Me.picFonts.AccessibleName = Nothing
        resources.ApplyResources(Me.picFonts, "picFonts")
        Me.picFonts.BackColor = System.Drawing.SystemColors.Control
        Me.picFonts.BackgroundImage = Nothing
        Me.picFonts.Font = Nothing
        Me.picFonts.ImageLocation = Nothing
        Me.picFonts.Name = "picFonts"
        Me.picFonts.TabStop = False
        '
        'picNews
        '
        Me.picNews.AccessibleDescription = Nothing
        Me.picNews.AccessibleName = Nothing
        resources.ApplyResources(Me.picNews, "picNews")
        Me.picNews.BackColor = System.Drawing.SystemColors.Control
        Me.picNews.BackgroundImage = Nothing
        Me.picNews.Font = Nothing
        Me.picNews.ImageLocation = Nothing
        Me.picNews.Name = "picNews"
        Me.picNews.TabStop = False
        '
        'picReading
        '
        Me.picReading.AccessibleDescription = Nothing
        Me.picReading.AccessibleName = Nothing
        resources.ApplyResources(Me.picReading, "picReading")
        Me.picReading.BackgroundImage = Nothing
        Me.picReading.Font = Nothing
        Me.picReading.ImageLocation = Nothing
        Me.picReading.Name = "picReading"
        Me.picReading.TabStop = False
        '
        'lblfonts
        '
        Me.lblfonts.AccessibleDescription = Nothing
        Me.lblfonts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblfonts, "lblfonts")
        Me.lblfonts.BackColor = System.Drawing.SystemColors.Control
        Me.lblfonts.Font = Nothing
        Me.lblfonts.Name = "lblfonts"
        '
        'lblNews
        '
        Me.lblNews.AccessibleDescription = Nothing
        Me.lblNews.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNews, "lblNews")
        Me.lblNews.BackColor = System.Drawing.SystemColors.Control
        Me.lblNews.Font = Nothing
        Me.lblNews.Name = "lblNews"
        '
        'lblReadingMessage
        '
        Me.lblReadingMessage.AccessibleDescription = Nothing
        Me.lblReadingMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblReadingMessage, "lblReadingMessage")
        Me.lblReadingMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblReadingMessage.Font = Nothing
        Me.lblReadingMessage.Name = "lblReadingMessage"
        '
        'btnInternationalSettings
        '
        Me.btnInternationalSettings.AccessibleDescription = Nothing
        Me.btnInternationalSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnInternationalSettings, "btnInternationalSettings")
        Me.btnInternationalSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnInternationalSettings.BackgroundImage = Nothing
        Me.btnInternationalSettings.Font = Nothing
        Me.btnInternationalSettings.Name = "btnInternationalSettings"
        Me.btnInternationalSettings.UseVisualStyleBackColor = False
        '
        'tpSignatures
        '
        Me.tpSignatures.AccessibleDescription = Nothing
        Me.tpSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.tpSignatures, "tpSignatures")
        Me.tpSignatures.BackColor = System.Drawing.Color.Transparent
        Me.tpSignatures.BackgroundImage = Nothing
        Me.tpSignatures.Controls.Add(Me.lblspEditSignature)
        Me.tpSignatures.Controls.Add(Me.lblspsignatures)
        Me.tpSignatures.Controls.Add(Me.lblsplSignaturesSettings)
        Me.tpSignatures.Controls.Add(Me.rbFile)
        Me.tpSignatures.Controls.Add(Me.rbText)
        Me.tpSignatures.Controls.Add(Me.txtFileEditSignatures)
        Me.tpSignatures.Controls.Add(Me.lstvEditSignature)
        Me.tpSignatures.Controls.Add(Me.btnRename)
        Me.tpSignatures.Controls.Add(Me.btnRemove)
        Me.tpSignatures.Controls.Add(Me.btnNew)
        Me.tpSignatures.Controls.Add(Me.lstSignatures)
        Me.tpSignatures.Controls.Add(Me.chbDontadd)
        Me.tpSignatures.Controls.Add(Me.chbaddsignatures)
        Me.tpSignatures.Controls.Add(Me.lblEditSignature)
        Me.tpSignatures.Controls.Add(Me.lblSignatures)
        Me.tpSignatures.Controls.Add(Me.lblSignatureSettings)
        Me.tpSignatures.Controls.Add(Me.picEditSignatures)
        Me.tpSignatures.Controls.Add(Me.picSignatures)
        Me.tpSignatures.Controls.Add(Me.btnBrowse)
        Me.tpSignatures.Controls.Add(Me.btnAdvanced)
        Me.tpSignatures.Controls.Add(Me.btnSetAsDefualt)
        Me.tpSignatures.Font = Nothing
        Me.tpSignatures.Name = "tpSignatures"
        Me.tpSignatures.UseVisualStyleBackColor = True
        '
        'lblspEditSignature
        '
        Me.lblspEditSignature.AccessibleDescription = Nothing
        Me.lblspEditSignature.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspEditSignature, "lblspEditSignature")
        Me.lblspEditSignature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspEditSignature.Font = Nothing
        Me.lblspEditSignature.Name = "lblspEditSignature"
        '
        'lblspsignatures
        '
        Me.lblspsignatures.AccessibleDescription = Nothing
        Me.lblspsignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspsignatures, "lblspsignatures")
        Me.lblspsignatures.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspsignatures.Font = Nothing
        Me.lblspsignatures.Name = "lblspsignatures"
        '
        'lblsplSignaturesSettings
        '
        Me.lblsplSignaturesSettings.AccessibleDescription = Nothing
        Me.lblsplSignaturesSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.lblsplSignaturesSettings, "lblsplSignaturesSettings")
        Me.lblsplSignaturesSettings.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsplSignaturesSettings.Font = Nothing
        Me.lblsplSignaturesSettings.Name = "lblsplSignaturesSettings"
        '
        'rbFile
        '
        Me.rbFile.AccessibleDescription = Nothing
        Me.rbFile.AccessibleName = Nothing
        resources.ApplyResources(Me.rbFile, "rbFile")
        Me.rbFile.BackColor = System.Drawing.Color.Transparent
        Me.rbFile.BackgroundImage = Nothing
        Me.rbFile.Font = Nothing
        Me.rbFile.Name = "rbFile"
        Me.rbFile.UseVisualStyleBackColor = False
        '
        'rbText
        '
        Me.rbText.AccessibleDescription = Nothing
        Me.rbText.AccessibleName = Nothing
        resources.ApplyResources(Me.rbText, "rbText")
        Me.rbText.BackColor = System.Drawing.Color.Transparent
        Me.rbText.BackgroundImage = Nothing
        Me.rbText.Font = Nothing
        Me.rbText.Name = "rbText"
        Me.rbText.UseVisualStyleBackColor = False
        '
        'txtFileEditSignatures
        '
        Me.txtFileEditSignatures.AccessibleDescription = Nothing
        Me.txtFileEditSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFileEditSignatures, "txtFileEditSignatures")
        Me.txtFileEditSignatures.BackgroundImage = Nothing
        Me.txtFileEditSignatures.Font = Nothing
        Me.txtFileEditSignatures.Name = "txtFileEditSignatures"
        '
        'lstvEditSignature
        '
        Me.lstvEditSignature.AccessibleDescription = Nothing
        Me.lstvEditSignature.AccessibleName = Nothing
        resources.ApplyResources(Me.lstvEditSignature, "lstvEditSignature")
        Me.lstvEditSignature.BackgroundImage = Nothing
        Me.lstvEditSignature.Font = Nothing
        Me.lstvEditSignature.Name = "lstvEditSignature"
        Me.lstvEditSignature.UseCompatibleStateImageBehavior = False
        '
        'btnRename
        '
        Me.btnRename.AccessibleDescription = Nothing
        Me.btnRename.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRename, "btnRename")
        Me.btnRename.BackColor = System.Drawing.SystemColors.Control
        Me.btnRename.BackgroundImage = Nothing
        Me.btnRename.Font = Nothing
        Me.btnRename.Name = "btnRename"
        Me.btnRename.UseVisualStyleBackColor = False
        '
        'btnRemove
        '
        Me.btnRemove.AccessibleDescription = Nothing
        Me.btnRemove.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRemove, "btnRemove")
        Me.btnRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnRemove.BackgroundImage = Nothing
        Me.btnRemove.Font = Nothing
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'btnNew
        '
        Me.btnNew.AccessibleDescription = Nothing
        Me.btnNew.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNew, "btnNew")
        Me.btnNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnNew.BackgroundImage = Nothing
        Me.btnNew.Font = Nothing
        Me.btnNew.Name = "btnNew"
        Me.btnNew.UseVisualStyleBackColor = False
        '
        'lstSignatures
        '
        Me.lstSignatures.AccessibleDescription = Nothing
        Me.lstSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.lstSignatures, "lstSignatures")
        Me.lstSignatures.BackgroundImage = Nothing
        Me.lstSignatures.Font = Nothing
        Me.lstSignatures.Name = "lstSignatures"
        Me.lstSignatures.UseCompatibleStateImageBehavior = False
        '
        'chbDontadd
        '
        Me.chbDontadd.AccessibleDescription = Nothing
        Me.chbDontadd.AccessibleName = Nothing
        resources.ApplyResources(Me.chbDontadd, "chbDontadd")
        Me.chbDontadd.BackColor = System.Drawing.Color.Transparent
        Me.chbDontadd.BackgroundImage = Nothing
        Me.chbDontadd.Font = Nothing
        Me.chbDontadd.Name = "chbDontadd"
        Me.chbDontadd.UseVisualStyleBackColor = False
        '
        'chbaddsignatures
        '
        Me.chbaddsignatures.AccessibleDescription = Nothing
        Me.chbaddsignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.chbaddsignatures, "chbaddsignatures")
        Me.chbaddsignatures.BackColor = System.Drawing.Color.Transparent
        Me.chbaddsignatures.BackgroundImage = Nothing
        Me.chbaddsignatures.Font = Nothing
        Me.chbaddsignatures.Name = "chbaddsignatures"
        Me.chbaddsignatures.UseVisualStyleBackColor = False
        '
        'lblEditSignature
        '
        Me.lblEditSignature.AccessibleDescription = Nothing
        Me.lblEditSignature.AccessibleName = Nothing
        resources.ApplyResources(Me.lblEditSignature, "lblEditSignature")
        Me.lblEditSignature.BackColor = System.Drawing.Color.Transparent
        Me.lblEditSignature.Font = Nothing
        Me.lblEditSignature.Name = "lblEditSignature"
        '
        'lblSignatures
        '
        Me.lblSignatures.AccessibleDescription = Nothing
        Me.lblSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSignatures, "lblSignatures")
        Me.lblSignatures.BackColor = System.Drawing.Color.Transparent
        Me.lblSignatures.Font = Nothing
        Me.lblSignatures.Name = "lblSignatures"
        '
        'lblSignatureSettings
        '
        Me.lblSignatureSettings.AccessibleDescription = Nothing
        Me.lblSignatureSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSignatureSettings, "lblSignatureSettings")
        Me.lblSignatureSettings.BackColor = System.Drawing.Color.Transparent
        Me.lblSignatureSettings.Font = Nothing
        Me.lblSignatureSettings.Name = "lblSignatureSettings"
        '
        'picEditSignatures
        '
        Me.picEditSignatures.AccessibleDescription = Nothing
        Me.picEditSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.picEditSignatures, "picEditSignatures")
        Me.picEditSignatures.BackColor = System.Drawing.Color.Transparent
        Me.picEditSignatures.BackgroundImage = Nothing
        Me.picEditSignatures.Font = Nothing
        Me.picEditSignatures.ImageLocation = Nothing
        Me.picEditSignatures.Name = "picEditSignatures"
        Me.picEditSignatures.TabStop = False
        '
        'picSignatures
        '
        Me.picSignatures.AccessibleDescription = Nothing
        Me.picSignatures.AccessibleName = Nothing
        resources.ApplyResources(Me.picSignatures, "picSignatures")
        Me.picSignatures.BackColor = System.Drawing.SystemColors.Control
        Me.picSignatures.BackgroundImage = Nothing
        Me.picSignatures.Font = Nothing
        Me.picSignatures.ImageLocation = Nothing
        Me.picSignatures.Name = "picSignatures"
        Me.picSignatures.TabStop = False
        '
        'btnBrowse
        '
        Me.btnBrowse.AccessibleDescription = Nothing
        Me.btnBrowse.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBrowse, "btnBrowse")
        Me.btnBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.btnBrowse.BackgroundImage = Nothing
        Me.btnBrowse.Font = Nothing
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.UseVisualStyleBackColor = False
        '
        'btnAdvanced
        '
        Me.btnAdvanced.AccessibleDescription = Nothing
        Me.btnAdvanced.AccessibleName = Nothing
        resources.ApplyResources(Me.btnAdvanced, "btnAdvanced")
        Me.btnAdvanced.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdvanced.BackgroundImage = Nothing
        Me.btnAdvanced.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAdvanced.Font = Nothing
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.UseVisualStyleBackColor = False
        '
        'btnSetAsDefualt
        '
        Me.btnSetAsDefualt.AccessibleDescription = Nothing
        Me.btnSetAsDefualt.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSetAsDefualt, "btnSetAsDefualt")
        Me.btnSetAsDefualt.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetAsDefualt.BackgroundImage = Nothing
        Me.btnSetAsDefualt.Font = Nothing
        Me.btnSetAsDefualt.Name = "btnSetAsDefualt"
        Me.btnSetAsDefualt.UseVisualStyleBackColor = False
        '
        'tpSend
        '
        Me.tpSend.AccessibleDescription = Nothing
        Me.tpSend.AccessibleName = Nothing
        resources.ApplyResources(Me.tpSend, "tpSend")
        Me.tpSend.BackColor = System.Drawing.Color.Transparent
        Me.tpSend.BackgroundImage = Nothing
        Me.tpSend.Controls.Add(Me.lblspNewsSending)
        Me.tpSend.Controls.Add(Me.lblspMail)
        Me.tpSend.Controls.Add(Me.lblSPSending)
        Me.tpSend.Controls.Add(Me.rbNewsPlainText)
        Me.tpSend.Controls.Add(Me.rbNewsHTML)
        Me.tpSend.Controls.Add(Me.rbMailPlainText)
        Me.tpSend.Controls.Add(Me.rbMailHTML)
        Me.tpSend.Controls.Add(Me.btnNewsPlainTextSettings)
        Me.tpSend.Controls.Add(Me.btnNewsHTMLSettings)
        Me.tpSend.Controls.Add(Me.btnMailPalinTextSettings)
        Me.tpSend.Controls.Add(Me.btnMailHTMLSettings)
        Me.tpSend.Controls.Add(Me.btnSendInternationalSettings)
        Me.tpSend.Controls.Add(Me.lblNewsSending)
        Me.tpSend.Controls.Add(Me.lblMailSending)
        Me.tpSend.Controls.Add(Me.lblSending)
        Me.tpSend.Controls.Add(Me.picNewsSending)
        Me.tpSend.Controls.Add(Me.picMailSending)
        Me.tpSend.Controls.Add(Me.picSending)
        Me.tpSend.Controls.Add(Me.chbReplaytoMessage)
        Me.tpSend.Controls.Add(Me.chbIncludeMessage)
        Me.tpSend.Controls.Add(Me.chbAutomaticallyCompleteEmail)
        Me.tpSend.Controls.Add(Me.chbAutomaticallyPutPeopole)
        Me.tpSend.Controls.Add(Me.chbSendMessages)
        Me.tpSend.Controls.Add(Me.chbSaveCopy)
        Me.tpSend.Font = Nothing
        Me.tpSend.Name = "tpSend"
        Me.tpSend.UseVisualStyleBackColor = True
        '
        'lblspNewsSending
        '
        Me.lblspNewsSending.AccessibleDescription = Nothing
        Me.lblspNewsSending.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspNewsSending, "lblspNewsSending")
        Me.lblspNewsSending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspNewsSending.Font = Nothing
        Me.lblspNewsSending.Name = "lblspNewsSending"
        '
        'lblspMail
        '
        Me.lblspMail.AccessibleDescription = Nothing
        Me.lblspMail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspMail, "lblspMail")
        Me.lblspMail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspMail.Font = Nothing
        Me.lblspMail.Name = "lblspMail"
        '
        'lblSPSending
        '
        Me.lblSPSending.AccessibleDescription = Nothing
        Me.lblSPSending.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSPSending, "lblSPSending")
        Me.lblSPSending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSPSending.Font = Nothing
        Me.lblSPSending.Name = "lblSPSending"
        '
        'rbNewsPlainText
        '
        Me.rbNewsPlainText.AccessibleDescription = Nothing
        Me.rbNewsPlainText.AccessibleName = Nothing
        resources.ApplyResources(Me.rbNewsPlainText, "rbNewsPlainText")
        Me.rbNewsPlainText.BackColor = System.Drawing.Color.White
        Me.rbNewsPlainText.BackgroundImage = Nothing
        Me.rbNewsPlainText.Font = Nothing
        Me.rbNewsPlainText.Name = "rbNewsPlainText"
        Me.rbNewsPlainText.UseVisualStyleBackColor = False
        '
        'rbNewsHTML
        '
        Me.rbNewsHTML.AccessibleDescription = Nothing
        Me.rbNewsHTML.AccessibleName = Nothing
        resources.ApplyResources(Me.rbNewsHTML, "rbNewsHTML")
        Me.rbNewsHTML.BackColor = System.Drawing.Color.White
        Me.rbNewsHTML.BackgroundImage = Nothing
        Me.rbNewsHTML.Font = Nothing
        Me.rbNewsHTML.Name = "rbNewsHTML"
        Me.rbNewsHTML.UseVisualStyleBackColor = False
        '
        'rbMailPlainText
        '
        Me.rbMailPlainText.AccessibleDescription = Nothing
        Me.rbMailPlainText.AccessibleName = Nothing
        resources.ApplyResources(Me.rbMailPlainText, "rbMailPlainText")
        Me.rbMailPlainText.BackColor = System.Drawing.Color.White
        Me.rbMailPlainText.BackgroundImage = Nothing
        Me.rbMailPlainText.Font = Nothing
        Me.rbMailPlainText.Name = "rbMailPlainText"
        Me.rbMailPlainText.UseVisualStyleBackColor = False
        '
        'rbMailHTML
        '
        Me.rbMailHTML.AccessibleDescription = Nothing
        Me.rbMailHTML.AccessibleName = Nothing
        resources.ApplyResources(Me.rbMailHTML, "rbMailHTML")
        Me.rbMailHTML.BackColor = System.Drawing.Color.White
        Me.rbMailHTML.BackgroundImage = Nothing
        Me.rbMailHTML.Checked = True
        Me.rbMailHTML.Font = Nothing
        Me.rbMailHTML.Name = "rbMailHTML"
        Me.rbMailHTML.TabStop = True
        Me.rbMailHTML.UseVisualStyleBackColor = False
        '
        'btnNewsPlainTextSettings
        '
        Me.btnNewsPlainTextSettings.AccessibleDescription = Nothing
        Me.btnNewsPlainTextSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsPlainTextSettings, "btnNewsPlainTextSettings")
        Me.btnNewsPlainTextSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnNewsPlainTextSettings.BackgroundImage = Nothing
        Me.btnNewsPlainTextSettings.Font = Nothing
        Me.btnNewsPlainTextSettings.Name = "btnNewsPlainTextSettings"
        Me.btnNewsPlainTextSettings.UseVisualStyleBackColor = False
        '
        'btnNewsHTMLSettings
        '
        Me.btnNewsHTMLSettings.AccessibleDescription = Nothing
        Me.btnNewsHTMLSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewsHTMLSettings, "btnNewsHTMLSettings")
        Me.btnNewsHTMLSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnNewsHTMLSettings.BackgroundImage = Nothing
        Me.btnNewsHTMLSettings.Font = Nothing
        Me.btnNewsHTMLSettings.Name = "btnNewsHTMLSettings"
        Me.btnNewsHTMLSettings.UseVisualStyleBackColor = False
        '
        'btnMailPalinTextSettings
        '
        Me.btnMailPalinTextSettings.AccessibleDescription = Nothing
        Me.btnMailPalinTextSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMailPalinTextSettings, "btnMailPalinTextSettings")
        Me.btnMailPalinTextSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnMailPalinTextSettings.BackgroundImage = Nothing
        Me.btnMailPalinTextSettings.Font = Nothing
        Me.btnMailPalinTextSettings.Name = "btnMailPalinTextSettings"
        Me.btnMailPalinTextSettings.UseVisualStyleBackColor = False
        '
        'btnMailHTMLSettings
        '
        Me.btnMailHTMLSettings.AccessibleDescription = Nothing
        Me.btnMailHTMLSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnMailHTMLSettings, "btnMailHTMLSettings")
        Me.btnMailHTMLSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnMailHTMLSettings.BackgroundImage = Nothing
        Me.btnMailHTMLSettings.Font = Nothing
        Me.btnMailHTMLSettings.Name = "btnMailHTMLSettings"
        Me.btnMailHTMLSettings.UseVisualStyleBackColor = False
        '
        'btnSendInternationalSettings
        '
        Me.btnSendInternationalSettings.AccessibleDescription = Nothing
        Me.btnSendInternationalSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendInternationalSettings, "btnSendInternationalSettings")
        Me.btnSendInternationalSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnSendInternationalSettings.BackgroundImage = Nothing
        Me.btnSendInternationalSettings.Font = Nothing
        Me.btnSendInternationalSettings.Name = "btnSendInternationalSettings"
        Me.btnSendInternationalSettings.UseVisualStyleBackColor = False
        '
        'lblNewsSending
        '
        Me.lblNewsSending.AccessibleDescription = Nothing
        Me.lblNewsSending.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNewsSending, "lblNewsSending")
        Me.lblNewsSending.BackColor = System.Drawing.Color.White
        Me.lblNewsSending.Font = Nothing
        Me.lblNewsSending.Name = "lblNewsSending"
        '
        'lblMailSending
        '
        Me.lblMailSending.AccessibleDescription = Nothing
        Me.lblMailSending.AccessibleName = Nothing
        resources.ApplyResources(Me.lblMailSending, "lblMailSending")
        Me.lblMailSending.BackColor = System.Drawing.Color.White
        Me.lblMailSending.Font = Nothing
        Me.lblMailSending.Name = "lblMailSending"
        '
        'lblSending
        '
        Me.lblSending.AccessibleDescription = Nothing
        Me.lblSending.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSending, "lblSending")
        Me.lblSending.BackColor = System.Drawing.SystemColors.Control
        Me.lblSending.Font = Nothing
        Me.lblSending.Name = "lblSending"
        '
        'picNewsSending
        '
        Me.picNewsSending.AccessibleDescription = Nothing
        Me.picNewsSending.AccessibleName = Nothing
        resources.ApplyResources(Me.picNewsSending, "picNewsSending")
        Me.picNewsSending.BackColor = System.Drawing.SystemColors.Control
        Me.picNewsSending.BackgroundImage = Nothing
        Me.picNewsSending.Font = Nothing
        Me.picNewsSending.ImageLocation = Nothing
        Me.picNewsSending.Name = "picNewsSending"
        Me.picNewsSending.TabStop = False
        '
        'picMailSending
        '
        Me.picMailSending.AccessibleDescription = Nothing
        Me.picMailSending.AccessibleName = Nothing
        resources.ApplyResources(Me.picMailSending, "picMailSending")
        Me.picMailSending.BackColor = System.Drawing.SystemColors.Control
        Me.picMailSending.BackgroundImage = Nothing
        Me.picMailSending.Font = Nothing
        Me.picMailSending.ImageLocation = Nothing
        Me.picMailSending.Name = "picMailSending"
        Me.picMailSending.TabStop = False
        '
        'picSending
        '
        Me.picSending.AccessibleDescription = Nothing
        Me.picSending.AccessibleName = Nothing
        resources.ApplyResources(Me.picSending, "picSending")
        Me.picSending.BackColor = System.Drawing.SystemColors.Control
        Me.picSending.BackgroundImage = Nothing
        Me.picSending.Font = Nothing
        Me.picSending.ImageLocation = Nothing
        Me.picSending.Name = "picSending"
        Me.picSending.TabStop = False
        '
        'chbReplaytoMessage
        '
        Me.chbReplaytoMessage.AccessibleDescription = Nothing
        Me.chbReplaytoMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbReplaytoMessage, "chbReplaytoMessage")
        Me.chbReplaytoMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbReplaytoMessage.BackgroundImage = Nothing
        Me.chbReplaytoMessage.Checked = True
        Me.chbReplaytoMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbReplaytoMessage.Font = Nothing
        Me.chbReplaytoMessage.Name = "chbReplaytoMessage"
        Me.chbReplaytoMessage.UseVisualStyleBackColor = False
        '
        'chbIncludeMessage
        '
        Me.chbIncludeMessage.AccessibleDescription = Nothing
        Me.chbIncludeMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbIncludeMessage, "chbIncludeMessage")
        Me.chbIncludeMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbIncludeMessage.BackgroundImage = Nothing
        Me.chbIncludeMessage.Checked = True
        Me.chbIncludeMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbIncludeMessage.Font = Nothing
        Me.chbIncludeMessage.Name = "chbIncludeMessage"
        Me.chbIncludeMessage.UseVisualStyleBackColor = False
        '
        'chbAutomaticallyCompleteEmail
        '
        Me.chbAutomaticallyCompleteEmail.AccessibleDescription = Nothing
        Me.chbAutomaticallyCompleteEmail.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAutomaticallyCompleteEmail, "chbAutomaticallyCompleteEmail")
        Me.chbAutomaticallyCompleteEmail.BackColor = System.Drawing.Color.Transparent
        Me.chbAutomaticallyCompleteEmail.BackgroundImage = Nothing
        Me.chbAutomaticallyCompleteEmail.Checked = True
        Me.chbAutomaticallyCompleteEmail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbAutomaticallyCompleteEmail.Font = Nothing
        Me.chbAutomaticallyCompleteEmail.Name = "chbAutomaticallyCompleteEmail"
        Me.chbAutomaticallyCompleteEmail.UseVisualStyleBackColor = False
        '
        'chbAutomaticallyPutPeopole
        '
        Me.chbAutomaticallyPutPeopole.AccessibleDescription = Nothing
        Me.chbAutomaticallyPutPeopole.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAutomaticallyPutPeopole, "chbAutomaticallyPutPeopole")
        Me.chbAutomaticallyPutPeopole.BackColor = System.Drawing.Color.Transparent
        Me.chbAutomaticallyPutPeopole.BackgroundImage = Nothing
        Me.chbAutomaticallyPutPeopole.Checked = True
        Me.chbAutomaticallyPutPeopole.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbAutomaticallyPutPeopole.Font = Nothing
        Me.chbAutomaticallyPutPeopole.Name = "chbAutomaticallyPutPeopole"
        Me.chbAutomaticallyPutPeopole.UseVisualStyleBackColor = False
        '
        'chbSendMessages
        '
        Me.chbSendMessages.AccessibleDescription = Nothing
        Me.chbSendMessages.AccessibleName = Nothing
        resources.ApplyResources(Me.chbSendMessages, "chbSendMessages")
        Me.chbSendMessages.BackColor = System.Drawing.Color.Transparent
        Me.chbSendMessages.BackgroundImage = Nothing
        Me.chbSendMessages.Checked = True
        Me.chbSendMessages.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSendMessages.Font = Nothing
        Me.chbSendMessages.Name = "chbSendMessages"
        Me.chbSendMessages.UseVisualStyleBackColor = False
        '
        'chbSaveCopy
        '
        Me.chbSaveCopy.AccessibleDescription = Nothing
        Me.chbSaveCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.chbSaveCopy, "chbSaveCopy")
        Me.chbSaveCopy.BackColor = System.Drawing.Color.Transparent
        Me.chbSaveCopy.BackgroundImage = Nothing
        Me.chbSaveCopy.Checked = True
        Me.chbSaveCopy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSaveCopy.Font = Nothing
        Me.chbSaveCopy.Name = "chbSaveCopy"
        Me.chbSaveCopy.UseVisualStyleBackColor = False
        '
        'tpConnection
        '
        Me.tpConnection.AccessibleDescription = Nothing
        Me.tpConnection.AccessibleName = Nothing
        resources.ApplyResources(Me.tpConnection, "tpConnection")
        Me.tpConnection.BackColor = System.Drawing.Color.Transparent
        Me.tpConnection.BackgroundImage = Nothing
        Me.tpConnection.Controls.Add(Me.lblspInternetConection)
        Me.tpConnection.Controls.Add(Me.lblSpDialUp)
        Me.tpConnection.Controls.Add(Me.lblClickTheButton)
        Me.tpConnection.Controls.Add(Me.chbHangup)
        Me.tpConnection.Controls.Add(Me.chbAskBefore)
        Me.tpConnection.Controls.Add(Me.lblInternetConectionSetting)
        Me.tpConnection.Controls.Add(Me.lblDailUP)
        Me.tpConnection.Controls.Add(Me.picInternetConection)
        Me.tpConnection.Controls.Add(Me.picDialUp)
        Me.tpConnection.Controls.Add(Me.btnChange)
        Me.tpConnection.Controls.Add(Me.lblInternetConectioninfo)
        Me.tpConnection.Font = Nothing
        Me.tpConnection.Name = "tpConnection"
        Me.tpConnection.UseVisualStyleBackColor = True
        '
        'lblspInternetConection
        '
        Me.lblspInternetConection.AccessibleDescription = Nothing
        Me.lblspInternetConection.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspInternetConection, "lblspInternetConection")
        Me.lblspInternetConection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspInternetConection.Font = Nothing
        Me.lblspInternetConection.Name = "lblspInternetConection"
        '
        'lblSpDialUp
        '
        Me.lblSpDialUp.AccessibleDescription = Nothing
        Me.lblSpDialUp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpDialUp, "lblSpDialUp")
        Me.lblSpDialUp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpDialUp.Font = Nothing
        Me.lblSpDialUp.Name = "lblSpDialUp"
        '
        'lblClickTheButton
        '
        Me.lblClickTheButton.AccessibleDescription = Nothing
        Me.lblClickTheButton.AccessibleName = Nothing
        resources.ApplyResources(Me.lblClickTheButton, "lblClickTheButton")
        Me.lblClickTheButton.BackColor = System.Drawing.Color.White
        Me.lblClickTheButton.Font = Nothing
        Me.lblClickTheButton.Name = "lblClickTheButton"
        '
        'chbHangup
        '
        Me.chbHangup.AccessibleDescription = Nothing
        Me.chbHangup.AccessibleName = Nothing
        resources.ApplyResources(Me.chbHangup, "chbHangup")
        Me.chbHangup.BackColor = System.Drawing.Color.White
        Me.chbHangup.BackgroundImage = Nothing
        Me.chbHangup.Font = Nothing
        Me.chbHangup.Name = "chbHangup"
        Me.chbHangup.UseVisualStyleBackColor = False
        '
        'chbAskBefore
        '
        Me.chbAskBefore.AccessibleDescription = Nothing
        Me.chbAskBefore.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAskBefore, "chbAskBefore")
        Me.chbAskBefore.BackColor = System.Drawing.Color.White
        Me.chbAskBefore.BackgroundImage = Nothing
        Me.chbAskBefore.Font = Nothing
        Me.chbAskBefore.Name = "chbAskBefore"
        Me.chbAskBefore.UseVisualStyleBackColor = False
        '
        'lblInternetConectionSetting
        '
        Me.lblInternetConectionSetting.AccessibleDescription = Nothing
        Me.lblInternetConectionSetting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInternetConectionSetting, "lblInternetConectionSetting")
        Me.lblInternetConectionSetting.BackColor = System.Drawing.Color.White
        Me.lblInternetConectionSetting.Font = Nothing
        Me.lblInternetConectionSetting.Name = "lblInternetConectionSetting"
        '
        'lblDailUP
        '
        Me.lblDailUP.AccessibleDescription = Nothing
        Me.lblDailUP.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDailUP, "lblDailUP")
        Me.lblDailUP.BackColor = System.Drawing.SystemColors.Control
        Me.lblDailUP.Font = Nothing
        Me.lblDailUP.Name = "lblDailUP"
        '
        'picInternetConection
        '
        Me.picInternetConection.AccessibleDescription = Nothing
        Me.picInternetConection.AccessibleName = Nothing
        resources.ApplyResources(Me.picInternetConection, "picInternetConection")
        Me.picInternetConection.BackColor = System.Drawing.SystemColors.Control
        Me.picInternetConection.BackgroundImage = Nothing
        Me.picInternetConection.Font = Nothing
        Me.picInternetConection.ImageLocation = Nothing
        Me.picInternetConection.Name = "picInternetConection"
        Me.picInternetConection.TabStop = False
        '
        'picDialUp
        '
        Me.picDialUp.AccessibleDescription = Nothing
        Me.picDialUp.AccessibleName = Nothing
        resources.ApplyResources(Me.picDialUp, "picDialUp")
        Me.picDialUp.BackColor = System.Drawing.SystemColors.Control
        Me.picDialUp.BackgroundImage = Nothing
        Me.picDialUp.Font = Nothing
        Me.picDialUp.ImageLocation = Nothing
        Me.picDialUp.Name = "picDialUp"
        Me.picDialUp.TabStop = False
        '
        'btnChange
        '
        Me.btnChange.AccessibleDescription = Nothing
        Me.btnChange.AccessibleName = Nothing
        resources.ApplyResources(Me.btnChange, "btnChange")
        Me.btnChange.BackColor = System.Drawing.SystemColors.Control
        Me.btnChange.BackgroundImage = Nothing
        Me.btnChange.Font = Nothing
        Me.btnChange.Name = "btnChange"
        Me.btnChange.UseVisualStyleBackColor = False
        '
        'lblInternetConectioninfo
        '
        Me.lblInternetConectioninfo.AccessibleDescription = Nothing
        Me.lblInternetConectioninfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInternetConectioninfo, "lblInternetConectioninfo")
        Me.lblInternetConectioninfo.BackColor = System.Drawing.Color.White
        Me.lblInternetConectioninfo.Font = Nothing
        Me.lblInternetConectioninfo.Name = "lblInternetConectioninfo"
        '
        'tpSpelling
        '
        Me.tpSpelling.AccessibleDescription = Nothing
        Me.tpSpelling.AccessibleName = Nothing
        resources.ApplyResources(Me.tpSpelling, "tpSpelling")
        Me.tpSpelling.BackColor = System.Drawing.Color.Transparent
        Me.tpSpelling.BackgroundImage = Nothing
        Me.tpSpelling.Controls.Add(Me.lblSpLanguage)
        Me.tpSpelling.Controls.Add(Me.lblspSettingLanguage)
        Me.tpSpelling.Controls.Add(Me.lblLanguage)
        Me.tpSpelling.Controls.Add(Me.lblWhenCheckingSpelling)
        Me.tpSpelling.Controls.Add(Me.lblSettingLanguage)
        Me.tpSpelling.Controls.Add(Me.btnEditCustomeDictionary)
        Me.tpSpelling.Controls.Add(Me.cmbLanguage)
        Me.tpSpelling.Controls.Add(Me.chbInternetAddress)
        Me.tpSpelling.Controls.Add(Me.chbOriginalText)
        Me.tpSpelling.Controls.Add(Me.chbWordsWitNumbers)
        Me.tpSpelling.Controls.Add(Me.chbWordsUPPERCASE)
        Me.tpSpelling.Controls.Add(Me.chbSuggestreplacments)
        Me.tpSpelling.Controls.Add(Me.chbAlwayscheckspellings)
        Me.tpSpelling.Controls.Add(Me.picLanguage)
        Me.tpSpelling.Controls.Add(Me.picCheckingSpilling)
        Me.tpSpelling.Controls.Add(Me.picSetting)
        Me.tpSpelling.Controls.Add(Me.lblspWhenCheckingSpeling)
        Me.tpSpelling.Font = Nothing
        Me.tpSpelling.Name = "tpSpelling"
        Me.tpSpelling.UseVisualStyleBackColor = True
        '
        'lblSpLanguage
        '
        Me.lblSpLanguage.AccessibleDescription = Nothing
        Me.lblSpLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpLanguage, "lblSpLanguage")
        Me.lblSpLanguage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpLanguage.Font = Nothing
        Me.lblSpLanguage.Name = "lblSpLanguage"
        '
        'lblspSettingLanguage
        '
        Me.lblspSettingLanguage.AccessibleDescription = Nothing
        Me.lblspSettingLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspSettingLanguage, "lblspSettingLanguage")
        Me.lblspSettingLanguage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspSettingLanguage.Font = Nothing
        Me.lblspSettingLanguage.Name = "lblspSettingLanguage"
        '
        'lblLanguage
        '
        Me.lblLanguage.AccessibleDescription = Nothing
        Me.lblLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblLanguage, "lblLanguage")
        Me.lblLanguage.BackColor = System.Drawing.Color.Transparent
        Me.lblLanguage.Font = Nothing
        Me.lblLanguage.Name = "lblLanguage"
        '
        'lblWhenCheckingSpelling
        '
        Me.lblWhenCheckingSpelling.AccessibleDescription = Nothing
        Me.lblWhenCheckingSpelling.AccessibleName = Nothing
        resources.ApplyResources(Me.lblWhenCheckingSpelling, "lblWhenCheckingSpelling")
        Me.lblWhenCheckingSpelling.BackColor = System.Drawing.Color.Transparent
        Me.lblWhenCheckingSpelling.Font = Nothing
        Me.lblWhenCheckingSpelling.Name = "lblWhenCheckingSpelling"
        '
        'lblSettingLanguage
        '
        Me.lblSettingLanguage.AccessibleDescription = Nothing
        Me.lblSettingLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSettingLanguage, "lblSettingLanguage")
        Me.lblSettingLanguage.BackColor = System.Drawing.Color.Transparent
        Me.lblSettingLanguage.Font = Nothing
        Me.lblSettingLanguage.Name = "lblSettingLanguage"
        '
        'btnEditCustomeDictionary
        '
        Me.btnEditCustomeDictionary.AccessibleDescription = Nothing
        Me.btnEditCustomeDictionary.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEditCustomeDictionary, "btnEditCustomeDictionary")
        Me.btnEditCustomeDictionary.BackColor = System.Drawing.SystemColors.Control
        Me.btnEditCustomeDictionary.BackgroundImage = Nothing
        Me.btnEditCustomeDictionary.Font = Nothing
        Me.btnEditCustomeDictionary.Name = "btnEditCustomeDictionary"
        Me.btnEditCustomeDictionary.UseVisualStyleBackColor = False
        '
        'cmbLanguage
        '
        Me.cmbLanguage.AccessibleDescription = Nothing
        Me.cmbLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbLanguage, "cmbLanguage")
        Me.cmbLanguage.BackColor = System.Drawing.SystemColors.Control
        Me.cmbLanguage.BackgroundImage = Nothing
        Me.cmbLanguage.Font = Nothing
        Me.cmbLanguage.Name = "cmbLanguage"
        '
        'chbInternetAddress
        '
        Me.chbInternetAddress.AccessibleDescription = Nothing
        Me.chbInternetAddress.AccessibleName = Nothing
        resources.ApplyResources(Me.chbInternetAddress, "chbInternetAddress")
        Me.chbInternetAddress.BackColor = System.Drawing.Color.Transparent
        Me.chbInternetAddress.BackgroundImage = Nothing
        Me.chbInternetAddress.Font = Nothing
        Me.chbInternetAddress.Name = "chbInternetAddress"
        Me.chbInternetAddress.UseVisualStyleBackColor = False
        '
        'chbOriginalText
        '
        Me.chbOriginalText.AccessibleDescription = Nothing
        Me.chbOriginalText.AccessibleName = Nothing
        resources.ApplyResources(Me.chbOriginalText, "chbOriginalText")
        Me.chbOriginalText.BackColor = System.Drawing.Color.Transparent
        Me.chbOriginalText.BackgroundImage = Nothing
        Me.chbOriginalText.Font = Nothing
        Me.chbOriginalText.Name = "chbOriginalText"
        Me.chbOriginalText.UseVisualStyleBackColor = False
        '
        'chbWordsWitNumbers
        '
        Me.chbWordsWitNumbers.AccessibleDescription = Nothing
        Me.chbWordsWitNumbers.AccessibleName = Nothing
        resources.ApplyResources(Me.chbWordsWitNumbers, "chbWordsWitNumbers")
        Me.chbWordsWitNumbers.BackColor = System.Drawing.Color.Transparent
        Me.chbWordsWitNumbers.BackgroundImage = Nothing
        Me.chbWordsWitNumbers.Font = Nothing
        Me.chbWordsWitNumbers.Name = "chbWordsWitNumbers"
        Me.chbWordsWitNumbers.UseVisualStyleBackColor = False
        '
        'chbWordsUPPERCASE
        '
        Me.chbWordsUPPERCASE.AccessibleDescription = Nothing
        Me.chbWordsUPPERCASE.AccessibleName = Nothing
        resources.ApplyResources(Me.chbWordsUPPERCASE, "chbWordsUPPERCASE")
        Me.chbWordsUPPERCASE.BackColor = System.Drawing.Color.Transparent
        Me.chbWordsUPPERCASE.BackgroundImage = Nothing
        Me.chbWordsUPPERCASE.Font = Nothing
        Me.chbWordsUPPERCASE.Name = "chbWordsUPPERCASE"
        Me.chbWordsUPPERCASE.UseVisualStyleBackColor = False
        '
        'chbSuggestreplacments
        '
        Me.chbSuggestreplacments.AccessibleDescription = Nothing
        Me.chbSuggestreplacments.AccessibleName = Nothing
        resources.ApplyResources(Me.chbSuggestreplacments, "chbSuggestreplacments")
        Me.chbSuggestreplacments.BackColor = System.Drawing.Color.Transparent
        Me.chbSuggestreplacments.BackgroundImage = Nothing
        Me.chbSuggestreplacments.Font = Nothing
        Me.chbSuggestreplacments.Name = "chbSuggestreplacments"
        Me.chbSuggestreplacments.UseVisualStyleBackColor = False
        '
        'chbAlwayscheckspellings
        '
        Me.chbAlwayscheckspellings.AccessibleDescription = Nothing
        Me.chbAlwayscheckspellings.AccessibleName = Nothing
        resources.ApplyResources(Me.chbAlwayscheckspellings, "chbAlwayscheckspellings")
        Me.chbAlwayscheckspellings.BackColor = System.Drawing.Color.Transparent
        Me.chbAlwayscheckspellings.BackgroundImage = Nothing
        Me.chbAlwayscheckspellings.Font = Nothing
        Me.chbAlwayscheckspellings.Name = "chbAlwayscheckspellings"
        Me.chbAlwayscheckspellings.UseVisualStyleBackColor = False
        '
        'picLanguage
        '
        Me.picLanguage.AccessibleDescription = Nothing
        Me.picLanguage.AccessibleName = Nothing
        resources.ApplyResources(Me.picLanguage, "picLanguage")
        Me.picLanguage.BackColor = System.Drawing.SystemColors.Control
        Me.picLanguage.BackgroundImage = Nothing
        Me.picLanguage.Font = Nothing
        Me.picLanguage.ImageLocation = Nothing
        Me.picLanguage.Name = "picLanguage"
        Me.picLanguage.TabStop = False
        '
        'picCheckingSpilling
        '
        Me.picCheckingSpilling.AccessibleDescription = Nothing
        Me.picCheckingSpilling.AccessibleName = Nothing
        resources.ApplyResources(Me.picCheckingSpilling, "picCheckingSpilling")
        Me.picCheckingSpilling.BackgroundImage = Nothing
        Me.picCheckingSpilling.Font = Nothing
        Me.picCheckingSpilling.ImageLocation = Nothing
        Me.picCheckingSpilling.Name = "picCheckingSpilling"
        Me.picCheckingSpilling.TabStop = False
        '
        'picSetting
        '
        Me.picSetting.AccessibleDescription = Nothing
        Me.picSetting.AccessibleName = Nothing
        resources.ApplyResources(Me.picSetting, "picSetting")
        Me.picSetting.BackColor = System.Drawing.SystemColors.Control
        Me.picSetting.BackgroundImage = Nothing
        Me.picSetting.Font = Nothing
        Me.picSetting.ImageLocation = Nothing
        Me.picSetting.Name = "picSetting"
        Me.picSetting.TabStop = False
        '
        'lblspWhenCheckingSpeling
        '
        Me.lblspWhenCheckingSpeling.AccessibleDescription = Nothing
        Me.lblspWhenCheckingSpeling.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspWhenCheckingSpeling, "lblspWhenCheckingSpeling")
        Me.lblspWhenCheckingSpeling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspWhenCheckingSpeling.Font = Nothing
        Me.lblspWhenCheckingSpeling.Name = "lblspWhenCheckingSpeling"
        '
        'tpCompose
        '
        Me.tpCompose.AccessibleDescription = Nothing
        Me.tpCompose.AccessibleName = Nothing
        resources.ApplyResources(Me.tpCompose, "tpCompose")
        Me.tpCompose.BackColor = System.Drawing.Color.Transparent
        Me.tpCompose.BackgroundImage = Nothing
        Me.tpCompose.Controls.Add(Me.lblSPbusinessCard)
        Me.tpCompose.Controls.Add(Me.lblSPSattionary)
        Me.tpCompose.Controls.Add(Me.lblspComposefont)
        Me.tpCompose.Controls.Add(Me.cmbMailCheck)
        Me.tpCompose.Controls.Add(Me.cmbMailSelect)
        Me.tpCompose.Controls.Add(Me.chbBusenessCheck)
        Me.tpCompose.Controls.Add(Me.chbBusinessMail)
        Me.tpCompose.Controls.Add(Me.btnEditNews)
        Me.tpCompose.Controls.Add(Me.btnEditMail)
        Me.tpCompose.Controls.Add(Me.lblCheckStationery)
        Me.tpCompose.Controls.Add(Me.lblStationeryMail)
        Me.tpCompose.Controls.Add(Me.lblBusinessCardInfo)
        Me.tpCompose.Controls.Add(Me.btnCreateNew)
        Me.tpCompose.Controls.Add(Me.btnComposeNews)
        Me.tpCompose.Controls.Add(Me.btnComposeFontSettings)
        Me.tpCompose.Controls.Add(Me.chbStationeryNews)
        Me.tpCompose.Controls.Add(Me.chbSattioneryMail)
        Me.tpCompose.Controls.Add(Me.lblNewComposeNews)
        Me.tpCompose.Controls.Add(Me.lblComposeMail)
        Me.tpCompose.Controls.Add(Me.txtComposeNewsfont)
        Me.tpCompose.Controls.Add(Me.txtComposeMailFont)
        Me.tpCompose.Controls.Add(Me.picBussiness)
        Me.tpCompose.Controls.Add(Me.picStationery)
        Me.tpCompose.Controls.Add(Me.picComposefont)
        Me.tpCompose.Controls.Add(Me.lblBusinessCard)
        Me.tpCompose.Controls.Add(Me.lblStationary)
        Me.tpCompose.Controls.Add(Me.lblComposefont)
        Me.tpCompose.Controls.Add(Me.lblStationeryinfo)
        Me.tpCompose.Controls.Add(Me.btnStationarySelect)
        Me.tpCompose.Controls.Add(Me.btnStationaryMailSelect)
        Me.tpCompose.Controls.Add(Me.btnDownloadMore)
        Me.tpCompose.Font = Nothing
        Me.tpCompose.Name = "tpCompose"
        Me.tpCompose.UseVisualStyleBackColor = True
        '
        'lblSPbusinessCard
        '
        Me.lblSPbusinessCard.AccessibleDescription = Nothing
        Me.lblSPbusinessCard.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSPbusinessCard, "lblSPbusinessCard")
        Me.lblSPbusinessCard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSPbusinessCard.Font = Nothing
        Me.lblSPbusinessCard.Name = "lblSPbusinessCard"
        '
        'lblSPSattionary
        '
        Me.lblSPSattionary.AccessibleDescription = Nothing
        Me.lblSPSattionary.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSPSattionary, "lblSPSattionary")
        Me.lblSPSattionary.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSPSattionary.Font = Nothing
        Me.lblSPSattionary.Name = "lblSPSattionary"
        '
        'lblspComposefont
        '
        Me.lblspComposefont.AccessibleDescription = Nothing
        Me.lblspComposefont.AccessibleName = Nothing
        resources.ApplyResources(Me.lblspComposefont, "lblspComposefont")
        Me.lblspComposefont.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblspComposefont.Font = Nothing
        Me.lblspComposefont.Name = "lblspComposefont"
        '
        'cmbMailCheck
        '
        Me.cmbMailCheck.AccessibleDescription = Nothing
        Me.cmbMailCheck.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbMailCheck, "cmbMailCheck")
        Me.cmbMailCheck.BackgroundImage = Nothing
        Me.cmbMailCheck.Font = Nothing
        Me.cmbMailCheck.Name = "cmbMailCheck"
        '
        'cmbMailSelect
        '
        Me.cmbMailSelect.AccessibleDescription = Nothing
        Me.cmbMailSelect.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbMailSelect, "cmbMailSelect")
        Me.cmbMailSelect.BackgroundImage = Nothing
        Me.cmbMailSelect.Font = Nothing
        Me.cmbMailSelect.Name = "cmbMailSelect"
        '
        'chbBusenessCheck
        '
        Me.chbBusenessCheck.AccessibleDescription = Nothing
        Me.chbBusenessCheck.AccessibleName = Nothing
        resources.ApplyResources(Me.chbBusenessCheck, "chbBusenessCheck")
        Me.chbBusenessCheck.BackColor = System.Drawing.Color.Transparent
        Me.chbBusenessCheck.BackgroundImage = Nothing
        Me.chbBusenessCheck.Font = Nothing
        Me.chbBusenessCheck.Name = "chbBusenessCheck"
        Me.chbBusenessCheck.UseVisualStyleBackColor = False
        '
        'chbBusinessMail
        '
        Me.chbBusinessMail.AccessibleDescription = Nothing
        Me.chbBusinessMail.AccessibleName = Nothing
        resources.ApplyResources(Me.chbBusinessMail, "chbBusinessMail")
        Me.chbBusinessMail.BackColor = System.Drawing.Color.Transparent
        Me.chbBusinessMail.BackgroundImage = Nothing
        Me.chbBusinessMail.Font = Nothing
        Me.chbBusinessMail.Name = "chbBusinessMail"
        Me.chbBusinessMail.UseVisualStyleBackColor = False
        '
        'btnEditNews
        '
        Me.btnEditNews.AccessibleDescription = Nothing
        Me.btnEditNews.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEditNews, "btnEditNews")
        Me.btnEditNews.BackColor = System.Drawing.SystemColors.Control
        Me.btnEditNews.BackgroundImage = Nothing
        Me.btnEditNews.Font = Nothing
        Me.btnEditNews.Name = "btnEditNews"
        Me.btnEditNews.UseVisualStyleBackColor = False
        '
        'btnEditMail
        '
        Me.btnEditMail.AccessibleDescription = Nothing
        Me.btnEditMail.AccessibleName = Nothing
        resources.ApplyResources(Me.btnEditMail, "btnEditMail")
        Me.btnEditMail.BackColor = System.Drawing.SystemColors.Control
        Me.btnEditMail.BackgroundImage = Nothing
        Me.btnEditMail.Font = Nothing
        Me.btnEditMail.Name = "btnEditMail"
        Me.btnEditMail.UseVisualStyleBackColor = False
        '
        'lblCheckStationery
        '
        Me.lblCheckStationery.AccessibleDescription = Nothing
        Me.lblCheckStationery.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCheckStationery, "lblCheckStationery")
        Me.lblCheckStationery.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCheckStationery.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCheckStationery.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblCheckStationery.Font = Nothing
        Me.lblCheckStationery.Name = "lblCheckStationery"
        '
        'lblStationeryMail
        '
        Me.lblStationeryMail.AccessibleDescription = Nothing
        Me.lblStationeryMail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStationeryMail, "lblStationeryMail")
        Me.lblStationeryMail.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblStationeryMail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStationeryMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStationeryMail.Font = Nothing
        Me.lblStationeryMail.Name = "lblStationeryMail"
        '
        'lblBusinessCardInfo
        '
        Me.lblBusinessCardInfo.AccessibleDescription = Nothing
        Me.lblBusinessCardInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBusinessCardInfo, "lblBusinessCardInfo")
        Me.lblBusinessCardInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblBusinessCardInfo.Font = Nothing
        Me.lblBusinessCardInfo.Name = "lblBusinessCardInfo"
        '
        'btnCreateNew
        '
        Me.btnCreateNew.AccessibleDescription = Nothing
        Me.btnCreateNew.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCreateNew, "btnCreateNew")
        Me.btnCreateNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnCreateNew.BackgroundImage = Nothing
        Me.btnCreateNew.Font = Nothing
        Me.btnCreateNew.Name = "btnCreateNew"
        Me.btnCreateNew.UseVisualStyleBackColor = False
        '
        'btnComposeNews
        '
        Me.btnComposeNews.AccessibleDescription = Nothing
        Me.btnComposeNews.AccessibleName = Nothing
        resources.ApplyResources(Me.btnComposeNews, "btnComposeNews")
        Me.btnComposeNews.BackColor = System.Drawing.SystemColors.Control
        Me.btnComposeNews.BackgroundImage = Nothing
        Me.btnComposeNews.Font = Nothing
        Me.btnComposeNews.Name = "btnComposeNews"
        Me.btnComposeNews.UseVisualStyleBackColor = False
        '
        'btnComposeFontSettings
        '
        Me.btnComposeFontSettings.AccessibleDescription = Nothing
        Me.btnComposeFontSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.btnComposeFontSettings, "btnComposeFontSettings")
        Me.btnComposeFontSettings.BackColor = System.Drawing.SystemColors.Control
        Me.btnComposeFontSettings.BackgroundImage = Nothing
        Me.btnComposeFontSettings.Font = Nothing
        Me.btnComposeFontSettings.Name = "btnComposeFontSettings"
        Me.btnComposeFontSettings.UseVisualStyleBackColor = False
        '
        'chbStationeryNews
        '
        Me.chbStationeryNews.AccessibleDescription = Nothing
        Me.chbStationeryNews.AccessibleName = Nothing
        resources.ApplyResources(Me.chbStationeryNews, "chbStationeryNews")
        Me.chbStationeryNews.BackColor = System.Drawing.Color.Transparent
        Me.chbStationeryNews.BackgroundImage = Nothing
        Me.chbStationeryNews.Font = Nothing
        Me.chbStationeryNews.Name = "chbStationeryNews"
        Me.chbStationeryNews.UseVisualStyleBackColor = False
        '
        'chbSattioneryMail
        '
        Me.chbSattioneryMail.AccessibleDescription = Nothing
        Me.chbSattioneryMail.AccessibleName = Nothing
        resources.ApplyResources(Me.chbSattioneryMail, "chbSattioneryMail")
        Me.chbSattioneryMail.BackColor = System.Drawing.Color.Transparent
        Me.chbSattioneryMail.BackgroundImage = Nothing
        Me.chbSattioneryMail.Font = Nothing
        Me.chbSattioneryMail.Name = "chbSattioneryMail"
        Me.chbSattioneryMail.UseVisualStyleBackColor = False
        '
        'lblNewComposeNews
        '
        Me.lblNewComposeNews.AccessibleDescription = Nothing
        Me.lblNewComposeNews.AccessibleName = Nothing
        resources.ApplyResources(Me.lblNewComposeNews, "lblNewComposeNews")
        Me.lblNewComposeNews.BackColor = System.Drawing.Color.White
        Me.lblNewComposeNews.Font = Nothing
        Me.lblNewComposeNews.Name = "lblNewComposeNews"
        '
        'lblComposeMail
        '
        Me.lblComposeMail.AccessibleDescription = Nothing
        Me.lblComposeMail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblComposeMail, "lblComposeMail")
        Me.lblComposeMail.BackColor = System.Drawing.Color.White
        Me.lblComposeMail.Font = Nothing
        Me.lblComposeMail.Name = "lblComposeMail"
        '
        'txtComposeNewsfont
        '
        Me.txtComposeNewsfont.AccessibleDescription = Nothing
        Me.txtComposeNewsfont.AccessibleName = Nothing
        resources.ApplyResources(Me.txtComposeNewsfont, "txtComposeNewsfont")
        Me.txtComposeNewsfont.BackColor = System.Drawing.Color.White
        Me.txtComposeNewsfont.BackgroundImage = Nothing
        Me.txtComposeNewsfont.Font = Nothing
        Me.txtComposeNewsfont.Name = "txtComposeNewsfont"
        Me.txtComposeNewsfont.ReadOnly = True
        '
        'txtComposeMailFont
        '
        Me.txtComposeMailFont.AccessibleDescription = Nothing
        Me.txtComposeMailFont.AccessibleName = Nothing
        resources.ApplyResources(Me.txtComposeMailFont, "txtComposeMailFont")
        Me.txtComposeMailFont.BackColor = System.Drawing.Color.White
        Me.txtComposeMailFont.BackgroundImage = Nothing
        Me.txtComposeMailFont.Font = Nothing
        Me.txtComposeMailFont.Name = "txtComposeMailFont"
        Me.txtComposeMailFont.ReadOnly = True
        '
        'picBussiness
        '
        Me.picBussiness.AccessibleDescription = Nothing
        Me.picBussiness.AccessibleName = Nothing
        resources.ApplyResources(Me.picBussiness, "picBussiness")
        Me.picBussiness.BackColor = System.Drawing.SystemColors.Control
        Me.picBussiness.BackgroundImage = Nothing
        Me.picBussiness.Font = Nothing
        Me.picBussiness.ImageLocation = Nothing
        Me.picBussiness.Name = "picBussiness"
        Me.picBussiness.TabStop = False
        '
        'picStationery
        '
        Me.picStationery.AccessibleDescription = Nothing
        Me.picStationery.AccessibleName = Nothing
        resources.ApplyResources(Me.picStationery, "picStationery")
        Me.picStationery.BackColor = System.Drawing.SystemColors.Control
        Me.picStationery.BackgroundImage = Nothing
        Me.picStationery.Font = Nothing
        Me.picStationery.ImageLocation = Nothing
        Me.picStationery.Name = "picStationery"
        Me.picStationery.TabStop = False
        '
        'picComposefont
        '
        Me.picComposefont.AccessibleDescription = Nothing
        Me.picComposefont.AccessibleName = Nothing
        resources.ApplyResources(Me.picComposefont, "picComposefont")
        Me.picComposefont.BackColor = System.Drawing.SystemColors.Control
        Me.picComposefont.BackgroundImage = Nothing
        Me.picComposefont.Font = Nothing
        Me.picComposefont.ImageLocation = Nothing
        Me.picComposefont.Name = "picComposefont"
        Me.picComposefont.TabStop = False
        '
        'lblBusinessCard
        '
        Me.lblBusinessCard.AccessibleDescription = Nothing
        Me.lblBusinessCard.AccessibleName = Nothing
        resources.ApplyResources(Me.lblBusinessCard, "lblBusinessCard")
        Me.lblBusinessCard.BackColor = System.Drawing.Color.White
        Me.lblBusinessCard.Font = Nothing
        Me.lblBusinessCard.Name = "lblBusinessCard"
        '
        'lblStationary
        '
        Me.lblStationary.AccessibleDescription = Nothing
        Me.lblStationary.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStationary, "lblStationary")
        Me.lblStationary.BackColor = System.Drawing.Color.White
        Me.lblStationary.Font = Nothing
        Me.lblStationary.Name = "lblStationary"
        '
        'lblComposefont
        '
        Me.lblComposefont.AccessibleDescription = Nothing
        Me.lblComposefont.AccessibleName = Nothing
        resources.ApplyResources(Me.lblComposefont, "lblComposefont")
        Me.lblComposefont.BackColor = System.Drawing.SystemColors.Control
        Me.lblComposefont.Font = Nothing
        Me.lblComposefont.Name = "lblComposefont"
        '
        'lblStationeryinfo
        '
        Me.lblStationeryinfo.AccessibleDescription = Nothing
        Me.lblStationeryinfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStationeryinfo, "lblStationeryinfo")
        Me.lblStationeryinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblStationeryinfo.Font = Nothing
        Me.lblStationeryinfo.Name = "lblStationeryinfo"
        '
        'btnStationarySelect
        '
        Me.btnStationarySelect.AccessibleDescription = Nothing
        Me.btnStationarySelect.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStationarySelect, "btnStationarySelect")
        Me.btnStationarySelect.BackColor = System.Drawing.SystemColors.Control
        Me.btnStationarySelect.BackgroundImage = Nothing
        Me.btnStationarySelect.Font = Nothing
        Me.btnStationarySelect.Name = "btnStationarySelect"
        Me.btnStationarySelect.UseVisualStyleBackColor = False
        '
        'btnStationaryMailSelect
        '
        Me.btnStationaryMailSelect.AccessibleDescription = Nothing
        Me.btnStationaryMailSelect.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStationaryMailSelect, "btnStationaryMailSelect")
        Me.btnStationaryMailSelect.BackColor = System.Drawing.SystemColors.Control
        Me.btnStationaryMailSelect.BackgroundImage = Nothing
        Me.btnStationaryMailSelect.Font = Nothing
        Me.btnStationaryMailSelect.Name = "btnStationaryMailSelect"
        Me.btnStationaryMailSelect.UseVisualStyleBackColor = False
        '
        'btnDownloadMore
        '
        Me.btnDownloadMore.AccessibleDescription = Nothing
        Me.btnDownloadMore.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDownloadMore, "btnDownloadMore")
        Me.btnDownloadMore.BackColor = System.Drawing.SystemColors.Control
        Me.btnDownloadMore.BackgroundImage = Nothing
        Me.btnDownloadMore.Font = Nothing
        Me.btnDownloadMore.Name = "btnDownloadMore"
        Me.btnDownloadMore.UseVisualStyleBackColor = False
        '
        'tpReceipts
        '
        Me.tpReceipts.AccessibleDescription = Nothing
        Me.tpReceipts.AccessibleName = Nothing
        resources.ApplyResources(Me.tpReceipts, "tpReceipts")
        Me.tpReceipts.BackColor = System.Drawing.Color.Transparent
        Me.tpReceipts.BackgroundImage = Nothing
        Me.tpReceipts.Controls.Add(Me.lblSecureRecipts)
        Me.tpReceipts.Controls.Add(Me.lblSpRetuning)
        Me.tpReceipts.Controls.Add(Me.lblSPRequesting)
        Me.tpReceipts.Controls.Add(Me.lblInfoSecure)
        Me.tpReceipts.Controls.Add(Me.btnSecureReceipts)
        Me.tpReceipts.Controls.Add(Me.chbUnless)
        Me.tpReceipts.Controls.Add(Me.rbAlawasSend)
        Me.tpReceipts.Controls.Add(Me.rbNotifyMe)
        Me.tpReceipts.Controls.Add(Me.rbNeverSend)
        Me.tpReceipts.Controls.Add(Me.chbRequest)
        Me.tpReceipts.Controls.Add(Me.lblReqyesting)
        Me.tpReceipts.Controls.Add(Me.picSecure)
        Me.tpReceipts.Controls.Add(Me.picReturning)
        Me.tpReceipts.Controls.Add(Me.picRequesting)
        Me.tpReceipts.Controls.Add(Me.lblSecureReceipts)
        Me.tpReceipts.Controls.Add(Me.lblReturning)
        Me.tpReceipts.Controls.Add(Me.lblRequestingReadReceipts)
        Me.tpReceipts.Font = Nothing
        Me.tpReceipts.Name = "tpReceipts"
        Me.tpReceipts.UseVisualStyleBackColor = True
        '
        'lblSecureRecipts
        '
        Me.lblSecureRecipts.AccessibleDescription = Nothing
        Me.lblSecureRecipts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecureRecipts, "lblSecureRecipts")
        Me.lblSecureRecipts.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSecureRecipts.Font = Nothing
        Me.lblSecureRecipts.Name = "lblSecureRecipts"
        '
        'lblSpRetuning
        '
        Me.lblSpRetuning.AccessibleDescription = Nothing
        Me.lblSpRetuning.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpRetuning, "lblSpRetuning")
        Me.lblSpRetuning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpRetuning.Font = Nothing
        Me.lblSpRetuning.Name = "lblSpRetuning"
        '
        'lblSPRequesting
        '
        Me.lblSPRequesting.AccessibleDescription = Nothing
        Me.lblSPRequesting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSPRequesting, "lblSPRequesting")
        Me.lblSPRequesting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSPRequesting.Font = Nothing
        Me.lblSPRequesting.Name = "lblSPRequesting"
        '
        'lblInfoSecure
        '
        Me.lblInfoSecure.AccessibleDescription = Nothing
        Me.lblInfoSecure.AccessibleName = Nothing
        resources.ApplyResources(Me.lblInfoSecure, "lblInfoSecure")
        Me.lblInfoSecure.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoSecure.Font = Nothing
        Me.lblInfoSecure.Name = "lblInfoSecure"
        '
        'btnSecureReceipts
        '
        Me.btnSecureReceipts.AccessibleDescription = Nothing
        Me.btnSecureReceipts.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSecureReceipts, "btnSecureReceipts")
        Me.btnSecureReceipts.BackColor = System.Drawing.SystemColors.Control
        Me.btnSecureReceipts.BackgroundImage = Nothing
        Me.btnSecureReceipts.Font = Nothing
        Me.btnSecureReceipts.Name = "btnSecureReceipts"
        Me.btnSecureReceipts.UseVisualStyleBackColor = False
        '
        'chbUnless
        '
        Me.chbUnless.AccessibleDescription = Nothing
        Me.chbUnless.AccessibleName = Nothing
        resources.ApplyResources(Me.chbUnless, "chbUnless")
        Me.chbUnless.BackColor = System.Drawing.Color.Transparent
        Me.chbUnless.BackgroundImage = Nothing
        Me.chbUnless.Font = Nothing
        Me.chbUnless.Name = "chbUnless"
        Me.chbUnless.UseVisualStyleBackColor = False
        '
        'rbAlawasSend
        '
        Me.rbAlawasSend.AccessibleDescription = Nothing
        Me.rbAlawasSend.AccessibleName = Nothing
        resources.ApplyResources(Me.rbAlawasSend, "rbAlawasSend")
        Me.rbAlawasSend.BackColor = System.Drawing.Color.Transparent
        Me.rbAlawasSend.BackgroundImage = Nothing
        Me.rbAlawasSend.Font = Nothing
        Me.rbAlawasSend.Name = "rbAlawasSend"
        Me.rbAlawasSend.UseVisualStyleBackColor = False
        '
        'rbNotifyMe
        '
        Me.rbNotifyMe.AccessibleDescription = Nothing
        Me.rbNotifyMe.AccessibleName = Nothing
        resources.ApplyResources(Me.rbNotifyMe, "rbNotifyMe")
        Me.rbNotifyMe.BackColor = System.Drawing.Color.Transparent
        Me.rbNotifyMe.BackgroundImage = Nothing
        Me.rbNotifyMe.Font = Nothing
        Me.rbNotifyMe.Name = "rbNotifyMe"
        Me.rbNotifyMe.UseVisualStyleBackColor = False
        '
        'rbNeverSend
        '
        Me.rbNeverSend.AccessibleDescription = Nothing
        Me.rbNeverSend.AccessibleName = Nothing
        resources.ApplyResources(Me.rbNeverSend, "rbNeverSend")
        Me.rbNeverSend.BackColor = System.Drawing.Color.Transparent
        Me.rbNeverSend.BackgroundImage = Nothing
        Me.rbNeverSend.Font = Nothing
        Me.rbNeverSend.Name = "rbNeverSend"
        Me.rbNeverSend.UseVisualStyleBackColor = False
        '
        'chbRequest
        '
        Me.chbRequest.AccessibleDescription = Nothing
        Me.chbRequest.AccessibleName = Nothing
        resources.ApplyResources(Me.chbRequest, "chbRequest")
        Me.chbRequest.BackColor = System.Drawing.Color.Transparent
        Me.chbRequest.BackgroundImage = Nothing
        Me.chbRequest.Font = Nothing
        Me.chbRequest.Name = "chbRequest"
        Me.chbRequest.UseVisualStyleBackColor = False
        '
        'lblReqyesting
        '
        Me.lblReqyesting.AccessibleDescription = Nothing
        Me.lblReqyesting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblReqyesting, "lblReqyesting")
        Me.lblReqyesting.BackColor = System.Drawing.Color.Transparent
        Me.lblReqyesting.Font = Nothing
        Me.lblReqyesting.Name = "lblReqyesting"
        '
        'picSecure
        '
        Me.picSecure.AccessibleDescription = Nothing
        Me.picSecure.AccessibleName = Nothing
        resources.ApplyResources(Me.picSecure, "picSecure")
        Me.picSecure.BackgroundImage = Nothing
        Me.picSecure.Font = Nothing
        Me.picSecure.ImageLocation = Nothing
        Me.picSecure.Name = "picSecure"
        Me.picSecure.TabStop = False
        '
        'picReturning
        '
        Me.picReturning.AccessibleDescription = Nothing
        Me.picReturning.AccessibleName = Nothing
        resources.ApplyResources(Me.picReturning, "picReturning")
        Me.picReturning.BackColor = System.Drawing.SystemColors.Control
        Me.picReturning.BackgroundImage = Nothing
        Me.picReturning.Font = Nothing
        Me.picReturning.ImageLocation = Nothing
        Me.picReturning.Name = "picReturning"
        Me.picReturning.TabStop = False
        '
        'picRequesting
        '
        Me.picRequesting.AccessibleDescription = Nothing
        Me.picRequesting.AccessibleName = Nothing
        resources.ApplyResources(Me.picRequesting, "picRequesting")
        Me.picRequesting.BackColor = System.Drawing.SystemColors.Control
        Me.picRequesting.BackgroundImage = Nothing
        Me.picRequesting.Font = Nothing
        Me.picRequesting.ImageLocation = Nothing
        Me.picRequesting.Name = "picRequesting"
        Me.picRequesting.TabStop = False
        '
        'lblSecureReceipts
        '
        Me.lblSecureReceipts.AccessibleDescription = Nothing
        Me.lblSecureReceipts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecureReceipts, "lblSecureReceipts")
        Me.lblSecureReceipts.BackColor = System.Drawing.Color.Transparent
        Me.lblSecureReceipts.Font = Nothing
        Me.lblSecureReceipts.Name = "lblSecureReceipts"
        '
        'lblReturning
        '
        Me.lblReturning.AccessibleDescription = Nothing
        Me.lblReturning.AccessibleName = Nothing
        resources.ApplyResources(Me.lblReturning, "lblReturning")
        Me.lblReturning.BackColor = System.Drawing.Color.Transparent
        Me.lblReturning.Font = Nothing
        Me.lblReturning.Name = "lblReturning"
        '
        'lblRequestingReadReceipts
        '
        Me.lblRequestingReadReceipts.AccessibleDescription = Nothing
        Me.lblRequestingReadReceipts.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRequestingReadReceipts, "lblRequestingReadReceipts")
        Me.lblRequestingReadReceipts.BackColor = System.Drawing.Color.Transparent
        Me.lblRequestingReadReceipts.Font = Nothing
        Me.lblRequestingReadReceipts.Name = "lblRequestingReadReceipts"
        '
        'tpSecurity
        '
        Me.tpSecurity.AccessibleDescription = Nothing
        Me.tpSecurity.AccessibleName = Nothing
        resources.ApplyResources(Me.tpSecurity, "tpSecurity")
        Me.tpSecurity.BackgroundImage = Nothing
        Me.tpSecurity.Controls.Add(Me.lblSpSecuremail2)
        Me.tpSecurity.Controls.Add(Me.lblSPSecureMail)
        Me.tpSecurity.Controls.Add(Me.spVirusProtection)
        Me.tpSecurity.Controls.Add(Me.chbOutgoing)
        Me.tpSecurity.Controls.Add(Me.chbEncrypt)
        Me.tpSecurity.Controls.Add(Me.lblSecurMailInfo2)
        Me.tpSecurity.Controls.Add(Me.chbDoNotAllowAttachments)
        Me.tpSecurity.Controls.Add(Me.chbWarnMe)
        Me.tpSecurity.Controls.Add(Me.rbRestricted)
        Me.tpSecurity.Controls.Add(Me.rbInternetZone)
        Me.tpSecurity.Controls.Add(Me.lblSelectExplorer)
        Me.tpSecurity.Controls.Add(Me.lblSecureMail)
        Me.tpSecurity.Controls.Add(Me.lblVirusProtection)
        Me.tpSecurity.Controls.Add(Me.picVirusProtection)
        Me.tpSecurity.Controls.Add(Me.btnOptionAdvanced)
        Me.tpSecurity.Controls.Add(Me.btnGetDigitalID)
        Me.tpSecurity.Controls.Add(Me.btnTellMeMore)
        Me.tpSecurity.Controls.Add(Me.lblSecureMailInfo)
        Me.tpSecurity.Controls.Add(Me.PictureBox4)
        Me.tpSecurity.Controls.Add(Me.btnDigitalIDs)
        Me.tpSecurity.Font = Nothing
        Me.tpSecurity.Name = "tpSecurity"
        Me.tpSecurity.UseVisualStyleBackColor = True
        '
        'lblSpSecuremail2
        '
        Me.lblSpSecuremail2.AccessibleDescription = Nothing
        Me.lblSpSecuremail2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpSecuremail2, "lblSpSecuremail2")
        Me.lblSpSecuremail2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpSecuremail2.Font = Nothing
        Me.lblSpSecuremail2.Name = "lblSpSecuremail2"
        '
        'lblSPSecureMail
        '
        Me.lblSPSecureMail.AccessibleDescription = Nothing
        Me.lblSPSecureMail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSPSecureMail, "lblSPSecureMail")
        Me.lblSPSecureMail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSPSecureMail.Font = Nothing
        Me.lblSPSecureMail.Name = "lblSPSecureMail"
        '
        'spVirusProtection
        '
        Me.spVirusProtection.AccessibleDescription = Nothing
        Me.spVirusProtection.AccessibleName = Nothing
        resources.ApplyResources(Me.spVirusProtection, "spVirusProtection")
        Me.spVirusProtection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spVirusProtection.Font = Nothing
        Me.spVirusProtection.Name = "spVirusProtection"
        '
        'chbOutgoing
        '
        Me.chbOutgoing.AccessibleDescription = Nothing
        Me.chbOutgoing.AccessibleName = Nothing
        resources.ApplyResources(Me.chbOutgoing, "chbOutgoing")
        Me.chbOutgoing.BackColor = System.Drawing.Color.Transparent
        Me.chbOutgoing.BackgroundImage = Nothing
        Me.chbOutgoing.Font = Nothing
        Me.chbOutgoing.Name = "chbOutgoing"
        Me.chbOutgoing.UseVisualStyleBackColor = False
        '
        'chbEncrypt
        '
        Me.chbEncrypt.AccessibleDescription = Nothing
        Me.chbEncrypt.AccessibleName = Nothing
        resources.ApplyResources(Me.chbEncrypt, "chbEncrypt")
        Me.chbEncrypt.BackColor = System.Drawing.Color.Transparent
        Me.chbEncrypt.BackgroundImage = Nothing
        Me.chbEncrypt.Font = Nothing
        Me.chbEncrypt.Name = "chbEncrypt"
        Me.chbEncrypt.UseVisualStyleBackColor = False
        '
        'lblSecurMailInfo2
        '
        Me.lblSecurMailInfo2.AccessibleDescription = Nothing
        Me.lblSecurMailInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecurMailInfo2, "lblSecurMailInfo2")
        Me.lblSecurMailInfo2.BackColor = System.Drawing.Color.Transparent
        Me.lblSecurMailInfo2.Font = Nothing
        Me.lblSecurMailInfo2.Name = "lblSecurMailInfo2"
        '
        'chbDoNotAllowAttachments
        '
        Me.chbDoNotAllowAttachments.AccessibleDescription = Nothing
        Me.chbDoNotAllowAttachments.AccessibleName = Nothing
        resources.ApplyResources(Me.chbDoNotAllowAttachments, "chbDoNotAllowAttachments")
        Me.chbDoNotAllowAttachments.BackColor = System.Drawing.Color.Transparent
        Me.chbDoNotAllowAttachments.BackgroundImage = Nothing
        Me.chbDoNotAllowAttachments.Font = Nothing
        Me.chbDoNotAllowAttachments.Name = "chbDoNotAllowAttachments"
        Me.chbDoNotAllowAttachments.UseVisualStyleBackColor = False
        '
        'chbWarnMe
        '
        Me.chbWarnMe.AccessibleDescription = Nothing
        Me.chbWarnMe.AccessibleName = Nothing
        resources.ApplyResources(Me.chbWarnMe, "chbWarnMe")
        Me.chbWarnMe.BackColor = System.Drawing.Color.Transparent
        Me.chbWarnMe.BackgroundImage = Nothing
        Me.chbWarnMe.Font = Nothing
        Me.chbWarnMe.Name = "chbWarnMe"
        Me.chbWarnMe.UseVisualStyleBackColor = False
        '
        'rbRestricted
        '
        Me.rbRestricted.AccessibleDescription = Nothing
        Me.rbRestricted.AccessibleName = Nothing
        resources.ApplyResources(Me.rbRestricted, "rbRestricted")
        Me.rbRestricted.BackColor = System.Drawing.Color.Transparent
        Me.rbRestricted.BackgroundImage = Nothing
        Me.rbRestricted.Checked = True
        Me.rbRestricted.Font = Nothing
        Me.rbRestricted.Name = "rbRestricted"
        Me.rbRestricted.TabStop = True
        Me.rbRestricted.UseVisualStyleBackColor = False
        '
        'rbInternetZone
        '
        Me.rbInternetZone.AccessibleDescription = Nothing
        Me.rbInternetZone.AccessibleName = Nothing
        resources.ApplyResources(Me.rbInternetZone, "rbInternetZone")
        Me.rbInternetZone.BackColor = System.Drawing.Color.Transparent
        Me.rbInternetZone.BackgroundImage = Nothing
        Me.rbInternetZone.Font = Nothing
        Me.rbInternetZone.Name = "rbInternetZone"
        Me.rbInternetZone.UseVisualStyleBackColor = False
        '
        'lblSelectExplorer
        '
        Me.lblSelectExplorer.AccessibleDescription = Nothing
        Me.lblSelectExplorer.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSelectExplorer, "lblSelectExplorer")
        Me.lblSelectExplorer.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectExplorer.Font = Nothing
        Me.lblSelectExplorer.Name = "lblSelectExplorer"
        '
        'lblSecureMail
        '
        Me.lblSecureMail.AccessibleDescription = Nothing
        Me.lblSecureMail.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecureMail, "lblSecureMail")
        Me.lblSecureMail.BackColor = System.Drawing.Color.Transparent
        Me.lblSecureMail.Font = Nothing
        Me.lblSecureMail.Name = "lblSecureMail"
        '
        'lblVirusProtection
        '
        Me.lblVirusProtection.AccessibleDescription = Nothing
        Me.lblVirusProtection.AccessibleName = Nothing
        resources.ApplyResources(Me.lblVirusProtection, "lblVirusProtection")
        Me.lblVirusProtection.BackColor = System.Drawing.Color.Transparent
        Me.lblVirusProtection.Font = Nothing
        Me.lblVirusProtection.Name = "lblVirusProtection"
        '
        'picVirusProtection
        '
        Me.picVirusProtection.AccessibleDescription = Nothing
        Me.picVirusProtection.AccessibleName = Nothing
        resources.ApplyResources(Me.picVirusProtection, "picVirusProtection")
        Me.picVirusProtection.BackColor = System.Drawing.SystemColors.Control
        Me.picVirusProtection.BackgroundImage = Nothing
        Me.picVirusProtection.Font = Nothing
        Me.picVirusProtection.ImageLocation = Nothing
        Me.picVirusProtection.Name = "picVirusProtection"
        Me.picVirusProtection.TabStop = False
        '
        'btnOptionAdvanced
        '
        Me.btnOptionAdvanced.AccessibleDescription = Nothing
        Me.btnOptionAdvanced.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOptionAdvanced, "btnOptionAdvanced")
        Me.btnOptionAdvanced.BackgroundImage = Nothing
        Me.btnOptionAdvanced.Font = Nothing
        Me.btnOptionAdvanced.Name = "btnOptionAdvanced"
        '
        'btnGetDigitalID
        '
        Me.btnGetDigitalID.AccessibleDescription = Nothing
        Me.btnGetDigitalID.AccessibleName = Nothing
        resources.ApplyResources(Me.btnGetDigitalID, "btnGetDigitalID")
        Me.btnGetDigitalID.BackgroundImage = Nothing
        Me.btnGetDigitalID.Font = Nothing
        Me.btnGetDigitalID.Name = "btnGetDigitalID"
        '
        'btnTellMeMore
        '
        Me.btnTellMeMore.AccessibleDescription = Nothing
        Me.btnTellMeMore.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTellMeMore, "btnTellMeMore")
        Me.btnTellMeMore.BackgroundImage = Nothing
        Me.btnTellMeMore.Font = Nothing
        Me.btnTellMeMore.Name = "btnTellMeMore"
        '
        'lblSecureMailInfo
        '
        Me.lblSecureMailInfo.AccessibleDescription = Nothing
        Me.lblSecureMailInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSecureMailInfo, "lblSecureMailInfo")
        Me.lblSecureMailInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblSecureMailInfo.Font = Nothing
        Me.lblSecureMailInfo.Name = "lblSecureMailInfo"
        '
        'PictureBox4
        '
        Me.PictureBox4.AccessibleDescription = Nothing
        Me.PictureBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox4.BackgroundImage = Nothing
        Me.PictureBox4.Font = Nothing
        Me.PictureBox4.ImageLocation = Nothing
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'btnDigitalIDs
        '
        Me.btnDigitalIDs.AccessibleDescription = Nothing
        Me.btnDigitalIDs.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDigitalIDs, "btnDigitalIDs")
        Me.btnDigitalIDs.BackgroundImage = Nothing
        Me.btnDigitalIDs.Font = Nothing
        Me.btnDigitalIDs.Name = "btnDigitalIDs"
        '
        'tpMaintenance
        '
        Me.tpMaintenance.AccessibleDescription = Nothing
        Me.tpMaintenance.AccessibleName = Nothing
        resources.ApplyResources(Me.tpMaintenance, "tpMaintenance")
        Me.tpMaintenance.BackColor = System.Drawing.Color.Transparent
        Me.tpMaintenance.BackgroundImage = Nothing
        Me.tpMaintenance.Controls.Add(Me.lblTroubleshootinginfo)
        Me.tpMaintenance.Controls.Add(Me.chbHTTP)
        Me.tpMaintenance.Controls.Add(Me.lblTroubleshouting)
        Me.tpMaintenance.Controls.Add(Me.lblSpCleanigUp)
        Me.tpMaintenance.Controls.Add(Me.chbIMAP)
        Me.tpMaintenance.Controls.Add(Me.chbNews)
        Me.tpMaintenance.Controls.Add(Me.chbMail)
        Me.tpMaintenance.Controls.Add(Me.lblDaysAfterBeingDownload)
        Me.tpMaintenance.Controls.Add(Me.nudDayAfterbeingdownloaded)
        Me.tpMaintenance.Controls.Add(Me.chbDeleteReadMessage)
        Me.tpMaintenance.Controls.Add(Me.chbPurgeDelete)
        Me.tpMaintenance.Controls.Add(Me.chbEmptyMessage)
        Me.tpMaintenance.Controls.Add(Me.lblTroubleshooting)
        Me.tpMaintenance.Controls.Add(Me.lblclickStorefolder)
        Me.tpMaintenance.Controls.Add(Me.lblCleaningUPMessage)
        Me.tpMaintenance.Controls.Add(Me.btnCleanUPNow)
        Me.tpMaintenance.Controls.Add(Me.pictroubleShouting)
        Me.tpMaintenance.Controls.Add(Me.picCleaningUPMessages)
        Me.tpMaintenance.Controls.Add(Me.chbDeleteNewsMessage)
        Me.tpMaintenance.Controls.Add(Me.btnStoreFolder)
        Me.tpMaintenance.Controls.Add(Me.lblClickCleanUp)
        Me.tpMaintenance.Font = Nothing
        Me.tpMaintenance.Name = "tpMaintenance"
        Me.tpMaintenance.UseVisualStyleBackColor = True
        '
        'lblTroubleshootinginfo
        '
        Me.lblTroubleshootinginfo.AccessibleDescription = Nothing
        Me.lblTroubleshootinginfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTroubleshootinginfo, "lblTroubleshootinginfo")
        Me.lblTroubleshootinginfo.BackColor = System.Drawing.Color.Transparent
        Me.lblTroubleshootinginfo.Font = Nothing
        Me.lblTroubleshootinginfo.Name = "lblTroubleshootinginfo"
        '
        'chbHTTP
        '
        Me.chbHTTP.AccessibleDescription = Nothing
        Me.chbHTTP.AccessibleName = Nothing
        resources.ApplyResources(Me.chbHTTP, "chbHTTP")
        Me.chbHTTP.BackColor = System.Drawing.Color.Transparent
        Me.chbHTTP.BackgroundImage = Nothing
        Me.chbHTTP.Font = Nothing
        Me.chbHTTP.Name = "chbHTTP"
        Me.chbHTTP.UseVisualStyleBackColor = False
        '
        'lblTroubleshouting
        '
        Me.lblTroubleshouting.AccessibleDescription = Nothing
        Me.lblTroubleshouting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTroubleshouting, "lblTroubleshouting")
        Me.lblTroubleshouting.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTroubleshouting.Font = Nothing
        Me.lblTroubleshouting.Name = "lblTroubleshouting"
        '
        'lblSpCleanigUp
        '
        Me.lblSpCleanigUp.AccessibleDescription = Nothing
        Me.lblSpCleanigUp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblSpCleanigUp, "lblSpCleanigUp")
        Me.lblSpCleanigUp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpCleanigUp.Font = Nothing
        Me.lblSpCleanigUp.Name = "lblSpCleanigUp"
        '
        'chbIMAP
        '
        Me.chbIMAP.AccessibleDescription = Nothing
        Me.chbIMAP.AccessibleName = Nothing
        resources.ApplyResources(Me.chbIMAP, "chbIMAP")
        Me.chbIMAP.BackColor = System.Drawing.Color.Transparent
        Me.chbIMAP.BackgroundImage = Nothing
        Me.chbIMAP.Font = Nothing
        Me.chbIMAP.Name = "chbIMAP"
        Me.chbIMAP.UseVisualStyleBackColor = False
        '
        'chbNews
        '
        Me.chbNews.AccessibleDescription = Nothing
        Me.chbNews.AccessibleName = Nothing
        resources.ApplyResources(Me.chbNews, "chbNews")
        Me.chbNews.BackColor = System.Drawing.Color.Transparent
        Me.chbNews.BackgroundImage = Nothing
        Me.chbNews.Font = Nothing
        Me.chbNews.Name = "chbNews"
        Me.chbNews.UseVisualStyleBackColor = False
        '
        'chbMail
        '
        Me.chbMail.AccessibleDescription = Nothing
        Me.chbMail.AccessibleName = Nothing
        resources.ApplyResources(Me.chbMail, "chbMail")
        Me.chbMail.BackColor = System.Drawing.Color.Transparent
        Me.chbMail.BackgroundImage = Nothing
        Me.chbMail.Font = Nothing
        Me.chbMail.Name = "chbMail"
        Me.chbMail.UseVisualStyleBackColor = False
        '
        'lblDaysAfterBeingDownload
        '
        Me.lblDaysAfterBeingDownload.AccessibleDescription = Nothing
        Me.lblDaysAfterBeingDownload.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDaysAfterBeingDownload, "lblDaysAfterBeingDownload")
        Me.lblDaysAfterBeingDownload.BackColor = System.Drawing.Color.Transparent
        Me.lblDaysAfterBeingDownload.Font = Nothing
        Me.lblDaysAfterBeingDownload.Name = "lblDaysAfterBeingDownload"
        '
        'nudDayAfterbeingdownloaded
        '
        Me.nudDayAfterbeingdownloaded.AccessibleDescription = Nothing
        Me.nudDayAfterbeingdownloaded.AccessibleName = Nothing
        resources.ApplyResources(Me.nudDayAfterbeingdownloaded, "nudDayAfterbeingdownloaded")
        Me.nudDayAfterbeingdownloaded.Font = Nothing
        Me.nudDayAfterbeingdownloaded.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudDayAfterbeingdownloaded.Name = "nudDayAfterbeingdownloaded"
        Me.nudDayAfterbeingdownloaded.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'chbDeleteReadMessage
        '
        Me.chbDeleteReadMessage.AccessibleDescription = Nothing
        Me.chbDeleteReadMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbDeleteReadMessage, "chbDeleteReadMessage")
        Me.chbDeleteReadMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbDeleteReadMessage.BackgroundImage = Nothing
        Me.chbDeleteReadMessage.Font = Nothing
        Me.chbDeleteReadMessage.Name = "chbDeleteReadMessage"
        Me.chbDeleteReadMessage.UseVisualStyleBackColor = False
        '
        'chbPurgeDelete
        '
        Me.chbPurgeDelete.AccessibleDescription = Nothing
        Me.chbPurgeDelete.AccessibleName = Nothing
        resources.ApplyResources(Me.chbPurgeDelete, "chbPurgeDelete")
        Me.chbPurgeDelete.BackColor = System.Drawing.Color.Transparent
        Me.chbPurgeDelete.BackgroundImage = Nothing
        Me.chbPurgeDelete.Font = Nothing
        Me.chbPurgeDelete.Name = "chbPurgeDelete"
        Me.chbPurgeDelete.UseVisualStyleBackColor = False
        '
        'chbEmptyMessage
        '
        Me.chbEmptyMessage.AccessibleDescription = Nothing
        Me.chbEmptyMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbEmptyMessage, "chbEmptyMessage")
        Me.chbEmptyMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbEmptyMessage.BackgroundImage = Nothing
        Me.chbEmptyMessage.Font = Nothing
        Me.chbEmptyMessage.Name = "chbEmptyMessage"
        Me.chbEmptyMessage.UseVisualStyleBackColor = False
        '
        'lblTroubleshooting
        '
        Me.lblTroubleshooting.AccessibleDescription = Nothing
        Me.lblTroubleshooting.AccessibleName = Nothing
        resources.ApplyResources(Me.lblTroubleshooting, "lblTroubleshooting")
        Me.lblTroubleshooting.BackColor = System.Drawing.Color.Transparent
        Me.lblTroubleshooting.Font = Nothing
        Me.lblTroubleshooting.Name = "lblTroubleshooting"
        '
        'lblclickStorefolder
        '
        Me.lblclickStorefolder.AccessibleDescription = Nothing
        Me.lblclickStorefolder.AccessibleName = Nothing
        resources.ApplyResources(Me.lblclickStorefolder, "lblclickStorefolder")
        Me.lblclickStorefolder.BackColor = System.Drawing.Color.Transparent
        Me.lblclickStorefolder.Font = Nothing
        Me.lblclickStorefolder.Name = "lblclickStorefolder"
        '
        'lblCleaningUPMessage
        '
        Me.lblCleaningUPMessage.AccessibleDescription = Nothing
        Me.lblCleaningUPMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCleaningUPMessage, "lblCleaningUPMessage")
        Me.lblCleaningUPMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblCleaningUPMessage.Font = Nothing
        Me.lblCleaningUPMessage.Name = "lblCleaningUPMessage"
        '
        'btnCleanUPNow
        '
        Me.btnCleanUPNow.AccessibleDescription = Nothing
        Me.btnCleanUPNow.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCleanUPNow, "btnCleanUPNow")
        Me.btnCleanUPNow.BackColor = System.Drawing.SystemColors.Control
        Me.btnCleanUPNow.BackgroundImage = Nothing
        Me.btnCleanUPNow.Font = Nothing
        Me.btnCleanUPNow.Name = "btnCleanUPNow"
        Me.btnCleanUPNow.UseVisualStyleBackColor = False
        '
        'pictroubleShouting
        '
        Me.pictroubleShouting.AccessibleDescription = Nothing
        Me.pictroubleShouting.AccessibleName = Nothing
        resources.ApplyResources(Me.pictroubleShouting, "pictroubleShouting")
        Me.pictroubleShouting.BackColor = System.Drawing.SystemColors.Control
        Me.pictroubleShouting.BackgroundImage = Nothing
        Me.pictroubleShouting.Font = Nothing
        Me.pictroubleShouting.ImageLocation = Nothing
        Me.pictroubleShouting.Name = "pictroubleShouting"
        Me.pictroubleShouting.TabStop = False
        '
        'picCleaningUPMessages
        '
        Me.picCleaningUPMessages.AccessibleDescription = Nothing
        Me.picCleaningUPMessages.AccessibleName = Nothing
        resources.ApplyResources(Me.picCleaningUPMessages, "picCleaningUPMessages")
        Me.picCleaningUPMessages.BackColor = System.Drawing.SystemColors.Control
        Me.picCleaningUPMessages.BackgroundImage = Nothing
        Me.picCleaningUPMessages.Font = Nothing
        Me.picCleaningUPMessages.ImageLocation = Nothing
        Me.picCleaningUPMessages.Name = "picCleaningUPMessages"
        Me.picCleaningUPMessages.TabStop = False
        '
        'chbDeleteNewsMessage
        '
        Me.chbDeleteNewsMessage.AccessibleDescription = Nothing
        Me.chbDeleteNewsMessage.AccessibleName = Nothing
        resources.ApplyResources(Me.chbDeleteNewsMessage, "chbDeleteNewsMessage")
        Me.chbDeleteNewsMessage.BackColor = System.Drawing.Color.Transparent
        Me.chbDeleteNewsMessage.BackgroundImage = Nothing
        Me.chbDeleteNewsMessage.Checked = True
        Me.chbDeleteNewsMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbDeleteNewsMessage.Font = Nothing
        Me.chbDeleteNewsMessage.Name = "chbDeleteNewsMessage"
        Me.chbDeleteNewsMessage.UseVisualStyleBackColor = False
        '
        'btnStoreFolder
        '
        Me.btnStoreFolder.AccessibleDescription = Nothing
        Me.btnStoreFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStoreFolder, "btnStoreFolder")
        Me.btnStoreFolder.BackColor = System.Drawing.SystemColors.Control
        Me.btnStoreFolder.BackgroundImage = Nothing
        Me.btnStoreFolder.Font = Nothing
        Me.btnStoreFolder.Name = "btnStoreFolder"
        Me.btnStoreFolder.UseVisualStyleBackColor = False
        '
        'lblClickCleanUp
        '
        Me.lblClickCleanUp.AccessibleDescription = Nothing
        Me.lblClickCleanUp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblClickCleanUp, "lblClickCleanUp")
        Me.lblClickCleanUp.BackColor = System.Drawing.Color.Transparent
        Me.lblClickCleanUp.Font = Nothing
        Me.lblClickCleanUp.Name = "lblClickCleanUp"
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
        'btnCancle
        '
        Me.btnCancle.AccessibleDescription = Nothing
        Me.btnCancle.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCancle, "btnCancle")
        Me.btnCancle.BackgroundImage = Nothing
        Me.btnCancle.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancle.Font = Nothing
        Me.btnCancle.Name = "btnCancle"
        '
        'btnOk
        '
        Me.btnOk.AccessibleDescription = Nothing
        Me.btnOk.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.BackgroundImage = Nothing
        Me.btnOk.Font = Nothing
        Me.btnOk.Name = "btnOk"
        '
        'frmOptions
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancle
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancle)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.tcOptions)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.tcOptions.ResumeLayout(False)
        Me.tpGeneral.ResumeLayout(False)
        Me.tpGeneral.PerformLayout()
        CType(Me.picDefaultMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSendRecive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpRead.ResumeLayout(False)
        Me.tpRead.PerformLayout()
        CType(Me.nudMarkMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudGetHeaders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFonts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNews, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReading, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSignatures.ResumeLayout(False)
        Me.tpSignatures.PerformLayout()
        CType(Me.picEditSignatures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSignatures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSend.ResumeLayout(False)
        Me.tpSend.PerformLayout()
        CType(Me.picNewsSending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMailSending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpConnection.ResumeLayout(False)
        Me.tpConnection.PerformLayout()
        CType(Me.picInternetConection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDialUp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSpelling.ResumeLayout(False)
        Me.tpSpelling.PerformLayout()
        CType(Me.picLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheckingSpilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpCompose.ResumeLayout(False)
        Me.tpCompose.PerformLayout()
        CType(Me.picBussiness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStationery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picComposefont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpReceipts.ResumeLayout(False)
        Me.tpReceipts.PerformLayout()
        CType(Me.picSecure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picReturning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRequesting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSecurity.ResumeLayout(False)
        Me.tpSecurity.PerformLayout()
        CType(Me.picVirusProtection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpMaintenance.ResumeLayout(False)
        Me.tpMaintenance.PerformLayout()
        CType(Me.nudDayAfterbeingdownloaded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictroubleShouting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCleaningUPMessages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
