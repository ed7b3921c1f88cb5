<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSharedContactsProperties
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

    Friend WithEvents lblFolderName As System.Windows.Forms.Label
    Friend WithEvents txtfolderName As System.Windows.Forms.TextBox
    Friend WithEvents lblParentFolder As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFolderName = New System.Windows.Forms.Label
        Me.txtfolderName = New System.Windows.Forms.TextBox
        Me.lblParentFolder = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblFolderName
        '
        Me.lblFolderName.AutoSize = True
        Me.lblFolderName.Location = New System.Drawing.Point(12, 15)
        Me.lblFolderName.Name = "lblFolderName"
        Me.lblFolderName.Text = "Folder &name:"
        '
        'txtfolderName
        '
        Me.txtfolderName.Location = New System.Drawing.Point(100, 12)
        Me.txtfolderName.Name = "txtfolderName"
        Me.txtfolderName.Size = New System.Drawing.Size(232, 20)
        Me.txtfolderName.TabIndex = 0
        '
        'lblParentFolder
        '
        Me.lblParentFolder.Location = New System.Drawing.Point(12, 45)
        Me.lblParentFolder.Name = "lblParentFolder"
        Me.lblParentFolder.Size = New System.Drawing.Size(320, 40)
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(176, 92)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(257, 92)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'frmSharedContactsProperties
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(344, 129)
        Me.Controls.Add(Me.lblFolderName)
        Me.Controls.Add(Me.txtfolderName)
        Me.Controls.Add(Me.lblParentFolder)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSharedContactsProperties"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
