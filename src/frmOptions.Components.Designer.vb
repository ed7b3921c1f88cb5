Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
End Class
