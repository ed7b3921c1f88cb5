' Handles the options form's buttons: Apply only disables itself, and OK and Cancel both close the
' form the same way, with nothing else done first.
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class frmOptions
    Inherits System.Windows.Forms.Form

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        btnApply.Enabled = False
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Close()
    End Sub

    Private Sub btnCancle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancle.Click
        Close()
    End Sub


End Class
