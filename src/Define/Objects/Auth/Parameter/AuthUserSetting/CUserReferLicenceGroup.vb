' Holds one reference group as a group number item and an enabled item, and sits at the bottom of
' the reference permission tree under CUserReferGroupCollection. The constructor creates both
' items. Copy passes them to a new instance through the setters, and Equals compares ReferGroupNo
' and then Enable. Every reference-group copy or comparison made by the classes above ends in
' these two methods.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 参照グループ
    '************************************************************************************************
    Public Class CUserReferLicenceGroup
        ''' <summary>
        ''' Item for the group number; no range or uniqueness check is made here.
        ''' </summary>
        Private myReferGroupNo As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Enabled/disabled item for the group; compared after the number.
        ''' </summary>
        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '--------------------------------------------------------------------------------------------------------------------------------------------
        '参照グループ番号
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferGroupNo() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myReferGroupNo
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' Takes any value; a stored Nothing makes Equals throw at ReferGroupNo.Equals.
                myReferGroupNo = Value
            End Set
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        '有効／無効
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myEnable
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myReferGroupNo = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ' Both items are created, so a group built by its collection's constructor can be
            ' compared at once.
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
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
        Public Function Copy() As CUserReferLicenceGroup
            ' New runs the constructor, whose items are then replaced below.
            Dim objCopy As CUserReferLicenceGroup = New CUserReferLicenceGroup
            With objCopy
                .ReferGroupNo = Me.ReferGroupNo
                ' Items are assigned without a Copy call; whether the copy shares them depends on
                ' CDefineItem.
                .Enable = Me.Enable
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload, chosen when CUserReferGroupCollection.Equals calls it with a
        ''' CUserReferLicenceGroup argument; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLicenceGroup) As Boolean
            With objInfo
                If Not Me.ReferGroupNo.Equals(.ReferGroupNo) Then
                    ' Example: groups with different numbers return False here even if both are
                    ' enabled.
                    Return False
                End If
                If Not Me.Enable.Equals(.Enable) Then
                    ' The same number with one group enabled and the other disabled still counts
                    ' as different.
                    Return False
                End If
            End With
            ' The number and the enabled item both matched.
            Return True
        End Function

    End Class

End Namespace
