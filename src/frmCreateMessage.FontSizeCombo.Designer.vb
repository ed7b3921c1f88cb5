Partial Class frmCreateMessage
    Inherits System.Windows.Forms.Form


    Private WithEvents cmbFontSize As System.Windows.Forms.ToolStripComboBox
End Class
