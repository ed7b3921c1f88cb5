Imports Mono.Data.Sqlite

''' <summary>
''' Jobs that only a whole program run shows: the program started as a user starts it, under the
''' tests' X display, from its folder.
''' </summary>
Public Class ProgramTests

    Public Sub New()
        FreshDatabase()
        objGlobalKeys.GetKey(1)
    End Sub

    Private Function StartProgram() As Process
        ' Started through sh with every descriptor of the test process closed: a child that
        ' inherits the tests' own X connection loses its own ("Fatal IO error 11").
        Dim psi As New ProcessStartInfo("sh", "-c ""for f in /proc/$$/fd/*; do f=${f##*/}; eval exec $f'>&-'; done; exec mono JalriRix.exe </dev/null >/dev/null 2>&1""")
        psi.WorkingDirectory = ProgramFolder
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(psi)
    End Function

    Private Shared Function Xdotool(ByVal strArgs As String) As String
        Dim psi As New ProcessStartInfo("xdotool", strArgs)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            Dim strOut As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return strOut.Trim()
        End Using
    End Function

    Private Shared Function WaitFor(ByVal check As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 60
            If check() Then Return True
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function

    <Fact>
    Public Sub CloseEndsTheProgram()
        Using p As Process = StartProgram()
            Dim strButton As String = ""
            Assert.True(WaitFor(Function()
                                    strButton = Xdotool("search --onlyvisible --name ^Close$")
                                    Return strButton <> ""
                                End Function))
            ' The newest window of that name is this program's button.
            Xdotool("mousemove --window " & strButton.Split(CChar(vbLf)).Last & " 10 10 click 1")
            Assert.True(p.WaitForExit(15000))
        End Using
    End Sub

    <Fact>
    Public Sub SecondStartLeavesTheRunningCopy()
        Using first As Process = StartProgram()
            Try
                Assert.True(WaitFor(Function() Xdotool("search --onlyvisible --name ^JalriRix$") <> ""))
                Using second As Process = StartProgram()
                    Assert.True(second.WaitForExit(20000))
                End Using
                Assert.True(WaitFor(Function() Xdotool("search --onlyvisible --name ^OK$") <> ""))
                Assert.False(first.HasExited)
            Finally
                first.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnhandledExceptionIsLogged()
        ' With no centre row the login screen's Load throws.
        Using con As New SqliteConnection("Data Source=" & Path.Combine(ProgramFolder, "AGCA_Client_DB.sdf"))
            con.Open()
            Using cmd As New SqliteCommand("DELETE FROM Cen_CenterInfo", con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim strFolder As String = Path.Combine(ProgramFolder, "Bugs Report")
        Dim strLog As String = Path.Combine(strFolder, Now.Day & "-" & Now.Month & "-" & Now.Year & ".xml")
        File.Delete(strLog)
        Using p As Process = StartProgram()
            Try
                Assert.True(WaitFor(Function() File.Exists(strLog) AndAlso File.Exists(Path.Combine(strFolder, "style.xsl"))))
                Assert.Contains("frmLogin", File.ReadAllText(strLog))
                Assert.False(p.HasExited)
            Finally
                p.Kill()
            End Try
        End Using
    End Sub

End Class
