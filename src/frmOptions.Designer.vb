#Region ""

Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tpGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tpRead As System.Windows.Forms.TabPage
    Friend WithEvents tpReceipts As System.Windows.Forms.TabPage
    Friend WithEvents tpSend As System.Windows.Forms.TabPage
    Friend WithEvents tpCompose As System.Windows.Forms.TabPage
    Friend WithEvents tpSignatures As System.Windows.Forms.TabPage
    Friend WithEvents tpSpelling As System.Windows.Forms.TabPage
    Friend WithEvents tpSecurity As System.Windows.Forms.TabPage
    Friend WithEvents tpConnection As System.Windows.Forms.TabPage
    Friend WithEvents tpMaintenance As System.Windows.Forms.TabPage
    Friend WithEvents lblGeneral As System.Windows.Forms.Label
    Friend WithEvents picGeneral As System.Windows.Forms.PictureBox
    Friend WithEvents picSendRecive As System.Windows.Forms.PictureBox
    Friend WithEvents nudMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinutes As System.Windows.Forms.Label
    Friend WithEvents lblIfConnected As System.Windows.Forms.Label
    Friend WithEvents cmbIfConnected As System.Windows.Forms.ComboBox
    Friend WithEvents lblDefaultMessaging As System.Windows.Forms.Label
    Friend WithEvents picDefaultMessage As System.Windows.Forms.PictureBox
    Friend WithEvents lblMailHandler As System.Windows.Forms.Label
    Friend WithEvents lblNewsHandler As System.Windows.Forms.Label
    Friend WithEvents btnMakeDefault As System.Windows.Forms.Button
    Friend WithEvents btnMakeDefault2 As System.Windows.Forms.Button
    Friend WithEvents chbCheckfornew As System.Windows.Forms.CheckBox
    Friend WithEvents chbSendReceiveStartup As System.Windows.Forms.CheckBox
    Friend WithEvents chbPlaySound As System.Windows.Forms.CheckBox
    Friend WithEvents chbAutomatically As System.Windows.Forms.CheckBox
    Friend WithEvents chbNotify As System.Windows.Forms.CheckBox
    Friend WithEvents chbInbox As System.Windows.Forms.CheckBox
    Friend WithEvents picSending As System.Windows.Forms.PictureBox
    Friend WithEvents picMailSending As System.Windows.Forms.PictureBox
    Friend WithEvents picNewsSending As System.Windows.Forms.PictureBox
    Friend WithEvents lblSending As System.Windows.Forms.Label
    Friend WithEvents lblMailSending As System.Windows.Forms.Label
    Friend WithEvents lblNewsSending As System.Windows.Forms.Label
    Friend WithEvents lblSendRecive As System.Windows.Forms.Label
    Friend WithEvents lblGenerals As System.Windows.Forms.Label
    Friend WithEvents lblRequestingReadReceipts As System.Windows.Forms.Label
    Friend WithEvents lblReturning As System.Windows.Forms.Label
    Friend WithEvents lblReqyesting As System.Windows.Forms.Label
    Friend WithEvents chbRequest As System.Windows.Forms.CheckBox
    Friend WithEvents rbAlawasSend As System.Windows.Forms.RadioButton
    Friend WithEvents rbNotifyMe As System.Windows.Forms.RadioButton
    Friend WithEvents rbNeverSend As System.Windows.Forms.RadioButton
    Friend WithEvents picSecure As System.Windows.Forms.PictureBox
    Friend WithEvents picReturning As System.Windows.Forms.PictureBox
    Friend WithEvents picRequesting As System.Windows.Forms.PictureBox
    Friend WithEvents lblSecureReceipts As System.Windows.Forms.Label
    Friend WithEvents chbUnless As System.Windows.Forms.CheckBox
    Friend WithEvents btnSecureReceipts As System.Windows.Forms.Button
    Friend WithEvents lblInfoSecure As System.Windows.Forms.Label
    Friend WithEvents cmbhighlight As System.Windows.Forms.ComboBox
    Friend WithEvents lblInfoFonts As System.Windows.Forms.Label
    Friend WithEvents lblHighlight As System.Windows.Forms.Label
    Friend WithEvents nudMarkMessage As System.Windows.Forms.NumericUpDown
    Friend WithEvents chbAutomaticallyExpand As System.Windows.Forms.CheckBox
    Friend WithEvents chbMarkmessagread As System.Windows.Forms.CheckBox
    Friend WithEvents lblHeaders As System.Windows.Forms.Label
    Friend WithEvents chbGet As System.Windows.Forms.CheckBox
    Friend WithEvents chbMarkAllMessage As System.Windows.Forms.CheckBox
    Friend WithEvents chbShowToolTips As System.Windows.Forms.CheckBox
    Friend WithEvents chbReadallmessage As System.Windows.Forms.CheckBox
    Friend WithEvents chbAutomaticallyDawnload As System.Windows.Forms.CheckBox
    Friend WithEvents lblSeconds As System.Windows.Forms.Label
    Friend WithEvents picFonts As System.Windows.Forms.PictureBox
    Friend WithEvents picNews As System.Windows.Forms.PictureBox
    Friend WithEvents picReading As System.Windows.Forms.PictureBox
    Friend WithEvents lblfonts As System.Windows.Forms.Label
    Friend WithEvents lblNews As System.Windows.Forms.Label
    Friend WithEvents lblReadingMessage As System.Windows.Forms.Label
    Friend WithEvents tcOptions As System.Windows.Forms.TabControl
    Friend WithEvents lblStationary As System.Windows.Forms.Label
    Friend WithEvents lblBusinessCard As System.Windows.Forms.Label
    Friend WithEvents rbNewsPlainText As System.Windows.Forms.RadioButton
    Friend WithEvents rbNewsHTML As System.Windows.Forms.RadioButton
    Friend WithEvents rbMailPlainText As System.Windows.Forms.RadioButton
    Friend WithEvents rbMailHTML As System.Windows.Forms.RadioButton
    Friend WithEvents btnNewsPlainTextSettings As System.Windows.Forms.Button
    Friend WithEvents btnNewsHTMLSettings As System.Windows.Forms.Button
    Friend WithEvents btnMailPalinTextSettings As System.Windows.Forms.Button
End Class
#End Region
