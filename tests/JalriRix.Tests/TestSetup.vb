Imports System.Runtime.CompilerServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program keeps its state in globals and default form instances, so the tests run one at a
''' time, and each starts from the shipped database.
''' </summary>
Module TestSetup

    Public ReadOnly ProgramFolder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Removes the client database so the next use builds it again from its SQL.</summary>
    Public Sub FreshDatabase()
        objGlobalCandidate = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        File.Delete(Path.Combine(ProgramFolder, "AGCA_Client_DB.sdf"))
        objGlobalKeys = New AGCAkeys
    End Sub

    ''' <summary>Shows a form and lets its Load and Shown handlers run.</summary>
    Public Function Shown(Of T As Form)(ByVal frm As T) As T
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

End Module
