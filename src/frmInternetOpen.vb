''' <summary>
''' File > Open of the browser: asks for an address or a page to open. When it closes with OK,
''' strTextName holds the text typed, for frmInternetMain to navigate to.
''' </summary>
Public Class frmInternetOpen
    Inherits Form

    Public strTextName As String = ""

    Private ReadOnly lblInfo As New Label()
    Private ReadOnly lblOpen As New Label()
    Private ReadOnly txtAddress As New TextBox()
    Private ReadOnly btnOK As New Button()
    Private ReadOnly btnCancel As New Button()

    Public Sub New()
        Text = "Open"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(420, 118)

        lblInfo.Text = "Type the Internet address of a document, and Internet Explorer will open it for you."
        lblInfo.SetBounds(12, 12, 396, 32)
        lblOpen.Text = "Open:"
        lblOpen.SetBounds(12, 55, 48, 20)
        txtAddress.SetBounds(62, 52, 346, 22)
        btnOK.Text = "OK"
        btnOK.SetBounds(252, 84, 75, 25)
        btnOK.DialogResult = DialogResult.OK
        btnOK.Enabled = False
        btnCancel.Text = "Cancel"
        btnCancel.SetBounds(333, 84, 75, 25)
        btnCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {lblInfo, lblOpen, txtAddress, btnOK, btnCancel})
        AcceptButton = btnOK
        CancelButton = btnCancel

        AddHandler txtAddress.TextChanged, Sub(sender As Object, e As EventArgs) btnOK.Enabled = txtAddress.Text.Trim <> ""
    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        txtAddress.SelectAll()
        txtAddress.Focus()
    End Sub

    Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
        If DialogResult = DialogResult.OK Then strTextName = txtAddress.Text.Trim
        MyBase.OnFormClosing(e)
    End Sub

End Class
