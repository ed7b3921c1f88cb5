''' <summary>
''' Properties of an address-book folder. The caller fills txtfolderName, lblParentFolder and the
''' title; OK leaves a changed name in the global strFolderName, which the caller then applies
''' (an empty strFolderName means no change).
''' </summary>
Public Class frmSharedContactsProperties

    Private strOldName As String = ""

    Private Sub frmSharedContactsProperties_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        strOldName = txtfolderName.Text
        strFolderName = ""
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim strName As String = txtfolderName.Text.Trim
        If Not txtfolderName.ReadOnly AndAlso strName <> "" AndAlso strName <> strOldName Then strFolderName = strName
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        strFolderName = ""
        Me.Close()
    End Sub
End Class
