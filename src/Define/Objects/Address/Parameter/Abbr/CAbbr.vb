' Defines the parts of an address-book entry. CAddressInfo gathers a SendMode item, one object per
' destination mode (CEmailMode, CFtpServerMode, CSmbMode, CBoxMode, CFaxMode, CIfaxMode,
' CSipFaxMode, CIPAddressFaxMode, CWebDavMode) and the AbbrNo and GroupAbbrNo items. The other
' classes here are small holders of CDefineItem values, with CCapability nesting
' CResolutionCapability, CPaperCapability and CCompression. Every class fills its fields through
' initializers and copies by creating a new instance and assigning member by member, calling Copy
' on nested objects. Each also compares through a typed Equals that walks the same members and
' returns False at the first mismatch.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.ProgramKey

Namespace Define.Objects.Address.Parameter.Abbr

''' <summary>
''' Aggregate for one address entry; Copy and Equals recurse into the nine mode objects, so the work
''' of either grows with those objects' own members.
''' </summary>
Public Class CAddressInfo

#Region "メンバ変数定義"

    ''' <summary>
    ''' All twelve fields are created by initializers, so a bare New yields a complete tree that
    ''' Copy and Equals can walk; a setter given Nothing makes both throw when they reach that
    ''' member.
    ''' </summary>
    Private mySendMode As New CDefineItem
    Private myEmailMode As New CEmailMode
    Private myFtpServerMode As New CFtpServerMode
    Private mySmbMode As New CSmbMode
    Private myBoxMode As New CBoxMode
    Private myFaxMode As New CFaxMode
    Private myIfaxMode As New CIfaxMode
    Private mySipFaxMode As New CSipFaxMode
    Private myIPAddressFaxMode As New CIPAddressFaxMode
    ''' <summary>
    ''' Declared among the mode objects but exposed after GroupAbbrNo; Copy and Equals both handle
    ''' it right after IPAddressFaxMode.
    ''' </summary>
    Private myWebDavMode As New CWebDavMode 'NXC_CNT
    Private myAbbrNo As New CDefineItem
    Private myGroupAbbrNo As New CDefineItem

#End Region

#Region "プロパティーの定義"

    Public Property SendMode() As CDefineItem
        Get
            Return mySendMode
        End Get
        Set(ByVal Value As CDefineItem)
            mySendMode = Value
        End Set
    End Property

    Public Property EmailMode() As CEmailMode
        Get
            Return myEmailMode
        End Get
        Set(ByVal Value As CEmailMode)
            myEmailMode = Value
        End Set
    End Property

    Public Property FtpServerMode() As CFtpServerMode
        Get
            Return myFtpServerMode
        End Get
        Set(ByVal Value As CFtpServerMode)
            myFtpServerMode = Value
        End Set
    End Property

    Public Property SmbMode() As CSmbMode
        Get
            Return mySmbMode
        End Get
        Set(ByVal Value As CSmbMode)
            mySmbMode = Value
        End Set
    End Property

    Public Property BoxMode() As CBoxMode
        Get
            Return myBoxMode
        End Get
        Set(ByVal Value As CBoxMode)
            myBoxMode = Value
        End Set
    End Property

    Public Property FaxMode() As CFaxMode
        Get
            Return myFaxMode
        End Get
        Set(ByVal Value As CFaxMode)
            myFaxMode = Value
        End Set
    End Property

    Public Property IfaxMode() As CIfaxMode
        Get
            Return myIfaxMode
        End Get
        Set(ByVal Value As CIfaxMode)
            myIfaxMode = Value
        End Set
    End Property

    Public Property SipFaxMode() As CSipFaxMode
        Get
            Return mySipFaxMode
        End Get
        Set(ByVal Value As CSipFaxMode)
            mySipFaxMode = Value
        End Set
    End Property

    Public Property IPAddressFaxMode() As CIPAddressFaxMode
        Get
            Return myIPAddressFaxMode
        End Get
        Set(ByVal Value As CIPAddressFaxMode)
            myIPAddressFaxMode = Value
        End Set
    End Property

    Public Property AbbrNo() As CDefineItem
        Get
            Return myAbbrNo
        End Get
        Set(ByVal Value As CDefineItem)
            myAbbrNo = Value
        End Set
    End Property

    Public Property GroupAbbrNo() As CDefineItem
        Get
            Return myGroupAbbrNo
        End Get
        Set(ByVal Value As CDefineItem)
            myGroupAbbrNo = Value
        End Set
    End Property

    'NXC_CNT
    Public Property WebDavMode() As CWebDavMode
        Get
            Return myWebDavMode
        End Get
        Set(ByVal Value As CWebDavMode)
            myWebDavMode = Value
        End Set
    End Property
    'NXC_CNT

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
    ''' <returns>オブジェクト情報 [CAddressInfo：アドレス帳オブジェクト]</returns>
    Public Function Copy() As CAddressInfo

        ' Copy and Equals visit members in the same order, so a member added to one needs a
        ' matching line at the same place in the other, or copies would drop it or equality would
        ' ignore it.
        Dim objInfo As New CAddressInfo

        With objInfo
            ' SendMode, AbbrNo and GroupAbbrNo are the three CDefineItem members and are assigned
            ' directly; each of the nine mode objects is replaced by the result of its own Copy.
            .SendMode = Me.SendMode
            .EmailMode = Me.EmailMode.Copy()
            .FtpServerMode = Me.FtpServerMode.Copy()
            .SmbMode = Me.SmbMode.Copy()
            .BoxMode = Me.BoxMode.Copy()
            .FaxMode = Me.FaxMode.Copy()
            .IfaxMode = Me.IfaxMode.Copy()
            .SipFaxMode = Me.SipFaxMode.Copy()
            .IPAddressFaxMode = Me.IPAddressFaxMode.Copy()
            .WebDavMode = Me.WebDavMode.Copy()
            .AbbrNo = Me.AbbrNo
            ' GroupAbbrNo is carried across like AbbrNo; Equals checks it last, so it only decides
            ' the result when every other member matched.
            .GroupAbbrNo = Me.GroupAbbrNo    'V4.4.0.0 @@@
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CAddressInfo：アドレス帳オブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CAddressInfo) As Boolean

        ' Twelve comparisons in declaration order, with the first False ending the method; e.g.
        ' two entries with equal SendMode and modes but different AbbrNo pass ten comparisons and
        ' fail on the eleventh. objInfo must not be Nothing, since the first member access would
        ' throw.
        With objInfo

            If Me.SendMode.Equals(.SendMode) = False Then Return False
            If Me.EmailMode.Equals(.EmailMode) = False Then Return False
            If Me.FtpServerMode.Equals(.FtpServerMode) = False Then Return False
            If Me.SmbMode.Equals(.SmbMode) = False Then Return False
            If Me.BoxMode.Equals(.BoxMode) = False Then Return False
            If Me.FaxMode.Equals(.FaxMode) = False Then Return False
            If Me.IfaxMode.Equals(.IfaxMode) = False Then Return False
            If Me.SipFaxMode.Equals(.SipFaxMode) = False Then Return False
            If Me.IPAddressFaxMode.Equals(.IPAddressFaxMode) = False Then Return False
            If Me.WebDavMode.Equals(.WebDavMode) = False Then Return False
            If Me.AbbrNo.Equals(.AbbrNo) = False Then Return False
            If Me.GroupAbbrNo.Equals(.GroupAbbrNo) = False Then Return False     'V4.4.0.0 @@@

        End With

        ' True only when SendMode, every nested mode object and both number items reported
        ' equality.
        Return True

    End Function

