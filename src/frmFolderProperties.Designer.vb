Partial Class frmFolderProperties
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picFolder As System.Windows.Forms.PictureBox
    Friend WithEvents lblFolderOption As System.Windows.Forms.Label
    Friend WithEvents txtfolderName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancle As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFolderProperties))
        Me.picFolder = New System.Windows.Forms.PictureBox()
        Me.lblFolderOption = New System.Windows.Forms.Label()
        Me.txtfolderName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancle = New System.Windows.Forms.Button()
        CType(Me.picFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picFolder
        '
        Me.picFolder.BackColor = System.Drawing.SystemColors.ControlDark
        resources.ApplyResources(Me.picFolder, "picFolder")
        Me.picFolder.Name = "picFolder"
        Me.picFolder.TabStop = False
        '
        'lblFolderOption
        '
        resources.ApplyResources(Me.lblFolderOption, "lblFolderOption")
        Me.lblFolderOption.Name = "lblFolderOption"
        '
        'txtfolderName
        '
        resources.ApplyResources(Me.txtfolderName, "txtfolderName")
        Me.txtfolderName.Name = "txtfolderName"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnOk
        '
        resources.ApplyResources(Me.btnOk, "btnOk")
        Me.btnOk.Name = "btnOk"
        '
        'btnCancle
        '
        Me.btnCancle.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancle, "btnCancle")
        Me.btnCancle.Name = "btnCancle"
        '
        'frmFolderProperties
        '
        resources.ApplyResources(Me, "$this")
        Me.CancelButton = Me.btnCancle
        Me.Controls.Add(Me.btnCancle)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtfolderName)
        Me.Controls.Add(Me.lblFolderOption)
        Me.Controls.Add(Me.picFolder)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFolderProperties"
        CType(Me.picFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
