Namespace My
    Partial Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            ' Keeps the application running after the error instead of closing it.
            e.ExitApplication = False
            frmBugReport.txtDetails.Text = e.Exception.Message & vbNewLine & vbNewLine & e.Exception.StackTrace
            WriteError(e.Exception.Message, e.Exception.StackTrace)
            frmBugReport.ShowDialog()
            Return
        End Sub

        Friend Sub WriteError(ByVal strMessage As String, ByVal strLocation As String)
            Try
                Dim strFile As String = My.Application.Info.DirectoryPath & "\Bugs Report\" & GetDateString() & ".xml"

                If My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\Bugs Report") = False Then
                    My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\Bugs Report")
                End If

                Dim dsBugReport As New dsDataQueries.Bug_reportDataTable
                If FileExists(strFile) Then
                    ' Rows logged earlier the same day are loaded so the new one is appended.
                    dsBugReport.ReadXml(strFile)
                End If

                Dim drNewBug As DataRow = dsBugReport.NewRow()

                drNewBug.Item("bug_time") = Now
                drNewBug.Item("bug_message") = strMessage
                drNewBug.Item("bug_location") = strLocation

                If objGlobalCandidate Is Nothing Then
                    drNewBug.Item("bug_can_code") = "Empty"
                Else
                    drNewBug.Item("bug_can_code") = objGlobalCandidate.CAN_Code
                End If

                dsBugReport.Rows.Add(drNewBug)

                Dim ds As New DataSet("TORVATEC")
                ds.Tables.Add(dsBugReport)

                ' The stylesheet line is placed by matching the root tag, so it must follow the
                ' DataSet name above.
                My.Computer.FileSystem.WriteAllText(strFile, ds.GetXml().Replace("<TORVATEC>", "<?xml-stylesheet type=""text/xsl"" href=""style.xsl""?><TORVATEC>"), False)

                WriteStyle()

            Catch ex As Exception
                ' Logging failures are reported here rather than escaping the handler.
                MsgBox(ex.Message & vbCrLf & ex.StackTrace)
            End Try
        End Sub

        Private Function GetDateString() As String
            ' Day and month carry no leading zeros, giving one log file per calendar day.
            Return Now.Day & "-" & Now.Month & "-" & Now.Year
        End Function

        Private Sub WriteStyle()
            Dim strFile As String = My.Application.Info.DirectoryPath & "\Bugs Report\style.xsl"

            ' Written only once, so an existing stylesheet is kept.
            If My.Computer.FileSystem.FileExists(strFile) = False Then
                My.Computer.FileSystem.WriteAllText(strFile, My.Resources.style, False)

                Dim fi As New IO.FileInfo(strFile)
                fi.Attributes = IO.FileAttributes.Hidden Or IO.FileAttributes.Archive

            End If
        End Sub
    End Class

End Namespace
