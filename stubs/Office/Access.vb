' Stand-in for the Microsoft Access object model (Microsoft.Office.Interop.Access) and for DAO (the
' root namespace dao, as the program writes dao.TableDef / dao.Field without an import). Office is a
' host program that is not available here and is not rebuilt: this is a plain, state-holding
' stand-in with only the members the program uses.
'
' The database file itself is read through System.Data.OleDb (the project's own OleDb stand-in,
' stubs/OleDb, which works over SQLite), with the connection string
' "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=<path>". DAO's structure (TableDefs, Fields,
' Indexes) is read from the SQLite catalogue through it: sqlite_master, pragma_table_info,
' pragma_index_list and pragma_index_info. A column's declared type gives the DAO field Type and
' Size (SHORT/SMALLINT = dbInteger 3 size 2, INTEGER/LONG/INT/COUNTER = dbLong 4 size 4,
' TEXT(n)/VARCHAR(n) = dbText 10 size n, plain TEXT = size 255, MEMO = dbMemo 12, ...). Tables
' named MSys* or sqlite_* are system tables (Attributes dbSystemObject). Forms are listed from
' MSysObjects rows of Type -32768 when the database has that table; a form is loaded only when
' added to Application.Forms.

Imports Microsoft.Office.Core

Namespace Global.Microsoft.Office.Interop.Access

    Public Class Application
        Private current As Global.dao.Database

        Public Property Visible As Boolean
        ''' <summary>The main window's handle; the stand-in has no window, so it stays 0 unless set.</summary>
        Public Property hWndAccessApp As Integer
        Public ReadOnly Property CommandBars As New CommandBars
        Public ReadOnly Property DBEngine As New Global.dao.DBEngine
        ''' <summary>The open (loaded) forms.</summary>
        Public ReadOnly Property Forms As New Forms
        Public ReadOnly Property CurrentProject As CurrentProject

        Public Sub New()
            CurrentProject = New CurrentProject(Me)
        End Sub

        Public Sub OpenCurrentDatabase(ByVal filepath As String, Optional ByVal Exclusive As Boolean = False,
                                       Optional ByVal bstrPassword As String = "")
            If current IsNot Nothing Then Throw New InvalidOperationException("You already have the database open.")
            ' Opening the file through OleDb checks that it is there and is a database.
            Global.dao.Database.Query(filepath, "SELECT count(*) FROM sqlite_master", True)
            current = New Global.dao.Database(filepath)
            DBEngine.Workspaces(0).Databases.AddItem(current)
        End Sub

        Public Sub CloseCurrentDatabase()
            If current Is Nothing Then Return
            DBEngine.Workspaces(0).Databases.RemoveItem(current)
            current = Nothing
            Forms.Clear()
        End Sub

        ''' <summary>The open database, or Nothing when none is open.</summary>
        Public Function CurrentDb() As Global.dao.Database
            Return current
        End Function
    End Class

    Public Class CurrentProject
        Private ReadOnly app As Application

        Friend Sub New(ByVal owner As Application)
            app = owner
        End Sub

        ''' <summary>The forms saved in the open database.</summary>
        Public ReadOnly Property AllForms As AllObjects
            Get
                Dim all As New AllObjects
                Dim db As Global.dao.Database = app.CurrentDb()
                If db IsNot Nothing Then
                    Dim t As DataTable = Global.dao.Database.Query(db.Name, "SELECT Name FROM MSysObjects WHERE Type = -32768 ORDER BY Name", False)
                    If t IsNot Nothing Then
                        For Each r As DataRow In t.Rows
                            all.AddItem(New AccessObject(app, CStr(r(0))))
                        Next
                    End If
                End If
                Return all
            End Get
        End Property
    End Class

    Public Class AllObjects
        Inherits StandInCollection(Of AccessObject)

        Protected Overrides ReadOnly Property FirstIndex As Integer
            Get
                Return 0
            End Get
        End Property

        Protected Overrides Function KeyOf(ByVal item As AccessObject) As String
            Return item.Name
        End Function
    End Class

    Public Class AccessObject
        Private ReadOnly app As Application

        Public ReadOnly Property Name As String

        Friend Sub New(ByVal owner As Application, ByVal objectName As String)
            app = owner
            Name = objectName
        End Sub

        Public ReadOnly Property IsLoaded As Boolean
            Get
                Return app.Forms.Cast(Of Form)().Any(Function(f) String.Equals(f.Name, Name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class Forms
        Inherits StandInCollection(Of Form)

        Protected Overrides ReadOnly Property FirstIndex As Integer
            Get
                Return 0
            End Get
        End Property

        Protected Overrides Function KeyOf(ByVal item As Form) As String
            Return item.Name
        End Function

        ''' <summary>Loads a form: adds it to the open forms.</summary>
        Public Sub Add(ByVal form As Form)
            AddItem(form)
        End Sub

        Friend Sub Clear()
            Items.Clear()
        End Sub
    End Class

    Public Class Form
        Public Property Name As String = ""
        Public Property RecordSource As String = ""
    End Class

End Namespace

Namespace Global.dao

    ''' <summary>Collections of DAO count from 0.</summary>
    Public MustInherit Class DaoCollection(Of T)
        Inherits Global.Microsoft.Office.Core.StandInCollection(Of T)

        Protected Overrides ReadOnly Property FirstIndex As Integer
            Get
                Return 0
            End Get
        End Property
    End Class

    Public Enum DataTypeEnum
        dbBoolean = 1
        dbByte = 2
        dbInteger = 3
        dbLong = 4
        dbCurrency = 5
        dbSingle = 6
        dbDouble = 7
        dbDate = 8
        dbBinary = 9
        dbText = 10
        dbLongBinary = 11
        dbMemo = 12
        dbGUID = 15
        dbBigInt = 16
        dbDecimal = 20
    End Enum

    Public Enum TableDefAttributeEnum
        dbSystemObject = -2147483646
    End Enum

    Public Class DBEngine
        Public ReadOnly Property Workspaces As New Workspaces

        Public Sub New()
            Workspaces.AddItem(New Workspace())
        End Sub
    End Class

    Public Class Workspaces
        Inherits DaoCollection(Of Workspace)
    End Class

    Public Class Workspace
        Public ReadOnly Property Databases As New Databases
    End Class

    Public Class Databases
        Inherits DaoCollection(Of Database)

        Protected Overrides Function KeyOf(ByVal item As Database) As String
            Return item.Name
        End Function
    End Class

    Public Class Database
        ''' <summary>The full path of the database file.</summary>
        Public ReadOnly Property Name As String

        Public Sub New(ByVal path As String)
            Name = path
        End Sub

        ''' <summary>Runs a SELECT through the OleDb stand-in; Nothing on failure when quiet.</summary>
        Friend Shared Function Query(ByVal path As String, ByVal sql As String, ByVal throwErrors As Boolean) As DataTable
            Try
                Dim conn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & path)
                Dim adapter As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
                Dim ds As New DataSet
                adapter.Fill(ds, "tbl")
                Return ds.Tables("tbl")
            Catch
                If throwErrors Then Throw
                Return Nothing
            End Try
        End Function

        ''' <summary>The tables as they are in the file now, with their fields and indexes.</summary>
        Public ReadOnly Property TableDefs As TableDefs
            Get
                Dim defs As New TableDefs
                Dim byName As New Dictionary(Of String, TableDef)(StringComparer.OrdinalIgnoreCase)
                Dim pkColumns As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
                For Each r As DataRow In Query(Name, "SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name", True).Rows
                    Dim t As New TableDef(CStr(r(0)))
                    defs.AddItem(t)
                    byName(t.Name) = t
                    pkColumns(t.Name) = New List(Of String)
                Next
                Dim cols As DataTable = Query(Name, "SELECT m.name, p.name, p.type, p.pk FROM sqlite_master m JOIN pragma_table_info(m.name) p " &
                                                    "WHERE m.type = 'table' ORDER BY m.name, p.cid", True)
                For Each r As DataRow In cols.Rows
                    Dim t As TableDef = Nothing
                    If Not byName.TryGetValue(CStr(r(0)), t) Then Continue For
                    t.Fields.AddItem(Field.FromDeclared(CStr(r(1)), If(IsDBNull(r(2)), "", CStr(r(2)))))
                    If Not IsDBNull(r(3)) AndAlso CInt(r(3)) > 0 Then pkColumns(t.Name).Add(CStr(r(1)))
                Next
                ' columns: table, seq, index name, unique, origin, partial, column
                Dim idx As DataTable = Query(Name, "SELECT m.name, l.*, i.name FROM sqlite_master m JOIN pragma_index_list(m.name) l " &
                                                   "JOIN pragma_index_info(l.name) i WHERE m.type = 'table' ORDER BY m.name, l.name, i.seqno", True)
                For Each r As DataRow In idx.Rows
                    Dim t As TableDef = Nothing
                    If Not byName.TryGetValue(CStr(r(0)), t) Then Continue For
                    Dim isPk As Boolean = CStr(r(4)) = "pk"
                    Dim ixName As String = If(isPk, "PrimaryKey", CStr(r(2)))
                    Dim ix As Index = t.Indexes.Cast(Of Index)().FirstOrDefault(Function(x) x.Name = ixName)
                    If ix Is Nothing Then
                        ix = New Index(ixName, isPk OrElse CInt(r(3)) <> 0, isPk)
                        t.Indexes.AddItem(ix)
                    End If
                    ix.Fields.AddItem(New Field(CStr(r(6)), t.Fields.FieldType(CStr(r(6))), t.Fields.FieldSize(CStr(r(6)))))
                Next
                For Each t As TableDef In defs
                    If pkColumns(t.Name).Count > 0 AndAlso Not t.Indexes.Cast(Of Index)().Any(Function(x) x.Primary) Then
                        Dim ix As New Index("PrimaryKey", True, True)
                        For Each c As String In pkColumns(t.Name)
                            ix.Fields.AddItem(New Field(c, t.Fields.FieldType(c), t.Fields.FieldSize(c)))
                        Next
                        t.Indexes.AddItem(ix)
                    End If
                Next
                Return defs
            End Get
        End Property
    End Class

    Public Class TableDefs
        Inherits DaoCollection(Of TableDef)

        Protected Overrides Function KeyOf(ByVal item As TableDef) As String
            Return item.Name
        End Function
    End Class

    Public Class TableDef
        Public ReadOnly Property Name As String
        ''' <summary>0 for the user's tables, dbSystemObject for system tables.</summary>
        Public ReadOnly Property Attributes As Integer
        Public ReadOnly Property Fields As New Fields
        Public ReadOnly Property Indexes As New Indexes

        Friend Sub New(ByVal tableName As String)
            Name = tableName
            If tableName.StartsWith("MSys", StringComparison.OrdinalIgnoreCase) OrElse
               tableName.StartsWith("sqlite_", StringComparison.OrdinalIgnoreCase) Then
                Attributes = TableDefAttributeEnum.dbSystemObject
            End If
        End Sub
    End Class

    Public Class Fields
        Inherits DaoCollection(Of Field)

        Protected Overrides Function KeyOf(ByVal item As Field) As String
            Return item.Name
        End Function

        Friend Function FieldType(ByVal fieldName As String) As Integer
            Dim f As Field = Items.FirstOrDefault(Function(x) String.Equals(x.Name, fieldName, StringComparison.OrdinalIgnoreCase))
            Return If(f Is Nothing, DataTypeEnum.dbText, f.Type)
        End Function

        Friend Function FieldSize(ByVal fieldName As String) As Integer
            Dim f As Field = Items.FirstOrDefault(Function(x) String.Equals(x.Name, fieldName, StringComparison.OrdinalIgnoreCase))
            Return If(f Is Nothing, 255, f.Size)
        End Function
    End Class

    Public Class Field
        Public ReadOnly Property Name As String
        ''' <summary>A DataTypeEnum number.</summary>
        Public ReadOnly Property Type As Integer
        ''' <summary>Bytes, or characters for a text field.</summary>
        Public ReadOnly Property Size As Integer

        Friend Sub New(ByVal fieldName As String, ByVal fieldType As Integer, ByVal fieldSize As Integer)
            Name = fieldName
            Type = fieldType
            Size = fieldSize
        End Sub

        ''' <summary>A field from a column's declared SQL type, e.g. "SHORT", "TEXT(50)", "INTEGER".</summary>
        Friend Shared Function FromDeclared(ByVal fieldName As String, ByVal declared As String) As Field
            Dim decl As String = declared.Trim().ToUpperInvariant()
            Dim length As Integer = 0
            Dim open As Integer = decl.IndexOf("("c)
            If open >= 0 Then
                Dim inner As String = decl.Substring(open + 1).TrimEnd(")"c).Split(","c)(0)
                Integer.TryParse(inner.Trim(), length)
                decl = decl.Substring(0, open).Trim()
            End If
            Select Case decl
                Case "BIT", "BOOLEAN", "YESNO", "LOGICAL"
                    Return New Field(fieldName, DataTypeEnum.dbBoolean, 1)
                Case "BYTE", "TINYINT"
                    Return New Field(fieldName, DataTypeEnum.dbByte, 1)
                Case "SHORT", "SMALLINT", "INTEGER2"
                    Return New Field(fieldName, DataTypeEnum.dbInteger, 2)
                Case "LONG", "INT", "INTEGER", "INTEGER4", "COUNTER", "AUTOINCREMENT", "MEDIUMINT"
                    Return New Field(fieldName, DataTypeEnum.dbLong, 4)
                Case "BIGINT", "INT8"
                    Return New Field(fieldName, DataTypeEnum.dbBigInt, 8)
                Case "MONEY", "CURRENCY"
                    Return New Field(fieldName, DataTypeEnum.dbCurrency, 8)
                Case "REAL", "SINGLE", "FLOAT4"
                    Return New Field(fieldName, DataTypeEnum.dbSingle, 4)
                Case "FLOAT", "DOUBLE", "FLOAT8", "DOUBLE PRECISION"
                    Return New Field(fieldName, DataTypeEnum.dbDouble, 8)
                Case "DECIMAL", "NUMERIC", "DEC"
                    Return New Field(fieldName, DataTypeEnum.dbDecimal, 16)
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP"
                    Return New Field(fieldName, DataTypeEnum.dbDate, 8)
                Case "BINARY", "VARBINARY"
                    Return New Field(fieldName, DataTypeEnum.dbBinary, If(length > 0, length, 255))
                Case "BLOB", "IMAGE", "LONGBINARY", "OLEOBJECT", "GENERAL"
                    Return New Field(fieldName, DataTypeEnum.dbLongBinary, 0)
                Case "MEMO", "LONGTEXT", "LONGCHAR", "NOTE", "NTEXT", "CLOB"
                    Return New Field(fieldName, DataTypeEnum.dbMemo, 0)
                Case "GUID", "UNIQUEIDENTIFIER"
                    Return New Field(fieldName, DataTypeEnum.dbGUID, 16)
                Case Else
                    Return New Field(fieldName, DataTypeEnum.dbText, If(length > 0, length, 255))
            End Select
        End Function
    End Class

    Public Class Indexes
        Inherits DaoCollection(Of Index)

        Protected Overrides Function KeyOf(ByVal item As Index) As String
            Return item.Name
        End Function
    End Class

    Public Class Index
        Public ReadOnly Property Name As String
        Public ReadOnly Property Unique As Boolean
        Public ReadOnly Property Primary As Boolean
        Public ReadOnly Property Fields As New Fields

        Friend Sub New(ByVal indexName As String, ByVal isUnique As Boolean, ByVal isPrimary As Boolean)
            Name = indexName
            Unique = isUnique
            Primary = isPrimary
        End Sub
    End Class

End Namespace
