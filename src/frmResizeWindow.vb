''' <summary>
''' Shows a Krypton-styled window that styles its buttons on load and, for Arabic-language
''' candidates only, replaces its title, warning and OK texts with lookups from the global key
''' store; clicking OK shows a welcome naming the current candidate.
''' </summary>
Public Class frmResizeWindow
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Only shows the message box; the form stays open.
        TorvatecMessage.Show("Welcome .... " & _
                        objGlobalCandidate.CAN_Name, MessageBoxButtons.OK, _
                        MessageBoxIcon.Asterisk, FormStartPosition.CenterParent, False)
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CustomMyButtons(Me)
        populate()

    End Sub
    Private Sub populate()
        ' Other languages keep the designer's default texts.
        If objGlobalCandidate.CAN_Language = Language.Arabic Then
            Me.Text = objGlobalKeys.GetKey("key_resize-window", TORVATECLanguage.[Nothing])
            lblWarning.Text = objGlobalKeys.GetKey("key_dont_close_window", TORVATECLanguage.[Nothing])
            btnOk.Text = objGlobalKeys.GetKey("key_ok", TORVATECLanguage.[Nothing])
            lblWarning.RightToLeft = Windows.Forms.RightToLeft.Yes
        End If
    End Sub


End Class
