''' <summary>
''' Bug report dialog whose closing by any route ends the application. OK calls Close, which raises
''' FormClosing, where End stops the process. On load, OK takes the Krypton Custom2 style and
''' frmLogin's PaletteCustomButton.
''' </summary>
Public Class frmBugReport

    Private Sub frmBugReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End application here.
        End
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Close()
    End Sub

    Private Sub frmBugReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnOk.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Custom2
        btnOk.Palette = frmLogin.PaletteCustomButton
    End Sub
End Class
