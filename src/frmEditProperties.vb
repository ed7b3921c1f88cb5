''' <summary>
''' Shows and edits the properties of the folder named by the shared strFolderName and intFolderID.
''' Load fills the name, a built path and the message and unread counts from OutlookDB. Editing the
''' name enables Apply. Apply renames the folder through OutlookDB and updates strFolderName, but
''' only when the trimmed name is not empty. OK runs Apply first if a change is pending, and Cancel
''' clears the shared id and name.
''' </summary>
Public Class frmEditProperties

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmEditProperties_Load(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles MyBase.Load
        Dim dtMessages, dtreadMessages As DataTable
        ' No separator is added, so the folder name runs straight into "Properties".
        Me.Text = strFolderName & "Properties"

        txtPath.Text = "C:\Documents and Settings\exampleuser\" & _
                         "Local Settings\Application Data\Identities\" & _
                         "{7F8DD003-0A8C-47F0-8462-8D24E83968F4}\" & _
                         "Microsoft\Outlook Express\" & strFolderName & ".dbx"

        txtFolderName.Text = strFolderName
        ' The counts come from the row counts of the two tables returned for intFolderID.
        dtMessages = OutlookDB.getMessages(intFolderID)
        dtreadMessages = OutlookDB.GetUnreadedMessages(intFolderID)
        lblContainsResult.Text = dtMessages.Rows.Count & " Message," _
                                & " " & dtreadMessages.Rows.Count & " Unread"
        ' Filling txtFolderName above raises TextChanged, which enables Apply. Disabling it here
        ' keeps OK from renaming when the user has changed nothing.
        btnApply.Enabled = False
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles btnOk.Click
        ' A pending edit is applied before closing, so OK acts as Apply plus Close.
        If btnApply.Enabled = True Then
            btnApply_Click(sender, e)
        End If
        Me.Close()
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btnApply.Click

        If txtFolderName.Text.Trim = "" Then 'Check if user left the field empty

            ' Message key 32 is shown with each "###" replaced by a carriage return, giving a
            ' multi-line warning.
            MessageBox.Show(objGlobalKeys.GetKey(32, AGCALanguage.[Nothing]). _
                            Replace("###", vbCr), "Outlook Express", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The trimmed name is stored in the shared strFolderName before the database rename,
            ' so other forms reading it see the new name.
            strFolderName = txtFolderName.Text.Trim
            OutlookDB.RenameFolder(intFolderID, strFolderName)
        End If
        ' Apply is disabled even after a rejected empty name, so OK will not retry it unless the
        ' text changes again.
        btnApply.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnCancel.Click
        Me.Close()
        ' The shared folder id and name are reset after Close, so a later use starts from 0 and an
        ' empty name.
        intFolderID = 0
        strFolderName = ""
    End Sub

    Private Sub txtFolderName_TextChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles txtFolderName.TextChanged
        ' Any change, even typing back the original name, counts as a pending edit.
        btnApply.Enabled = True
    End Sub
End Class
