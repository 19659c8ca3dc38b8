Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define
''' <summary>
''' エラーリストの1件（種別、エラーステータス、エラー項目）
''' </summary>
Public Class ErrorListItem

    ''' <summary>
    ''' Category of the error entry. Until something is assigned it holds the default value of
    ''' CATEGORY, and the setter stores whatever it is given without any check.
    ''' </summary>
    Private myErrorCatecory As CATEGORY
    ''' <summary>
    ''' Status of the error entry, read and written only through ErrorStatus. There is no range
    ''' check on it here.
    ''' </summary>
    Private myErrorStatus As ERR_STATUS
    ''' <summary>
    ''' Starts as an empty string, so a fresh entry reads "" rather than Nothing. The setter stores
    ''' any value given, Nothing included, so a later assignment can still leave it as Nothing.
    ''' </summary>
    Private myErrorFormatPatternValue As String = ""
    ''' <summary>
    ''' Integer position kept with the error. It defaults to 0, so an entry that was never given a
    ''' position reads the same as one that points at index 0.
    ''' </summary>
    Private myErrorArrayPoint As Integer
    ''' <summary>
    ''' 重複している項目（CConst.TypeAdminSetting）
    ''' </summary>
    Private myErrorDuplicateItem As New ArrayList
    ''' <summary>
    ''' One field per settings area follows. Each field is written and read on its own, and nothing
    ''' in this class ties them to ErrorCatecory or to each other, so any number of them may hold
    ''' values on the same entry.
    ''' </summary>
    Private myErrorItem_ADMIN As ADMIN
    Private myErrorItem_APPLE_TALK As APPLE_TALK
    Private myErrorItem_BONJOUR As BONJOUR
    Private myErrorItem_BOX As BOX
    Private myErrorItem_DATE_TIME As DATE_TIME
    Private myErrorItem_FAX As FAX
    Private myErrorItem_FILTERING As FILTERING
    Private myErrorItem_FTP_CLIENT As FTP_CLIENT
    Private myErrorItem_IPP As IPP
    Private myErrorItem_LDAP As LDAP
    Private myErrorItem_MAIL_RECEIVE As MAIL_RECEIVE
    Private myErrorItem_MAIL_RECEIVE_SMTP As MAIL_RECEIVE_SMTP
    Private myErrorItem_MAIL_SEND As MAIL_SEND
    Private myErrorItem_NETWARE As NETWARE
    Private myErrorItem_NETWORK_FAX As NETWORK_FAX
    Private myErrorItem_NETWORK_FAX_DETAIL As NETWORK_FAX_DETAIL
    Private myErrorItem_NTP As NTP
    Private myErrorItem_POWER As POWER
    Private myErrorItem_PROGRAM_KEY As PROGRAM_KEY
    Private myErrorItem_REFER_LICENCE As REFER_LICENCE
    Private myErrorItem_ROW_PORT As ROW_PORT
    Private myErrorItem_SCAN As SCAN
    Private myErrorItem_SMIME As SMIME
    Private myErrorItem_SNMP As SNMP
    ''' <summary>
    ''' The type is written with its Constant.Fixed qualifier because Visual Basic names are
    ''' case-insensitive. A bare SYSTEM would clash with the System namespace.
    ''' </summary>
    Private myErrorItem_SYSTEM As Constant.Fixed.SYSTEM
    Private myErrorItem_TCPIP_GENERAL As TCPIP_GENERAL
    Private myErrorItem_TCPIP_GENERAL_IPSEC As TCPIP_GENERAL_IPSEC
    Private myErrorItem_TCPIP_GENERAL_IPV6 As TCPIP_GENERAL_IPV6
    Private myErrorItem_TCP_SOCKET As TCP_SOCKET
    Private myErrorItem_WEBDAV As WEBDAV
    Private myErrorItem_WEBDAVSERVER As WEBDAVSERVER
    Private myErrorItem_WEBSERVICE As WEBSERVICE
    Private myErrorItem_WEEKLY_TIMER As WEEKLY_TIMER
    Private myErrorItem_WINDOWS_NETWORK As WINDOWS_NETWORK
    Private myErrorItem_WORKING_DAY_SETTING As WORKING_DAY_SETTING

    Public Property ErrorCatecory() As CATEGORY
        Get
            Return myErrorCatecory
        End Get
        Set(ByVal value As CATEGORY)
            ' Assignment replaces the previous category outright, and no earlier value is kept.
            myErrorCatecory = value
        End Set
    End Property

    ''' <summary>
    ''' A pass-through to myErrorStatus with no side effects. Changing the status does not clear or
    ''' alter any ErrorItem_ field.
    ''' </summary>
    Public Property ErrorStatus() As ERR_STATUS
        Get
            Return myErrorStatus
        End Get
        Set(ByVal value As ERR_STATUS)
            myErrorStatus = value
        End Set
    End Property

    ''' <summary>
    ''' A plain get/set over myErrorFormatPatternValue. The text is not trimmed or validated here.
    ''' </summary>
    Public Property ErrorFormatPatternValue() As String
        Get
            Return myErrorFormatPatternValue
        End Get
        Set(ByVal value As String)
            myErrorFormatPatternValue = value
        End Set
    End Property

    ''' <summary>
    ''' A get/set over myErrorArrayPoint. Negative or out-of-range numbers are stored unchanged.
    ''' </summary>
    Public Property ErrorArrayPoint() As Integer
        Get
            Return myErrorArrayPoint
        End Get
        Set(ByVal value As Integer)
            myErrorArrayPoint = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so the list object stays the same for the life of the entry. Callers add or
    ''' remove duplicate items on the returned ArrayList itself, and every holder of that reference
    ''' sees the same contents. An entry with no duplicates returns an empty list, not Nothing.
    ''' </summary>
    Public ReadOnly Property ErrorDuplicateItem() As ArrayList
        Get
            ' Returns the same instance on every call; it is never swapped or re-created.
            Return myErrorDuplicateItem
        End Get
    End Property

    ''' <summary>
    ''' This property and each ErrorItem_ property below only store and return their own field. A
    ''' property that was never assigned reads back the default value of its type.
    ''' </summary>
    Public Property ErrorItem_ADMIN() As ADMIN
        Get
            Return myErrorItem_ADMIN
        End Get
        Set(ByVal value As ADMIN)
            myErrorItem_ADMIN = value
        End Set
    End Property

    Public Property ErrorItem_APPLE_TALK() As APPLE_TALK
        Get
            Return myErrorItem_APPLE_TALK
        End Get
        Set(ByVal value As APPLE_TALK)
            myErrorItem_APPLE_TALK = value
        End Set
    End Property

    Public Property ErrorItem_BONJOUR() As BONJOUR
        Get
            Return myErrorItem_BONJOUR
        End Get
        Set(ByVal value As BONJOUR)
            myErrorItem_BONJOUR = value
        End Set
    End Property

    Public Property ErrorItem_BOX() As BOX
        Get
            Return myErrorItem_BOX
        End Get
        Set(ByVal value As BOX)
            myErrorItem_BOX = value
        End Set
    End Property

    Public Property ErrorItem_DATE_TIME() As DATE_TIME
        Get
            Return myErrorItem_DATE_TIME
        End Get
        Set(ByVal value As DATE_TIME)
            myErrorItem_DATE_TIME = value
        End Set
    End Property

    Public Property ErrorItem_FAX() As FAX
        Get
            Return myErrorItem_FAX
        End Get
        Set(ByVal value As FAX)
            myErrorItem_FAX = value
        End Set
    End Property

    Public Property ErrorItem_FILTERING() As FILTERING
        Get
            Return myErrorItem_FILTERING
        End Get
        Set(ByVal value As FILTERING)
            myErrorItem_FILTERING = value
        End Set
    End Property

    Public Property ErrorItem_FTP_CLIENT() As FTP_CLIENT
        Get
            Return myErrorItem_FTP_CLIENT
        End Get
        Set(ByVal value As FTP_CLIENT)
            myErrorItem_FTP_CLIENT = value
        End Set
    End Property

    Public Property ErrorItem_IPP() As IPP
        Get
            Return myErrorItem_IPP
        End Get
        Set(ByVal value As IPP)
            myErrorItem_IPP = value
        End Set
    End Property

    Public Property ErrorItem_LDAP() As LDAP
        Get
            Return myErrorItem_LDAP
        End Get
        Set(ByVal value As LDAP)
            myErrorItem_LDAP = value
        End Set
    End Property

    Public Property ErrorItem_MAIL_RECEIVE() As MAIL_RECEIVE
        Get
            Return myErrorItem_MAIL_RECEIVE
        End Get
        Set(ByVal value As MAIL_RECEIVE)
            myErrorItem_MAIL_RECEIVE = value
        End Set
    End Property

    ''' <summary>
    ''' Kept separate from ErrorItem_MAIL_RECEIVE, so setting one leaves the other untouched.
    ''' </summary>
    Public Property ErrorItem_MAIL_RECEIVE_SMTP() As MAIL_RECEIVE_SMTP
        Get
            Return myErrorItem_MAIL_RECEIVE_SMTP
        End Get
        Set(ByVal value As MAIL_RECEIVE_SMTP)
            myErrorItem_MAIL_RECEIVE_SMTP = value
        End Set
    End Property

    Public Property ErrorItem_MAIL_SEND() As MAIL_SEND
        Get
            Return myErrorItem_MAIL_SEND
        End Get
        Set(ByVal value As MAIL_SEND)
            myErrorItem_MAIL_SEND = value
        End Set
    End Property

    Public Property ErrorItem_NETWARE() As NETWARE
        Get
            Return myErrorItem_NETWARE
        End Get
        Set(ByVal value As NETWARE)
            myErrorItem_NETWARE = value
        End Set
    End Property

    Public Property ErrorItem_NETWORK_FAX() As NETWORK_FAX
        Get
            Return myErrorItem_NETWORK_FAX
        End Get
        Set(ByVal value As NETWORK_FAX)
            myErrorItem_NETWORK_FAX = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from ErrorItem_NETWORK_FAX. The two fields are independent and may both be set on
    ''' one entry.
    ''' </summary>
    Public Property ErrorItem_NETWORK_FAX_DETAIL() As NETWORK_FAX_DETAIL
        Get
            Return myErrorItem_NETWORK_FAX_DETAIL
        End Get
        Set(ByVal value As NETWORK_FAX_DETAIL)
            myErrorItem_NETWORK_FAX_DETAIL = value
        End Set
    End Property

    Public Property ErrorItem_NTP() As NTP
        Get
            Return myErrorItem_NTP
        End Get
        Set(ByVal value As NTP)
            myErrorItem_NTP = value
        End Set
    End Property

    Public Property ErrorItem_POWER() As POWER
        Get
            Return myErrorItem_POWER
        End Get
        Set(ByVal value As POWER)
            myErrorItem_POWER = value
        End Set
    End Property

    Public Property ErrorItem_PROGRAM_KEY() As PROGRAM_KEY
        Get
            Return myErrorItem_PROGRAM_KEY
        End Get
        Set(ByVal value As PROGRAM_KEY)
            myErrorItem_PROGRAM_KEY = value
        End Set
    End Property

    Public Property ErrorItem_REFER_LICENCE() As REFER_LICENCE
        Get
            Return myErrorItem_REFER_LICENCE
        End Get
        Set(ByVal value As REFER_LICENCE)
            myErrorItem_REFER_LICENCE = value
        End Set
    End Property

    Public Property ErrorItem_ROW_PORT() As ROW_PORT
        Get
            Return myErrorItem_ROW_PORT
        End Get
        Set(ByVal value As ROW_PORT)
            myErrorItem_ROW_PORT = value
        End Set
    End Property

    Public Property ErrorItem_SCAN() As SCAN
        Get
            Return myErrorItem_SCAN
        End Get
        Set(ByVal value As SCAN)
            myErrorItem_SCAN = value
        End Set
    End Property

    Public Property ErrorItem_SMIME() As SMIME
        Get
            Return myErrorItem_SMIME
        End Get
        Set(ByVal value As SMIME)
            myErrorItem_SMIME = value
        End Set
    End Property

    Public Property ErrorItem_SNMP() As SNMP
        Get
            Return myErrorItem_SNMP
        End Get
        Set(ByVal value As SNMP)
            myErrorItem_SNMP = value
        End Set
    End Property

    ''' <summary>
    ''' Declared with the same qualified type as its field, so the property type matches
    ''' myErrorItem_SYSTEM exactly.
    ''' </summary>
    Public Property ErrorItem_SYSTEM() As Constant.Fixed.SYSTEM
        Get
            Return myErrorItem_SYSTEM
        End Get
        Set(ByVal value As Constant.Fixed.SYSTEM)
            myErrorItem_SYSTEM = value
        End Set
    End Property

    Public Property ErrorItem_TCPIP_GENERAL() As TCPIP_GENERAL
        Get
            Return myErrorItem_TCPIP_GENERAL
        End Get
        Set(ByVal value As TCPIP_GENERAL)
            myErrorItem_TCPIP_GENERAL = value
        End Set
    End Property

    ''' <summary>
    ''' The IPsec and IPv6 items sit beside ErrorItem_TCPIP_GENERAL as separate fields rather than
    ''' as parts of it.
    ''' </summary>
    Public Property ErrorItem_TCPIP_GENERAL_IPSEC() As TCPIP_GENERAL_IPSEC
        Get
            Return myErrorItem_TCPIP_GENERAL_IPSEC
        End Get
        Set(ByVal value As TCPIP_GENERAL_IPSEC)
            myErrorItem_TCPIP_GENERAL_IPSEC = value
        End Set
    End Property

    Public Property ErrorItem_TCPIP_GENERAL_IPV6() As TCPIP_GENERAL_IPV6
        Get
            Return myErrorItem_TCPIP_GENERAL_IPV6
        End Get
        Set(ByVal value As TCPIP_GENERAL_IPV6)
            myErrorItem_TCPIP_GENERAL_IPV6 = value
        End Set
    End Property

    ''' <summary>
    ''' The socket item is distinct from the TCPIP_GENERAL group above, and each is set
    ''' independently.
    ''' </summary>
    Public Property ErrorItem_TCP_SOCKET() As TCP_SOCKET
        Get
            Return myErrorItem_TCP_SOCKET
        End Get
        Set(ByVal value As TCP_SOCKET)
            myErrorItem_TCP_SOCKET = value
        End Set
    End Property

    Public Property ErrorItem_WEBDAV() As WEBDAV
        Get
            Return myErrorItem_WEBDAV
        End Get
        Set(ByVal value As WEBDAV)
            myErrorItem_WEBDAV = value
        End Set
    End Property

    Public Property ErrorItem_WEBDAVSERVER() As WEBDAVSERVER
        Get
            Return myErrorItem_WEBDAVSERVER
        End Get
        Set(ByVal value As WEBDAVSERVER)
            myErrorItem_WEBDAVSERVER = value
        End Set
    End Property

    Public Property ErrorItem_WEBSERVICE() As WEBSERVICE
        Get
            Return myErrorItem_WEBSERVICE
        End Get
        Set(ByVal value As WEBSERVICE)
            myErrorItem_WEBSERVICE = value
        End Set
    End Property

    Public Property ErrorItem_WEEKLY_TIMER() As WEEKLY_TIMER
        Get
            Return myErrorItem_WEEKLY_TIMER
        End Get
        Set(ByVal value As WEEKLY_TIMER)
            myErrorItem_WEEKLY_TIMER = value
        End Set
    End Property

    Public Property ErrorItem_WINDOWS_NETWORK() As WINDOWS_NETWORK
        Get
            Return myErrorItem_WINDOWS_NETWORK
        End Get
        Set(ByVal value As WINDOWS_NETWORK)
            myErrorItem_WINDOWS_NETWORK = value
        End Set
    End Property

    ''' <summary>
    ''' The last of the per-area items. Nothing in this class enumerates these fields, so adding an
    ''' area means adding one more private field and property pair in the same pattern.
    ''' </summary>
    Public Property ErrorItem_WORKING_DAY_SETTING() As WORKING_DAY_SETTING
        Get
            Return myErrorItem_WORKING_DAY_SETTING
        End Get
        Set(ByVal value As WORKING_DAY_SETTING)
            myErrorItem_WORKING_DAY_SETTING = value
        End Set
    End Property

End Class
End Namespace
