' Handles the toolbar, menu and timer events of the message composing form, all centred on the
' rich text box rtbMessageBody. The italic and underline buttons flip one style flag on the
' selected text and keep the others. A timer polls the clipboard and the box's focus to enable or
' disable Cut, Copy and Paste, and the matching menu items check the same conditions again before
' acting. Attach adds chosen paths to the shared semicolon-joined strAttachment and to the
' attachment list, then resizes the header area. Send passes the recipients, subject, body and
' strAttachment to OutlookDB according to TempMessageState, then closes the form.
Partial Public Class frmCreateMessage
    Inherits System.Windows.Forms.Form

    Private Sub btnItalic_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnItalic.Click

        ' SelectionFont is Nothing when the selection spans more than one font, so the toggle does
        ' nothing in that case.
        Dim strdfItalic As System.Drawing.Font = rtbMessageBody.SelectionFont
        If strdfItalic Is Nothing Then Exit Sub
        Dim intfstLocateItalic As System.Drawing.FontStyle

        With strdfItalic
            ' VB turns True into -1, so 0 - flag * style adds the style when the flag is set and
            ' adds 0 when it is not. Only Italic is negated, which flips it. Example: a font that
            ' is Bold and Underline but not Italic gives 1 + 2 + 4 + 0 = 7, which is Bold, Italic
            ' and Underline.
            intfstLocateItalic = 0 - .Bold * System.Drawing.FontStyle.Bold
            intfstLocateItalic += 0 - (Not .Italic) * System.Drawing.FontStyle.Italic
            intfstLocateItalic += 0 - .Underline * System.Drawing.FontStyle.Underline
            intfstLocateItalic += 0 - .Strikeout * System.Drawing.FontStyle.Strikeout
            rtbMessageBody.SelectionFont = New _
                  System.Drawing.Font(strdfItalic, intfstLocateItalic)
        End With
    End Sub

    Private Sub btnUnderLine_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles btnUnderLine.Click

        ' As with italic, a selection that mixes fonts returns Nothing and leaves the text
        ' unchanged.
        Dim strdfUnderLine As System.Drawing.Font = rtbMessageBody.SelectionFont
        If strdfUnderLine Is Nothing Then Exit Sub
        Dim intfstLocateUnderLine As System.Drawing.FontStyle

        With strdfUnderLine
            intfstLocateUnderLine = 0 - .Bold * System.Drawing.FontStyle.Bold
            intfstLocateUnderLine += 0 - .Italic * System.Drawing.FontStyle.Italic
            ' Only Underline is negated. Bold, Italic and Strikeout are carried over from the
            ' current font by the same -1 arithmetic.
            intfstLocateUnderLine += 0 - (Not .Underline) * System.Drawing.FontStyle.Underline
            intfstLocateUnderLine += 0 - .Strikeout * System.Drawing.FontStyle.Strikeout

            rtbMessageBody.SelectionFont = New _
                  System.Drawing.Font(strdfUnderLine, intfstLocateUnderLine)
        End With
    End Sub

    Private Sub tmrClipboard_Tick(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles tmrClipboard.Tick

        ' Or and And evaluate both sides, so the clipboard is read on every tick even when the
        ' body has no focus. Paste stays enabled only while the clipboard holds text and the body
        ' has focus.
        If My.Computer.Clipboard.GetText() = "" Or rtbMessageBody.Focused = False Then
            '-------------------Disable Paste---------------------
            btnPaste.Enabled = False
        ElseIf My.Computer.Clipboard.GetText() <> "" And rtbMessageBody.Focused = True Then
            '--------------------Enable Paste--------------------
            btnPaste.Enabled = True
        End If

        ' Cut and Copy need both a non-empty selection and focus on the body, the same test the
        ' menu handlers make before acting.
        If rtbMessageBody.SelectedText = "" Or rtbMessageBody.Focused = False Then
            '-----------------Disable Cut-------------------------
            btnCut.Enabled = False
            '-----------------Disable Copy------------------------
            btnCopy.Enabled = False
        ElseIf rtbMessageBody.SelectedText <> "" And rtbMessageBody.Focused = True Then
            '----------------Enable Cut---------------------------
            btnCut.Enabled = True
            '----------------Enable Copy--------------------------
            btnCopy.Enabled = True
        End If
    End Sub

    Private Sub mnuItemSendMessage_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles mnuItemSendMessage.Click

        ' The 6 set here is passed as the folder id to every OutlookDB call below. It is also
        ' compared with the selected tree node's Tag.
        Dim strTo As String = txtTo.Text, _
            intFolderId As Integer = 6, _
            strMessageBody As String = rtbMessageBody.Text, _
            strSubject As String = txtSubject.Text

        Select Case TempMessageState
            ' A forward passes -1 instead of intMessageID, and only this branch refreshes the main
            ' window's list.
            Case eMessageState.Forward
                OutlookDB.ForwardMsg(-1, strTo, strAttachment, intFolderId, strMessageBody, strSubject)
                ' The message list is reloaded only if the folder whose Tag equals 6 is the one
                ' currently selected, so other views are not disturbed.
                If frmOutlookExpress.treeFolders.SelectedNode Is Nothing = False Then
                    If frmOutlookExpress.treeFolders.SelectedNode.Tag = 6 Then
                        '------------------------------Fill Sent Items in treeView-----------------
                        '-------------------------------------------------------------------------
                        frmOutlookExpress.FillMessages(6, 0)
                    End If
                End If
            Case eMessageState.Replay
                OutlookDB.ReplayMsg(intMessageID, strTo, strAttachment, intFolderId, strMessageBody, strSubject)
            Case eMessageState.Normal
                ' A new message goes through ForwardMsg with the real intMessageID, unlike the
                ' forward case.
                OutlookDB.ForwardMsg(intMessageID, strTo, strAttachment, intFolderId, strMessageBody, strSubject)
        End Select
        '---------------------------------------------------------------------
        '----------------Close frmCreateMessage-------------------------------
        Me.Close()
        '----------------------------End--------------------------------------
    End Sub

    Private Sub mnuItemCut_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                 Handles mnuItemCut.Click

        ' The menu item repeats the timer's test, because the menu can be opened after focus has
        ' left the body.
        If rtbMessageBody.SelectedText <> "" And rtbMessageBody.Focused = True Then
            rtbMessageBody.Cut()
        End If
    End Sub

    Private Sub mnuItemCopy_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles mnuItemCopy.Click

        If rtbMessageBody.SelectedText <> "" And rtbMessageBody.Focused = True Then
            rtbMessageBody.Copy()
        End If
    End Sub
    Private Sub mnuItemPaste_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                   Handles mnuItemPaste.Click

        '------------if text is in clipboard make paste-----------
        '---------------------------------------------------------
        If My.Computer.Clipboard.GetText <> "" And rtbMessageBody.Focused = True Then
            ' Paste runs only when the clipboard has text and the body has focus, matching the
            ' rule that enables btnPaste.
            rtbMessageBody.Paste()
        End If
    End Sub

    Private Sub mnuItemUndo_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                  Handles mnuItemUndo.Click

        rtbMessageBody.Undo()
    End Sub

    Private Sub mnuItemSelectAll_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                       Handles mnuItemSelectAll.Click

        rtbMessageBody.SelectAll()
    End Sub

    Private Sub mnuItemAddressBook_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles mnuItemAddressBook.Click

        frmAddressBook.Show()
    End Sub

    Private Sub mnuItemStandardButton_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles mnuItemStandardButton.Click

        ' Visibility is set from the inverted old Checked value before Checked flips, so both end
        ' in the same state. Example: Checked True hides the toolbar, then Checked becomes False.
        CreateMessageToolbar.Visible = Not (mnuItemStandardButton.Checked)
        mnuItemStandardButton.Checked = Not (mnuItemStandardButton.Checked)
    End Sub

    Private Sub mnuItemFormatingBar_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles mnuItemFormatingBar.Click

        ' Uses the same order as the standard toolbar toggle: hide or show first, then flip the
        ' check mark.
        FormatToolbar.Visible = Not (mnuItemFormatingBar.Checked)
        mnuItemFormatingBar.Checked = Not (mnuItemFormatingBar.Checked)
    End Sub

    Private Sub mnuItemStatusBar_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles mnuItemStatusBar.Click

        ' Uses the same order for the status bar, so its visibility and the check mark stay in
        ' step.
        CreateMessageStatusbar.Visible = Not (mnuItemStatusBar.Checked)
        mnuItemStatusBar.Checked = Not (mnuItemStatusBar.Checked)
    End Sub

    Private Sub mnuItemPicture_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles mnuItemPicture.Click

        '--------------Show insertPicture On screen------------------------------
        '------------------------------------------------------------------------

        frmInsertPicture.Height = 87
        ' The picture form is opened modally at a fixed height of 87, so this form waits until it
        ' closes.
        frmInsertPicture.ShowDialog()
        '----------------------Execute insertPicture Form------End----------------------------
    End Sub

    Private Sub mnuItemInsertPicture_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles mnuItemInsertPicture.Click

        Dim dlgInserImage As New OpenFileDialog

        dlgInserImage.AddExtension = True
        ' A single filter entry accepts all four image extensions together.
        dlgInserImage.Filter = "Image Files(*.bmp;*.jpg;*.gif;*.png)|*.bmp;*.jpg;*.gif;*.png"
        dlgInserImage.ShowDialog(Me)
        dlgInserImage.Dispose()
        MsgBox(dlgInserImage.FileName)
    End Sub

    Private Sub mnuItemAttach_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                   Handles mnuItemAttach.Click, _
                                           btnAttach.Click

        '******************************************************************************************
        '************Create General dialog to open the file path***********************************

        Dim x As String() 'to catch all word in holder until comparison 
        ' The icon is looked up by the attached file's name and cached in imgListIcons under that
        ' name.
        Dim attachIcon As Icon
        Dim item As ListViewItem
        Dim fileNameString As String 'store file path in fileNameString variable 

        Dim dlgFile As New OpenFileDialog
        dlgFile.Title = "This Dialog is to open specifc file"
        dlgFile.Filter = "All files|*.*"


        '--------------------Show the dialog to user----------------------
        '-----------------------------------------------------------------
        Dim dlgResult As DialogResult
        ' ShowDialog is called without an owner and its result decides whether anything is
        ' attached.
        dlgResult = dlgFile.ShowDialog

        If dlgResult = DialogResult.OK Then
            ' The path is appended only on OK, so a cancelled dialog leaves the list unchanged.
            ' Concatenating onto Nothing starts from an empty string. A path the dialog gives with
            ' / (Mono's, when the folders are browsed) is taken with \ as on Windows.
            strAttachment &= dlgFile.FileName().Replace("/", "\") & ";"

            ' After the separators are normalized, the last piece is the bare file name. Example:
            ' "C:\docs\a.txt" splits into {"C:", "docs", "a.txt"}, Length is 3, and x(2) is
            ' "a.txt".
            x = dlgFile.FileName().Replace("/", "\").Split("\") ' new variable ...That split the user file dialog
            'name into parts and it separate the file name from its path
            fileNameString = x(x.Length - 1) 'and store it in fileNameString ...we take length-1 
            'becuase length index from 1...while subscript index from 0

            '------------Declare the file on lstView-------------------
            '----------------------------------------------------------

            item = lstViewAttach.Items.Add(fileNameString) 'we declare item string to hold the filename

            ' The list item finds its icon through this key, so the image list entry must use the
            ' same file-name key.
            item.ImageKey = fileNameString
            ' The icon comes from Shell32.GetIcon given only the file name, not the full path.
            attachIcon = Shell32.GetIcon(fileNameString) 'call GetIcon Function and store it in attachIcon 
            ' variable when you invoke GetIcon you take the parameter fileNameString ... 
            'and return the icon
            If imgListIcons.Images.ContainsKey(fileNameString) = False Then
                imgListIcons.Images.Add(fileNameString, attachIcon) 'and add it to image list Icons
            End If
        End If
        ' This layout step also runs after a cancelled dialog, so the header area always matches
        ' the item count.
        If lstViewAttach.Items.Count = 0 Then

            lblAttachments.Visible = False
            lstViewAttach.Visible = False
            ' With no attachments the label and list are hidden and the group shrinks to 100. When
            ' items exist it grows to 127 to make room.
            grpFields.Height = 100

        Else

            lblAttachments.Visible = True
            lstViewAttach.Visible = True
            grpFields.Height = 127

        End If


    End Sub

    Private Sub conMenuItemNormal_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles conMenuItemNormal.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        ' Assigning Font (rather than SelectionFont) restyles the whole body. The same Arial 10
        ' Regular is used by Normal, Address and the list and paragraph styles.
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemFormatted_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles conMenuItemFormatted.Click

        Dim f As System.Drawing.Font
        ' This style uses a 12-point fixed-width family for the whole body.
        f = New System.Drawing.Font("Simplified Arabic Fixed", 12, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemAddress_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles conMenuItemAddress.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading1_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading1.Click

        Dim f As System.Drawing.Font
        ' The heading styles are bold and shrink in steps from 24 to 18, 14, 12, 10 and 8 points
        ' for headings one to six.
        f = New System.Drawing.Font("Simplified Arabic", 24, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading2_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading2.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Simplified Arabic", 18, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading3_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading3.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Simplified Arabic", 14, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading4_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading4.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Simplified Arabic", 12, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading5_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading5.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Simplified Arabic", 10, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemHeading6_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemHeading6.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Simplified Arabic", 8, System.Drawing.FontStyle.Bold)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemNumberdList_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles conMenuItemNumberdList.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemBuletedList_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles conMenuItemBuletedList.Click

        Dim f As System.Drawing.Font

        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        ' Selecting everything first makes SelectionBullet and the font apply to every paragraph,
        ' not just the caret's.
        rtbMessageBody.SelectAll()
        rtbMessageBody.Font = f
        rtbMessageBody.SelectionBullet = True
        rtbMessageBody.BulletIndent = 10
        ' Setting the length to 0 collapses the selection that SelectAll made, leaving the caret
        ' at its start.
        rtbMessageBody.SelectionLength = 0
    End Sub

    Private Sub conMenuItemDirectoryList_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles conMenuItemDirectoryList.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemMenuList_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles conMenuItemMenuList.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemDefinitionTerm_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) _
                                                Handles conMenuItemDefinitionTerm.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemDefinition_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) _
                                            Handles conMenuItemDefinition.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

    Private Sub conMenuItemParagraph_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles conMenuItemParagraph.Click

        Dim f As System.Drawing.Font
        f = New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Regular)
        rtbMessageBody.Font = f
    End Sub

End Class
