''' <summary>
''' Insert > Picture of the compose window. The caller only shows the dialog (and sets its Height to
''' 87, which leaves the one row of fields), so OK puts the chosen picture into the body of the
''' compose window it was opened from, through the clipboard as the horizontal line is.
''' </summary>
Public Class frmInsertPicture

    Private rtbTarget As RichTextBox

    ' The default instance is reused, so each showing starts afresh.
    Private Sub frmInsertPicture_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        rtbTarget = FrmHyperLink.ComposeBody(Me)
        txtPictureSource.Text = ""
        txtPictureSource.Focus()
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        Using dlgPicture As New OpenFileDialog
            dlgPicture.Filter = "Image Files (*.bmp;*.jpg;*.jpeg;*.gif;*.png)|*.bmp;*.jpg;*.jpeg;*.gif;*.png|All Files (*.*)|*.*"
            If dlgPicture.ShowDialog(Me) = DialogResult.OK Then txtPictureSource.Text = dlgPicture.FileName
        End Using
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim strFile As String = txtPictureSource.Text.Trim
        If strFile = "" Then
            txtPictureSource.Focus()
            Exit Sub
        End If
        Dim bmPicture As Bitmap
        Try
            Using imgFile As Image = Image.FromFile(strFile)
                bmPicture = New Bitmap(imgFile)
            End Using
        Catch ex As Exception
            MessageBox.Show("The picture """ & strFile & """ could not be opened.", "Picture", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
        If rtbTarget IsNot Nothing AndAlso Not rtbTarget.IsDisposed Then
            Clipboard.SetDataObject(bmPicture)
            rtbTarget.Paste(DataFormats.GetFormat(DataFormats.Bitmap))
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
