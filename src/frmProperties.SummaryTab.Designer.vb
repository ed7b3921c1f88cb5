Partial Class frmProperties
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtS_BusinessPhone As System.Windows.Forms.TextBox
    Friend WithEvents txtS_BusinessFax As System.Windows.Forms.TextBox
    Friend WithEvents txtS_jobTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtS_Department As System.Windows.Forms.TextBox
    Friend WithEvents txtS_Company As System.Windows.Forms.TextBox
    Friend WithEvents txtS_Office As System.Windows.Forms.TextBox
    Friend WithEvents txtS_BusinessWP As System.Windows.Forms.TextBox
    Friend WithEvents txtS_EmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents col1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnSBgo As System.Windows.Forms.Button
    Friend WithEvents btnSHgo As System.Windows.Forms.Button
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents picName As System.Windows.Forms.PictureBox
    Friend WithEvents picHome As System.Windows.Forms.PictureBox
    Friend WithEvents picWork As System.Windows.Forms.PictureBox
    Friend WithEvents picdigitalId As System.Windows.Forms.PictureBox
End Class
