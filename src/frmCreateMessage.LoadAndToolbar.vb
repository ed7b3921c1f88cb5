' Builds the compose-message window, which either starts blank or reloads a stored message for a
' reply, and handles its recipient, attachment and formatting controls. On load, a stored message
' fills the attachment list and quotes the old body under an "Original Message" header, then the
' font list is filled. The semicolon-joined path string strAttachment is shared state: load builds
' the list view from it and the Delete key removes entries from both, so list order and string
' order must stay in step. The recipient buttons run a picker dialog that reports back through
' shared strMessageTo and strMessageCC fields, which are cleared before each run. Toolbar and
' context-menu handlers format the rich text box's selection or forward to the class's menu
' handlers.
Partial Public Class frmCreateMessage
    Inherits System.Windows.Forms.Form

#Region " Declarations & Defaults "

    ''' <summary>
    ''' Defaults to New; the constructor overwrites it, and Load reads it to choose between a blank
    ''' body and loading the message in intMessageID.
    ''' </summary>
    Dim TempMessageState As eMessageState = eMessageState.New

#End Region

#Region " Form Load and Kill "

    Public Sub New(ByVal MessageState As eMessageState)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must be set before Load runs, because Load decides what to show from it.
        TempMessageState = MessageState
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmCreateMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any state other than New reads a stored message, but only when intMessageID is nonzero;
        ' otherwise the body keeps its designed text.
        If TempMessageState = eMessageState.New Then
            Me.rtbMessageBody.Text = ""
        ElseIf intMessageID <> 0 Then
            ' Only row 0 is read, so the lookup must return at least one row for this ID.
            Dim oMessagesTable As DataTable = OutlookDB.GetOneMessage(intMessageID)

            If Not oMessagesTable.Rows(0).Item("msgAttachment") Is DBNull.Value Then

                strAttachment = oMessagesTable.Rows(0).Item("msgAttachment")
                ' The trailing ";" is dropped so Split gives no empty last entry that would become
                ' a blank list item; "C:\a\x.pdf;D:\y.doc;" yields exactly two entries.
                If strAttachment.EndsWith(";") Then
                    strAttachment = strAttachment.Remove(strAttachment.Length - 1, 1)
                End If

                Dim strFilesInfo As String() = strAttachment.Split(chrSemicolon)
                Dim NameSplit As String()
                For Each filename As String In strFilesInfo
                    ' Only the text after the last backslash is shown, "x.pdf" from "C:\a\x.pdf";
                    ' the full path stays in strAttachment.
                    NameSplit = filename.Split("\"c)
                    Dim lstItem As ListViewItem = Me.lstViewAttach.Items.Add(NameSplit(NameSplit.Length - 1))
                    lstItem.ImageIndex = 0

                Next
                ' Restores the trailing ";" so the string keeps the path-plus-semicolon form that
                ' the Delete handler splits by index.
                strAttachment = strAttachment & ";"
                Me.lblAttachments.Visible = True
                Me.lstViewAttach.Visible = True

            End If

            If Not oMessagesTable.Rows(0).Item("msgBody") Is DBNull.Value Then
                ' The three carriage returns leave blank lines above the header for the new text;
                ' in Arabic an Arabic header line replaces the whole thing.
                Dim line As String = ControlChars.Cr & ControlChars.Cr & ControlChars.Cr & " --Original Message --"
                If objGlobalCandidate.CAN_Language = Language.Arabic Then
                    line = "-- الرسالة الأصلية  --" & vbNewLine
                End If
                Me.rtbMessageBody.Text = line & oMessagesTable.Rows(0).Item("msgBody")
            End If
        End If

        ' 100 is the collapsed height, also restored when the last attachment is deleted; a loaded
        ' attachment needs the 27 pixels more that show its row.
        If Me.lstViewAttach.Items.Count = 0 Then Me.grpFields.Height = 100 Else Me.grpFields.Height = 127

        Me.cmbFont.DropDownStyle = ComboBoxStyle.DropDownList
        ' FontFamily.ToString gives "[FontFamily: Name=Arial]", and the two replaces strip the
        ' wrapper to leave "Arial".
        For Each font As System.Drawing.FontFamily In System.Drawing.FontFamily.Families
            Dim fontName As String = font.ToString
            fontName = fontName.Replace("[FontFamily: Name=", "")
            fontName = fontName.Replace("]", "")
            Me.cmbFont.Items.Add(fontName)
        Next

        '----------------- set deafult font ----------------------
        cmbFont.SelectedItem = "Tahoma"
        ' Each selection that matches a list item raises that combo's SelectedIndexChanged handler
        ' below, which applies the font to the body.
        cmbFontSize.SelectedItem = 11
    End Sub

#End Region 'Form Load and Kill

    Private Sub rtbMessageBody_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbMessageBody.GotFocus

    End Sub

    Private Sub rtbMessageBody_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtbMessageBody.LostFocus

    End Sub

    Private Sub btnTo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTo.Click, btnCc.Click

        ' Cleared before the dialog so that, if the dialog sets nothing, nothing is appended
        ' afterwards.
        strMessageTo = Nothing
        strMessageCC = Nothing
        strMessageBCC = Nothing

        FrmTo.ShowDialog()

        ' Comparing a String to Nothing also matches "", so an empty result is skipped; each name
        ' is appended with ";" to the existing text, so repeated runs add recipients rather than
        ' replace them.
        If Not strMessageTo = Nothing Then
            For Each strTo As String In strMessageTo.Split(chrSemicolon)
                txtTo.Text = txtTo.Text & strTo & ";"
            Next
        End If

        If Not strMessageCC = Nothing Then
            For Each strCC As String In strMessageCC.Split(chrSemicolon)
                txtCc.Text = txtCc.Text & strCC & ";"
            Next
        End If

        FrmTo.Dispose()
    End Sub

    ''' <summary>
    ''' Selects the whole recipient under the caret, bounded by semicolons. For "ab;cd;" with the
    ''' caret at 4, the forward scan finds ";" at 5 (LastIndex 4), the backward scan finds ";" at 2
    ''' (FirstIndex 2, then 3), and the selection becomes "cd;".
    ''' </summary>
    Private Sub txtTo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTo.Click
        Dim chrArr() As Char

        Dim FirstIndex As Integer = 0
        Dim LastIndex As Integer = 0
        Dim selectionIndex As Integer
        selectionIndex = txtTo.SelectionStart

        chrArr = txtTo.Text.ToCharArray()
        ' With no ";" after the caret, the end defaults to the text length.
        LastIndex = txtTo.Text.Length

        For i As Integer = selectionIndex To chrArr.Length - 1
            If chrArr(i) = ";" Then
                LastIndex = i - 1
                Exit For
            End If
        Next

        For i As Integer = selectionIndex To 1 Step -1
            If chrArr(i - 1) = ";" Then
                FirstIndex = i - 1
                Exit For
            End If
        Next

        ' Equal bounds, such as 0 and 0 in an empty box, leave the selection untouched.
        If FirstIndex <> LastIndex Then

            If FirstIndex <> 0 Then
                ' Steps past the found ";"; a FirstIndex of 0 means the first entry, which starts
                ' at 0.
                FirstIndex += 1
            End If

            txtTo.SelectionStart = FirstIndex
            ' The +2 covers the inclusive end character plus the trailing ";": for "ab;" with the
            ' caret at 1, bounds 0 and 1 give length 3.
            txtTo.SelectionLength = Math.Max(FirstIndex, LastIndex) - Math.Min(FirstIndex, LastIndex) + 2

        End If
    End Sub

#Region " Attachments Delete Shortcut Key "

    Private Sub lstViewAttach_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstViewAttach.KeyDown
        If e.KeyData = Keys.Delete Then
            Dim strItem As ListViewItem
            For Each strItem In lstViewAttach.SelectedItems()
                ' strAttachment holds each item's full path and a ";", in the list's order, so
                ' the item's own entry goes: item 0 of "C:\a\x.pdf;D:\y.doc;" leaves "D:\y.doc;".
                Dim lstPaths As New List(Of String)(strAttachment.Split(chrSemicolon))
                ' Index is read before Items.Remove, while the list and the string still line up
                ' entry for entry.
                lstPaths.RemoveAt(strItem.Index)
                strAttachment = String.Join(";", lstPaths)
                lstViewAttach.Items.Remove(strItem)
            Next

            ' Uses the same heights as Load: 100 with no attachments, 127 with at least one.
            If lstViewAttach.Items.Count = 0 Then
                Me.lblAttachments.Visible = False
                Me.lstViewAttach.Visible = False
                Me.grpFields.Height = 100
            Else
                Me.lblAttachments.Visible = True
                Me.lstViewAttach.Visible = True
                Me.grpFields.Height = 127
            End If
        End If
    End Sub

#End Region 'Attachments Delete Shortcut Key 

    Private Sub cmbFontSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFontSize.SelectedIndexChanged
        ' SelectionFont is Nothing when the selection mixes fonts, so the size is then left
        ' unchanged.
        Dim tempFont As Font = rtbMessageBody.SelectionFont
        If tempFont Is Nothing Then Exit Sub
        ' Keeps the family and style and changes only the point size to the chosen item.
        Dim change As New Font(tempFont.FontFamily, CType(cmbFontSize.SelectedItem, Single), tempFont.Style, GraphicsUnit.Point)
        ' With nothing selected, the size goes to the whole control's Font rather than to the
        ' caret position.
        If rtbMessageBody.SelectionLength = 0 Then
            rtbMessageBody.Font = New Font(change, tempFont.Style)
        Else
            rtbMessageBody.SelectionFont = New Font(change, tempFont.Style)
        End If
    End Sub
    Private Sub cmbFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFont.SelectedIndexChanged
        ' Any failing statement, such as reading Size when SelectionFont is Nothing for a mixed
        ' selection, is skipped, and the handler continues.
        On Error Resume Next
        Dim tempFont As Font = rtbMessageBody.SelectionFont
        Dim change As Font
        Dim tempString As String = Me.cmbFont.SelectedItem.ToString
        ' Takes the family name from the list and keeps the current size and style.
        change = New Font(tempString, tempFont.Size, tempFont.Style)
        If rtbMessageBody.SelectionLength = 0 Then
            rtbMessageBody.Font = New Font(change, tempFont.Style)
        Else
            rtbMessageBody.SelectionFont = New Font(change, tempFont.Style)
        End If
    End Sub

#Region " ContextMenu Events Handlers "


    Private Sub cmnuItemCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemCut.Click

        Me.mnuItemCut_Click(sender, e)

    End Sub

    Private Sub cmnuItemCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemCopy.Click

        ' SetText copies plain text only, so formatting is not carried; the Opening handler
        ' disables this item when nothing is selected.
        My.Computer.Clipboard.SetText(Me.rtbMessageBody.SelectedText)

    End Sub

    Private Sub cmnuItemPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemPaste.Click

        Me.mnuItemPaste_Click(sender, e)

    End Sub

    Private Sub cmnuItemSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemSelectAll.Click

        Me.mnuItemSelectAll_Click(sender, e)

    End Sub

    Private Sub cmnuItemIncreaseI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemIncreaseI.Click

        Me.btnIncreaseIdentatation_Click(sender, e)

    End Sub

    Private Sub cmnuItemDecrease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuItemDecrease.Click

        Me.btnDecreaseIdentatation_Click(sender, e)

    End Sub

    Private Sub conMnuMessageBody_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles conMnuMessageBody.Opening

        If Me.rtbMessageBody.SelectedText = "" Then
            Me.cmnuItemCut.Enabled = False
            Me.cmnuItemCopy.Enabled = False
            Me.cmnuItemSelectAll.Enabled = False
        Else
            Me.cmnuItemCut.Enabled = True
            Me.cmnuItemCopy.Enabled = True
            Me.cmnuItemSelectAll.Enabled = True
        End If

        ' GetText returns "" when the clipboard has no text, and "" equals Nothing here, so Paste
        ' is disabled then.
        If My.Computer.Clipboard.GetText = Nothing Then
            Me.cmnuItemPaste.Enabled = False
        Else
            Me.cmnuItemPaste.Enabled = True
        End If

    End Sub

#End Region ' ContextMenu Events Handlers 

    Private Sub btnSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Me.mnuItemSendMessage_Click(sender, e)
    End Sub

    Private Sub btnCut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCut.Click
        Me.mnuItemCut_Click(sender, e)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Me.mnuItemCopy_Click(sender, e)
    End Sub

    Private Sub btnPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaste.Click
        Me.mnuItemPaste_Click(sender, e)

    End Sub

    Private Sub btnUndo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        Me.mnuItemUndo_Click(sender, e)
    End Sub
    Private Sub btnAlignCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlignCenter.Click
        Me.rtbMessageBody.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub btnAlignLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlignLeft.Click
        Me.rtbMessageBody.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub btnAlignRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlignRight.Click
        Me.rtbMessageBody.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub btnAlignJustify_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAlignJustify.Click
        Me.rtbMessageBody.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub btnLTRparagraph_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLTRparagraph.Click

        ' RightToLeft applies to the whole control, not only the current paragraph.
        Me.rtbMessageBody.RightToLeft = Windows.Forms.RightToLeft.No

    End Sub
    Private Sub btnRTLparagraph_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRTLparagraph.Click
        Me.rtbMessageBody.RightToLeft = Windows.Forms.RightToLeft.Yes
    End Sub

    Private Sub btnDecreaseIdentatation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDecreaseIdentatation.Click
        ' SelectionIndent is in pixels, so each click moves the selected paragraphs 9 pixels; the
        ' context menu reuses both indent handlers.
        Me.rtbMessageBody.SelectionIndent -= 9
    End Sub

    Private Sub btnIncreaseIdentatation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIncreaseIdentatation.Click
        Me.rtbMessageBody.SelectionIndent += 9
    End Sub

    Private Sub btnInsertHorizantalLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsertHorizantalLine.Click
        ' The image goes in through the clipboard: the bitmap replaces the clipboard contents,
        ' then Paste with the Bitmap format inserts it at the caret.
        Dim bm As New Bitmap(My.Resources.HorizontalLine)
        Dim f As DataFormats.Format
        Clipboard.SetDataObject(bm)
        f = DataFormats.GetFormat(DataFormats.Bitmap)
        rtbMessageBody.Paste(f)
    End Sub

    Private Sub btnFormattingBullets_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFormattingBullets.Click
        ' Toggles bullets for the selected paragraphs and sets a 20-pixel gap between the bullet
        ' and the text.
        rtbMessageBody.SelectionBullet = Not rtbMessageBody.SelectionBullet
        rtbMessageBody.BulletIndent = 20
    End Sub

    Private Sub btnCreateHyperlink_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreateHyperlink.Click
        FrmHyperLink.ShowDialog()
    End Sub

    Private Sub btnInsertPicture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsertPicture.Click
        frmInsertPicture.ShowDialog()
    End Sub

    Private Sub btnBold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBold.Click
        Dim oldFont As Font = rtbMessageBody.SelectionFont
        ' A mixed-font selection gives Nothing, and bold is then left unchanged.
        If oldFont Is Nothing Then Exit Sub
        Dim newFont As FontStyle

        With oldFont
            ' Builds the new style as a sum of flags that flips Bold and keeps the rest: a bold
            ' italic font gives 0 + Italic + 0 + 0, so Italic only.
            newFont = IIf(Not .Bold, FontStyle.Bold, 0) + _
                          IIf(.Italic, FontStyle.Italic, 0) + _
                          IIf(.Underline, FontStyle.Underline, 0) + _
                          IIf(.Strikeout, FontStyle.Strikeout, 0)

            Me.rtbMessageBody.SelectionFont = New Font(oldFont, newFont)
        End With
    End Sub

End Class