#End Region

End Class

Public Class CBoxMode

#Region "メンバ変数定義"

    ''' <summary>
    ''' Name and BoxID are plain items; Copy assigns both directly and Equals checks Name first.
    ''' </summary>
    Private myName As New CDefineItem
    Private myBoxID As New CDefineItem

#End Region

#Region "プロパティーの定義"

    Public Property Name() As CDefineItem
        Get
            Return myName
        End Get
        Set(ByVal Value As CDefineItem)
            myName = Value
        End Set
    End Property

    Public Property BoxID() As CDefineItem
        Get
            Return myBoxID
        End Get
        Set(ByVal Value As CDefineItem)
            myBoxID = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    ''' <summary>
    ''' Empty: the initializers above already create both items before this body runs.
    ''' </summary>
    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    ''' <summary>
    ''' コピーするメソッド
    ''' </summary>
    ''' <returns>オブジェクト情報 [CBoxMode :ボックスオブジェクト]</returns>
    Public Function Copy() As CBoxMode

        Dim objInfo As New CBoxMode

        With objInfo
            .Name = Me.Name
            .BoxID = Me.BoxID
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CBoxMode :ボックスオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CBoxMode) As Boolean

        ' A Name mismatch returns False before BoxID is read; a Nothing objInfo throws on that
        ' first access.
        With objInfo

            If Me.Name.Equals(.Name) = False Then Return False
            If Me.BoxID.Equals(.BoxID) = False Then Return False

        End With

        Return True

    End Function

#End Region

End Class

Public Class CCapability

