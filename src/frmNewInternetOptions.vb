''' <summary>
''' Options dialog that loads the home page and image-display flag from the shared objOptions
''' object, lets the user edit them, and saves them through InternetDB. On load, every checked list
''' and radio button in pnlInternetOption is reset to a fixed default pattern before the stored
''' values are applied. As a result, only the address and Multimedia item 5 reflect saved settings.
''' OK and Apply both run GetFields to normalise the address before SetInternetOptions; OK then
''' closes the form, while Apply disables itself until the address text changes.
''' </summary>
Public Class frmNewInternetOptions

    Private Sub lstvWebContent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstvWebContent.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the selection is cleared, so the count check avoids
        ' indexing an empty selection.
        If lstvWebContent.SelectedItems.Count > 0 Then
            lblWebContent.Text = lstvWebContent.SelectedItems(0).Text
        End If
    End Sub

    Private Sub tabOptions_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabOptions.SelectedIndexChanged
        Select Case tabOptions.SelectedIndex
            Case 0 : txtAddress.SelectAll() : txtAddress.Focus()
            ' Selecting the first item raises lstvWebContent_SelectedIndexChanged, which copies
            ' its text into lblWebContent.
            Case 1 : lstvWebContent.Items(0).Selected = True
            Case 2
            Case 3
            Case 4
            Case 5
                Dim item As Object
                ' Each time tab index 5 is shown, every combo box in grpProgrames is reset to its
                ' first entry.
                For Each item In grpProgrames.Controls
                    If TypeOf item Is ComboBox Then
                        With CType(item, ComboBox)
                            .SelectedItem = .Items(0)
                        End With
                    End If
                Next

                comHTMLeditor.Focus()
            Case 6
        End Select

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        GetFields()
        InternetDB.SetInternetOptions()
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' Runs the same save as OK but keeps the form open.
        GetFields()
        InternetDB.SetInternetOptions()
        ' This must follow GetFields, because rewriting txtAddress there can raise TextChanged,
        ' which would otherwise leave Apply enabled.
        btnApply.Enabled = False
    End Sub

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' RestorDefult clears every Multimedia item, including item 5, so SetFields must run after
        ' it to reapply the stored values.
        RestorDefult()
        btnApply.Enabled = True
        SetFields(objOptions)
        chlMutlimedia.SetItemChecked(5, objOptions.ShowImages)

    End Sub

    Private Sub btnRestoreDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRestoreDefaults.Click

        ' This only resets the controls; nothing is saved until OK or Apply.
        RestorDefult()
    End Sub

    Private Sub frmNewInternetOptions_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtAddress.SelectAll()
        txtAddress.Focus()
    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        btnApply.Enabled = True
    End Sub

    Private Sub btnUseCurrent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUseCurrent.Click
        ' Changing the text raises txtAddress_TextChanged, which re-enables Apply.
        txtAddress.Text = frmInternetMain.cmbAddress.Text
    End Sub

    Private Sub RestorDefult()
        Dim item As Object
        ' Only direct children of the panel are visited. Clearing everything first means the
        ' defaults below start from a blank state.
        For Each item In pnlInternetOption.Controls
            If TypeOf item Is CheckedListBox Then
                With CType(item, CheckedListBox)

                    Dim I As Integer
                    For I = 0 To .Items.Count - 1
                        .SetItemChecked(I, False)
                    Next
                End With
            End If
        Next
        For Each item In pnlInternetOption.Controls
            If TypeOf item Is RadioButton Then
                DirectCast(item, RadioButton).Checked = False
            End If
        Next

        'Browsing
        chlBrowsing.SetItemChecked(2, True)
        chlBrowsing.SetItemChecked(5, True)
        chlBrowsing.SetItemChecked(6, True)
        chlBrowsing.SetItemChecked(8, True)
        chlBrowsing.SetItemChecked(9, True)
        ' Each of these checks also unchecks the sibling radio buttons in the same container.
        rbAlways.Checked = True
        rbJustDisplay.Checked = True
        rbTurnOff.Checked = True

        'HyperLinks
        chlUnderline.SetItemChecked(2, True)
        chlUnderline.SetItemChecked(3, True)
        chlHttp.SetItemChecked(0, True)
        chlHttp.SetItemChecked(1, True)

        'International
        chlInternational.SetItemChecked(1, True)
        chlInternational.SetItemChecked(3, True)
        chlInternational.SetItemChecked(4, True)

        'Security
        chlSecurity.SetItemChecked(3, True)
        chlSecurity.SetItemChecked(5, True)
        chlSecurity.SetItemChecked(8, True)
        chlSecurity.SetItemChecked(9, True)

        'Multimedia
        chlMutlimedia.SetItemChecked(0, True)
        chlMutlimedia.SetItemChecked(1, True)
        chlMutlimedia.SetItemChecked(2, True)
        chlMutlimedia.SetItemChecked(3, True)

        'Phishing
        chlPhishingFilter.SetItemChecked(1, True)
        chlPhishingFilter.SetItemChecked(2, True)
        chlPhishingFilter.SetItemChecked(3, True)
        chlPhishingFilter.SetItemChecked(5, True)

    End Sub

    Private Sub GetFields()
        Dim value As String
        ' A blank or whitespace-only address leaves HomePage unchanged.
        If txtAddress.Text.Trim <> "" Then
            Dim strLang As String
            value = txtAddress.Text.Trim
            If value.StartsWith("http://") = False AndAlso value.StartsWith("https://") = False Then
                value = "http://" & value
            End If
            ' The suffix is "en" only when CAN_Language is English and "ar" otherwise. The
            ' matching true and false markers are removed from anywhere in the address.
            strLang = "ar"
            If objGlobalCandidate.CAN_Language = Language.English Then
                strLang = "en"
            End If

            value = value.Replace("default_" & strLang & "_true", "")
            value = value.Replace("default_" & strLang & "_false", "")
            ' The slash is added after marker removal, so every saved home page ends with "/".
            If value.EndsWith("/") = False Then
                value = value & "/"
            End If
            objOptions.HomePage = value
            txtAddress.Text = value
        End If
        ' The image flag is saved even when the address is blank.
        objOptions.ShowImages = chlMutlimedia.GetItemChecked(5)
    End Sub

    ''' <summary>
    ''' Only the address and Multimedia item 5 are filled from the options object; all other
    ''' controls keep the values set by RestorDefult.
    ''' </summary>
    Private Sub SetFields(ByVal objInternetOptions As clsInternetOptions)
        With objInternetOptions

            Me.txtAddress.Text = .HomePage
            chlMutlimedia.SetItemChecked(5, .ShowImages)

        End With
    End Sub


End Class
