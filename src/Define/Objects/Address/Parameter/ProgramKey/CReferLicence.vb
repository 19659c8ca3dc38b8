' Holds three CDefineItem settings that describe use of a reference licence: whether it is used,
' the reference-source group number and the level that may be restricted. Copy fills a new
' instance by assigning the three items. Equals compares them in the same order and returns False
' at the first mismatch.
Namespace Define.Objects.Address.Parameter.ProgramKey
    ''' <summary>
    ''' 参照ライセンスに関する情報を保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CReferLicence
        ''' <summary>
        ''' All three items start as new instances, so a default object can be copied or compared
        ''' before any setter has been called.
        ''' </summary>
        Private myUseReferLicence As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem        '参照ライセンスの使用
        Private myReferGroupNo As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem        '参照元グループ番号
        Private myReferPossibleLevel As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem        '制限可能なレベル

#Region "プロパティ"
        ''' <summary>
        ''' 参照ライセンスの使用
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property UseReferLicence() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myUseReferLicence
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' The value is stored as given. The group number and level setters make no range
                ' or null check either.
                Me.myUseReferLicence = Value
            End Set
        End Property

        ''' <summary>
        ''' 参照元グループ番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ReferGroupNo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myReferGroupNo
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myReferGroupNo = Value
            End Set
        End Property

        ''' <summary>
        ''' 制限可能なレベル
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ReferPossibleLevel() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return Me.myReferPossibleLevel
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                Me.myReferPossibleLevel = Value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' コピー
        ''' </summary>
        ''' <returns>コピーしたインスタンス</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CReferLicence
            ' The clone's default items are discarded as each source item is assigned over them.
            ' No Copy is called on CDefineItem.
            Dim cloneObj As New CReferLicence

            With cloneObj
                .UseReferLicence = Me.UseReferLicence
                .ReferGroupNo = Me.ReferGroupNo
                .ReferPossibleLevel = Me.ReferPossibleLevel
            End With
            Return cloneObj
        End Function

        ''' <summary>
        ''' 比較
        ''' </summary>
        ''' <param name="objInfo">比較元</param>
        ''' <returns>結果</returns>
        ''' <remarks></remarks>
        Public Function Equals(ByVal objInfo As CReferLicence) As Boolean
            ' A Nothing objInfo throws NullReferenceException at .UseReferLicence.
            With objInfo
                If Not Me.UseReferLicence.Equals(.UseReferLicence) Then Return False
                ' This check is reached only when UseReferLicence matched. A licence that differs
                ' in the usage flag is reported unequal without its group number being checked.
                If Not Me.ReferGroupNo.Equals(.ReferGroupNo) Then Return False
                If Not Me.ReferPossibleLevel.Equals(.ReferPossibleLevel) Then Return False
            End With
            ' True means all three items matched. This method is not an override of Object.Equals.
            Return True
        End Function
    End Class

End Namespace
