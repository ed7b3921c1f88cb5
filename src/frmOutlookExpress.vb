' Declares the controls and working fields of a Windows form as a designer-generated partial
' class: a rich text box, a group box, labels named for sender, recipient and subject, an image
' list, a context menu strip with menu items named for copy and select-all, separators, and folder
' and contacts menu items. Declaring the controls Friend WithEvents lets the class attach handlers
' to them with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmOutlookExpress
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imglistContacts As System.Windows.Forms.ImageList
    Friend WithEvents conMnuMessageBody As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuItemSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rtbMessageBody As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents FolderoolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Class-level Dim makes these fields private to the class, unlike the Friend controls above.
    ''' </summary>
    Dim conActiveControl As Control
    ''' <summary>
    ''' Integer fields start at 0, and the Boolean below starts at False, until code assigns them.
    ''' </summary>
    Dim intModule As Integer
    Dim intCountTip As Integer
    ''' <summary>
    ''' The DataTable starts as Nothing, so any code that reads it must run after it is assigned.
    ''' </summary>
    Dim tblTip As DataTable
    Dim bolActiveSelect As Boolean

End Class
