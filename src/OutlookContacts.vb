''' <summary>
''' Holds one contact record as plain in-memory state: name and personal details, home and business
''' addresses and numbers, and numeric IDs paired with ArrayList collections for emails, children,
''' digital IDs and meetings. No method here reads, writes or validates data, and each property
''' simply stores or returns its private field, except the two date properties, which drop the time
''' of day. The two small classes at the end each model a single entry: a meeting name with its
''' server, and an email address with a default flag. Both require their values when constructed.
''' Several properties are declared without a type, so an assigned value is converted to the backing
''' field's type when it is stored.
''' </summary>
Public Class OutlookContacts


#Region " Details Components "

#Region " Variables & properties"
    ''' <summary>
    ''' Has no initializer, so ID stays 0 until a caller assigns it.
    ''' </summary>
    Private lngID As Long
    Public Property ID() As Long
        Get
            Return lngID
        End Get
        Set(ByVal Value As Long)
            lngID = Value
        End Set
    End Property

    Private strFirstName As String = ""
    Public Property FirstName() As String
        Get
            Return strFirstName
        End Get
        Set(ByVal Value As String)
            strFirstName = Value
        End Set
    End Property

    Private strMiddleName As String = ""
    Public Property MiddleName() As String
        Get
            Return strMiddleName
        End Get
        Set(ByVal Value As String)
            strMiddleName = Value
        End Set
    End Property

    Private strLastName As String = ""
    Public Property LastName() As String
        Get
            Return strLastName
        End Get
        Set(ByVal Value As String)
            strLastName = Value
        End Set
    End Property

    Private strTitle As String = ""
    Public Property title() As String
        Get
            Return strTitle
        End Get
        Set(ByVal Value As String)
            strTitle = Value
        End Set
    End Property
    Private strNickName As String = ""
    Public Property NickName() As String
        Get
            Return strNickName
        End Get
        Set(ByVal Value As String)
            strNickName = Value
        End Set
    End Property


    Private lngEmailID As Long
    ''' <summary>
    ''' Declared without a type, so the property is Object and each assigned value is converted to
    ''' Long on storage. For example, "42" becomes 42, 2.5 rounds to 2 by banker's rounding, and
    ''' text such as "abc" raises InvalidCastException.
    ''' </summary>
    Public Property EmailID()
        Get
            Return lngEmailID
        End Get
        Set(ByVal Value)
            lngEmailID = Value
        End Set
    End Property
    ''' <summary>
    ''' Created empty with the instance, so the getter returns a list unless a caller has assigned
    ''' Nothing. The getter hands out this same list, so callers who add to it change the contact
    ''' directly. The setter replaces the reference without copying, and ArrayList accepts any
    ''' element type.
    ''' </summary>
    Private arrEmailAddress As New ArrayList
    Public Property EmailAddress() As ArrayList
        Get
            Return arrEmailAddress
        End Get
        Set(ByVal Value As ArrayList)
            arrEmailAddress = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the notes property, which is declared further down next to the date
    ''' properties.
    ''' </summary>
    Private strNotes As String = ""
    Private strSpouse As String = ""
    Public Property Spouse() As String
        Get
            Return strSpouse
        End Get
        Set(ByVal Value As String)
            strSpouse = Value
        End Set
    End Property
    Private lngchildID As Long
    Public Property ChildID() As Long
        Get
            Return lngchildID
        End Get
        Set(ByVal Value As Long)
            lngchildID = Value
        End Set
    End Property
    ''' <summary>
    ''' Follows the same sharing rule as the email list: the list returned is the contact's own
    ''' instance, not a copy.
    ''' </summary>
    Private arrChildren As New ArrayList
    Public Property Children() As ArrayList
        Get
            Return arrChildren
        End Get
        Set(ByVal Value As ArrayList)
            arrChildren = Value
        End Set
    End Property

    ''' <summary>
    ''' Untyped like EmailID, so any assigned value is converted to String; a number such as 1 is
    ''' stored as "1".
    ''' </summary>
    Private strGender As String = ""
    Public Property Gender()
        Get
            Return strGender
        End Get
        Set(ByVal Value)
            strGender = Value
        End Set
    End Property
    ''' <summary>
    ''' A Date despite its str prefix; while unassigned it holds Date.MinValue.
    ''' </summary>
    Private strBirthday As Date
    Public Property Birthday() As Date
        Get
            ' Formats the date as short date text in the current culture and parses it back, so
            ' the value returned is that date at midnight.
            Return CDate(strBirthday.ToShortDateString)
        End Get
        Set(ByVal Value As Date)
            ' Setting drops the time of day: 5 March 2010 14:30 is stored as 5 March 2010 00:00.
            ' Comparisons against Birthday therefore only match on the date.
            strBirthday = CDate(Value.ToShortDateString())
        End Set
    End Property

    Private strAnniversary As Date
    Public Property Anniversary() As Date
        Get
            ' Uses the same date-only round trip as Birthday, so any time of day is lost.
            Return CDate(strAnniversary.ToShortDateString)
        End Get
        Set(ByVal Value As Date)
            strAnniversary = CDate(Value.ToShortDateString())
        End Set
    End Property
    Public Property notes() As String
        Get
            Return strNotes
        End Get
        Set(ByVal Value As String)
            strNotes = Value
        End Set
    End Property
#End Region

#End Region

#Region " Home Components "

#Region " Variables & Properties "

    Private strHomeStreet As String = ""
    Public Property HomeStreet() As String
        Get
            Return strHomeStreet
        End Get
        Set(ByVal Value As String)
            strHomeStreet = Value
        End Set
    End Property

    Private strHomeCity As String = ""
    Public Property HomeCity() As String
        Get
            Return strHomeCity
        End Get
        Set(ByVal Value As String)
            strHomeCity = Value
        End Set
    End Property

    Private strHomeState As String = ""
    Public Property HomeState() As String
        Get
            Return strHomeState
        End Get
        Set(ByVal Value As String)
            strHomeState = Value
        End Set
    End Property

    Private strHomeZipCode As String = ""
    Public Property HomeZipCode() As String
        Get
            Return strHomeZipCode
        End Get
        Set(ByVal Value As String)
            strHomeZipCode = Value
        End Set
    End Property

    Private strHomeCountry As String = ""
    Public Property HomeCountry() As String
        Get
            Return strHomeCountry
        End Get
        Set(ByVal Value As String)
            strHomeCountry = Value
        End Set
    End Property

    Private strHomePhone As String = ""
    Public Property HomePhone() As String
        Get
            Return strHomePhone
        End Get
        Set(ByVal Value As String)
            strHomePhone = Value
        End Set
    End Property
    Private strhomeFax As String = ""
    Public Property homeFax() As String
        Get
            Return strhomeFax
        End Get
        Set(ByVal Value As String)
            strhomeFax = Value
        End Set
    End Property

    Private strHomeMobile As String = ""
    Public Property HomeMobile() As String
        Get
            Return strHomeMobile
        End Get
        Set(ByVal Value As String)
            strHomeMobile = Value
        End Set
    End Property

    Private strHomeWebPage As String = ""
    ''' <summary>
    ''' Untyped, so the assigned value is converted to String when stored.
    ''' </summary>
    Public Property HomeWebPage()
        Get
            Return strHomeWebPage
        End Get
        Set(ByVal Value)
            strHomeWebPage = Value
        End Set
    End Property
