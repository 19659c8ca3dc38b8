' Holds the reference permission setting as two nested objects, a level setting and a group
' setting, and copies and compares them through their own typed methods. Copy builds a new
' instance whose two settings are new copies; on the group side, copying goes further down through
' the collection to the single group. Equals checks the level setting first and the group setting
' second, so a mismatch anywhere in either subtree returns False.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 参照権限設定
    '************************************************************************************************
    Public Class CUserReferLicence
        ''' <summary>
        ''' Level part; compared before the group part.
        ''' </summary>
        Private myReferLevelSetting As CUserReferLevelSetting
        Private myReferGroupSetting As CUserReferGroupSetting


        '----------------------------------------------------------------------------------------------------------------------------------
        '参照レベル設定
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferLevelSetting() As CUserReferLevelSetting
            Get
                Return myReferLevelSetting
            End Get
            Set(ByVal Value As CUserReferLevelSetting)
                ' A Nothing stored here makes Copy and Equals throw at their calls on this member.
                myReferLevelSetting = Value
            End Set
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        '参照グループ設定
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferGroupSetting() As CUserReferGroupSetting
            Get
                Return myReferGroupSetting
            End Get
            Set(ByVal Value As CUserReferGroupSetting)
                myReferGroupSetting = Value
            End Set
        End Property


        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myReferLevelSetting = New CUserReferLevelSetting
            ' Both parts are created here, and the group part's constructor builds its collection
            ' and group, so a new licence holds the whole tree.
            myReferGroupSetting = New CUserReferGroupSetting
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
        Public Function Copy() As CUserReferLicence
            Dim objCopy As CUserReferLicence = New CUserReferLicence
            With objCopy
                ' Both settings are replaced with copies, so the new licence gets its own level
                ' setting and group setting objects.
                .ReferLevelSetting = Me.ReferLevelSetting.Copy
                .ReferGroupSetting = Me.ReferGroupSetting.Copy
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload beside Object.Equals; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLicence) As Boolean
            With objInfo
                If Not Me.ReferLevelSetting.Equals(.ReferLevelSetting) Then
                    ' Example: differing ReferLevel items make the level setting's Equals return
                    ' False here, and the group tree is never visited.
                    Return False
                End If
                If Not Me.ReferGroupSetting.Equals(.ReferGroupSetting) Then
                    ' Reached only when the level part matched. The group comparison descends
                    ' through the collection to the group's ReferGroupNo and Enable.
                    Return False
                End If
            End With
            ' Both subtrees compared equal.
            Return True
        End Function
    End Class

End Namespace
