''' <summary>
''' File > Switch Identity of the address book: lists the identities. This simulation has one, the
''' main identity, so OK keeps it and nothing else changes.
''' </summary>
Public Class frmAddressBookChooseProfile

    Private Sub frmAddressBookChooseProfile_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible AndAlso lstProfiles.Items.Count > 0 Then lstProfiles.SelectedIndex = 0
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
