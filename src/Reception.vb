Imports ComponentFactory.Krypton.Toolkit

Public Class Reception

    Sub New(ByVal strMessage As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblMessage.Text = strMessage
        Populate()
    End Sub
    Private Sub Populate()
        If (objGlobalCandidate.CAN_Language = Language.Arabic) Then
            lblMessage.RightToLeft = Windows.Forms.RightToLeft.Yes
            btnOk.Text = objGlobalKeys.GetKey("key_ok")
        End If
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The panel closes by removing itself from its parent form, so it must be hosted on a form
        ' when OK is clicked.
        Me.ParentForm.Controls.Remove(Me)
    End Sub
End Class
