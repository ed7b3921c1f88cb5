''' <summary>
''' Records an exception that a part caught, in the crash log My.Application writes.
''' </summary>
Public Class UnhandledExceptionRegister

    Public Sub UnhandledExceptionWrite(ByVal ex As Exception)
        My.Application.WriteError(ex.Message, ex.StackTrace)
    End Sub

End Class
