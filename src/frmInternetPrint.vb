''' <summary>
''' File > Print of the browser. There is no printer to drive: Print records the page shown
''' (intPageID, its History id, set by frmInternetMain) in PrintedPages, with the header, footer
''' and orientation of File > Page Setup.
''' </summary>
Public Class frmInternetPrint
    Inherits Form

    Private ReadOnly lblPrinter As New Label()
    Private ReadOnly lblSetup As New Label()
    Private ReadOnly btnPrint As New Button()
    Private ReadOnly btnCancel As New Button()

    Public Sub New()
        Text = "Print"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(400, 150)

        lblPrinter.Text = "Printer: default printer" & vbCrLf & "Page range: All" & vbCrLf & "Number of copies: 1"
        lblPrinter.SetBounds(12, 12, 376, 50)
        lblSetup.SetBounds(12, 66, 376, 46)
        lblSetup.UseMnemonic = False
        btnPrint.Text = "Print"
        btnPrint.SetBounds(232, 117, 75, 25)
        btnCancel.Text = "Cancel"
        btnCancel.SetBounds(313, 117, 75, 25)
        btnCancel.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {lblPrinter, lblSetup, btnPrint, btnCancel})
        AcceptButton = btnPrint
        CancelButton = btnCancel

        AddHandler btnPrint.Click, AddressOf btnPrint_Click
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim rowSetup As DataRow = InternetDB.GetPageSetup().Rows(0)
        lblSetup.Text = "Header: " & rowSetup("pagHeader") & vbCrLf & "Footer: " & rowSetup("pagTail") & vbCrLf &
                        "Orientation: " & If(Equals(rowSetup("pagHorizantal"), True), "Landscape", "Portrait")
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim rowSetup As DataRow = InternetDB.GetPageSetup().Rows(0)
        InternetDB.PrintPage("" & rowSetup("pagHeader"), "" & rowSetup("pagTail"), CInt(intPageID), Equals(rowSetup("pagHorizantal"), True))
        DialogResult = DialogResult.OK
    End Sub

End Class