#Region "メンバー一覧"

    ''' <summary>
    ''' One CDefineItem plus three nested objects; only IfaxCapability is assigned directly in Copy,
    ''' and the other three are duplicated through their own Copy.
    ''' </summary>
    Private myIfaxCapability As New CDefineItem

    Private myResolutionCapability As New CResolutionCapability

    Private myPaperCapability As New CPaperCapability

    Private myCompression As New CCompression

#End Region

#Region "プロパティの定義"

    Public Property IfaxCapability() As CDefineItem
        Get
            Return myIfaxCapability
        End Get
        Set(ByVal Value As CDefineItem)
            myIfaxCapability = Value
        End Set
    End Property

    Public Property ResolutionCapability() As CResolutionCapability
        Get
            Return myResolutionCapability
        End Get
        Set(ByVal Value As CResolutionCapability)
            myResolutionCapability = Value
        End Set
    End Property

    Public Property PaperCapability() As CPaperCapability
        Get
            Return myPaperCapability
        End Get
        Set(ByVal Value As CPaperCapability)
            myPaperCapability = Value
        End Set
    End Property

    Public Property Compression() As CCompression
        Get
            Return myCompression
        End Get
        Set(ByVal Value As CCompression)
            myCompression = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    Public Function Copy() As CCapability

        Dim objInfo As New CCapability

        With objInfo
            ' One level down, Compression.Copy builds a new CCompression whose Mh, Mr, Mmr and
            ' Jbig are assigned straight from the source's CCompression, so the result holds a new
            ' CCompression object even though its four items come across by plain assignment.
            .IfaxCapability = Me.IfaxCapability
            .ResolutionCapability = Me.ResolutionCapability.Copy()
            .PaperCapability = Me.PaperCapability.Copy()
            .Compression = Me.Compression.Copy()
        End With

        Return objInfo

    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CCapability:Capabilityオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CCapability) As Boolean

        ' Compares IfaxCapability, then delegates to each nested Equals in the order Copy fills
        ' them; a difference only in the Jbig item of Compression passes the first three checks
        ' here and surfaces from the fourth, where CCompression.Equals reaches its last
        ' comparison.
        With objInfo
            If Me.IfaxCapability.Equals(.IfaxCapability) = False Then Return False
            If Me.ResolutionCapability.Equals(.ResolutionCapability) = False Then Return False
            If Me.PaperCapability.Equals(.PaperCapability) = False Then Return False
            If Me.Compression.Equals(.Compression) = False Then Return False
        End With

        Return True

    End Function

#End Region

End Class

Public Class CCommLine

#Region "メンバ変数定義"

    ''' <summary>
    ''' AutoInfo and Line are plain items; Copy assigns them as they are and Equals compares
    ''' AutoInfo before Line.
    ''' </summary>
    Private myAutoInfo As New CDefineItem
    Private myLine As New CDefineItem

#End Region

#Region "プロパティーの定義"

    Public Property AutoInfo() As CDefineItem
        Get
            Return myAutoInfo
        End Get
        Set(ByVal Value As CDefineItem)
            myAutoInfo = Value
        End Set
    End Property

    Public Property Line() As CDefineItem
        Get
            Return myLine
        End Get
        Set(ByVal Value As CDefineItem)
            myLine = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    ''' <summary>
    ''' コピーするメソッド
    ''' </summary>
    ''' <returns>オブジェクト情報 [CCommLine:CommLineオブジェクト]</returns>
    Public Function Copy() As CCommLine

        ' Flat copy: both members are assigned directly onto a freshly constructed instance,
        ' replacing the items its initializers made.
        Dim objInfo As New CCommLine

        With objInfo
            .AutoInfo = Me.AutoInfo
            .Line = Me.Line
        End With

        Return objInfo
    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CCommLine:CommLineオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CCommLine) As Boolean

        ' objInfo must be non-Nothing; otherwise the first member access throws before any
        ' comparison result is produced.
        With objInfo

            If Me.AutoInfo.Equals(.AutoInfo) = False Then Return False
            If Me.Line.Equals(.Line) = False Then Return False

        End With

        Return True

    End Function

#End Region

End Class

Public Class CCompression

#Region "メンバー一覧"

    ''' <summary>
    ''' Four CDefineItem leaves with no nested objects, so Copy is a flat assignment of each and
    ''' Equals stops at the first differing one.
    ''' </summary>
    Private myMh As New CDefineItem

    Private myMr As New CDefineItem

    Private myMmr As New CDefineItem

    Private myJbig As New CDefineItem

#End Region

