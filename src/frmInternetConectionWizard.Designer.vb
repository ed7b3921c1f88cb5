<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternetConectionWizard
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

    Friend WithEvents lblDisplayName As System.Windows.Forms.Label
    Friend WithEvents txtDisplayName As System.Windows.Forms.TextBox
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblIncoming As System.Windows.Forms.Label
    Friend WithEvents txtIncoming As System.Windows.Forms.TextBox
    Friend WithEvents lblOutgoing As System.Windows.Forms.Label
    Friend WithEvents txtOutgoing As System.Windows.Forms.TextBox
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDisplayName = New System.Windows.Forms.Label
        Me.txtDisplayName = New System.Windows.Forms.TextBox
        Me.lblEmailAddress = New System.Windows.Forms.Label
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.lblIncoming = New System.Windows.Forms.Label
        Me.txtIncoming = New System.Windows.Forms.TextBox
        Me.lblOutgoing = New System.Windows.Forms.Label
        Me.txtOutgoing = New System.Windows.Forms.TextBox
        Me.btnFinish = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblDisplayName
        '
        Me.lblDisplayName.AutoSize = True
        Me.lblDisplayName.Location = New System.Drawing.Point(12, 15)
        Me.lblDisplayName.Name = "lblDisplayName"
        Me.lblDisplayName.Text = "&Display name:"
        '
        'txtDisplayName
        '
        Me.txtDisplayName.Location = New System.Drawing.Point(150, 12)
        Me.txtDisplayName.Name = "txtDisplayName"
        Me.txtDisplayName.Size = New System.Drawing.Size(220, 20)
        Me.txtDisplayName.TabIndex = 0
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.AutoSize = True
        Me.lblEmailAddress.Location = New System.Drawing.Point(12, 45)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Text = "&E-mail address:"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(150, 42)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(220, 20)
        Me.txtEmailAddress.TabIndex = 1
        '
        'lblIncoming
        '
        Me.lblIncoming.AutoSize = True
        Me.lblIncoming.Location = New System.Drawing.Point(12, 75)
        Me.lblIncoming.Name = "lblIncoming"
        Me.lblIncoming.Text = "&Incoming mail server:"
        '
        'txtIncoming
        '
        Me.txtIncoming.Location = New System.Drawing.Point(150, 72)
        Me.txtIncoming.Name = "txtIncoming"
        Me.txtIncoming.Size = New System.Drawing.Size(220, 20)
        Me.txtIncoming.TabIndex = 2
        '
        'lblOutgoing
        '
        Me.lblOutgoing.AutoSize = True
        Me.lblOutgoing.Location = New System.Drawing.Point(12, 105)
        Me.lblOutgoing.Name = "lblOutgoing"
        Me.lblOutgoing.Text = "&Outgoing mail server:"
        '
        'txtOutgoing
        '
        Me.txtOutgoing.Location = New System.Drawing.Point(150, 102)
        Me.txtOutgoing.Name = "txtOutgoing"
        Me.txtOutgoing.Size = New System.Drawing.Size(220, 20)
        Me.txtOutgoing.TabIndex = 3
        '
        'btnFinish
        '
        Me.btnFinish.Location = New System.Drawing.Point(214, 140)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(75, 25)
        Me.btnFinish.TabIndex = 4
        Me.btnFinish.Text = "&Finish"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(295, 140)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'frmInternetConectionWizard
        '
        Me.AcceptButton = Me.btnFinish
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(382, 177)
        Me.Controls.Add(Me.lblDisplayName)
        Me.Controls.Add(Me.txtDisplayName)
        Me.Controls.Add(Me.lblEmailAddress)
        Me.Controls.Add(Me.txtEmailAddress)
        Me.Controls.Add(Me.lblIncoming)
        Me.Controls.Add(Me.txtIncoming)
        Me.Controls.Add(Me.lblOutgoing)
        Me.Controls.Add(Me.txtOutgoing)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInternetConectionWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Internet Connection Wizard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
