''' <summary>
''' Loads the center's stored IP into a text box, and on save writes any non-empty value back to
''' center record 1, replaces objGlobalCenter with a new Center and closes with an OK result.
''' </summary>
Public Class frmNetworkSetting
    Dim objExam As New dsDataQueriesTableAdapters.Cen_CenterInfoTableAdapter
    Private Sub frmNetworkSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExamForms.CustomMyButtons(Me)
        Me.TransparencyKey = Me.BackColor
        ' Only the first row's cen_ip is shown, and an empty result table makes Rows(0) throw
        ' here.
        txtAdminName.Text = objExam.GetData.Rows(0)("cen_ip")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ErrorProvider1.Clear()
        If txtAdminName.Text = "" Then
            ErrorProvider1.SetError(txtAdminName, "Required field")
            ErrorProvider1.SetIconPadding(txtAdminName, 5)
        Else
            objExam.UpdateIP(txtAdminName.Text, 1)
            objGlobalCenter = New Center
            Me.DialogResult = DialogResult.OK
            Me.Close()

        End If
    End Sub
End Class
