<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewCall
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

    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents comContacts As System.Windows.Forms.ComboBox
    Friend WithEvents comPhoneNumber As System.Windows.Forms.ComboBox
    Friend WithEvents btnProperties As System.Windows.Forms.Button
    Friend WithEvents btnCall As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDialProperties As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewCall))
        Me.lblContact = New System.Windows.Forms.Label
        Me.lblPhoneNumber = New System.Windows.Forms.Label
        Me.comContacts = New System.Windows.Forms.ComboBox
        Me.comPhoneNumber = New System.Windows.Forms.ComboBox
        Me.btnProperties = New System.Windows.Forms.Button
        Me.btnCall = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnDialProperties = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblContact
        '
        Me.lblContact.AccessibleDescription = Nothing
        Me.lblContact.AccessibleName = Nothing
        resources.ApplyResources(Me.lblContact, "lblContact")
        Me.lblContact.Font = Nothing
        Me.lblContact.Name = "lblContact"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.AccessibleDescription = Nothing
        Me.lblPhoneNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPhoneNumber, "lblPhoneNumber")
        Me.lblPhoneNumber.Font = Nothing
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        '
        'comContacts
        '
        Me.comContacts.AccessibleDescription = Nothing
        Me.comContacts.AccessibleName = Nothing
        resources.ApplyResources(Me.comContacts, "comContacts")
        Me.comContacts.BackgroundImage = Nothing
        Me.comContacts.Font = Nothing
        Me.comContacts.Name = "comContacts"
        '
        'comPhoneNumber
        '
        Me.comPhoneNumber.AccessibleDescription = Nothing
        Me.comPhoneNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.comPhoneNumber, "comPhoneNumber")
        Me.comPhoneNumber.BackgroundImage = Nothing
        Me.comPhoneNumber.Font = Nothing
        Me.comPhoneNumber.Name = "comPhoneNumber"
        '
        'btnProperties
        '
        Me.btnProperties.AccessibleDescription = Nothing
        Me.btnProperties.AccessibleName = Nothing
        resources.ApplyResources(Me.btnProperties, "btnProperties")
        Me.btnProperties.BackgroundImage = Nothing
        Me.btnProperties.Font = Nothing
        Me.btnProperties.Name = "btnProperties"
        '
        'btnCall
        '
        Me.btnCall.AccessibleDescription = Nothing
        Me.btnCall.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCall, "btnCall")
        Me.btnCall.BackgroundImage = Nothing
        Me.btnCall.Font = Nothing
        Me.btnCall.Name = "btnCall"
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = Nothing
        Me.btnClose.AccessibleName = Nothing
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.BackgroundImage = Nothing
        Me.btnClose.Font = Nothing
        Me.btnClose.Name = "btnClose"
        '
        'btnDialProperties
        '
        Me.btnDialProperties.AccessibleDescription = Nothing
        Me.btnDialProperties.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDialProperties, "btnDialProperties")
        Me.btnDialProperties.BackgroundImage = Nothing
        Me.btnDialProperties.Font = Nothing
        Me.btnDialProperties.Name = "btnDialProperties"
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
        'frmNewCall
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnDialProperties)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCall)
        Me.Controls.Add(Me.btnProperties)
        Me.Controls.Add(Me.comPhoneNumber)
        Me.Controls.Add(Me.comContacts)
        Me.Controls.Add(Me.lblPhoneNumber)
        Me.Controls.Add(Me.lblContact)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewCall"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
