' Models group-abbreviation, program-key and program-page-name settings as small object trees
' whose leaf values are CDefineItem instances. CGroupAbbr, CProgramKey and CProgramPageName share
' one pattern: field initializers create every member, so a bare New already yields a complete
' object. Copy builds a fresh instance and fills it member by member, and a typed Equals compares
' the same members in the same order, returning False at the first mismatch. CDefineItem members
' are assigned straight across in Copy, while nested objects go through their own Copy.
' CProgramPageNameList only stores two values and starts with both unset.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.GroupAbbr
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.Abbr
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.ProgramKey
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address
''' <summary>
''' Group entry holding number, name, send-group and model items plus a CAbbrNoList, which is the
''' only member that Copy duplicates through a method call.
''' </summary>
Public Class CGroupAbbr

#Region "メンバ変数定義"

    ''' <summary>
    ''' Every field is built by its initializer so Copy and Equals can dereference members on a
    ''' fresh object; assigning Nothing through a setter would make both raise
    ''' NullReferenceException at that member.
    ''' </summary>
    Private myGroupAbbrNo As New CDefineItem
    Private myName As New CDefineItem
    Private mySendGroup As New CDefineItem
    Private myModel As New CDefineItem 'NXC_CNT
    Private myAbbrNoList As New CAbbrNoList

#End Region

#Region "プロパティーの定義"

    Public Property GroupAbbrNo() As CDefineItem
        Get
            Return myGroupAbbrNo
        End Get
        Set(ByVal Value As CDefineItem)
            myGroupAbbrNo = Value
        End Set
    End Property

    Public Property Name() As CDefineItem
        Get
            Return myName
        End Get
        Set(ByVal Value As CDefineItem)
            myName = Value
        End Set
    End Property

    Public Property SendGroup() As CDefineItem
        Get
            Return mySendGroup
        End Get
        Set(ByVal Value As CDefineItem)
            mySendGroup = Value
        End Set
    End Property

    Public Property Model() As CDefineItem 'NXC_CNT
        Get
            Return myModel
        End Get
        Set(ByVal Value As CDefineItem)
            myModel = Value
        End Set
    End Property

    Public Property AbbrNoList() As CAbbrNoList
        Get
            Return myAbbrNoList
        End Get
        Set(ByVal Value As CAbbrNoList)
            myAbbrNoList = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    ''' <summary>
    ''' Left empty because the field initializers, which run before this body, already create every
    ''' member.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    ''' <summary>
    ''' コピーするメソッド
    ''' </summary>
    ''' <returns>オブジェクト情報 [CGroupAbbr：グループ短縮オブジェクト]</returns>
    Public Function Copy() As CGroupAbbr

        ' The new object's initializer-built members are overwritten below, so its own defaults
        ' never reach the caller.
        Dim objInfo As New CGroupAbbr

        With objInfo
            ' The four CDefineItem properties are assigned directly, not through a Copy call; only
            ' AbbrNoList on the last line goes through CAbbrNoList.Copy.
            .GroupAbbrNo = Me.GroupAbbrNo
            .Name = Me.Name
            .SendGroup = Me.SendGroup
            .Model = Me.Model 'NXC_CNT
            .AbbrNoList = Me.AbbrNoList.Copy()
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CGroupAbbr：グループ短縮オブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CGroupAbbr) As Boolean

        ' Compares in declaration order and returns False at the first differing member; e.g. two
        ' groups that differ only in AbbrNoList pass the first four checks and fail on the fifth.
        ' objInfo must not be Nothing, because the first member access would throw. As an
        ' Overloads with a typed parameter, this is picked only when the argument's static type is
        ' CGroupAbbr; calls through Object.Equals keep reference comparison.
        With objInfo

            If Me.GroupAbbrNo.Equals(.GroupAbbrNo) = False Then Return False
            If Me.Name.Equals(.Name) = False Then Return False
            If Me.SendGroup.Equals(.SendGroup) = False Then Return False
            If Me.Model.Equals(.Model) = False Then Return False 'NXC_CNT
            If Me.AbbrNoList.Equals(.AbbrNoList) = False Then Return False

        End With

        ' Reached only after all five members, including the list, compared equal.
        Return True

    End Function

