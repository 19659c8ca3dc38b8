' Holds the settings for one page stamp: ten CDefineItem values plus one nested CPositionAdjust,
' each behind a plain get/set property with no validation. Every field starts as a new instance,
' so a freshly built object can be copied or compared at once. Copy builds a new CPageStamp and
' fills it property by property, and it hands only the position adjustment to that type's own
' Copy. Equals walks the same eleven members in declaration order and stops at the first mismatch.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' ページスタンプに関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPageStamp
        ''' <summary>
        ''' The Enable, Type and other CDefineItem fields are each created with As New, so none is
        ''' Nothing until a setter replaces it. Equals calls into every one of them and depends on
        ''' that.
        ''' </summary>
        Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem            '使用
        Private myType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem              'スタンプの種類
        Private myStartPage As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem          '開始ページ
        Private myStartChapter As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem       '開始章番号
        Private myPosition As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem            '位置
        ''' <summary>
        ''' This is the only composite member. Copy and Equals hand it to CPositionAdjust's own Copy
        ''' and Equals rather than treating it like the CDefineItem fields, so it is cloned down to
        ''' its horizontal and vertical parts.
        ''' </summary>
        Private myPositionAdjust As New CPositionAdjust                                                                                 '位置調整
        ''' <summary>
        ''' These three stamp-target fields are copied and compared as separate items. Adding
        ''' another target means adding it to the field list, a property, Copy and Equals together;
        ''' otherwise the new setting is lost on copy and ignored by comparison.
        ''' </summary>
        Private myStampCover As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem          '表紙にスタンプ
        Private myStampCopyInsert As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem     '差込紙にスタンプ
        Private myStampBlankPageInsert As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem  '白紙挿入にスタンプ
        Private myColor As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem                '色
        Private myCharacterPoint As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      '文字ポイント

#Region "プロパティ"
        ''' <summary>
        ''' 使用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' スタンプの種類
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Type() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myType
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myType = Value
            End Set
        End Property

        ''' <summary>
        ''' 開始ページ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StartPage() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myStartPage
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myStartPage = Value
            End Set
        End Property

        ''' <summary>
        ''' 開始章番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StartChapter() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myStartChapter
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myStartChapter = Value
            End Set
        End Property

        ''' <summary>
        ''' 位置
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Position() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPosition
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPosition = Value
            End Set
        End Property

        ''' <summary>
        ''' 位置調整
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PositionAdjust() As CPositionAdjust
            Get
                Return Me.myPositionAdjust
            End Get
            Set(ByVal Value As CPositionAdjust)
                ' The setter stores the value without a check. Storing Nothing here makes both
                ' Copy and Equals throw NullReferenceException, because both call a method on this
                ' member.
                Me.myPositionAdjust = Value
            End Set
        End Property

        ''' <summary>
        ''' 表紙にスタンプ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StampCover() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myStampCover
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myStampCover = Value
            End Set
        End Property

        ''' <summary>
        ''' 差込紙にスタンプ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StampCopyInsert() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myStampCopyInsert
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myStampCopyInsert = Value
            End Set
        End Property

        ''' <summary>
        ''' 白紙挿入にスタンプ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property StampBlankPageInsert() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myStampBlankPageInsert
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myStampBlankPageInsert = Value
            End Set
        End Property

        ''' <summary>
        ''' 色
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Color() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myColor
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myColor = Value
            End Set
        End Property

        ''' <summary>
        ''' 文字ポイント
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CharacterPoint() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myCharacterPoint
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myCharacterPoint = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPageStamp
            ' The clone is built through the default constructor, so it first gets its own fresh
            ' field instances. Each assignment below then replaces them with the source's values.
            Dim cloneObj As New CPageStamp

            With cloneObj
                ' CDefineItem members are assigned directly rather than through a Copy call.
                ' Whether the clone gets its own items or shares them with this object therefore
                ' depends on what CDefineItem is. If it is a class, a change made to an item
                ' through one object is visible through the other.
                .Enable = Me.Enable
                .Type = Me.Type
                .StartPage = Me.StartPage
                .StartChapter = Me.StartChapter
                .Position = Me.Position
                ' Unlike the surrounding lines, this goes through CPositionAdjust.Copy, which in
                ' turn copies Horizontal and Vertical. The clone's position adjustment is
                ' therefore a separate CPositionAdjust object.
                .PositionAdjust = Me.PositionAdjust.Copy()
                .StampCover = Me.StampCover
                .StampCopyInsert = Me.StampCopyInsert
                .StampBlankPageInsert = Me.StampBlankPageInsert
                .Color = Me.Color
                .CharacterPoint = Me.CharacterPoint
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPageStamp) As Boolean
            ' Passing Nothing as objInfo raises NullReferenceException at the first member access
            ' inside this With block, because no null check comes before it.
            With objInfo
                ' Checks run in declaration order and return at the first difference. For example,
                ' two stamps that differ in both Enable and Color return False here, and Color is
                ' never compared.
                If Not Me.Enable.Equals(.Enable) Then Return False
                If Not Me.Type.Equals(.Type) Then Return False
                If Not Me.StartPage.Equals(.StartPage) Then Return False
                If Not Me.StartChapter.Equals(.StartChapter) Then Return False
                If Not Me.Position.Equals(.Position) Then Return False
                ' Comparison of the position adjustment is delegated. The two count as equal only
                ' when CPositionAdjust.Equals finds both Horizontal and Vertical equal.
                If Not Me.PositionAdjust.Equals(.PositionAdjust) Then Return False
                If Not Me.StampCover.Equals(.StampCover) Then Return False
                If Not Me.StampCopyInsert.Equals(.StampCopyInsert) Then Return False
                If Not Me.StampBlankPageInsert.Equals(.StampBlankPageInsert) Then Return False
                If Not Me.Color.Equals(.Color) Then Return False
                If Not Me.CharacterPoint.Equals(.CharacterPoint) Then Return False
            End With
            ' This is reached only when all eleven members matched. The method does not override
            ' Object.Equals, so calls made through an Object reference, such as those from
            ' collections, use the base equality instead of this one.
            Return True
        End Function
    End Class

End Namespace
