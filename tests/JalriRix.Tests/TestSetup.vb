Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program keeps its state in globals and default form instances, so the tests run one at a
''' time, and each starts from the shipped database.
''' </summary>
Module TestSetup

    Public ReadOnly ProgramFolder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Removes the client database so the next use builds it again from its SQL.</summary>
    Public Sub FreshDatabase()
        RunAsTheProgram()
        objGlobalCandidate = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        File.Delete(Path.Combine(ProgramFolder, "AGCA_Client_DB.sdf"))
        objGlobalKeys = New AGCAkeys
    End Sub

    ''' <summary>The program's default form instances.</summary>
    Public ReadOnly Property Forms As JalriRix.My.MyProject.MyForms
        Get
            Return JalriRix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Answers the program's next message boxes, in order, with the given results; returns how
    ''' many were answered so far.
    ''' </summary>
    Public Function AnswerMessageBoxes(ByVal ParamArray arrResults() As DialogResult) As Func(Of Integer)
        Dim intAnswered As Integer = 0
        Dim tmr As New Timer With {.Interval = 200}
        lstWaiting.Add(tmr)
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms
                                     If frm.GetType.Name = "MessageBoxForm" AndAlso frm.Visible AndAlso intAnswered < arrResults.Length Then
                                         frm.DialogResult = arrResults(intAnswered)
                                         intAnswered += 1
                                         Exit For
                                     End If
                                 Next
                                 If intAnswered = arrResults.Length Then tmr.Dispose()
                             End Sub
        tmr.Start()
        Return Function() intAnswered
    End Function

    ''' <summary>Runs the program's message loop until the check holds (at most 20 s).</summary>
    Public Function PumpUntil(ByVal check As Func(Of Boolean)) As Boolean
        Dim datEnd As Date = Now.AddSeconds(20)
        Do Until check() OrElse Now > datEnd
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return check()
    End Function

    ''' <summary>Changes the shipped data the way a centre would, straight in the database file.</summary>
    Public Sub ExecuteOnDatabase(ByVal strSQL As String)
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(ProgramFolder, "AGCA_Client_DB.sdf"))
            con.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(strSQL, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Shows a form and lets its Load and Shown handlers run.</summary>
    Public Function Shown(Of T As Form)(ByVal frm As T) As T
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    <DllImport("__Internal")>
    Private Function mono_runtime_set_main_args(ByVal argc As Integer, <MarshalAs(UnmanagedType.LPArray, ArraySubType:=UnmanagedType.LPStr)> ByVal argv As String()) As Integer
    End Function

    ''' <summary>
    ''' The exam strip finds its part classes in the entry assembly and the exam files beside the
    ''' running program (Application.StartupPath, from the command line); in a test host neither is
    ''' the program. The program's Main, run once here with its startup cancelled, makes it the entry
    ''' assembly (Mono sets it as Main starts) without opening a window, and the command line is
    ''' given the program as its first word.
    ''' </summary>
    Private Sub RunAsTheProgram()
        Dim asmProgram As Assembly = GetType(PartsBase).Assembly
        If Assembly.GetEntryAssembly() Is asmProgram Then Return
        Dim app As WindowsFormsApplicationBase = asmProgram.GetType("JalriRix.My.MyProject").GetProperty("Application", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        GetType(WindowsFormsApplicationBase).GetProperty("IsSingleInstance", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(app, False)
        AddHandler app.Startup, Sub(sender As Object, e As StartupEventArgs) e.Cancel = True
        AppDomain.CurrentDomain.ExecuteAssemblyByName(asmProgram.GetName())
        Dim arrArgs As String() = Environment.GetCommandLineArgs()
        arrArgs(0) = asmProgram.Location
        mono_runtime_set_main_args(arrArgs.Length, arrArgs)
    End Sub

    ''' <summary>Does the work on the next visible form of type T (a modal dialog too).</summary>
    Public Sub WhenShown(Of T As Form)(ByVal work As Action(Of T))
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 Dim frm As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                 If frm IsNot Nothing Then
                                     tmr.Stop()
                                     work(frm)
                                 End If
                             End Sub
        lstWaiting.Add(tmr)
        tmr.Start()
    End Sub

    Private ReadOnly lstWaiting As New List(Of Timer)

    ''' <summary>Stops the WhenShown and AnswerMessageBoxes waits a test left.</summary>
    Public Sub StopWaiting()
        lstWaiting.ForEach(Sub(tmr) tmr.Dispose())
        lstWaiting.Clear()
    End Sub

End Module
