''' <summary>
''' Loads the center's details on construction by reading the first row of the center info table
''' adapter and copying its ID, name and IP into private fields. The key field is set from the
''' caller of Populate, which FillDataRow passes as an empty string. GetCanKey can read a single
''' value through the OLE DB helper from a given connection string.
''' </summary>
Public Class Center

    Sub New()
        FillDataRow()
    End Sub

#Region " DataMembers "
    Private intCenID As Integer
    Private strCenName As String
    Private strCenIP As String
    Private strCenKey As String
#End Region


    ''' <summary>
    ''' Only CEN_IP is used in this class; Populate reads the ID and name columns by the literal
    ''' names CEN_ID and CEN_Name.
    ''' </summary>
    Public Class Fields
        Public Const CEN_ID As String = "A191401"
        Public Const CEN_Name As String = "A191403"
        Public Const CEN_IP As String = "cen_ip"

    End Class

#Region " Properities "
    Public Property CEN_ID() As Integer
        Get
            Return intCenID
        End Get
        Set(ByVal Value As Integer)
            intCenID = Value
        End Set
    End Property

    Public Property CEN_Name() As String
        Get
            Return strCenName
        End Get
        Set(ByVal Value As String)
            strCenName = Value
        End Set
    End Property

    Public Property CEN_IP() As String
        Get
            Return strCenIP
        End Get
        Set(ByVal Value As String)
            strCenIP = Value
        End Set
    End Property

    Public Property CEN_KEY() As String
        Get
            Return strCenKey
        End Get
        Set(ByVal Value As String)
            strCenKey = Value
        End Set
    End Property
#End Region

#Region " Methods "

    ''' <summary>
    ''' Values are converted implicitly from the row's objects, so a DBNull in any of the three
    ''' columns throws. The same row is returned to the caller unchanged.
    ''' </summary>
    Protected Overloads Function Populate(ByVal oDr As DataRow, ByVal strKey As String) As DataRow

        intCenID = oDr("CEN_ID")
        strCenName = oDr("CEN_Name")
        strCenIP = oDr(Fields.CEN_IP)
        strCenKey = strKey


        Return oDr

    End Function

    ''' <summary>
    ''' Reads the first column of the second row (index 1). With fewer than two rows, Rows(1)
    ''' throws; when the query itself fails, ExecuteSelect returns Nothing and so does this method.
    ''' </summary>
    Private Function GetCanKey(ByVal strConniction As String) As String

        Const strSQL As String = "SELECT A190302, A190301 FROM [Table]"

        Dim tblTemp As DataTable

        tblTemp = TORVATEC.DataAccessLayer.DBClass.ExecuteSelect(strSQL, strConniction)

        If Not (tblTemp Is Nothing) Then
            Dim intResult As String
            intResult = tblTemp.Rows(1).Item(0)
            Return intResult
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' Needs at least one row in the center info table; Rows(0) throws if it is empty.
    ''' </summary>
    Private Sub FillDataRow()

        Dim dtData As New dsDataQueriesTableAdapters.Cen_CenterInfoTableAdapter

        Dim strTempKey As String
        Dim tblData As DataTable = dtData.GetData
        strTempKey = ""

        tblData = dtData.GetData()
        Populate(tblData.Rows(0), strTempKey)
    End Sub


#End Region


End Class
