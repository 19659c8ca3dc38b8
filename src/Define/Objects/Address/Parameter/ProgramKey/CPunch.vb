' Holds the punch settings as three CDefineItem values (an on/off item, a hole item and a
' direction item) behind unchecked get/set properties. Copy moves the three items into a new
' CPunch. Equals compares them in that order and returns at the first difference.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' パンチに関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CPunch
        ''' <summary>
        ''' Every item starts with As New, so a default CPunch already has three items for Equals to
        ''' call into.
        ''' </summary>
        Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem             'パンチ
        Private myHole As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem               '穴
        Private myDirection As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem                '向き

#Region "プロパティ"
        ''' <summary>
        ''' パンチ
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
        ''' 穴
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Hole() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myHole
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myHole = Value
            End Set
        End Property

        ''' <summary>
        ''' 向き
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Direction() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myDirection
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myDirection = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CPunch
            ' There are no nested types here, so the clone is filled by plain assignment. Whether
            ' the items are shared with this object depends on whether CDefineItem is a class.
            Dim cloneObj As New CPunch

            With cloneObj
                .Enable = Me.Enable
                .Hole = Me.Hole
                .Direction = Me.Direction
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CPunch) As Boolean
            ' objInfo must not be Nothing, because the first .Enable access would throw
            ' NullReferenceException.
            With objInfo
                ' Example: two punches with the same Enable and Hole but a different Direction
                ' pass two checks and return False on the third.
                If Not Me.Enable.Equals(.Enable) Then Return False
                If Not Me.Hole.Equals(.Hole) Then Return False
                If Not Me.Direction.Equals(.Direction) Then Return False
            End With
            ' This does not override Object.Equals. Comparisons made through an Object reference
            ' therefore use the default reference equality instead.
            Return True
        End Function
    End Class

End Namespace
