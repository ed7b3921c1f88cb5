''' <summary>
''' Three separate classes each keep a few settings in private fields behind read/write properties,
''' with no validation and no links between them, so properties can be set in any order. String
''' fields start as empty text, while Boolean and Integer fields start at False and 0.
''' </summary>
Public Class clsInternetOptions
    ''' <summary>
    ''' HomePage returns empty text until set; the setter stores whatever it is given, Nothing
    ''' included.
    ''' </summary>
    Dim strHomePage As String = ""
    Dim bolShowImages As Boolean
    Dim bolStatusBar As Boolean
    Public Property HomePage() As String
        Get
            Return strHomePage
        End Get
        Set(ByVal value As String)
            strHomePage = value
        End Set
    End Property
    Public Property ShowImages() As Boolean
        Get
            Return bolShowImages
        End Get
        Set(ByVal value As Boolean)
            bolShowImages = value
        End Set
    End Property
    Public Property ShowStatusBar() As Boolean
        Get
            Return bolStatusBar
        End Get
        Set(ByVal value As Boolean)
            bolStatusBar = value
        End Set
    End Property
End Class
''' <summary>
''' Holds header text, tail text and a PageHorizental flag; the explicit False matches the Boolean
''' default.
''' </summary>
Public Class InternetPageSetup
    Dim strPageHeader As String = ""
    Dim strPageTail As String = ""
    Dim bolPageHorizental As Boolean = False
    Public Property PageHeader() As String
        Get
            Return strPageHeader
        End Get
        Set(ByVal value As String)
            strPageHeader = value
        End Set
    End Property
    Public Property PageTail() As String
        Get
            Return strPageTail
        End Get
        Set(ByVal value As String)
            strPageTail = value
        End Set
    End Property
    Public Property PageHorizental() As Boolean
        Get
            Return bolPageHorizental
        End Get
        Set(ByVal value As Boolean)
            bolPageHorizental = value
        End Set
    End Property
End Class
''' <summary>
''' Pairs a URL and header text with an Index that is never checked for range or uniqueness.
''' </summary>
Public Class SiteAddress
    Dim intIndex As Integer
    Dim strURL As String = ""
    Dim strHeader As String = ""
    Public Property Index() As Integer
        Get
            Return intIndex
        End Get
        Set(ByVal value As Integer)
            intIndex = value
        End Set
    End Property
    Public Property URL() As String
        Get
            Return strURL
        End Get
        Set(ByVal value As String)
            strURL = value
        End Set
    End Property
    Public Property Header() As String
        Get
            Return strHeader
        End Get
        Set(ByVal value As String)
            strHeader = value
        End Set
    End Property
End Class