#End Region

End Class

''' <summary>
''' プログラムキーオブジェクト（CProgramKey）管理クラス
''' </summary>
Public Class CProgramKey

#Region "メンバ変数定義"
    ''' <summary>
    ''' The first four fields are CDefineItem values describing the key; the six below are nested
    ''' configuration objects, each copied and compared through its own methods.
    ''' </summary>
    Private myKeyNo As New CDefineItem
    Private myName As New CDefineItem
    Private myEnableScanSetting As New CDefineItem
    Private myEnableCommunicationSetting As New CDefineItem

    Private myJobCommonConfiguration As New CJobCommonConfiguration
    Private myScanConfiguration As New CScanConfiguration
    Private myPrintConfiguration As New CPrintConfiguration
    Private mySendConfiguration As New CSendConfiguration
    Private myFaxConfiguration As New CFaxConfiguration
    Private myReferLicence As New CReferLicence

#End Region

#Region "プロパティーの定義"

    Public Property KeyNo() As CDefineItem
        Get
            Return myKeyNo
        End Get
        Set(ByVal Value As CDefineItem)
            myKeyNo = Value
        End Set
    End Property

    Public Property Name() As CDefineItem
        Get
            Return myName
        End Get
        Set(ByVal Value As CDefineItem)
            myName = Value
        End Set
    End Property

    Public Property EnableScanSetting() As CDefineItem
        Get
            Return myEnableScanSetting
        End Get
        Set(ByVal Value As CDefineItem)
            myEnableScanSetting = Value
        End Set
    End Property

    Public Property EnableCommunicationSetting() As CDefineItem
        Get
            Return myEnableCommunicationSetting
        End Get
        Set(ByVal Value As CDefineItem)
            myEnableCommunicationSetting = Value
        End Set
    End Property

    Public Property JobCommonConfiguration() As CJobCommonConfiguration
        Get
            Return myJobCommonConfiguration
        End Get
        Set(ByVal Value As CJobCommonConfiguration)
            myJobCommonConfiguration = Value
        End Set
    End Property

    Public Property ScanConfiguration() As CScanConfiguration
        Get
            Return myScanConfiguration
        End Get
        Set(ByVal Value As CScanConfiguration)
            myScanConfiguration = Value
        End Set
    End Property

    Public Property PrintConfiguration() As CPrintConfiguration
        Get
            Return myPrintConfiguration
        End Get
        Set(ByVal Value As CPrintConfiguration)
            myPrintConfiguration = Value
        End Set
    End Property

    Public Property SendConfiguration() As CSendConfiguration
        Get
            Return mySendConfiguration
        End Get
        Set(ByVal Value As CSendConfiguration)
            mySendConfiguration = Value
        End Set
    End Property

    Public Property FaxConfiguration() As CFaxConfiguration
        Get
            Return myFaxConfiguration
        End Get
        Set(ByVal Value As CFaxConfiguration)
            myFaxConfiguration = Value
        End Set
    End Property

    Public Property ReferLicence() As CReferLicence
        Get
            Return myReferLicence
        End Get
        Set(ByVal Value As CReferLicence)
            myReferLicence = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    ''' <summary>
    ''' コピーするメソッド
    ''' </summary>
    ''' <returns>オブジェクト情報 [CProgramKey:プログラムキーオブジェクト]</returns>
    Public Function Copy() As CProgramKey

        Dim objInfo As New CProgramKey

        With objInfo
            ' Key items are assigned directly; each configuration object in the next six lines is
            ' replaced by its own Copy, called without parentheses as VB permits for a
            ' parameterless function.
            .KeyNo = Me.KeyNo
            .Name = Me.Name
            .EnableScanSetting = Me.EnableScanSetting
            .EnableCommunicationSetting = Me.EnableCommunicationSetting
            .JobCommonConfiguration = Me.JobCommonConfiguration.Copy
            .ScanConfiguration = Me.ScanConfiguration.Copy
            .PrintConfiguration = Me.PrintConfiguration.Copy
            .SendConfiguration = Me.SendConfiguration.Copy
            .FaxConfiguration = Me.FaxConfiguration.Copy
            .ReferLicence = Me.ReferLicence.Copy
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CProgramKey:プログラムキーオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CProgramKey) As Boolean

        With objInfo

            ' Ten members are compared in the same order Copy fills them, and the first mismatch
            ' returns False; e.g. keys that differ only in ReferLicence pass nine comparisons
            ' before failing on the last. A Nothing objInfo throws on the first member access, and
            ' this overload, like the one in CGroupAbbr, is used only for a statically typed
            ' CProgramKey argument.
            If Me.KeyNo.Equals(.KeyNo) = False Then Return False
            If Me.Name.Equals(.Name) = False Then Return False
            If Me.EnableScanSetting.Equals(.EnableScanSetting) = False Then Return False
            If Me.EnableCommunicationSetting.Equals(.EnableCommunicationSetting) = False Then Return False
            If Me.JobCommonConfiguration.Equals(.JobCommonConfiguration) = False Then Return False
            If Me.ScanConfiguration.Equals(.ScanConfiguration) = False Then Return False
            If Me.PrintConfiguration.Equals(.PrintConfiguration) = False Then Return False
            If Me.SendConfiguration.Equals(.SendConfiguration) = False Then Return False
            If Me.FaxConfiguration.Equals(.FaxConfiguration) = False Then Return False
            If Me.ReferLicence.Equals(.ReferLicence) = False Then Return False
        End With

        Return True

    End Function

#End Region

End Class

''' <summary>
''' ProgramPageName管理クラス
''' </summary>
Public Class CProgramPageName

