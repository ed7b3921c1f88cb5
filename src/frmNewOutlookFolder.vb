''' <summary>
''' Asks for a folder name, which the caller reads from strFolderName after the dialog closes. It
''' holds the trimmed name after OK, or "" after Cancel.
''' </summary>
Public Class frmNewOutlookFolder

    Public strFolderName As String = ""
    Public bolflag As Boolean

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If txtFolderName.Text.Trim = "" Then
            MessageBox.Show(objGlobalKeys.GetKey(27, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' When bolflag is False, even a non-blank name is refused and the dialog stays open.
        If bolflag = False Then
            MessageBox.Show(objGlobalKeys.GetKey(28, AGCALanguage.[Nothing]).Replace("###", vbCr), "Outlook Express", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            strFolderName = txtFolderName.Text.Trim
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        strFolderName = ""
        Me.Close()
    End Sub
End Class
