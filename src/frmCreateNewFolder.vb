''' <summary>
''' "Create New Folder" of Add Favorite: asks a folder name and adds the folder under
''' intParentFolder (the folder the caller has selected; 0 = Favorites itself).
''' </summary>
Public Class frmCreateNewFolder
    Inherits Form

    Private ReadOnly lblName As New Label()
    Private ReadOnly txtName As New TextBox()
    Private ReadOnly btnOK As New Button()
    Private ReadOnly btnCancel As New Button()

    Public Sub New()
        Text = "Create New Folder"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(330, 90)

        lblName.Text = "Folder name:"
        lblName.SetBounds(12, 17, 80, 20)
        txtName.SetBounds(94, 14, 224, 22)
        txtName.Text = "New Folder"
        btnOK.Text = "OK"
        btnOK.SetBounds(162, 55, 75, 25)
        btnCancel.Text = "Cancel"
        btnCancel.SetBounds(243, 55, 75, 25)
        btnCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {lblName, txtName, btnOK, btnCancel})
        AcceptButton = btnOK
        CancelButton = btnCancel

        AddHandler btnOK.Click, AddressOf btnOK_Click
        AddHandler txtName.TextChanged, Sub(sender As Object, e As EventArgs) btnOK.Enabled = txtName.Text.Trim <> ""
    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        txtName.SelectAll()
        txtName.Focus()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs)
        InternetDB.CreateNewFolder(txtName.Text.Trim, intParentFolder)
        DialogResult = DialogResult.OK
    End Sub

End Class
