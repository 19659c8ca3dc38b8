' Wraps one CUserReferLicenceGroup, despite the collection in its name, and passes copying and
' comparison down to it. The constructor creates that group, and Copy replaces the new instance's
' group with a copy of this one's. Equals returns True exactly when the two groups' typed Equals
' does.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 参照グループコレクション
    '************************************************************************************************
    Public Class CUserReferGroupCollection
        ''' <summary>
        ''' The single reference group held; there is no list or index here.
        ''' </summary>
        Private myReferLicenceGroup As CUserReferLicenceGroup


        '----------------------------------------------------------------------------------------------------------------------------------
        '参照グループコレクション
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferLicenceGroup() As CUserReferLicenceGroup
            Get
                Return myReferLicenceGroup
            End Get
            Set(ByVal Value As CUserReferLicenceGroup)
                ' Accepts Nothing, after which Copy and Equals both throw NullReferenceException
                ' at their calls on this group.
                myReferLicenceGroup = Value
            End Set
        End Property


        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            ' Created here so Copy and Equals can call into the group without a check.
            myReferLicenceGroup = New CUserReferLicenceGroup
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
        Public Function Copy() As CUserReferGroupCollection
            Dim objCopy As CUserReferGroupCollection = New CUserReferGroupCollection
            With objCopy
                ' Calling the group's Copy gives the new collection its own CUserReferLicenceGroup
                ' object rather than this one.
                .ReferLicenceGroup = Me.ReferLicenceGroup.Copy
            End With
            Return objCopy
        End Function
        ''' <summary>
        ''' Typed overload next to Object.Equals; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferGroupCollection) As Boolean
            With objInfo
                If Not Me.ReferLicenceGroup.Equals(.ReferLicenceGroup) Then
                    ' The argument is a CUserReferLicenceGroup, so the group's typed Equals runs
                    ' and compares ReferGroupNo and Enable.
                    Return False
                End If
            End With
            ' Example: two collections whose groups have equal ReferGroupNo and Enable items end
            ' up here.
            Return True
        End Function

    End Class

End Namespace
