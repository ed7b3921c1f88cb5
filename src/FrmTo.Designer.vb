<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTo))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancle = New System.Windows.Forms.Button
        Me.pnlSepariate = New System.Windows.Forms.Panel
        Me.lblDefinition = New System.Windows.Forms.Label
        Me.btnFind = New System.Windows.Forms.Button
        Me.txt = New System.Windows.Forms.TextBox
        Me.cmbContentIdentity = New System.Windows.Forms.ComboBox
        Me.lstContact = New System.Windows.Forms.ListView
        Me.clmName = New System.Windows.Forms.ColumnHeader
        Me.clmEmailAddress = New System.Windows.Forms.ColumnHeader
        Me.clmBusinessPhone = New System.Windows.Forms.ColumnHeader
        Me.clmHomePhone = New System.Windows.Forms.ColumnHeader
        Me.lmglstMessageRecipients = New System.Windows.Forms.ImageList(Me.components)
        Me.btnNewContact = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.lstMessageRecipientsTo = New System.Windows.Forms.ListView
        Me.clmNameTo = New System.Windows.Forms.ColumnHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTo = New System.Windows.Forms.Button
        Me.btnCc = New System.Windows.Forms.Button
        Me.btnBcc = New System.Windows.Forms.Button
        Me.lstMessageRecipientsCc = New System.Windows.Forms.ListView
        Me.colName = New System.Windows.Forms.ColumnHeader
        Me.lstMessageRecipientsBcc = New System.Windows.Forms.ListView
        Me.colBccName = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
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
        'pnlSepariate
        '
        Me.pnlSepariate.AccessibleDescription = Nothing
        Me.pnlSepariate.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlSepariate, "pnlSepariate")
        Me.pnlSepariate.BackgroundImage = Nothing
        Me.pnlSepariate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSepariate.Font = Nothing
        Me.pnlSepariate.Name = "pnlSepariate"
        '
        'lblDefinition
        '
        Me.lblDefinition.AccessibleDescription = Nothing
        Me.lblDefinition.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDefinition, "lblDefinition")
        Me.lblDefinition.Font = Nothing
        Me.lblDefinition.Name = "lblDefinition"
        '
        'btnFind
        '
        Me.btnFind.AccessibleDescription = Nothing
        Me.btnFind.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFind, "btnFind")
        Me.btnFind.BackgroundImage = Nothing
        Me.btnFind.Font = Nothing
        Me.btnFind.Name = "btnFind"
        '
        'txt
        '
        Me.txt.AccessibleDescription = Nothing
        Me.txt.AccessibleName = Nothing
        resources.ApplyResources(Me.txt, "txt")
        Me.txt.BackgroundImage = Nothing
        Me.txt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt.Font = Nothing
        Me.txt.Name = "txt"
        '
        'cmbContentIdentity
        '
        Me.cmbContentIdentity.AccessibleDescription = Nothing
        Me.cmbContentIdentity.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbContentIdentity, "cmbContentIdentity")
        Me.cmbContentIdentity.BackgroundImage = Nothing
        Me.cmbContentIdentity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbContentIdentity.Font = Nothing
        Me.cmbContentIdentity.Items.AddRange(New Object() {resources.GetString("cmbContentIdentity.Items"), resources.GetString("cmbContentIdentity.Items1")})
        Me.cmbContentIdentity.Name = "cmbContentIdentity"
        '
        'lstContact
        '
        Me.lstContact.AccessibleDescription = Nothing
        Me.lstContact.AccessibleName = Nothing
        resources.ApplyResources(Me.lstContact, "lstContact")
        Me.lstContact.BackgroundImage = Nothing
        Me.lstContact.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmName, Me.clmEmailAddress, Me.clmBusinessPhone, Me.clmHomePhone})
        Me.lstContact.Font = Nothing
        Me.lstContact.FullRowSelect = True
        Me.lstContact.Items.AddRange(New System.Windows.Forms.ListViewItem() {CType(resources.GetObject("lstContact.Items"), System.Windows.Forms.ListViewItem)})
        Me.lstContact.LargeImageList = Me.lmglstMessageRecipients
        Me.lstContact.Name = "lstContact"
        Me.lstContact.SmallImageList = Me.lmglstMessageRecipients
        Me.lstContact.StateImageList = Me.lmglstMessageRecipients
        Me.lstContact.UseCompatibleStateImageBehavior = False
        Me.lstContact.View = System.Windows.Forms.View.Details
        '
        'clmName
        '
        resources.ApplyResources(Me.clmName, "clmName")
        '
        'clmEmailAddress
        '
        resources.ApplyResources(Me.clmEmailAddress, "clmEmailAddress")
        '
        'clmBusinessPhone
        '
        resources.ApplyResources(Me.clmBusinessPhone, "clmBusinessPhone")
        '
        'clmHomePhone
        '
        resources.ApplyResources(Me.clmHomePhone, "clmHomePhone")
        '
        'lmglstMessageRecipients
        '
        Me.lmglstMessageRecipients.ImageStream = CType(resources.GetObject("lmglstMessageRecipients.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.lmglstMessageRecipients.TransparentColor = System.Drawing.Color.Transparent
        Me.lmglstMessageRecipients.Images.SetKeyName(0, "")
        '
        'btnNewContact
        '
        Me.btnNewContact.AccessibleDescription = Nothing
        Me.btnNewContact.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNewContact, "btnNewContact")
        Me.btnNewContact.BackgroundImage = Nothing
        Me.btnNewContact.Font = Nothing
        Me.btnNewContact.Name = "btnNewContact"
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        '
        'lstMessageRecipientsTo
        '
        Me.lstMessageRecipientsTo.AccessibleDescription = Nothing
        Me.lstMessageRecipientsTo.AccessibleName = Nothing
        resources.ApplyResources(Me.lstMessageRecipientsTo, "lstMessageRecipientsTo")
        Me.lstMessageRecipientsTo.BackgroundImage = Nothing
        Me.lstMessageRecipientsTo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmNameTo})
        Me.lstMessageRecipientsTo.Font = Nothing
        Me.lstMessageRecipientsTo.FullRowSelect = True
        Me.lstMessageRecipientsTo.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstMessageRecipientsTo.Name = "lstMessageRecipientsTo"
        Me.lstMessageRecipientsTo.SmallImageList = Me.lmglstMessageRecipients
        Me.lstMessageRecipientsTo.StateImageList = Me.lmglstMessageRecipients
        Me.lstMessageRecipientsTo.UseCompatibleStateImageBehavior = False
        Me.lstMessageRecipientsTo.View = System.Windows.Forms.View.Details
        '
        'clmNameTo
        '
        resources.ApplyResources(Me.clmNameTo, "clmNameTo")
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'btnTo
        '
        Me.btnTo.AccessibleDescription = Nothing
        Me.btnTo.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTo, "btnTo")
        Me.btnTo.BackgroundImage = Nothing
        Me.btnTo.Font = Nothing
        Me.btnTo.Name = "btnTo"
        '
        'btnCc
        '
        Me.btnCc.AccessibleDescription = Nothing
        Me.btnCc.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCc, "btnCc")
        Me.btnCc.BackgroundImage = Nothing
        Me.btnCc.Font = Nothing
        Me.btnCc.Name = "btnCc"
        '
        'btnBcc
        '
        Me.btnBcc.AccessibleDescription = Nothing
        Me.btnBcc.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBcc, "btnBcc")
        Me.btnBcc.BackgroundImage = Nothing
        Me.btnBcc.Font = Nothing
        Me.btnBcc.Name = "btnBcc"
        '
        'lstMessageRecipientsCc
        '
        Me.lstMessageRecipientsCc.AccessibleDescription = Nothing
        Me.lstMessageRecipientsCc.AccessibleName = Nothing
        resources.ApplyResources(Me.lstMessageRecipientsCc, "lstMessageRecipientsCc")
        Me.lstMessageRecipientsCc.BackgroundImage = Nothing
        Me.lstMessageRecipientsCc.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName})
        Me.lstMessageRecipientsCc.Font = Nothing
        Me.lstMessageRecipientsCc.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstMessageRecipientsCc.Name = "lstMessageRecipientsCc"
        Me.lstMessageRecipientsCc.SmallImageList = Me.lmglstMessageRecipients
        Me.lstMessageRecipientsCc.UseCompatibleStateImageBehavior = False
        Me.lstMessageRecipientsCc.View = System.Windows.Forms.View.Details
        '
        'colName
        '
        resources.ApplyResources(Me.colName, "colName")
        '
        'lstMessageRecipientsBcc
        '
        Me.lstMessageRecipientsBcc.AccessibleDescription = Nothing
        Me.lstMessageRecipientsBcc.AccessibleName = Nothing
        resources.ApplyResources(Me.lstMessageRecipientsBcc, "lstMessageRecipientsBcc")
        Me.lstMessageRecipientsBcc.BackgroundImage = Nothing
        Me.lstMessageRecipientsBcc.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colBccName})
        Me.lstMessageRecipientsBcc.Font = Nothing
        Me.lstMessageRecipientsBcc.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstMessageRecipientsBcc.Name = "lstMessageRecipientsBcc"
        Me.lstMessageRecipientsBcc.SmallImageList = Me.lmglstMessageRecipients
        Me.lstMessageRecipientsBcc.UseCompatibleStateImageBehavior = False
        Me.lstMessageRecipientsBcc.View = System.Windows.Forms.View.Details
        '
        'colBccName
        '
        resources.ApplyResources(Me.colBccName, "colBccName")
        '
        'FrmTo
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.btnCancle
        Me.Controls.Add(Me.lstMessageRecipientsBcc)
        Me.Controls.Add(Me.lstMessageRecipientsCc)
        Me.Controls.Add(Me.btnBcc)
        Me.Controls.Add(Me.btnCc)
        Me.Controls.Add(Me.btnTo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstMessageRecipientsTo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnNewContact)
        Me.Controls.Add(Me.lstContact)
        Me.Controls.Add(Me.cmbContentIdentity)
        Me.Controls.Add(Me.txt)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.lblDefinition)
        Me.Controls.Add(Me.pnlSepariate)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancle)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTo"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancle As System.Windows.Forms.Button
    Friend WithEvents pnlSepariate As System.Windows.Forms.Panel
    Friend WithEvents lblDefinition As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents cmbContentIdentity As System.Windows.Forms.ComboBox
    Friend WithEvents lstContact As System.Windows.Forms.ListView
    Friend WithEvents btnNewContact As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTo As System.Windows.Forms.Button
    Friend WithEvents btnCc As System.Windows.Forms.Button
    Friend WithEvents btnBcc As System.Windows.Forms.Button
    Friend WithEvents lstMessageRecipientsTo As System.Windows.Forms.ListView
    Friend WithEvents clmName As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmEmailAddress As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmBusinessPhone As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmHomePhone As System.Windows.Forms.ColumnHeader
    Friend WithEvents lstMessageRecipientsCc As System.Windows.Forms.ListView
    Friend WithEvents lstMessageRecipientsBcc As System.Windows.Forms.ListView
    Friend WithEvents lmglstMessageRecipients As System.Windows.Forms.ImageList
    Friend WithEvents clmNameTo As System.Windows.Forms.ColumnHeader
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colBccName As System.Windows.Forms.ColumnHeader
End Class
