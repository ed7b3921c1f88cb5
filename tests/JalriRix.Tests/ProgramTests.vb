''' <summary>
''' Jobs that only a whole program run shows: the program started as a user starts it, under the
''' tests' X display, from its folder.
''' </summary>
Public Class ProgramTests

    Public Sub New()
        FreshDatabase()
        objGlobalKeys.GetKey(1)
    End Sub

    Private strDisplay As String
    Private strProgramID As String
    Private Shared intServer As Integer = 150

    ''' <summary>
    ''' Starts the program from its folder on an X display of its own (a program on the tests' display
    ''' can lose its connection to it). The process returned ends when the program ends.
    ''' </summary>
    Private Function StartProgram() As Process
        Dim strInfo As String = Path.GetTempFileName()
        Dim psi As New ProcessStartInfo("xvfb-run", "-a -n " & Threading.Interlocked.Increment(intServer) & " -s ""-ac -noreset"" sh -c ""until xdotool getdisplaygeometry >/dev/null 2>&1; do sleep 0.2; done; echo $DISPLAY $$ > '" & strInfo & "'; exec mono JalriRix.exe""")
        psi.WorkingDirectory = ProgramFolder
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim p As Process = Process.Start(psi)
        Assert.True(WaitFor(Function() New FileInfo(strInfo).Length > 0))
        Dim arrInfo As String() = File.ReadAllText(strInfo).Trim().Split(" "c)
        strDisplay = arrInfo(0)
        strProgramID = arrInfo(1)
        Return p
    End Function

    Private Sub StopProgram()
        Process.Start("kill", strProgramID).WaitForExit()
    End Sub

    Private Function Xdotool(ByVal strArgs As String) As String
        Dim psi As New ProcessStartInfo("xdotool", strArgs)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.EnvironmentVariables("DISPLAY") = strDisplay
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
            Xdotool("mousemove --window " & strButton & " 10 10 click 1")
            Assert.True(p.WaitForExit(15000))
        End Using
    End Sub

    <Fact>
    Public Sub SecondStartLeavesTheRunningCopy()
        Using first As Process = StartProgram()
            Try
                Assert.True(WaitFor(Function() Xdotool("search --onlyvisible --name ^JalriRix$") <> ""))
                Dim strFirstDisplay As String = strDisplay
                Dim strFirstID As String = strProgramID
                Using second As Process = StartProgram()
                    Assert.True(second.WaitForExit(20000))
                End Using
                strDisplay = strFirstDisplay
                strProgramID = strFirstID
                Assert.True(WaitFor(Function() Xdotool("search --onlyvisible --name ^OK$") <> ""))
                Assert.False(first.HasExited)
            Finally
                StopProgram()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UnhandledExceptionIsLogged()
        ' With no centre row the login screen's Load throws.
        ExecuteOnDatabase("DELETE FROM Cen_CenterInfo")
        Dim strFolder As String = Path.Combine(ProgramFolder, "Bugs Report")
        Dim strLog As String = Path.Combine(strFolder, Now.Day & "-" & Now.Month & "-" & Now.Year & ".xml")
        File.Delete(strLog)
        Using p As Process = StartProgram()
            Try
                Assert.True(WaitFor(Function() File.Exists(strLog) AndAlso File.Exists(Path.Combine(strFolder, "style.xsl"))))
                Assert.Contains("frmLogin", File.ReadAllText(strLog))
                Assert.False(p.HasExited)
            Finally
                StopProgram()
            End Try
        End Using
    End Sub

End Class
