''' <summary>
''' Insert > Hyperlink of the compose window. The caller only shows the dialog, so OK writes the
''' address into the body of the compose window it was opened from; the body detects it as a link.
''' </summary>
Public Class FrmHyperLink

    Private rtbTarget As RichTextBox

    ''' <summary>
    ''' The message body of the compose window that opened a dialog: the active window if it is
    ''' one, otherwise the compose window opened last.
    ''' </summary>
    Friend Shared Function ComposeBody(ByVal frmDialog As Form) As RichTextBox
        Dim frmCompose As frmCreateMessage = TryCast(Form.ActiveForm, frmCreateMessage)
        If frmCompose Is Nothing Then
            For Each frm As Form In Application.OpenForms
                If frm IsNot frmDialog AndAlso frm.Visible AndAlso TypeOf frm Is frmCreateMessage Then frmCompose = DirectCast(frm, frmCreateMessage)
            Next
        End If
        If frmCompose Is Nothing Then Return Nothing
        Return frmCompose.rtbMessageBody
    End Function

    ' The default instance is reused, so each showing starts afresh.
    Private Sub FrmHyperLink_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        rtbTarget = ComposeBody(Me)
        If cmbType.SelectedIndex < 0 Then cmbType.SelectedIndex = 0
        txtURL.Text = cmbType.Text
        txtURL.Focus()
        txtURL.SelectionStart = txtURL.Text.Length
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbType.SelectedIndexChanged
        ' The address keeps what follows the old prefix and takes the new one.
        Dim strRest As String = txtURL.Text
        For Each objPrefix As Object In cmbType.Items
            If strRest.StartsWith(objPrefix.ToString, StringComparison.OrdinalIgnoreCase) Then
                strRest = strRest.Substring(objPrefix.ToString.Length)
                Exit For
            End If
        Next
        txtURL.Text = cmbType.Text & strRest
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim strURL As String = txtURL.Text.Trim
        If strURL = "" OrElse strURL = cmbType.Text Then
            txtURL.Focus()
            Exit Sub
        End If
        If rtbTarget IsNot Nothing AndAlso Not rtbTarget.IsDisposed Then
            ' A selected text stays, and the address follows it.
            If rtbTarget.SelectionLength > 0 Then
                rtbTarget.SelectionStart += rtbTarget.SelectionLength
                rtbTarget.SelectionLength = 0
                strURL = " " & strURL
            End If
            rtbTarget.SelectedText = strURL & " "
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