#End Region

#End Region

#Region " Business Components "
#Region " Variables & Properties "

    Private strCompany As String = ""
    Public Property Company() As String
        Get
            Return strCompany
        End Get
        Set(ByVal Value As String)
            strCompany = Value
        End Set
    End Property

    Private strBusinessStreet As String = ""
    Public Property BusinessStreet() As String
        Get
            Return strBusinessStreet
        End Get
        Set(ByVal Value As String)
            strBusinessStreet = Value
        End Set
    End Property

    Private strBusinessCity As String = ""
    Public Property BusinessCity() As String
        Get
            Return strBusinessCity
        End Get
        Set(ByVal Value As String)
            strBusinessCity = Value
        End Set
    End Property

    Private strBusinessState As String = ""
    Public Property BusinessState() As String
        Get
            Return strBusinessState
        End Get
        Set(ByVal Value As String)
            strBusinessState = Value
        End Set
    End Property

    Private strBusinessZipCode As String = ""
    Public Property BusinessZipCode() As String
        Get
            Return strBusinessZipCode
        End Get
        Set(ByVal Value As String)
            strBusinessZipCode = Value
        End Set
    End Property

    Private strBusinessCountry As String = ""
    Public Property BusinessCountry() As String
        Get
            Return strBusinessCountry
        End Get
        Set(ByVal Value As String)
            strBusinessCountry = Value
        End Set
    End Property

    Private strJobTitle As String = ""
    Public Property JobTitle() As String
        Get
            Return strJobTitle
        End Get
        Set(ByVal Value As String)
            strJobTitle = Value
        End Set
    End Property

    Private strDepartmant As String = ""
    Public Property Departmant() As String
        Get
            Return strDepartmant
        End Get
        Set(ByVal Value As String)
            strDepartmant = Value
        End Set
    End Property

    Private strOffice As String = ""
    Public Property Office() As String
        Get
            Return strOffice
        End Get
        Set(ByVal Value As String)
            strOffice = Value
        End Set
    End Property

    Private strBusinessPhone As String = ""
    Public Property BusinessPhone() As String
        Get
            Return strBusinessPhone
        End Get
        Set(ByVal Value As String)
            strBusinessPhone = Value
        End Set
    End Property

    Private strBusinessFax As String = ""
    Public Property BusinessFax() As String
        Get
            Return strBusinessFax
        End Get
        Set(ByVal Value As String)
            strBusinessFax = Value
        End Set
    End Property

    Private strPager As String = ""
    Public Property Pager() As String
        Get
            Return strPager
        End Get
        Set(ByVal Value As String)
            strPager = Value
        End Set
    End Property

    Private strBusinessIpPager As String = ""
    Public Overloads Property BusinessIpPager() As String
        Get
            Return strBusinessIpPager
        End Get
        Set(ByVal Value As String)
            strBusinessIpPager = Value
        End Set
    End Property

    Private strBusinessWebPage As String = ""
    Public Property BusinessWebPage()
        Get
            Return strBusinessWebPage
        End Get
        Set(ByVal Value)
            strBusinessWebPage = Value
        End Set
    End Property
