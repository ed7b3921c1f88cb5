''' <summary>
''' New Message Using > Web Page: asks for the address of a web page and opens a new message that
''' carries it, with the address as subject and body.
''' </summary>
Public Class frmWebPage

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim strURL As String = txtURL.Text.Trim
        If strURL = "" OrElse strURL = "http://" Then
            txtURL.Focus()
            Exit Sub
        End If
        Dim frm As New frmCreateMessage(eMessageState.[New])
        frm.Show()
        ' Load empties the body of a new message, so the page goes in after Show.
        frm.txtSubject.Text = strURL
        frm.rtbMessageBody.Text = strURL
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
