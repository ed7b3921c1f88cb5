' Stand-in support: the common base of the two data-engine stand-ins (SqlServerCe.vb for SQL Server CE,
' ..\OleDb\OleDb.vb for the Access OLE DB provider; neither engine is to be had here). It hands every
' connection, command and adapter on to SQLite through Mono.Data.Sqlite: it finds the database file in
' the connection string, builds it from plain SQL text when needed, and rewrites the few SQL Server CE /
' Access dialect forms the program writes into SQLite's.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public NotInheritable Class SqliteBridge

    ''' <summary>Turns a path written for Windows into one for this machine. For now only the
    ''' separators change; drive letters and UNC prefixes are left as they are.</summary>
    Public Shared Function MapPath(path As String) As String
        Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function

    ''' <summary>The database file named by "Data Source" in a connection string, with |DataDirectory|
    ''' expanded (the AppDomain's DataDirectory, else the program's folder).</summary>
    Public Shared Function DataSourcePath(connectionString As String) As String
        Dim b As New DbConnectionStringBuilder()
        b.ConnectionString = connectionString
        Dim source As Object = Nothing
        If Not b.TryGetValue("Data Source", source) AndAlso Not b.TryGetValue("DataSource", source) Then
            Throw New ArgumentException("The connection string names no Data Source: " & connectionString)
        End If
        Dim path As String = CStr(source)
        If path.IndexOf("|DataDirectory|", StringComparison.OrdinalIgnoreCase) >= 0 Then
            Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
            path = Regex.Replace(path, "\|DataDirectory\|[\\/]?", dir.TrimEnd("\"c, "/"c) & "\", RegexOptions.IgnoreCase)
        End If
        Return MapPath(path)
    End Function

    ''' <summary>Makes sure the file at path is a SQLite database, when plain SQL text is at hand:
    ''' a missing file is built from the .sql file beside it, and a file holding SQL text rather than a
    ''' database is converted in place. The script runs into a fresh database that replaces the file
    ''' only once the whole script has run.</summary>
    Public Shared Sub PrepareDatabase(path As String)
        Dim script As String
        If File.Exists(path) Then
            If IsSqliteFile(path) Then Return
            script = path
        Else
            script = IO.Path.ChangeExtension(path, ".sql")
            If Not File.Exists(script) Then Return
        End If
        Dim tmp As String = path & ".building"
        If File.Exists(tmp) Then File.Delete(tmp)
        Try
            Using cn As New SqliteConnection(ConnectionStringFor(tmp, False))
                cn.Open()
                Using cmd As SqliteCommand = cn.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=OFF; PRAGMA synchronous=OFF;"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = File.ReadAllText(script)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch
            If File.Exists(tmp) Then File.Delete(tmp)
            Throw
        End Try
        If File.Exists(path) Then File.Delete(path)
        File.Move(tmp, path)
    End Sub

    Private Shared Function IsSqliteFile(path As String) As Boolean
        Dim head(15) As Byte
        Dim n As Integer
        Using f As FileStream = File.OpenRead(path)
            If f.Length = 0 Then Return True ' SQLite's own empty database
            n = f.Read(head, 0, 16)
        End Using
        Return n = 16 AndAlso Encoding.ASCII.GetString(head) = "SQLite format 3" & ChrW(0)
    End Function

    Friend Shared Function ConnectionStringFor(path As String, failIfMissing As Boolean) As String
        Dim b As New DbConnectionStringBuilder()
        b("Data Source") = path
        b("FailIfMissing") = failIfMissing.ToString()
        Return b.ConnectionString
    End Function

    Private Shared ReadOnly DatePattern As String = "\d{1,2}/\d{1,2}/\d{4}(?:\s+\d{1,2}:\d{2}(?::\d{2})?(?:\s*[AaPp][Mm])?)?"
    Private Shared ReadOnly BareDate As New Regex("\G" & DatePattern)
    Private Shared ReadOnly WholeDate As New Regex("^\s*" & DatePattern & "\s*$")
    Private Shared ReadOnly TopClause As New Regex("^(\s*SELECT\s+(?:DISTINCT\s+)?)TOP\s*(?:\(\s*([^)]+?)\s*\)|(\d+))\s*", RegexOptions.IgnoreCase)

    ''' <summary>Rewrites SQL Server CE / Access SQL for SQLite. Both: TOP(n) becomes LIMIT n,
    ''' N'..' loses its N, and + next to a string literal becomes ||. Access only: "text" and
    ''' #date# become string literals, bare or quoted dates (m/d/yyyy [time]) become ISO text,
    ''' &amp; becomes ||, @@IDENTITY, Now() and Date() become SQLite's, and the parameter markers
    ''' (? or @name) are renamed @p__0, @p__1, ... in order, since Access binds by position.
    ''' [Bracketed] names, True/False and IIf are SQLite's own already.</summary>
    Public Shared Function Translate(sql As String, access As Boolean) As String
        ' Split into string literals (kept with their quotes), [names] and the code between them.
        Dim parts As New List(Of String)
        Dim code As New StringBuilder()
        Dim flush = Sub()
                        If code.Length > 0 Then parts.Add(code.ToString()) : code.Clear()
                    End Sub
        Dim i As Integer = 0
        Do While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c OrElse (access AndAlso c = """"c) Then
                Dim text As New StringBuilder()
                Dim j As Integer = i + 1
                Do While j < sql.Length
                    If sql(j) = c Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = c Then text.Append(c) : j += 2 : Continue Do
                        Exit Do
                    End If
                    text.Append(sql(j)) : j += 1
                Loop
                Dim s As String = text.ToString()
                If access AndAlso WholeDate.IsMatch(s) Then s = IsoDate(s, False)
                flush() : parts.Add(Quote(s)) : i = j + 1
            ElseIf c = "["c Then
                Dim j As Integer = sql.IndexOf("]"c, i)
                If j < 0 Then j = sql.Length - 1
                flush() : parts.Add(sql.Substring(i, j - i + 1)) : i = j + 1
            ElseIf access AndAlso c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > 0 Then
                Dim j As Integer = sql.IndexOf("#"c, i + 1)
                flush() : parts.Add(Quote(IsoDate(sql.Substring(i + 1, j - i - 1), True))) : i = j + 1
            Else
                Dim m As Match = Nothing
                If access AndAlso Char.IsDigit(c) AndAlso (i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse "_@.".IndexOf(sql(i - 1)) >= 0)) Then m = BareDate.Match(sql, i)
                If m IsNot Nothing AndAlso m.Success Then
                    flush() : parts.Add(Quote(IsoDate(m.Value, False))) : i += m.Length
                Else
                    code.Append(c) : i += 1
                End If
            End If
        Loop
        flush()

        Dim marker As Integer = 0
        For k As Integer = 0 To parts.Count - 1
            Dim t As String = parts(k)
            If t.StartsWith("'") OrElse t.StartsWith("[") Then Continue For
            Dim prevIsText As Boolean = k > 0 AndAlso parts(k - 1).StartsWith("'")
            Dim nextIsText As Boolean = k < parts.Count - 1 AndAlso parts(k + 1).StartsWith("'")
            If nextIsText Then t = Regex.Replace(t, "(?<![\w])[Nn]$", "")
            If access Then
                t = Regex.Replace(t, "@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
                t = Regex.Replace(t, "(?<!@)@\w+|\?", Function(x)
                                                        marker += 1
                                                        Return "@p__" & (marker - 1)
                                                    End Function)
                t = t.Replace("&", "||")
                t = Regex.Replace(t, "\bNow\s*\(\s*\)", "datetime('now','localtime')", RegexOptions.IgnoreCase)
                t = Regex.Replace(t, "\bDate\s*\(\s*\)", "date('now','localtime')", RegexOptions.IgnoreCase)
            End If
            If prevIsText Then t = Regex.Replace(t, "^(\s*)\+", "$1||")
            If nextIsText Then t = Regex.Replace(t, "\+(\s*)$", "||$1")
            parts(k) = t
        Next
        Dim result As String = String.Concat(parts)

        Dim top As Match = TopClause.Match(result)
        If top.Success Then
            Dim n As String = If(top.Groups(2).Success, top.Groups(2).Value, top.Groups(3).Value)
            result = top.Groups(1).Value & result.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & n
        End If
        Return result
    End Function

    Private Shared Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ''' <summary>A date as SQLite keeps it (yyyy-MM-dd HH:mm:ss). #..# literals are read the US way,
    ''' as Access does; dates the program wrote with CStr are read in the current culture first.</summary>
    Private Shared Function IsoDate(text As String, usFirst As Boolean) As String
        Dim cultures As CultureInfo() = If(usFirst, {CultureInfo.InvariantCulture, CultureInfo.CurrentCulture},
                                                    {CultureInfo.CurrentCulture, CultureInfo.InvariantCulture})
        Dim d As DateTime
        For Each ci As CultureInfo In cultures
            If DateTime.TryParse(text.Trim(), ci, DateTimeStyles.None, d) Then Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Next
        Return text
    End Function
End Class

''' <summary>Base of SqlCeConnection and OleDbConnection: opens the SQLite file named by the
''' connection string.</summary>
Public MustInherit Class SqliteBridgeConnection
    Implements IDisposable

    Private _native As SqliteConnection
    Public Property ConnectionString As String = ""

    Protected Friend MustOverride ReadOnly Property AccessDialect As Boolean

    ''' <summary>The exception the caller should see for a failure of the engine.</summary>
    Protected Friend Overridable Function Failure(ex As Exception) As Exception
        Return ex
    End Function

    Friend ReadOnly Property Native As SqliteConnection
        Get
            Return _native
        End Get
    End Property

    Public ReadOnly Property State As ConnectionState
        Get
            Return If(_native Is Nothing, ConnectionState.Closed, _native.State)
        End Get
    End Property

    Public Sub Open()
        If _native IsNot Nothing Then Return
        Try
            Dim path As String = SqliteBridge.DataSourcePath(ConnectionString)
            SqliteBridge.PrepareDatabase(path)
            Dim cn As New SqliteConnection(SqliteBridge.ConnectionStringFor(path, True))
            cn.Open()
            _native = cn
        Catch ex As Exception
            Throw Failure(ex)
        End Try
    End Sub

    Public Sub Close()
        If _native IsNot Nothing Then _native.Dispose()
        _native = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close()
    End Sub
End Class

Public Class SqliteBridgeParameter
    Private _dbType As Global.System.Data.DbType?
    Public Property ParameterName As String = ""
    Public Property Value As Object
    Public Property IsNullable As Boolean
    Public Property SourceColumn As String = ""
    Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Property SourceColumnNullMapping As Boolean

    Public Property DbType As Global.System.Data.DbType
        Get
            Return If(_dbType, Global.System.Data.DbType.Object)
        End Get
        Set(value As Global.System.Data.DbType)
            _dbType = value
        End Set
    End Property

    Friend Function ToNative(name As String) As SqliteParameter
        Dim p As New SqliteParameter(name)
        If _dbType.HasValue Then p.DbType = _dbType.Value
        p.Value = If(Value, DBNull.Value)
        p.SourceColumn = SourceColumn
        p.SourceVersion = SourceVersion
        p.SourceColumnNullMapping = SourceColumnNullMapping
        Return p
    End Function
End Class

Public Class SqliteBridgeParameterCollection
    Inherits List(Of SqliteBridgeParameter)
    Private ReadOnly _owner As SqliteBridgeCommand

    Friend Sub New(owner As SqliteBridgeCommand)
        _owner = owner
    End Sub

    Public Shadows Function Add(parameter As SqliteBridgeParameter) As SqliteBridgeParameter
        MyBase.Add(parameter)
        Return parameter
    End Function

    Public Function AddWithValue(parameterName As String, value As Object) As SqliteBridgeParameter
        Dim p As SqliteBridgeParameter = _owner.NewParameter()
        p.ParameterName = parameterName
        p.Value = value
        Return Add(p)
    End Function
End Class

''' <summary>Base of SqlCeCommand and OleDbCommand: runs its text, rewritten for SQLite, on the
''' connection's SQLite database.</summary>
Public MustInherit Class SqliteBridgeCommand
    Implements IDisposable

    Public Property CommandText As String = ""
    Public Property CommandType As CommandType = CommandType.Text
    Public Property Connection As SqliteBridgeConnection
    Public ReadOnly Property Parameters As SqliteBridgeParameterCollection
    ''' <summary>True when CommandText is SQLite's already, with named parameters (made by a command builder).</summary>
    Friend IsNative As Boolean

    Protected Sub New()
        Parameters = New SqliteBridgeParameterCollection(Me)
    End Sub

    Protected Friend MustOverride Function NewParameter() As SqliteBridgeParameter

    Public Function ExecuteNonQuery() As Integer
        Return Run(Function(c) c.ExecuteNonQuery())
    End Function

    Private Function Run(Of T)(work As Func(Of SqliteCommand, T)) As T
        Try
            Return work(ToNative())
        Catch ex As Exception
            Throw If(Connection Is Nothing, ex, Connection.Failure(ex))
        End Try
    End Function

    Friend Function ToNative() As SqliteCommand
        If Connection Is Nothing OrElse Connection.Native Is Nothing Then
            Throw New InvalidOperationException("The command needs an open connection.")
        End If
        Dim positional As Boolean = Connection.AccessDialect AndAlso Not IsNative
        Dim cmd As SqliteCommand = Connection.Native.CreateCommand()
        cmd.CommandText = If(IsNative, CommandText, SqliteBridge.Translate(CommandText, Connection.AccessDialect))
        For i As Integer = 0 To Parameters.Count - 1
            cmd.Parameters.Add(Parameters(i).ToNative(If(positional, "@p__" & i, Parameters(i).ParameterName)))
        Next
        Return cmd
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

''' <summary>Base of SqlCeDataAdapter and OleDbDataAdapter: fills and updates through a
''' Mono.Data.Sqlite adapter made from its commands, opening (and closing again) a closed connection.</summary>
Public MustInherit Class SqliteBridgeDataAdapter(Of TCommand As SqliteBridgeCommand)
    Implements IDisposable

    Public Property SelectCommand As TCommand
    Public Property InsertCommand As TCommand
    Public Property UpdateCommand As TCommand
    Public Property DeleteCommand As TCommand
    Public ReadOnly Property TableMappings As New DataTableMappingCollection()

    Public Function Fill(dataTable As DataTable) As Integer
        Return Run(False, Function(a) a.Fill(dataTable))
    End Function

    Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
        Return Run(False, Function(a) a.Fill(dataSet, srcTable))
    End Function

    Public Function Update(dataTable As DataTable) As Integer
        Return Run(True, Function(a) a.Update(dataTable))
    End Function

    Public Function Update(dataSet As DataSet, srcTable As String) As Integer
        Return Run(True, Function(a) a.Update(dataSet, srcTable))
    End Function

    Public Function Update(dataRows As DataRow()) As Integer
        Return Run(True, Function(a) a.Update(dataRows))
    End Function

    Private Function Run(forUpdate As Boolean, work As Func(Of SqliteDataAdapter, Integer)) As Integer
        Dim cmds As TCommand() = If(forUpdate, {InsertCommand, UpdateCommand, DeleteCommand}, {SelectCommand})
        If Not forUpdate AndAlso SelectCommand Is Nothing Then Throw New InvalidOperationException("SelectCommand is not set.")
        Dim opened As New List(Of SqliteBridgeConnection)
        Try
            For Each c As TCommand In cmds
                If c IsNot Nothing AndAlso c.Connection IsNot Nothing AndAlso c.Connection.State <> ConnectionState.Open Then
                    c.Connection.Open()
                    opened.Add(c.Connection)
                End If
            Next
            Using a As New SqliteDataAdapter()
                If forUpdate Then
                    If InsertCommand IsNot Nothing Then a.InsertCommand = InsertCommand.ToNative()
                    If UpdateCommand IsNot Nothing Then a.UpdateCommand = UpdateCommand.ToNative()
                    If DeleteCommand IsNot Nothing Then a.DeleteCommand = DeleteCommand.ToNative()
                Else
                    a.SelectCommand = SelectCommand.ToNative()
                End If
                For Each m As DataTableMapping In TableMappings
                    Dim copy As DataTableMapping = a.TableMappings.Add(m.SourceTable, m.DataSetTable)
                    For Each cm As DataColumnMapping In m.ColumnMappings
                        copy.ColumnMappings.Add(cm.SourceColumn, cm.DataSetColumn)
                    Next
                Next
                Return work(a)
            End Using
        Catch ex As Exception
            Dim withConn As TCommand = cmds.FirstOrDefault(Function(c) c IsNot Nothing AndAlso c.Connection IsNot Nothing)
            Throw If(withConn Is Nothing, ex, withConn.Connection.Failure(ex))
        Finally
            For Each cn As SqliteBridgeConnection In opened
                cn.Close()
            Next
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
