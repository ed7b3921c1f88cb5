' Declares the controls of a message-composing form as fields of the form class: edit menu items,
' a header area of text boxes with labels or buttons inside panels, two toolbars with their
' buttons, a rich text editor with font combo boxes and picture boxes for formatting, and a status
' bar. Every field is declared WithEvents. Assigning one of these fields attaches any handler in
' this class whose Handles clause names it. Reassigning the field detaches those handlers from the
' old control and attaches them to the new one.
Imports System.Drawing.Printing
Imports System.Drawing
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class frmnewsMessage
    Inherits System.Windows.Forms.Form

#Region " Menu "
    ''' <summary>
    ''' Like every field below, these are Nothing until assigned, so event handlers and other
    ''' members of the class can only use them after assignment.
    ''' </summary>
    Friend WithEvents mnuiEditSelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiEditFont As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiEditPargraph As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiEditIncreaseIndent As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiEditDreaseIndent As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuiEditProperties As System.Windows.Forms.MenuItem

#End Region

#Region " Head of Message "
    Friend WithEvents grb_Info As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ToolBar reports a button click through its own ButtonClick event, passing the clicked
    ''' button in the event arguments. Handlers therefore tell buttons apart by comparing e.Button
    ''' with the ToolBarButton fields that follow.
    ''' </summary>
    Friend WithEvents ToolBar_Creat As System.Windows.Forms.ToolBar
    ''' <summary>
    ''' ToolBarButton has no Click event of its own, so WithEvents on these buttons only allows
    ''' handling component events such as Disposed.
    ''' </summary>
    Friend WithEvents tlb_send As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_sp1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Cut As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Copy As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_paste As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Undo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_sp2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Check As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_spelling As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_sp3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Attach As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_sp4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Sign As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlb_Offline As System.Windows.Forms.ToolBarButton
    Friend WithEvents pnltop As System.Windows.Forms.Panel
    Friend WithEvents pnTopof As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' From here the header fields are declared in groups of a Panel, a TextBox and a Label or
    ''' Button.
    ''' </summary>
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents pnlKeyWord As System.Windows.Forms.Panel
    Friend WithEvents txtKeyWord As System.Windows.Forms.TextBox
    Friend WithEvents lblKeyWord As System.Windows.Forms.Label
    Friend WithEvents pnlDistribution As System.Windows.Forms.Panel
    Friend WithEvents txtdistributoin As System.Windows.Forms.TextBox
    Friend WithEvents lblDistribution As System.Windows.Forms.Label
    Friend WithEvents pnlReplyto As System.Windows.Forms.Panel
    Friend WithEvents txtReplyto As System.Windows.Forms.TextBox
    Friend WithEvents btnReplyto As System.Windows.Forms.Button
    Friend WithEvents pnlBcc As System.Windows.Forms.Panel
    Friend WithEvents txtCc As System.Windows.Forms.TextBox
    Friend WithEvents btnCc As System.Windows.Forms.Button
    Friend WithEvents pnlFollowUpTo As System.Windows.Forms.Panel
    Friend WithEvents txtFollowup As System.Windows.Forms.TextBox
    Friend WithEvents btnFollowupTo As System.Windows.Forms.Button
    Friend WithEvents pnlNewsGroup As System.Windows.Forms.Panel
    Friend WithEvents txtNewsGroup As System.Windows.Forms.TextBox
    Friend WithEvents btnNewsGroups As System.Windows.Forms.Button
    Friend WithEvents pnlSignAndEncrypt As System.Windows.Forms.Panel
    Friend WithEvents pic_sign As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_textEditor As System.Windows.Forms.Panel
    ''' <summary>
    ''' RichTextBox formatting properties such as SelectionFont and SelectionAlignment act on the
    ''' current selection or the caret position.
    ''' </summary>
    Friend WithEvents rtxMessageEditor As System.Windows.Forms.RichTextBox
    Friend WithEvents tlbSourceEdit As System.Windows.Forms.ToolBar
    Friend WithEvents stsbarCreateMessage As System.Windows.Forms.StatusBar
    Friend WithEvents Pnl_control As System.Windows.Forms.Panel
    ''' <summary>
    ''' ddlFonts and ddlFontSize are plain ComboBoxes, so their chosen values arrive as items or
    ''' text and must be turned into a Font before the editor can use them.
    ''' </summary>
    Friend WithEvents ddlFonts As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A PictureBox cannot take focus, so clicking one of these leaves keyboard focus and the
    ''' selection in the editor where they were.
    ''' </summary>
    Friend WithEvents PicInsertImage As System.Windows.Forms.PictureBox
    Friend WithEvents PicHyperlink As System.Windows.Forms.PictureBox
    Friend WithEvents picDrawLine As System.Windows.Forms.PictureBox
    Friend WithEvents picRighttoLeft As System.Windows.Forms.PictureBox
    Friend WithEvents picLeftToRight As System.Windows.Forms.PictureBox
    Friend WithEvents picAlignJustify As System.Windows.Forms.PictureBox
    Friend WithEvents picAlignRight As System.Windows.Forms.PictureBox
    Friend WithEvents picAlignCenter As System.Windows.Forms.PictureBox
    Friend WithEvents picAlignleft As System.Windows.Forms.PictureBox
    Friend WithEvents picIncreaseIdentity As System.Windows.Forms.PictureBox
    Friend WithEvents picDecreaseIdentity As System.Windows.Forms.PictureBox
    Friend WithEvents picBullet As System.Windows.Forms.PictureBox
    Friend WithEvents picNumbers As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_color As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_underlin As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Italic As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_bold As System.Windows.Forms.PictureBox
    Friend WithEvents pic_paragraph_style As System.Windows.Forms.PictureBox
    Friend WithEvents ddlFontSize As System.Windows.Forms.ComboBox
    Friend WithEvents tlbEdit As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlbSource As System.Windows.Forms.ToolBarButton
    Friend WithEvents tlbPreview As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' A StatusBarPanel shows its text only when the owning StatusBar has ShowPanels set to True;
    ''' otherwise the StatusBar's own Text is shown instead.
    ''' </summary>
    Friend WithEvents stbpMessage As System.Windows.Forms.StatusBarPanel

#End Region

End Class
