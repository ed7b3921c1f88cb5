''' <summary>
''' Lets the user edit a stored page header, footer and orientation. On load it fills the text boxes
''' and landscape option from the first row of InternetDB.GetPageSetup, and OK writes them back
''' through SetPageSetup before closing, while Cancel closes without saving.
''' </summary>
Public Class frmInternetPageSetup


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim pagHeader As String = txtHeader.Text
        Dim pagTail As String = txtFooter.Text
        Dim pagHorizantal As Boolean = rdLandscape.Checked
        ' Portrait is saved as False, since only the landscape button's state is stored.
        InternetDB.SetPageSetup(pagHeader, pagTail, pagHorizantal)
        Me.Close()
    End Sub

    Private Sub frmpageSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The size and source combos always start at their first item and are not saved.
        comSize.SelectedItem = comSize.Items(0)
        comSource.SelectedItem = comSource.Items(0)
        Dim dt As DataTable

        dt = InternetDB.GetPageSetup()

        ' Concatenating with an empty string turns a DBNull header into empty text.
        txtHeader.Text = "" & dt.Rows(0).Item("pagHeader")
        txtFooter.Text = "" & dt.Rows(0).Item("pagTail")
        rdLandscape.Checked = CBool(dt.Rows(0).Item("pagHorizantal"))
    End Sub

    Private Sub rdPortrait_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdPortrait.CheckedChanged

        If rdPortrait.Checked = True Then
            picTemplate.Image = My.Resources.Vertical
        End If

    End Sub

    Private Sub rdLandscape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLandscape.CheckedChanged
        picTemplate.Image = My.Resources.Horizantal
    End Sub

    Private Sub frmInternetPageSetup_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Puts focus on OK each time the form is activated.
        btnOK.Focus()
    End Sub
End Class
