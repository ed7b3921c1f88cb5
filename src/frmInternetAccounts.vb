''' <summary>
''' Tools > Accounts: lists the mail accounts set up with the Internet Connection Wizard while the
''' program runs (they are kept in memory only), and adds or removes them.
''' </summary>
Public Class frmInternetAccounts

    ''' <summary>Each account: display name, e-mail address, incoming server, outgoing server.</summary>
    Public Shared ReadOnly lstAccounts As New List(Of String())

    Private Sub frmInternetAccounts_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then FillAccounts()
    End Sub

    Private Sub FillAccounts()
        lstViewAccounts.Items.Clear()
        For i As Integer = 0 To lstAccounts.Count - 1
            Dim arrAccount() As String = lstAccounts(i)
            ' The account is named after its incoming server, as the wizard leaves it.
            Dim objItem As ListViewItem = lstViewAccounts.Items.Add(If(arrAccount(2) <> "", arrAccount(2), arrAccount(1)))
            objItem.SubItems.Add(If(i = 0, "mail (default)", "mail"))
            objItem.SubItems.Add(arrAccount(1))
        Next
        btnRemove.Enabled = False
    End Sub

    Private Sub lstViewAccounts_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstViewAccounts.SelectedIndexChanged
        btnRemove.Enabled = lstViewAccounts.SelectedIndices.Count > 0
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        frmInternetConectionWizard.ShowDialog(Me)
        FillAccounts()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemove.Click
        If lstViewAccounts.SelectedIndices.Count = 0 Then Exit Sub
        lstAccounts.RemoveAt(lstViewAccounts.SelectedIndices(0))
        FillAccounts()
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
