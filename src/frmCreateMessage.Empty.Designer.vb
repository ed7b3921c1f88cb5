Partial Class frmCreateMessage
    Inherits System.Windows.Forms.Form

End Class
