Partial Class frmEditProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpGeneral As System.Windows.Forms.TabPage
    Friend WithEvents picInbox As System.Windows.Forms.PictureBox
    Friend WithEvents lblSpGenral As System.Windows.Forms.Label
    Friend WithEvents lblFolderContains As System.Windows.Forms.Label
    Friend WithEvents lblContainsResult As System.Windows.Forms.Label
    Friend WithEvents lblStorein As System.Windows.Forms.Label
    Friend WithEvents lblPath As System.Windows.Forms.Label
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents txtFolderName As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditProperties))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpGeneral = New System.Windows.Forms.TabPage
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.lblPath = New System.Windows.Forms.Label
        Me.lblStorein = New System.Windows.Forms.Label
        Me.lblContainsResult = New System.Windows.Forms.Label
        Me.lblFolderContains = New System.Windows.Forms.Label
        Me.lblSpGenral = New System.Windows.Forms.Label
        Me.txtFolderName = New System.Windows.Forms.TextBox
        Me.picInbox = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.tpGeneral.SuspendLayout()
        CType(Me.picInbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.Name = "btnCancel"
        '
        'btnApply
        '
        resources.ApplyResources(Me.btnApply, "btnApply")
        Me.btnApply.Name = "btnApply"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpGeneral)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'tpGeneral
        '
        Me.tpGeneral.Controls.Add(Me.txtPath)
        Me.tpGeneral.Controls.Add(Me.lblPath)
        Me.tpGeneral.Controls.Add(Me.lblStorein)
        Me.tpGeneral.Controls.Add(Me.lblContainsResult)
        Me.tpGeneral.Controls.Add(Me.lblFolderContains)
        Me.tpGeneral.Controls.Add(Me.lblSpGenral)
        Me.tpGeneral.Controls.Add(Me.txtFolderName)
        Me.tpGeneral.Controls.Add(Me.picInbox)
        resources.ApplyResources(Me.tpGeneral, "tpGeneral")
        Me.tpGeneral.Name = "tpGeneral"
        '
        'txtPath
        '
        resources.ApplyResources(Me.txtPath, "txtPath")
        Me.txtPath.Name = "txtPath"
        Me.txtPath.ReadOnly = True
        '
        'lblPath
        '
        resources.ApplyResources(Me.lblPath, "lblPath")
        Me.lblPath.Name = "lblPath"
        '
        'lblStorein
        '
        resources.ApplyResources(Me.lblStorein, "lblStorein")
        Me.lblStorein.Name = "lblStorein"
        '
        'lblContainsResult
        '
        resources.ApplyResources(Me.lblContainsResult, "lblContainsResult")
        Me.lblContainsResult.Name = "lblContainsResult"
        '
        'lblFolderContains
        '
        resources.ApplyResources(Me.lblFolderContains, "lblFolderContains")
        Me.lblFolderContains.Name = "lblFolderContains"
        '
        'lblSpGenral
        '
        Me.lblSpGenral.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lblSpGenral, "lblSpGenral")
        Me.lblSpGenral.Name = "lblSpGenral"
        '
        'txtFolderName
        '
        Me.txtFolderName.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.txtFolderName, "txtFolderName")
        Me.txtFolderName.Name = "txtFolderName"
        '
        'picInbox
        '
        resources.ApplyResources(Me.picInbox, "picInbox")
        Me.picInbox.Name = "picInbox"
        Me.picInbox.TabStop = False
        '
        'frmEditProperties
        '
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditProperties"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.tpGeneral.ResumeLayout(False)
        Me.tpGeneral.PerformLayout()
        CType(Me.picInbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
