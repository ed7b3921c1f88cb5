''' <summary>
''' Chooses the columns of the main window's message list. The caller puts the current header
''' texts in strListColumnus ("From;Subject;"), shows the dialog, and reads the checked names back
''' from strColumns in the same form ("From;Subject;Size;"); an empty strColumns keeps the columns.
''' </summary>
Public Class frmColumns

    Public strListColumnus As String = ""
    Public strColumns As String = ""

    ' The names that frmOutlookExpress.getColHeder knows, in each language.
    Private Shared ReadOnly arrEnglish() As String = {"!", "Attachment", "Flag", "From", "Subject", "Received", "Accounts", "Size", "Sent", "To", "Watch/Ignore"}
    Private Shared ReadOnly arrArabic() As String = {"!", "&", "%", "من", "موضوع", "إستلام", "حساب", "حجم", "تاريخ الارسال", "إلى", "مراقبة و تجاهل"}

    ' The default instance is reused, so the list is rebuilt each time the dialog is shown: the
    ' current columns first, checked and in their order, then the others.
    Private Sub frmColumns_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Return
        strColumns = ""
        clbColumns.Items.Clear()
        For Each strName As String In ("" & strListColumnus).Split(";"c)
            If strName <> "" AndAlso Not clbColumns.Items.Contains(strName) Then clbColumns.Items.Add(strName, True)
        Next
        ' The other names are offered in the language of the current headers.
        Dim arrNames() As String = arrEnglish
        For i As Integer = 1 To arrArabic.Length - 1
            If clbColumns.Items.Contains(arrArabic(i)) Then arrNames = arrArabic
        Next
        For Each strName As String In arrNames
            If Not clbColumns.Items.Contains(strName) Then clbColumns.Items.Add(strName, False)
        Next
    End Sub

    Private Sub btnMoveUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveUp.Click
        MoveSelected(-1)
    End Sub

    Private Sub btnMoveDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveDown.Click
        MoveSelected(1)
    End Sub

    Private Sub MoveSelected(ByVal intStep As Integer)
        Dim intIndex As Integer = clbColumns.SelectedIndex
        If intIndex < 0 OrElse intIndex + intStep < 0 OrElse intIndex + intStep >= clbColumns.Items.Count Then Return
        Dim objItem As Object = clbColumns.Items(intIndex)
        Dim bolChecked As Boolean = clbColumns.GetItemChecked(intIndex)
        clbColumns.Items.RemoveAt(intIndex)
        clbColumns.Items.Insert(intIndex + intStep, objItem)
        clbColumns.SetItemChecked(intIndex + intStep, bolChecked)
        clbColumns.SelectedIndex = intIndex + intStep
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        strColumns = ""
        For Each objItem As Object In clbColumns.CheckedItems
            strColumns &= objItem.ToString & ";"
        Next
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        strColumns = ""
        Me.Close()
    End Sub
End Class
