''' <summary>
''' Password dialog whose OK button acts on strPasswordCase, which the caller sets beforehand. "New
''' Password" shows a warning and then closes. The change and remove cases keep the form open with a
''' warning when the old-password box holds the literal text "Invalid Password".
''' </summary>
Public Class frmPassword

    Public strPasswordCase As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim ok As Boolean = True

        ' Any unmatched case leaves ok True, so the form simply closes.
        Select Case strPasswordCase
            Case "New Password"
                MessageBox.Show(objGlobalKeys.GetKey(39, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", _
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Case "Change Password"
                If txtOldPassword.Text = "Invalid Password" Then ok = False
            Case "Remove Password" ' check old password
                If txtOldPassword.Text = "Invalid Password" Then ok = False
        End Select

        If ok = False Then
            MessageBox.Show(objGlobalKeys.GetKey(40, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", _
  MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else

            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
