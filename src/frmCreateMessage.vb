Imports System.Data.OleDb
Imports System.Net.Mime.MediaTypeNames
Imports JalriRix.clsMailing
Partial Public Class frmCreateMessage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region
End Class