#End Region

#End Region

#Region " Digital IDs Components "

#Region " Variables & Properties "
    Private lngDigitalIDsID As Long
    ''' <summary>
    ''' Untyped; an assigned value is converted to Long with the same rounding and failure rules
    ''' described for EmailID.
    ''' </summary>
    Public Property DigitalIDsID()
        Get
            Return lngDigitalIDsID
        End Get
        Set(ByVal Value)
            lngDigitalIDsID = Value
        End Set
    End Property
    ''' <summary>
    ''' Created empty with the instance and returned by reference, like the other lists.
    ''' </summary>
    Private arrDigitalIDs As New ArrayList
    Public Property DigitalIDs() As ArrayList
        Get
            Return arrDigitalIDs
        End Get
        Set(ByVal Value As ArrayList)
            arrDigitalIDs = Value
        End Set
    End Property
#End Region

#End Region

#Region " Net Meeting Components "

#Region " Variables & Properties "

    ''' <summary>
    ''' Assigning Nothing to a Long gives 0, the same value the field would hold without an
    ''' initializer.
    ''' </summary>
    Private lngNetMeetingID As Long = Nothing
    Public Property NetMeetingID()
        Get
            Return lngNetMeetingID
        End Get
        Set(ByVal Value)
            lngNetMeetingID = Value
        End Set
    End Property

    Private arrNetMeeting As New ArrayList
    Public Property NetMeetings() As ArrayList
        Get
            Return arrNetMeeting
        End Get
        Set(ByVal Value As ArrayList)
            arrNetMeeting = Value
        End Set
    End Property

#End Region

#End Region

#Region " More or unknown Components"

    Private intFolderID As Integer = 0
    ''' <summary>
    ''' Untyped over an Integer field, so a value outside the Integer range, such as 3000000000,
    ''' raises OverflowException on assignment.
    ''' </summary>
    Public Property FolderID()
        Get
            Return intFolderID
        End Get
        Set(ByVal Value)
            intFolderID = Value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same conversion and range rules as FolderID; both start at 0.
    ''' </summary>
    Private intGroupID As Integer = 0
    Public Property GroupID()
        Get
            Return intGroupID
        End Get
        Set(ByVal Value)
            intGroupID = Value
        End Set
    End Property
#End Region

End Class

''' <summary>
''' One meeting entry: a conference name plus the server it is held on.
''' </summary>
Public Class OutlookNetMeeting
    Private strConfranceName As String
    Private strServerIP As String
    ''' <summary>
    ''' This is the only constructor, so both the name and the server must be supplied when an entry
    ''' is created.
    ''' </summary>
    Public Sub New(ByVal sConfrance As String, ByVal sServer As String)
        strConfranceName = sConfrance
        strServerIP = sServer
    End Sub
    Public Property ConfranceName() As String
        Get
            Return strConfranceName
        End Get
        Set(ByVal Value As String)
            strConfranceName = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the server field under a different name; reading or writing ConfranceIP reads or
    ''' changes strServerIP.
    ''' </summary>
    Public Property ConfranceIP() As String
        Get
            Return strServerIP
        End Get
        Set(ByVal Value As String)
            strServerIP = Value
        End Set
    End Property
End Class

''' <summary>
''' One email entry: an address and a flag saying whether it is the default one.
''' </summary>
Public Class OutlookEmails
    Private strEmail As String
    Private bolDefault As Boolean
    ''' <summary>
    ''' This is the only constructor, so the address and the default flag are both required up
    ''' front.
    ''' </summary>
    Public Sub New(ByVal EmailValue As String, ByVal DefaultValue As Boolean)
        strEmail = EmailValue
        bolDefault = DefaultValue
    End Sub
    ''' <summary>
    ''' Untyped, so an assigned value is converted to String when stored.
    ''' </summary>
    Public Property Email()
        Get
            Return strEmail
        End Get
        Set(ByVal Value)
            strEmail = Value
        End Set
    End Property
    ''' <summary>
    ''' Bracketed because Default is a keyword. Assigning converts to Boolean: "True" or any nonzero
    ''' number gives True, 0 gives False, and text such as "yes" raises InvalidCastException.
    ''' </summary>
    Public Property [default]()
        Get
            Return bolDefault
        End Get
        Set(ByVal Value)
            bolDefault = Value
        End Set
    End Property
End Class
