' Stores four print-paper settings as CDefineItem values: paper type, paper colour, a manual
' second-side feed setting and an image position for paper wider than A3. There are no nested
' objects, so Copy simply assigns the four items into a new instance. Equals compares them in
' order and returns at the first difference. CPaperConfiguration reaches this class through its
' own Copy and Equals.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 印刷用紙に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPrintPaperInfo
        ''' <summary>
        ''' Each item is created with As New, so a new instance holds four non-Nothing items before
        ''' any setter runs.
        ''' </summary>
        Private myType As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      '印刷用紙のタイプ
        Private myColor As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      '印刷用紙の色
        Private myFeed2ndSidedPaper As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      '二次元コードの2 面目給紙手動
        ''' <summary>
        ''' Like the other three items, this one is included in Copy and Equals. A fifth setting
        ''' added here must be added to both, or Copy will drop it and Equals will ignore it.
        ''' </summary>
        Private myWidePaperImagePosition As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem      '使用している用紙の幅が、A3を超える場合のコピー中心位置幅指定

#Region "プロパティ"
        ''' <summary>
        ''' 印刷用紙のタイプ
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
        ''' 印刷用紙の色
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
        ''' 二次元コードの2 面目給紙手動
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Feed2ndSidedPaper() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFeed2ndSidedPaper
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFeed2ndSidedPaper = Value
            End Set
        End Property

        ''' <summary>
        ''' 使用している用紙の幅が、A3を超える場合のコピー中心位置幅指定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property WidePaperImagePosition() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myWidePaperImagePosition
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myWidePaperImagePosition = Value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPrintPaperInfo
            ' The new instance's own default items are replaced one by one below. No copy method
            ' is called on CDefineItem, so the clone holds whatever assigning a CDefineItem
            ' yields: shared objects if CDefineItem is a class.
            Dim cloneObj As New CPrintPaperInfo

            With cloneObj
                .Type = Me.Type
                .Color = Me.Color
                .Feed2ndSidedPaper = Me.Feed2ndSidedPaper
                .WidePaperImagePosition = Me.WidePaperImagePosition
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPrintPaperInfo) As Boolean
            ' A Nothing objInfo throws NullReferenceException at the first .Type read.
            With objInfo
                ' The order affects only how far the method gets before it returns. With Type and
                ' Color both different, it returns at Type, so Color's Equals is never called.
                If Not Me.Type.Equals(.Type) Then Return False
                If Not Me.Color.Equals(.Color) Then Return False
                If Not Me.Feed2ndSidedPaper.Equals(.Feed2ndSidedPaper) Then Return False
                If Not Me.WidePaperImagePosition.Equals(.WidePaperImagePosition) Then Return False
            End With
            ' True needs all four items to be equal. Object.Equals is not overridden, so
            ' comparisons made through an Object reference do not use this logic.
            Return True
        End Function
    End Class

End Namespace
