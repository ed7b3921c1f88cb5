Namespace My
    Partial Class MyApplication

        ''' <summary>
        ''' Raised in the running copy; IsSingleInstance makes the new launch close.
        ''' </summary>
        Private Sub MyApplication_StartupNextInstance(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            TorvatecMessage.Show("You Cannot run tow instance at the same time", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, FormStartPosition.CenterScreen, False)
        End Sub


    End Class
End Namespace
