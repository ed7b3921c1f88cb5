''' <summary>
''' Help > About Outlook Express: the name of the simulated program and the version of this
''' program, with an OK button.
''' </summary>
Public Class frmAboutOutLookExpress

    Private Sub frmAboutOutLookExpress_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        lblVersion.Text = "Simulated in " & My.Application.Info.Title & ", version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
