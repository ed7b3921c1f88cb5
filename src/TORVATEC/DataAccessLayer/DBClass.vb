' Wraps OLE DB calls that take raw SQL and a connection string. Every method turns an exception
' into a False or Nothing result rather than letting it reach the caller.
Namespace TORVATEC.DataAccessLayer
Public Class DBClass

    ''' <summary>
    ''' Returns False on any exception and True otherwise. The Using block disposes the connection
    ''' even when the command throws.
    ''' </summary>
    Public Shared Function ExecuteNoneQuery(ByVal strSQL As String, ByVal DSN As String) As Boolean

        Try
            Using oConn As New OleDb.OleDbConnection(DSN)
            Dim oCmd As New OleDb.OleDbCommand(strSQL, oConn)
            oConn.Open()
            oCmd.ExecuteNonQuery()
            oConn.Close()
            End Using

        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' The adapter opens and closes its own connection during Fill. Both catch branches return
    ''' Nothing, so callers must check for it before use.
    ''' </summary>
    Public Shared Function ExecuteSelect(ByVal strSQL As String, ByVal DSN As String) As DataTable

        Try
            Dim oAdapter As New OleDb.OleDbDataAdapter(strSQL, DSN)
            Dim oDataSet As New DataSet("MyDB")
            oAdapter.Fill(oDataSet, "tbl")
            Return oDataSet.Tables("tbl")

        Catch Exp As OleDb.OleDbException
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' The new adapter, bound to its own connection, is handed back through objAdapter so the
    ''' caller can reuse it after the table is returned.
    ''' </summary>
    Public Shared Function ExecuteSelect(ByRef objAdapter As OleDb.OleDbDataAdapter, ByVal strSQL As String, ByVal DSN As String) As DataTable

        Try

            Dim oConn As New OleDb.OleDbConnection(DSN)

            objAdapter = New OleDb.OleDbDataAdapter(strSQL, oConn)

            Dim oDataSet As New DataSet("MyDB")
            objAdapter.Fill(oDataSet, "tbl")

            Return oDataSet.Tables("tbl")

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

End Class
End Namespace