#Region "プロパティの定義"

    Public Property Mh() As CDefineItem
        Get
            Return myMh
        End Get
        Set(ByVal Value As CDefineItem)
            myMh = Value
        End Set
    End Property

    Public Property Mr() As CDefineItem
        Get
            Return myMr
        End Get
        Set(ByVal Value As CDefineItem)
            myMr = Value
        End Set
    End Property

    Public Property Mmr() As CDefineItem
        Get
            Return myMmr
        End Get
        Set(ByVal Value As CDefineItem)
            myMmr = Value
        End Set
    End Property

    Public Property Jbig() As CDefineItem
        Get
            Return myJbig
        End Get
        Set(ByVal Value As CDefineItem)
            myJbig = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    Public Function Copy() As CCompression

        ' Called from CCapability.Copy; the new instance's initializer-built items are replaced by
        ' this instance's items.
        Dim objInfo As New CCompression

        With objInfo
            .Mh = Me.Mh
            .Mr = Me.Mr
            .Mmr = Me.Mmr
            .Jbig = Me.Jbig
        End With

        Return objInfo

    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CCompression:Compressionオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CCompression) As Boolean

        ' Checks Mh, Mr, Mmr and Jbig in that order; e.g. instances differing only in Mmr return
        ' False on the third check without reading Jbig.
        With objInfo
            If Me.Mh.Equals(.Mh) = False Then Return False
            If Me.Mr.Equals(.Mr) = False Then Return False
            If Me.Mmr.Equals(.Mmr) = False Then Return False
            If Me.Jbig.Equals(.Jbig) = False Then Return False
        End With

        Return True

    End Function

#End Region

End Class

Public Class CEmailInfo

#Region "メンバ変数定義"

    ''' <summary>
    ''' Two items, SubjectNo and ContentsNo, copied by direct assignment and compared SubjectNo
    ''' first.
    ''' </summary>
    Private mySubjectNo As New CDefineItem
    Private myContentsNo As New CDefineItem

#End Region

#Region "プロパティーの定義"

    Public Property SubjectNo() As CDefineItem
        Get
            Return mySubjectNo
        End Get
        Set(ByVal Value As CDefineItem)
            mySubjectNo = Value
        End Set
    End Property

    Public Property ContentsNo() As CDefineItem
        Get
            Return myContentsNo
        End Get
        Set(ByVal Value As CDefineItem)
            myContentsNo = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"

    Public Function Copy() As CEmailInfo

        ' Same flat pattern as CCommLine: a new instance whose two items are assigned from this
        ' one.
        Dim objInfo As New CEmailInfo

        With objInfo
            .SubjectNo = Me.SubjectNo
            .ContentsNo = Me.ContentsNo
        End With

        Return objInfo

    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CEmailInfo:EmailInfoオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CEmailInfo) As Boolean

        With objInfo
            ' Returns False at the first of the two items that differs; a Nothing argument throws
            ' on the first access.
            If Me.SubjectNo.Equals(.SubjectNo) = False Then Return False
            If Me.ContentsNo.Equals(.ContentsNo) = False Then Return False
        End With

        ' Reached when both items match, so the result depends only on SubjectNo and ContentsNo.
        Return True

    End Function

#End Region

End Class


Public Class CEmailMode

#Region "メンバ変数定義"

    ''' <summary>
    ''' Single ToInfo item, so this mode's copy and equality both reduce to that one member.
    ''' </summary>
    Private myToInfo As New CDefineItem

#End Region

#Region "プロパティーの定義"

    Public Property ToInfo() As CDefineItem
        Get
            Return myToInfo
        End Get
        Set(ByVal Value As CDefineItem)
            myToInfo = Value
        End Set
    End Property

#End Region

#Region "コンストラクタの定義"

    Public Sub New()

    End Sub

#End Region

#Region "関数の定義"


    Public Function Copy() As CEmailMode

        Dim objInfo As New CEmailMode

        With objInfo
            ' Unlike every other CDefineItem member in this file, ToInfo goes through
            ' CDefineItem.Copy instead of being assigned directly, so CAddressInfo.Copy reaches
            ' CDefineItem.Copy through this line.
            .ToInfo = Me.ToInfo.Copy()
        End With

        Return objInfo

    End Function

    ''' <summary>
    ''' 自身と他方のインスタンスの各項目の値の一致比較する
    ''' </summary>
    ''' <param name="objInfo">比較対象のオブジェクト情報 [CEmailMode:EmailModeオブジェクト]</param>
    ''' <returns>判定結果　[True:一致 False:不一致]</returns>
    Public Overloads Function Equals(ByVal objInfo As CEmailMode) As Boolean

        With objInfo

            ' A mismatch in ToInfo is the only way this method returns False; CAddressInfo.Equals
            ' uses that result as its second check.
            If Me.ToInfo.Equals(.ToInfo) = False Then Return False

        End With

        Return True

    End Function

#End Region

End Class

End Namespace
