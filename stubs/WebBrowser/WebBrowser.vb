' Stand-in for System.Windows.Forms.WebBrowser, the page renderer (Internet Explorer) that the
' program does not have here: Mono's WebBrowser has no engine, shows nothing and raises no events.
' This plain control reads the local page file it is sent to and shows the page's text (tags
' stripped, pictures as their alt text) in a read-only text box, with the page's links listed
' below it; a click on a link navigates. It raises Navigating and DocumentCompleted (the latter
' after the call returns, as the real control does). It runs no scripts and fetches nothing from
' the network.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Control

        Public Event Navigating As WebBrowserNavigatingEventHandler
        Public Event DocumentCompleted As WebBrowserDocumentCompletedEventHandler

        Private ReadOnly txtPage As New TextBox()
        Private ReadOnly pnlLinks As New FlowLayoutPanel()
        Private uriCurrent As Uri
        Private strSource As String = ""
        ' Raised completions carry this number; a newer navigation or Stop makes older ones stale.
        Private intLoad As Integer

        Public Property IsWebBrowserContextMenuEnabled As Boolean = True
        Public Property WebBrowserShortcutsEnabled As Boolean = True

        Public Sub New()
            txtPage.Multiline = True
            txtPage.ReadOnly = True
            txtPage.ScrollBars = ScrollBars.Vertical
            txtPage.BackColor = Drawing.SystemColors.Window
            txtPage.Dock = DockStyle.Fill
            pnlLinks.Dock = DockStyle.Bottom
            pnlLinks.AutoSize = True
            pnlLinks.AutoSizeMode = AutoSizeMode.GrowAndShrink
            pnlLinks.WrapContents = True
            pnlLinks.BackColor = Drawing.SystemColors.Window
            Controls.Add(txtPage)
            Controls.Add(pnlLinks)
            ' The page's text box takes the focus; the browser itself reports it, as the real one.
            AddHandler txtPage.Enter, Sub(sender As Object, e As EventArgs) OnGotFocus(e)
        End Sub

        ''' <summary>The address of the page shown; setting it navigates there.</summary>
        Public Property Url As Uri
            Get
                Return uriCurrent
            End Get
            Set(ByVal value As Uri)
                If value IsNot Nothing Then Navigate(value)
            End Set
        End Property

        Public Sub Navigate(ByVal urlString As String)
            Dim uriTarget As Uri = MakeUri(urlString)
            If uriTarget IsNot Nothing Then Navigate(uriTarget)
        End Sub

        Public Sub Navigate(ByVal url As Uri)
            If LoadPage(url) Then
                ShowPage(url)
            End If
        End Sub

        ''' <summary>Drops a page load whose DocumentCompleted has not been raised yet.</summary>
        Public Sub [Stop]()
            intLoad += 1
        End Sub

        ''' <summary>Saves the page's HTML source to a file the user picks.</summary>
        Public Sub ShowSaveAsDialog()
            If uriCurrent Is Nothing Then Return
            Using dlg As New SaveFileDialog()
                dlg.Filter = "Web Page, HTML only (*.htm;*.html)|*.htm;*.html|Text File (*.txt)|*.txt"
                dlg.FileName = uriCurrent.Segments(uriCurrent.Segments.Length - 1)
                If dlg.ShowDialog(Me) = DialogResult.OK Then
                    If dlg.FilterIndex = 2 Then
                        File.WriteAllText(dlg.FileName, txtPage.Text)
                    Else
                        File.WriteAllText(dlg.FileName, strSource)
                    End If
                End If
            End Using
        End Sub

        ''' <summary>
        ''' "file:///C:/x/y.htm", "C:\x\y.htm" and "C:/x/y.htm" become file URLs; an address
        ''' without a scheme is taken relative to the page shown, or as http.
        ''' </summary>
        Private Function MakeUri(ByVal strAddress As String) As Uri
            If strAddress Is Nothing OrElse strAddress.Trim() = "" Then Return Nothing
            strAddress = strAddress.Trim()
            If Regex.IsMatch(strAddress, "^[A-Za-z]:[\\/]") Then
                Return New Uri("file:///" & strAddress.Replace("\", "/"))
            End If
            Dim uriResult As Uri = Nothing
            If Uri.TryCreate(strAddress, UriKind.Absolute, uriResult) Then Return uriResult
            If uriCurrent IsNot Nothing AndAlso Uri.TryCreate(uriCurrent, strAddress, uriResult) Then Return uriResult
            If Uri.TryCreate("http://" & strAddress, UriKind.Absolute, uriResult) Then Return uriResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Raises Navigating and, unless it is cancelled, reads the page into strSource. A page
        ''' that cannot be read gets a short error page, as the real browser shows one.
        ''' </summary>
        Private Function LoadPage(ByVal url As Uri) As Boolean
            Dim args As New WebBrowserNavigatingEventArgs(url, "")
            RaiseEvent Navigating(Me, args)
            If args.Cancel Then Return False
            Dim strPath As String = Nothing
            If url.IsFile Then
                ' file:///C:/x/y.htm is opened as the relative path C:/x/y.htm (the program runs in
                ' its own folder); any other file URL by its own path.
                strPath = Uri.UnescapeDataString(url.AbsolutePath)
                If Not Regex.IsMatch(strPath, "^[A-Za-z]:/") AndAlso Not strPath.StartsWith("/") Then strPath = "/" & strPath
            End If
            Try
                If strPath Is Nothing Then Throw New IOException("Only pages on this computer can be shown.")
                strSource = File.ReadAllText(strPath)
            Catch ex As Exception
                strSource = "<html><head><title>The page cannot be displayed</title></head><body>" &
                            "<h1>The page cannot be displayed</h1><p>" & Net.WebUtility.HtmlEncode(url.AbsoluteUri) &
                            "</p><p>" & Net.WebUtility.HtmlEncode(ex.Message) & "</p></body></html>"
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Shows strSource as the page at url and raises DocumentCompleted once the caller's code
        ''' has run (at once when the control has no window yet).
        ''' </summary>
        Private Sub ShowPage(ByVal url As Uri)
            uriCurrent = url
            Dim bolRtl As Boolean = Regex.IsMatch(strSource, "<html[^>]*\bdir\s*=\s*[""']?rtl", RegexOptions.IgnoreCase)
            txtPage.RightToLeft = If(bolRtl, RightToLeft.Yes, RightToLeft.No)
            pnlLinks.RightToLeft = txtPage.RightToLeft
            pnlLinks.FlowDirection = If(bolRtl, FlowDirection.RightToLeft, FlowDirection.LeftToRight)
            txtPage.Text = PageText(strSource)
            ShowLinks()

            intLoad += 1
            Dim intThisLoad As Integer = intLoad
            Dim raiseCompleted As MethodInvoker =
                Sub()
                    If intThisLoad = intLoad AndAlso Not IsDisposed Then RaiseEvent DocumentCompleted(Me, New WebBrowserDocumentCompletedEventArgs(url))
                End Sub
            If IsHandleCreated Then
                BeginInvoke(raiseCompleted)
            Else
                raiseCompleted()
            End If
        End Sub

        ''' <summary>The page's body as plain text: one line per block, pictures as [alt].</summary>
        Private Shared Function PageText(ByVal strHtml As String) As String
            Dim s As String = Regex.Replace(strHtml, "<(head|script|style)[^>]*>.*?</\1\s*>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            s = Regex.Replace(s, "<!--.*?-->", "", RegexOptions.Singleline)
            s = Regex.Replace(s, "\s+", " ")
            s = Regex.Replace(s, "<img[^>]*\balt\s*=\s*[""']([^""']*)[""'][^>]*>", "[$1]", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<li[^>]*>", vbCrLf & "  - ", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<(br|/p|p|/h\d|h\d|/div|div|/tr|/ul|/ol|hr)\b[^>]*>", vbCrLf, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<(/td|/th)[^>]*>", vbTab, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "<[^>]+>", "")
            s = Net.WebUtility.HtmlDecode(s)
            Dim lstLines As New List(Of String)
            For Each strLine As String In s.Split({vbCrLf}, StringSplitOptions.None)
                strLine = strLine.TrimEnd()
                If strLine.Trim() <> "" OrElse (lstLines.Count > 0 AndAlso lstLines(lstLines.Count - 1) <> "") Then lstLines.Add(strLine)
            Next
            Return String.Join(vbCrLf, lstLines).Trim(ControlChars.Cr, ControlChars.Lf)
        End Function

        ''' <summary>One link label per &lt;a href&gt; of the page; a click navigates to it.</summary>
        Private Sub ShowLinks()
            pnlLinks.Controls.Clear()
            For Each m As Match In Regex.Matches(strSource, "<a\s[^>]*\bhref\s*=\s*[""']([^""']*)[""'][^>]*>(.*?)</a>", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                Dim strHref As String = m.Groups(1).Value
                Dim strText As String = Net.WebUtility.HtmlDecode(Regex.Replace(m.Groups(2).Value, "<[^>]+>", "")).Trim()
                If strText = "" Then strText = strHref
                Dim lnk As New LinkLabel()
                lnk.AutoSize = True
                lnk.Text = strText
                lnk.Tag = strHref
                AddHandler lnk.LinkClicked, AddressOf Link_Clicked
                pnlLinks.Controls.Add(lnk)
            Next
            pnlLinks.Visible = pnlLinks.Controls.Count > 0
        End Sub

        Private Sub Link_Clicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
            Navigate(CStr(DirectCast(sender, LinkLabel).Tag))
        End Sub

    End Class

End Namespace
