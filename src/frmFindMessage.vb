''' <summary>
''' Edit > Find > Message: looks for messages in one mail folder (and its subfolders) whose From,
''' To, Subject and body contain the texts typed; a double-click opens the message found.
''' </summary>
Public Class frmFindMessage

    Private dtFolders As DataTable

    ' The default instance is reused, so the folder list is read again each time it is shown.
    Private Sub frmFindMessage_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        Dim objSelected As Object = cmbLookIn.SelectedValue
        dtFolders = OutlookDB.GetOutFolders()
        cmbLookIn.DisplayMember = "fld_Name"
        cmbLookIn.ValueMember = "fld_ID"
        cmbLookIn.DataSource = dtFolders
        If objSelected IsNot Nothing Then cmbLookIn.SelectedValue = objSelected
    End Sub

    ''' <summary>The folder and, when asked, every folder under it.</summary>
    Private Function FoldersToSearch() As List(Of Integer)
        Dim lstFolders As New List(Of Integer)
        If cmbLookIn.SelectedValue Is Nothing Then Return lstFolders
        lstFolders.Add(CInt(cmbLookIn.SelectedValue))
        If chkSubfolders.Checked Then
            Dim i As Integer = 0
            While i < lstFolders.Count
                For Each row As DataRow In dtFolders.Rows
                    If Not IsDBNull(row("fld_Parent")) AndAlso CInt(row("fld_Parent")) = lstFolders(i) AndAlso Not lstFolders.Contains(CInt(row("fld_ID"))) Then lstFolders.Add(CInt(row("fld_ID")))
                Next
                i += 1
            End While
        End If
        Return lstFolders
    End Function

    Private Shared Function Matches(ByVal objValue As Object, ByVal strWanted As String) As Boolean
        If strWanted.Trim = "" Then Return True
        Return ("" & objValue).IndexOf(strWanted.Trim, StringComparison.CurrentCultureIgnoreCase) >= 0
    End Function

    Private Sub btnFindNow_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFindNow.Click
        lstViewResults.Items.Clear()
        Me.Cursor = Cursors.WaitCursor
        Try
            For Each intFolder As Integer In FoldersToSearch()
                Dim strFolderName As String = ""
                For Each row As DataRow In dtFolders.Select("fld_ID = " & intFolder)
                    strFolderName = "" & row("fld_Name")
                Next
                For Each rowMsg As DataRow In OutlookDB.getMessages(intFolder).Rows
                    Dim dtMsg As DataTable = OutlookDB.GetOneMessage(CInt(rowMsg("msgID")))
                    If dtMsg Is Nothing OrElse dtMsg.Rows.Count = 0 Then Continue For
                    Dim msg As DataRow = dtMsg.Rows(0)
                    If Matches(msg("msgFrom"), txtFrom.Text) AndAlso Matches(msg("msgTo"), txtTo.Text) AndAlso
                       Matches(msg("msgSubject"), txtSubject.Text) AndAlso Matches(msg("msgBody"), txtMessage.Text) Then
                        Dim objItem As ListViewItem = lstViewResults.Items.Add("" & msg("msgFrom"))
                        objItem.SubItems.Add("" & msg("msgSubject"))
                        objItem.SubItems.Add(strFolderName)
                        objItem.Tag = New Integer() {intFolder, CInt(rowMsg("msgID"))}
                    End If
                Next
            Next
        Finally
            Me.Cursor = Cursors.Default
        End Try
        lblFound.Text = lstViewResults.Items.Count & " message(s) found"
    End Sub

    Private Sub btnNewSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewSearch.Click
        txtFrom.Text = ""
        txtTo.Text = ""
        txtSubject.Text = ""
        txtMessage.Text = ""
        lstViewResults.Items.Clear()
        lblFound.Text = ""
    End Sub

    Private Sub lstViewResults_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstViewResults.DoubleClick
        If lstViewResults.SelectedItems.Count = 0 Then Exit Sub
        Dim arrIds() As Integer = DirectCast(lstViewResults.SelectedItems(0).Tag, Integer())
        ' The reading window shows itself.
        Dim frm As New frmOpenMessage(arrIds(0), arrIds(1))
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
