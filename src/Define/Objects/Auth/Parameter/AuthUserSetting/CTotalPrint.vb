' Holds the two definition items of the total-print setting, a limit count and a limit on/off
' flag, and lets callers duplicate and compare them. The constructor gives each field a new
' CDefineItem, so a new object can be copied or compared at once. Copy builds a new instance and
' passes it the current items through the property setters. Equals compares the items in turn and
' stops at the first difference.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : トータルプリント
    '************************************************************************************************
    Public Class CTotalPrint
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Backing field for LimitOn; Copy and Equals reach it through the property, so both rely
        ''' on it not being Nothing.
        ''' </summary>
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem


        '------------------------------------------------------------------------------------------------------------------------------------------
        '  双方向メンバ
        '------------------------------------------------------------------------------------------------------------------------------------------

        '----------------------------------------------------------------------------------------------------------------------------------
        ' 制限数
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Limit() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLimit
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' The setter accepts any value, Nothing included. After that, Equals would throw
                ' NullReferenceException at its Limit.Equals call, and Copy would pass the Nothing
                ' on to the new object.
                myLimit = Value
            End Set
        End Property

        '----------------------------------------------------------------------------------------------------------------------------------
        ' 制限ON/OFF
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property LimitOn() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLimitOn = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            '双方向メンバ
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' Creating both items here lets Equals dereference them without checks on a newly
            ' built object.
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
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
        Public Function Copy() As CTotalPrint
            ' The constructor run by New installs its own items first; the assignments below then
            ' replace them.
            Dim objCopy As New CTotalPrint
            With objCopy
                '双方向メンバ
                .Limit = Me.Limit
                ' The items go through the setters directly, with no Copy call, so how far the
                ' result stands apart from this object depends on CDefineItem itself.
                .LimitOn = Me.LimitOn
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Overloads adds a typed comparison next to Object.Equals; a call through an Object-typed
        ''' reference still goes to Object.Equals. objInfo must not be Nothing, because the With
        ''' block reads its members straight away.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTotalPrint) As Boolean
            With objInfo
                '双方向メンバ
                If Not Me.Limit.Equals(.Limit) Then
                    ' Limit is tested first; a mismatch returns False without looking at LimitOn.
                    Return False
                End If
                If Not Me.LimitOn.Equals(.LimitOn) Then
                    Return False
                End If
            End With

            ' Reached only when CDefineItem.Equals reported a match for both Limit and LimitOn.
            Return True
        End Function
    End Class

End Namespace
