' Holds system-level parameter definitions as containers of CDefineItem values: controller
' information and its list, general contact details, supported functions, and a date-time with a
' nested time-zone object. Each class creates all of its items in the constructor and offers Copy
' to build a new instance with every property carried over. Each also has an Equals overload that
' compares properties in a fixed order and returns False at the first difference. Nested objects,
' meaning the list's ControllerInfo element and CTime's TimeZone2, are copied and compared through
' their own Copy and Equals, while CDefineItem properties are assigned directly.
' CControllerInfoList stores one element object and keeps the element count in its ArraySize item.
Namespace Define.Objects.DeviceInfoDetail.Parameter.System
    ''' <summary>
    ''' コントローラー情報（データタイプ１）を定義するクラス
    ''' </summary>
    Public Class CControllerInfo
        '選択項目
        Private myTypeInfo As Defines.Parameter.CDefineItem
        '文字列
        Private myName As Defines.Parameter.CDefineItem
        '文字列
        Private myVersion As Defines.Parameter.CDefineItem

        ''' <summary>
        ''' 選択項目を表す定義項目
        ''' </summary>
        Public Property TypeInfo As Defines.Parameter.CDefineItem
            Get
                Return Me.myTypeInfo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myTypeInfo = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property Name As Defines.Parameter.CDefineItem
            Get
                Return Me.myName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myName = value
            End Set
        End Property
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property Version As Defines.Parameter.CDefineItem
            Get
                Return Me.myVersion
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Gives TypeInfo, Name and Version new items so the Equals overload, which calls Equals on
        ''' each of them, does not meet Nothing on a fresh object.
        ''' </summary>
        Public Sub New()
            Me.myTypeInfo = New Defines.Parameter.CDefineItem
            Me.myName = New Defines.Parameter.CDefineItem
            Me.myVersion = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Builds a new CControllerInfo and assigns the three items across without calling any copy
        ''' on them; the items made by the new object's constructor are discarded.
        ''' </summary>
        Public Function Copy() As CControllerInfo
            Dim wkData As New CControllerInfo
            With wkData
                .TypeInfo = Me.TypeInfo
                .Name = Me.Name
                .Version = Me.Version
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Compares TypeInfo, then Name, then Version, returning False at the first item whose
        ''' Equals fails. For example, equal TypeInfo and Name with a different Version fails only
        ''' at the third check. It overloads rather than overrides Object.Equals, so it is picked
        ''' only for a CControllerInfo-typed argument, and objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CControllerInfo) As Boolean
            With objInfo
                If Me.TypeInfo.Equals(.TypeInfo) = False Then
                    Return False
                End If
                If Me.Name.Equals(.Name) = False Then
                    Return False
                End If
                If Me.Version.Equals(.Version) = False Then
                    Return False
                End If
            End With

            ' Reached only after all three items compared equal.
            Return True
        End Function
    End Class

    ''' <summary>
    ''' コントローラー情報一覧を定義するクラス
    ''' </summary>
    Public Class CControllerInfoList
        '数字
        Private myArraySize As Defines.Parameter.CDefineItem
        'コントローラー情報
        Private myControllerInfo As CControllerInfo

        ''' <summary>
        ''' 数字を表す定義項目
        ''' </summary>
        Public Property ArraySize As Defines.Parameter.CDefineItem
            Get
                Return Me.myArraySize
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myArraySize = value
            End Set
        End Property

        ''' <summary>
        ''' 配列（要素数はArraySizeに定義する）
        ''' </summary>
        Public Property ControllerInfo As CControllerInfo
            Get
                Return Me.myControllerInfo
            End Get
            Set(ByVal value As CControllerInfo)
                ' Replaces the single element without changing ArraySize; nothing here ties the
                ' two together.
                Me.myControllerInfo = value
            End Set
        End Property

        Public Sub New()
            Me.myArraySize = New Defines.Parameter.CDefineItem
            ' Starts with an empty CControllerInfo, which Copy relies on because it calls Copy on
            ' this property.
            Me.myControllerInfo = New CControllerInfo
        End Sub

        Public Function Copy() As CControllerInfoList
            Dim wkData As New CControllerInfoList
            With wkData
                .ArraySize = Me.ArraySize
                ' The element goes through CControllerInfo.Copy, so the copy owns a separate
                ' CControllerInfo object, while ArraySize is assigned as it is.
                .ControllerInfo = Me.ControllerInfo.Copy()
            End With
            Return wkData
        End Function

        Public Overloads Function Equals(ByVal objInfo As CControllerInfoList) As Boolean
            With objInfo
                If Me.ArraySize.Equals(.ArraySize) = False Then
                    Return False
                End If
                ' Runs only after ArraySize matched, and delegates to the CControllerInfo overload
                ' for the three inner items.
                If Me.ControllerInfo.Equals(.ControllerInfo) = False Then
                    Return False
                End If
            End With

            Return True
        End Function
    End Class

    ''' <summary>
    ''' Contact and link details held in ten CDefineItem properties, from SiteName to DriverUrl. It
    ''' follows the same constructor, Copy and Equals pattern as the other classes here, and all
    ''' three list every property, so a new property has to be added to each of them.
    ''' </summary>
    Public Class CGeneralContact
        '文字列
        Private mySiteName As Defines.Parameter.CDefineItem
        ' 追記示
        Private myInfo As Defines.Parameter.CDefineItem
        'URL 
        Private myProductHelpUrl As Defines.Parameter.CDefineItem
        'URL
        Private myCorpUrl As Defines.Parameter.CDefineItem
        Private mySupplyInfo As Defines.Parameter.CDefineItem
        Private myPhoneNumber As Defines.Parameter.CDefineItem
        Private myEmailAddress As Defines.Parameter.CDefineItem
        Private myUtilityLink As Defines.Parameter.CDefineItem
        Private myOnlineHelpUrl As Defines.Parameter.CDefineItem
        Private myDriverUrl As Defines.Parameter.CDefineItem
        ''' <summary>
        ''' 文字列を表す定義項目
        ''' </summary>
        Public Property SiteName As Defines.Parameter.CDefineItem
            Get
                Return Me.mySiteName
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.mySiteName = value
            End Set
        End Property
        Public Property Info As Defines.Parameter.CDefineItem
            Get
                Return Me.myInfo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myInfo = value
            End Set
        End Property
        Public Property ProductHelpUrl As Defines.Parameter.CDefineItem
            Get
                Return myProductHelpUrl
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myProductHelpUrl = value
            End Set
        End Property
        Public Property CorpUrl As Defines.Parameter.CDefineItem
            Get
                Return Me.myCorpUrl
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myCorpUrl = value
            End Set
        End Property



        Public Property SupplyInfo As Defines.Parameter.CDefineItem
            Get
                Return Me.mySupplyInfo
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.mySupplyInfo = value
            End Set
        End Property

        Public Property PhoneNumber As Defines.Parameter.CDefineItem
            Get
                Return Me.myPhoneNumber
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myPhoneNumber = value
            End Set
        End Property


        Public Property EmailAddress As Defines.Parameter.CDefineItem
            Get
                Return Me.myEmailAddress
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myEmailAddress = value
            End Set
        End Property

        Public Property UtilityLink As Defines.Parameter.CDefineItem
            Get
                Return Me.myUtilityLink
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myUtilityLink = value
            End Set
        End Property
        Public Property OnlineHelpUrl As Defines.Parameter.CDefineItem
            Get
                Return Me.myOnlineHelpUrl
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myOnlineHelpUrl = value
            End Set
        End Property
        Public Property DriverUrl As Defines.Parameter.CDefineItem
            Get
                Return Me.myDriverUrl
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myDriverUrl = value
            End Set
        End Property

        ''' <summary>
        ''' Creates all ten items in declaration order, so every property can be read and compared
        ''' on a new object.
        ''' </summary>
        Public Sub New()
            Me.mySiteName = New Defines.Parameter.CDefineItem
            Me.myInfo = New Defines.Parameter.CDefineItem
            Me.myProductHelpUrl = New Defines.Parameter.CDefineItem
            Me.myCorpUrl = New Defines.Parameter.CDefineItem
            Me.mySupplyInfo = New Defines.Parameter.CDefineItem
            Me.myPhoneNumber = New Defines.Parameter.CDefineItem
            Me.myEmailAddress = New Defines.Parameter.CDefineItem
            Me.myUtilityLink = New Defines.Parameter.CDefineItem
            Me.myOnlineHelpUrl = New Defines.Parameter.CDefineItem
            Me.myDriverUrl = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Assigns the ten items across in declaration order. Any item left out here would keep the
        ''' new item made by the constructor instead of this object's value.
        ''' </summary>
        Public Function Copy() As CGeneralContact
            Dim wkData As New CGeneralContact
            With wkData
                .SiteName = Me.SiteName
                .Info = Me.Info
                .ProductHelpUrl = Me.ProductHelpUrl
                .CorpUrl = Me.CorpUrl
                .SupplyInfo = Me.SupplyInfo
                .PhoneNumber = Me.PhoneNumber
                .EmailAddress = Me.EmailAddress
                .UtilityLink = Me.UtilityLink
                .OnlineHelpUrl = Me.OnlineHelpUrl
                .DriverUrl = Me.DriverUrl
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Walks the ten items in the same order as Copy and returns False at the first mismatch.
        ''' For example, differing SiteName items end the comparison before any URL item is looked
        ''' at. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CGeneralContact) As Boolean
            With objInfo
                If Me.SiteName.Equals(.SiteName) = False Then
                    Return False
                End If
                If Me.Info.Equals(.Info) = False Then
                    Return False
                End If
                If Me.ProductHelpUrl.Equals(.ProductHelpUrl) = False Then
                    Return False
                End If
                If Me.CorpUrl.Equals(.CorpUrl) = False Then
                    Return False
                End If

                ' The second group, SupplyInfo to DriverUrl, is compared the same way; a single
                ' differing item such as PhoneNumber is enough to make two objects unequal.
                If Me.SupplyInfo.Equals(.SupplyInfo) = False Then
                    Return False
                End If
                If Me.PhoneNumber.Equals(.PhoneNumber) = False Then
                    Return False
                End If
                If Me.EmailAddress.Equals(.EmailAddress) = False Then
                    Return False
                End If
                If Me.UtilityLink.Equals(.UtilityLink) = False Then
                    Return False
                End If
                If Me.OnlineHelpUrl.Equals(.OnlineHelpUrl) = False Then
                    Return False
                End If
                If Me.DriverUrl.Equals(.DriverUrl) = False Then
                    Return False
                End If
            End With

            ' Reached only when all ten items compared equal.
            Return True
        End Function
    End Class

    ''' <summary>
    ''' サポート機能を定義するクラス
    ''' </summary>
    Public Class CSupportFunction

        ''' <summary>
        ''' The copy, print and scan items have no field comment but are handled like the Fax items:
        ''' created in the constructor, carried over by Copy and compared by Equals.
        ''' </summary>
        Private myCopy As Defines.Parameter.CDefineItem
        Private myPrint As Defines.Parameter.CDefineItem
        Private myScan As Defines.Parameter.CDefineItem
        'チェックボックス
        Private myFax As Defines.Parameter.CDefineItem

        'チェックボックス
        Private myFax2 As Defines.Parameter.CDefineItem

        ''' <summary>
        ''' Exposed as CopyInfo because the class already has a method named Copy, and Visual Basic
        ''' does not let a property and a method share a name.
        ''' </summary>
        Public Property CopyInfo() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myCopy = value
            End Set
            Get
                Return myCopy
            End Get
        End Property
        Public Property Print() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myPrint = value
            End Set
            Get
                Return myPrint
            End Get
        End Property


        Public Property Scan() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myScan = value
            End Set
            Get
                Return myScan
            End Get
        End Property

        ''' <summary>
        ''' チェックボックスを表す定義項目
        ''' </summary>
        Public Property Fax As Defines.Parameter.CDefineItem
            Get
                Return Me.myFax
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myFax = value
            End Set
        End Property

        ''' <summary>
        ''' チェックボックスを表す定義項目
        ''' </summary>
        Public Property Fax2 As Defines.Parameter.CDefineItem
            Get
                Return Me.myFax2
            End Get
            Set(ByVal value As Defines.Parameter.CDefineItem)
                Me.myFax2 = value
            End Set
        End Property
        ''' <summary>
        ''' Creates all five items, so Equals can call Equals on each of them without a Nothing
        ''' check.
        ''' </summary>
        Public Sub New()
            Me.myCopy = New Defines.Parameter.CDefineItem
            Me.myPrint = New Defines.Parameter.CDefineItem
            Me.myScan = New Defines.Parameter.CDefineItem
            Me.myFax = New Defines.Parameter.CDefineItem
            Me.myFax2 = New Defines.Parameter.CDefineItem
        End Sub

        ''' <summary>
        ''' Builds a new CSupportFunction and assigns all five items across directly, without
        ''' calling any copy on them.
        ''' </summary>
        Public Function Copy() As CSupportFunction
            Dim wkData As New CSupportFunction
            With wkData
                ' CopyInfo is the property backed by myCopy, not a call to this method.
                .CopyInfo = Me.CopyInfo
                .Print = Me.Print
                .Scan = Me.Scan
                .Fax = Me.Fax
                .Fax2 = Me.Fax2
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Compares CopyInfo, Print, Scan, Fax and Fax2 in that order and returns False at the
        ''' first difference. For example, two objects that differ only in Fax2 pass the first four
        ''' checks and fail the last.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CSupportFunction) As Boolean
            With objInfo
                If Me.CopyInfo.Equals(.CopyInfo) = False Then
                    Return False
                End If
                If Me.Print.Equals(.Print) = False Then
                    Return False
                End If
                If Me.Scan.Equals(.Scan) = False Then
                    Return False
                End If
                If Me.Fax.Equals(.Fax) = False Then
                    Return False
                End If
                If Me.Fax2.Equals(.Fax2) = False Then
                    Return False
                End If

            End With

            ' Reached only when all five items compared equal.
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Date and time split into six CDefineItem parts, from year down to second, plus a CTimeZone2
    ''' object. The parts are only stored, copied and compared here, with no range checks on month,
    ''' day or hour.
    ''' </summary>
    Public Class CTime
        Private myYear As Defines.Parameter.CDefineItem
        Private myMonth As Defines.Parameter.CDefineItem
        Private myDay As Defines.Parameter.CDefineItem
        Private myHour As Defines.Parameter.CDefineItem
        Private myMinute As Defines.Parameter.CDefineItem
        Private mySecond As Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Nested time-zone object; unlike the six parts, it is copied and compared through
        ''' CTimeZone2's own Copy and Equals.
        ''' </summary>
        Private myTimeZone2 As CTimeZone2
        Public Property Year() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myYear = value
            End Set
            Get
                Return myYear
            End Get
        End Property


        Public Property Month() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMonth = value
            End Set
            Get
                Return myMonth
            End Get
        End Property


        Public Property Day() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myDay = value
            End Set
            Get
                Return myDay
            End Get
        End Property

        Public Property Hour() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myHour = value
            End Set
            Get
                Return myHour
            End Get
        End Property


        Public Property Minute() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                myMinute = value
            End Set
            Get
                Return myMinute
            End Get
        End Property


        Public Property Second() As Defines.Parameter.CDefineItem
            Set(ByVal value As Defines.Parameter.CDefineItem)
                mySecond = value
            End Set
            Get
                Return mySecond
            End Get
        End Property


        ''' <summary>
        ''' The setter accepts any CTimeZone2 value, while Copy and Equals both call methods on this
        ''' property and so rely on it being set.
        ''' </summary>
        Public Property TimeZone2() As CTimeZone2
            Set(ByVal value As CTimeZone2)
                myTimeZone2 = value
            End Set
            Get
                Return Me.myTimeZone2
            End Get
        End Property

        ''' <summary>
        ''' Creates the six parts and a new CTimeZone2, so Copy can call TimeZone2.Copy on a freshly
        ''' built object.
        ''' </summary>
        Public Sub New()
            Me.myYear = New Defines.Parameter.CDefineItem
            Me.myMonth = New Defines.Parameter.CDefineItem
            Me.myDay = New Defines.Parameter.CDefineItem
            Me.myHour = New Defines.Parameter.CDefineItem
            Me.myMinute = New Defines.Parameter.CDefineItem
            Me.mySecond = New Defines.Parameter.CDefineItem
            Me.myTimeZone2 = New CTimeZone2
        End Sub

        ''' <summary>
        ''' Builds a new CTime, assigns the six parts directly and gives it the result of
        ''' CTimeZone2.Copy rather than this object's TimeZone2 itself.
        ''' </summary>
        Public Function Copy() As CTime
            Dim wkData As New CTime
            With wkData
                .Year = Me.Year
                .Month = Me.Month
                .Day = Me.Day
                .Hour = Me.Hour
                .Minute = Me.Minute
                .Second = Me.Second
                ' Copy is called without parentheses, which Visual Basic allows for a
                ' parameterless function. The result replaces the CTimeZone2 that the new object's
                ' constructor created.
                .TimeZone2 = Me.TimeZone2.Copy
            End With
            Return wkData
        End Function

        ''' <summary>
        ''' Compares year, month, day, hour, minute and second, then the time zone, returning False
        ''' at the first mismatch. For example, two times equal down to the second but with
        ''' time-zone objects that CTimeZone2's Equals reports as different fail only at the last
        ''' check. objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTime) As Boolean
            With objInfo
                If Me.Year.Equals(.Year) = False Then
                    Return False
                End If
                If Me.Month.Equals(.Month) = False Then
                    Return False
                End If
                If Me.Day.Equals(.Day) = False Then
                    Return False
                End If
                If Me.Hour.Equals(.Hour) = False Then
                    Return False
                End If
                If Me.Minute.Equals(.Minute) = False Then
                    Return False
                End If
                If Me.Second.Equals(.Second) = False Then
                    Return False
                End If
                ' Calls Equals on a CTimeZone2 with a CTimeZone2 argument; which Equals runs is
                ' decided by that class's members.
                If Me.TimeZone2.Equals(.TimeZone2) = False Then
                    Return False
                End If
            End With

            ' Reached only when all seven comparisons passed.
            Return True
        End Function

    End Class

End Namespace
