Public Class ObjectFinder
    ''' <summary>
    ''' Create obejct instance given the object Name
    ''' </summary>
    ''' <param name="objectName">
    ''' this object name should be fully qualified with NameSpace
    ''' Example Form1, MyApp.Form1
    ''' </param>
    Public Shared Function CreateObjectInstance(ByVal objectName As String) As Object
        Dim obj As Object = Nothing
        Try
            ' A bare name is prefixed with the entry assembly's name, so it resolves only when
            ' that name is also the namespace.
            If objectName.LastIndexOf(".") = -1 Then
                objectName = System.Reflection.Assembly.GetEntryAssembly.GetName().Name & "." & objectName
            End If
            ' The lookup ignores case. An unknown type or any exception gives Nothing.
            obj = System.Reflection.Assembly.GetEntryAssembly.CreateInstance(objectName, True)
        Catch
            obj = Nothing
        End Try
        Return obj
    End Function

    Public Shared Function CreateObject(ByVal ClassName As String) As Object
        Return ObjectFinder.CreateObjectInstance(ClassName)
    End Function
End Class
