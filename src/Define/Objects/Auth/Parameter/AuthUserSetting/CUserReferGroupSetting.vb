' Pairs a use-restriction item with the reference group collection for group-based reference
' settings, and the constructor creates both. Copy takes the item as is, but copies the collection
' through its own Copy, which in turn copies the single group it holds. Equals compares the item
' and then the collection, whose typed Equals reaches down to the group's ReferGroupNo and Enable.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : グループ参照設定
    '************************************************************************************************
    Public Class CUserReferGroupSetting
        ''' <summary>
        ''' Definition item for the use restriction of reference groups, compared before the
        ''' collection.
        ''' </summary>
        Private myEnableReferGroup As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Nested collection, copied and compared through its own methods rather than field by
        ''' field here.
        ''' </summary>
        Private myReferGroupList As CUserReferGroupCollection

        '----------------------------------------------------------------------------------------------------------------------------------
        '使用制限
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property EnableReferGroup() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myEnableReferGroup
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnableReferGroup = Value
            End Set
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        '参照グループコレクション
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferGroupList() As CUserReferGroupCollection
            Get
                Return myReferGroupList
            End Get
            Set(ByVal Value As CUserReferGroupCollection)
                ' A Nothing stored here makes Copy and Equals throw when they call into the
                ' collection.
                myReferGroupList = Value
            End Set
        End Property


        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myEnableReferGroup = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ' Building the collection also builds its group, so a new setting already holds a
            ' complete chain down to the group's two items.
            myReferGroupList = New CUserReferGroupCollection
        End Sub


        '************************************************************************************************
        ' 機能 : コピー
        '
        ' 返り値 : 自クラスのコピー
        '
        ' 機能説明 : 自クラスのコピーを返す
        '
        ' 備考 : なし
        '************************************************************************************************
        Public Function Copy() As CUserReferGroupSetting
            Dim objCopy As CUserReferGroupSetting = New CUserReferGroupSetting
            With objCopy
                ' Assigned without a Copy call; whether the item is shared with the copy depends
                ' on CDefineItem.
                .EnableReferGroup = Me.EnableReferGroup
                ' The collection's Copy creates a new collection around a copy of the group, so
                ' the copy gets its own collection and group objects.
                .ReferGroupList = Me.ReferGroupList.Copy
            End With
            Return objCopy
        End Function
        ''' <summary>
        ''' Typed overload beside Object.Equals; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferGroupSetting) As Boolean
            With objInfo
                If Not Me.EnableReferGroup.Equals(.EnableReferGroup) Then
                    ' A differing use-restriction item returns False without descending into the
                    ' collection.
                    Return False
                End If
                If Not Me.ReferGroupList.Equals(.ReferGroupList) Then
                    ' Example: with the same EnableReferGroup but a different ReferGroupNo in the
                    ' groups, the collection's Equals returns False from the group check, and that
                    ' False surfaces here.
                    Return False
                End If
            End With
            ' Both the item and the whole nested group chain compared equal.
            Return True
        End Function
    End Class

End Namespace
