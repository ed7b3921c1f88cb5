''' <summary>
''' The Internet Connection Wizard on one page: the name, e-mail address and mail servers of a new
''' mail account. Finish adds the account to frmInternetAccounts.lstAccounts.
''' </summary>
Public Class frmInternetConectionWizard

    ' The default instance is reused, so each showing starts with empty fields.
    Private Sub frmInternetConectionWizard_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        txtDisplayName.Text = ""
        txtEmailAddress.Text = ""
        txtIncoming.Text = ""
        txtOutgoing.Text = ""
        txtDisplayName.Focus()
    End Sub

    Private Sub btnFinish_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFinish.Click
        Dim strEmail As String = txtEmailAddress.Text.Trim
        If txtDisplayName.Text.Trim = "" Then
            MessageBox.Show("Type your name as you want it to appear in the From field of your messages.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtDisplayName.Focus()
            Exit Sub
        End If
        Dim intAt As Integer = strEmail.IndexOf("@"c)
        If intAt < 1 OrElse intAt = strEmail.Length - 1 OrElse strEmail.Contains(" ") Then
            MessageBox.Show("Type a valid e-mail address, such as someone@example.com.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtEmailAddress.Focus()
            Exit Sub
        End If
        frmInternetAccounts.lstAccounts.Add(New String() {txtDisplayName.Text.Trim, strEmail, txtIncoming.Text.Trim, txtOutgoing.Text.Trim})
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
