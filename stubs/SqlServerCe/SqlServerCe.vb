' Stand-in for System.Data.SqlServerCe (SQL Server Compact), which is not to be had here. It carries
' only the members the table adapters call, and hands on to SQLite through Mono.Data.Sqlite (see
' SqliteBridge.vb): "Data Source=|DataDirectory|\AGCA_Client_DB.sdf" opens that file as a SQLite
' database, and when it is missing it is built once from AGCA_Client_DB.sql beside it.
Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits Global.JalriRix.SqliteBridgeConnection

        Protected Friend Overrides ReadOnly Property AccessDialect As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ''' <summary>Only the type is used (no adapter begins a transaction).</summary>
    Public Class SqlCeTransaction
    End Class

    Public Class SqlCeCommand
        Inherits Global.JalriRix.SqliteBridgeCommand

        Public Property Transaction As SqlCeTransaction

        Protected Friend Overrides Function NewParameter() As Global.JalriRix.SqliteBridgeParameter
            Return New SqlCeParameter()
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits Global.JalriRix.SqliteBridgeParameter

        Public Sub New()
        End Sub

        ''' <summary>The designer's form. The SQL type, size, direction, precision and scale are not
        ''' needed by SQLite, which takes the value's own type.</summary>
        Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                       isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                       sourceVersion As DataRowVersion, value As Object)
            Me.ParameterName = parameterName
            Me.IsNullable = isNullable
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits Global.JalriRix.SqliteBridgeDataAdapter(Of SqlCeCommand)
    End Class

End Namespace
