' Holds the settings for repeated copy as five CDefineItem values, covering the on/off switch,
' paper size, fixed repeat, and the width and spacing. All five are plain get/set properties with
' no nested objects. Copy assigns each item into a new CRepeat. Equals compares the items in
' declaration order and stops at the first difference.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 連続コピーに関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CRepeat
        ''' <summary>
        ''' Every item is initialised with As New, so Copy and Equals can run on a default instance.
        ''' </summary>
        Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem             '連続コピー
        Private myFullPaperSize As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem            'フル紙サイズ
        Private myFixedRepeat As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem             '固定連続
        ''' <summary>
        ''' Width and Space are stored as opaque CDefineItem values. This class does no arithmetic
        ''' on them and makes no check of how they relate to the paper size.
        ''' </summary>
        Private myWidth As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem                   '幅
        Private mySpace As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem                   '間隔

#Region "プロパティ"
        ''' <summary>
        ''' 連続コピー
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myEnable
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' The setter does no validation, and no cross-check between Enable and the other
                ' items is made anywhere in this class.
                Me.myEnable = Value
            End Set
        End Property

        ''' <summary>
        ''' フル紙サイズ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FullPaperSize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFullPaperSize
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFullPaperSize = Value
            End Set
        End Property

        ''' <summary>
        ''' 固定連続
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FixedRepeat() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myFixedRepeat
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myFixedRepeat = Value
            End Set
        End Property

        ''' <summary>
        ''' 幅
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Width() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myWidth
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myWidth = Value
            End Set
        End Property

        ''' <summary>
        ''' 間隔
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Space() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.mySpace
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.mySpace = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CRepeat
            ' The clone is built by the default constructor, and then all five items are
            ' overwritten. If a new setting is added to the class, this block and Equals must both
            ' be extended; otherwise the setting is lost on copy and ignored on comparison.
            Dim cloneObj As New CRepeat

            With cloneObj
                .Enable = Me.Enable
                .FullPaperSize = Me.FullPaperSize
                .FixedRepeat = Me.FixedRepeat
                .Width = Me.Width
                .Space = Me.Space
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CRepeat) As Boolean
            ' objInfo must not be Nothing, because reading .Enable on it would throw
            ' NullReferenceException.
            With objInfo
                ' Worked case: two settings that are equal in Enable, FullPaperSize, FixedRepeat
                ' and Width but have a different Space pass four checks and return False on the
                ' last one. If Enable also differed, the method would return at this first check
                ' instead.
                If Not Me.Enable.Equals(.Enable) Then Return False
                If Not Me.FullPaperSize.Equals(.FullPaperSize) Then Return False
                If Not Me.FixedRepeat.Equals(.FixedRepeat) Then Return False
                If Not Me.Width.Equals(.Width) Then Return False
                If Not Me.Space.Equals(.Space) Then Return False
            End With
            ' True is returned only after all five items matched. Object.Equals is not overridden,
            ' so comparisons made through an Object reference do not reach this method.
            Return True
        End Function
    End Class

End Namespace