#Region "メンバ変数定義"
    ''' <summary>
    ''' Two plain items; Copy assigns both directly and Equals checks Index before Name.
    ''' </summary>
    Private myIndex As New CDefineItem
    Private myName As New CDefineItem
#End Region

#Region "プロパティーの定義"
    Public Property Index() As CDefineItem
        Get
            Return myIndex
        End Get
        Set(ByVal Value As CDefineItem)
            myIndex = Value
        End Set
    End Property

    Public Property Name() As CDefineItem
        Get
            Return myName
        End Get
        Set(ByVal Value As CDefineItem)
            myName = Value
        End Set
    End Property
#End Region

#Region "コンストラクタの定義"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

    End Sub
#End Region

#Region "関数の定義"
    ''' <summary>
    ''' コピーするメソッド
    ''' </summary>
    ''' <returns>オブジェクト情報 [CProgramPageName]</returns>
    Public Function Copy() As CProgramPageName

        ' Flat copy: there are no nested objects here, so both members come across by plain
        ' assignment.
        Dim objInfo As New CProgramPageName

        With objInfo
            .Index = Me.Index
            .Name = Me.Name
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CProgramPageName]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CProgramPageName) As Boolean

        With objInfo

            ' An Index mismatch returns False without Name being compared; a Nothing objInfo
            ' throws here.
            If Me.Index.Equals(.Index) = False Then Return False
            If Me.Name.Equals(.Name) = False Then Return False

        End With

        Return True

    End Function

#End Region

End Class
''' <summary>
''' ProgramPageNameList管理クラス
''' </summary>
Public Class CProgramPageNameList

#Region "メンバ変数定義"

    ''' <summary>
    ''' Unlike the other classes in this file, these fields have no initializers and stay Nothing
    ''' until assigned through the properties, so callers must set them before reading their
    ''' members.
    ''' </summary>
    Private myArraySize As CDefineItem
    Private myProgramPageName As CProgramPageName

#End Region

#Region "プロパティーの定義"

    Public Property ArraySize() As CDefineItem
        Get
            Return myArraySize
        End Get
        Set(ByVal Value As CDefineItem)
            myArraySize = Value
        End Set
    End Property

    Public Property ProgramPageName() As CProgramPageName
        Get
            Return myProgramPageName
        End Get
        Set(ByVal Value As CProgramPageName)
            myProgramPageName = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    ''' <summary>
    ''' Leaves both fields Nothing; the class also defines neither Copy nor Equals, so instances
    ''' compare by reference.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

End Class

End Namespace
