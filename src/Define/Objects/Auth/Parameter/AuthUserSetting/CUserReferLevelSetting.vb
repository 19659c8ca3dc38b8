' Holds the two definition items of the reference level setting: whether the level restriction is
' in use, and the level itself. The constructor creates both. Copy moves the two items into a new
' instance through the setters. Equals compares EnableReferLevel first and ReferLevel second,
' returning False at the first difference. CUserReferLicence copies and compares its level setting
' through these two methods.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 参照レベル設定
    '************************************************************************************************
    Public Class CUserReferLevelSetting
        ''' <summary>
        ''' Item for whether the level restriction applies; it comes first in every copy and
        ''' comparison.
        ''' </summary>
        Private myEnableReferLevel As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Item for the reference level; no range is checked here, so any value the CDefineItem
        ''' carries is kept as is.
        ''' </summary>
        Private myReferLevel As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '----------------------------------------------------------------------------------------------------------------------------------
        '使用制限
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property EnableReferLevel() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myEnableReferLevel
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnableReferLevel = Value
            End Set
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        '参照レベル
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property ReferLevel() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myReferLevel
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' Accepts Nothing; Equals then throws at ReferLevel.Equals on this object.
                myReferLevel = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myEnableReferLevel = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            ' Both items exist after construction, so CUserReferLicence's constructor yields a
            ' level setting that can be compared at once.
            myReferLevel = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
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
        Public Function Copy() As CUserReferLevelSetting
            ' The constructor's two new items in the copy are replaced by the assignments that
            ' follow.
            Dim objCopy As CUserReferLevelSetting = New CUserReferLevelSetting
            With objCopy
                .EnableReferLevel = Me.EnableReferLevel
                ' Neither item goes through a Copy call; whether the copy shares them depends on
                ' CDefineItem.
                .ReferLevel = Me.ReferLevel
            End With
            Return objCopy
        End Function
        ''' <summary>
        ''' Typed overload, picked by CUserReferLicence.Equals since it passes a
        ''' CUserReferLevelSetting; objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserReferLevelSetting) As Boolean
            With objInfo
                If Not Me.EnableReferLevel.Equals(.EnableReferLevel) Then
                    ' Example: if one setting has the restriction on and the other off, False
                    ' returns here and the levels are not compared.
                    Return False
                End If
                If Not Me.ReferLevel.Equals(.ReferLevel) Then
                    ' Reached only after the enable items matched.
                    Return False
                End If
            End With
            ' Both items matched through CDefineItem.Equals.
            Return True
        End Function
    End Class

End Namespace
