' Stand-in for System.Data.OleDb with the Access provider (Microsoft.ACE/Jet OLEDB), which is not to be
' had here (Mono's own OleDb throws, and its finalizer then ends the process). It replaces every OleDb
' type the program uses and hands on to SQLite through Mono.Data.Sqlite (see
' ..\SqlServerCe\SqliteBridge.vb): the "Data Source" of an Access connection string is opened as a SQLite
' database (a file holding SQL text is first turned into one in place), and the program's Access SQL is
' rewritten for SQLite. Parameters bind by position, as in Access.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Global.JalriRix.SqliteBridgeConnection

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Protected Friend Overrides ReadOnly Property AccessDialect As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Friend Overrides Function Failure(ex As Exception) As Exception
            If TypeOf ex Is OleDbException Then Return ex
            Return New OleDbException(ex.Message, ex)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Global.JalriRix.SqliteBridgeCommand

        Public Sub New(commandText As String)
            Me.CommandText = commandText
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Protected Friend Overrides Function NewParameter() As Global.JalriRix.SqliteBridgeParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits Global.JalriRix.SqliteBridgeParameter
    End Class

    Public Class OleDbDataAdapter
        Inherits Global.JalriRix.SqliteBridgeDataAdapter(Of OleDbCommand)

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub
    End Class

    ''' <summary>Builds the UPDATE for a one-table SELECT with a key column, through Mono.Data.Sqlite's
    ''' command builder.</summary>
    Public Class OleDbCommandBuilder
        Private ReadOnly _adapter As OleDbDataAdapter

        Public Sub New(adapter As OleDbDataAdapter)
            _adapter = adapter
        End Sub

        Public Function GetUpdateCommand() As OleDbCommand
            Return Build(Function(b) b.GetUpdateCommand())
        End Function

        Private Function Build(make As Func(Of Global.Mono.Data.Sqlite.SqliteCommandBuilder, Global.Mono.Data.Sqlite.SqliteCommand)) As OleDbCommand
            Dim conn As Global.JalriRix.SqliteBridgeConnection = _adapter.SelectCommand.Connection
            Dim wasClosed As Boolean = conn.State <> ConnectionState.Open
            Try
                If wasClosed Then conn.Open()
                Using a As New Global.Mono.Data.Sqlite.SqliteDataAdapter(_adapter.SelectCommand.ToNative()),
                      b As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(a)
                    Dim made As Global.Mono.Data.Sqlite.SqliteCommand = make(b)
                    Dim cmd As New OleDbCommand(made.CommandText, CType(conn, OleDbConnection)) With {.IsNative = True}
                    For Each p As Global.Mono.Data.Sqlite.SqliteParameter In made.Parameters
                        cmd.Parameters.Add(New OleDbParameter() With {.ParameterName = p.ParameterName, .SourceColumn = p.SourceColumn,
                                           .SourceVersion = p.SourceVersion, .SourceColumnNullMapping = p.SourceColumnNullMapping})
                    Next
                    Return cmd
                End Using
            Catch ex As Exception
                Throw conn.Failure(ex)
            Finally
                If wasClosed Then conn.Close()
            End Try
        End Function
    End Class

    Public Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

End Namespace
