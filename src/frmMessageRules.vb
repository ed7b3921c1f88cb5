''' <summary>
''' Both the OK and Cancel click handlers only close the form, so neither button applies or saves
''' anything itself.
''' </summary>
Public Class frmMessageRules

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
