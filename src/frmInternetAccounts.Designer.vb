<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternetAccounts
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

    Friend WithEvents lstViewAccounts As System.Windows.Forms.ListView
    Friend WithEvents colAccount As System.Windows.Forms.ColumnHeader
    Friend WithEvents colType As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAddress As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstViewAccounts = New System.Windows.Forms.ListView
        Me.colAccount = New System.Windows.Forms.ColumnHeader
        Me.colType = New System.Windows.Forms.ColumnHeader
        Me.colAddress = New System.Windows.Forms.ColumnHeader
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstViewAccounts
        '
        Me.lstViewAccounts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colAccount, Me.colType, Me.colAddress})
        Me.lstViewAccounts.FullRowSelect = True
        Me.lstViewAccounts.HideSelection = False
        Me.lstViewAccounts.Location = New System.Drawing.Point(12, 12)
        Me.lstViewAccounts.MultiSelect = False
        Me.lstViewAccounts.Name = "lstViewAccounts"
        Me.lstViewAccounts.Size = New System.Drawing.Size(360, 220)
        Me.lstViewAccounts.TabIndex = 0
        Me.lstViewAccounts.View = System.Windows.Forms.View.Details
        '
        'colAccount
        '
        Me.colAccount.Text = "Account"
        Me.colAccount.Width = 130
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 90
        '
        'colAddress
        '
        Me.colAddress.Text = "E-mail Address"
        Me.colAddress.Width = 136
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(382, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add..."
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(382, 43)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(90, 25)
        Me.btnRemove.TabIndex = 2
        Me.btnRemove.Text = "&Remove"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(382, 207)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        '
        'frmInternetAccounts
        '
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(484, 244)
        Me.Controls.Add(Me.lstViewAccounts)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInternetAccounts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Internet Accounts"
        Me.ResumeLayout(False)

    End Sub

End Class
