' Holds common print settings: three CDefineItem values for copies, paper source and duplex mode,
' plus two nested groups for output tray and sort. Copy assigns the three items directly but calls
' Copy on the two nested groups, so the clone gets new tray and sort objects. Equals walks all
' five members in declaration order and returns at the first difference. CPrintConfiguration
' copies and compares this class through these two methods.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 印刷共通に関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPrintCommon
        ''' <summary>
        ''' Every member is initialised with New. That is what lets Copy and Equals use them without
        ''' checks on a freshly built object.
        ''' </summary>
        Private myCopies As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem                  'コピー枚数
        Private myPaperSource As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem              '用紙検索
        Private myOutputTrayInfo As New COutputTrayInfo                                                                               '排紙トレイ設定
        Private myDuplexMode As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem              '両面モード
        Private mySort As New CSort                                                                                                     'ソート
#Region "プロパティ"
        ''' <summary>
        ''' コピー枚数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Copies() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myCopies
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myCopies = Value
            End Set
        End Property

        ''' <summary>
        ''' 用紙検索
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PaperSource() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myPaperSource
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myPaperSource = Value
            End Set
        End Property

        ''' <summary>
        ''' 排紙トレイ設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OutputTrayInfo() As COutputTrayInfo
            Get
                Return Me.myOutputTrayInfo
            End Get
            Set(ByVal Value As COutputTrayInfo)
                Me.myOutputTrayInfo = Value
            End Set
        End Property

        ''' <summary>
        ''' 両面モード
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property DuplexMode() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myDuplexMode
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myDuplexMode = Value
            End Set
        End Property

        ''' <summary>
        ''' ソート
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Sort() As CSort
            Get
                Return Me.mySort
            End Get
            Set(ByVal Value As CSort)
                Me.mySort = Value
            End Set
        End Property

#End Region
        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPrintCommon
            Dim cloneObj As New CPrintCommon

            With cloneObj
                .Copies = Me.Copies
                .PaperSource = Me.PaperSource
                ' OutputTrayInfo and Sort go through their own Copy methods; Sort's call below has
                ' no parentheses but is the same call. Copies, PaperSource and DuplexMode are
                ' assigned as they are. Because of this mix, the tray and sort settings in a clone
                ' are separate objects.
                .OutputTrayInfo = Me.OutputTrayInfo.Copy()
                .DuplexMode = Me.DuplexMode
                .Sort = Me.Sort.Copy
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPrintCommon) As Boolean
            ' Passing Nothing raises NullReferenceException at .Copies, because there is no null
            ' guard.
            With objInfo
                ' Example: two settings that are equal except in DuplexMode and Sort return False
                ' at the DuplexMode check, so Sort is never compared.
                If Not Me.Copies.Equals(.Copies) Then Return False
                If Not Me.PaperSource.Equals(.PaperSource) Then Return False
                If Not Me.OutputTrayInfo.Equals(.OutputTrayInfo) Then Return False
                If Not Me.DuplexMode.Equals(.DuplexMode) Then Return False
                If Not Me.Sort.Equals(.Sort) Then Return False
            End With
            ' This is reached only after all five members match. The method does not override
            ' Object.Equals, so comparisons made through an Object reference bypass it.
            Return True
        End Function
    End Class

End Namespace
