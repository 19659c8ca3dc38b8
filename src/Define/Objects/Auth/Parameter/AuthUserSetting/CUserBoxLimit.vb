' Keeps a limit on/off item and a limit count item for a user box, and is nested inside
' CTrackColorSend, whose Copy and Equals call the Copy and Equals defined here. The constructor
' creates both items. Copy passes them into a new instance through the setters, and Equals
' compares LimitOn and then Limit. Any change to what these two methods compare or carry over also
' changes how CTrackColorSend copies and compares.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : UserBoxLimit
    '************************************************************************************************
    Public Class CUserBoxLimit
        ''' <summary>
        ''' Backing field for LimitOn, handled first by the constructor, Copy and Equals.
        ''' </summary>
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem


        '------------------------------------------------------------------------------------------------------------------------------------------
        '  双方向メンバ
        '------------------------------------------------------------------------------------------------------------------------------------------

        '----------------------------------------------------------------------------------------------------------------------------------
        ' 制限ON/OFF
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property LimitOn() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLimitOn
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' No check for Nothing; a stored Nothing makes Equals here, and so
                ' CTrackColorSend.Equals, throw at LimitOn.Equals.
                myLimitOn = Value
            End Set
        End Property


        '----------------------------------------------------------------------------------------------------------------------------------
        ' 制限数
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Limit() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return myLimit
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myLimit = Value
            End Set
        End Property

        '------------------------------------------------------------------------------------------------------------------------------------------
        ' ▽メソッド群▽
        '------------------------------------------------------------------------------------------------------------------------------------------

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' Both items are created, so a CUserBoxLimit built by CTrackColorSend's constructor
            ' can be compared straight away.
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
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
        Public Function Copy() As CUserBoxLimit
            ' Returns a separate CUserBoxLimit object, which is why CTrackColorSend.Copy does not
            ' leave two settings pointing at one box limit.
            Dim objCopy As New CUserBoxLimit
            With objCopy
                '双方向メンバ
                .LimitOn = Me.LimitOn
                ' The items themselves go over without a Copy call; whether they end up shared
                ' depends on CDefineItem.
                .Limit = Me.Limit
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload, chosen by CTrackColorSend.Equals because it passes a CUserBoxLimit;
        ''' objInfo must not be Nothing.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CUserBoxLimit) As Boolean
            With objInfo
                '双方向メンバ
                If Not Me.LimitOn.Equals(.LimitOn) Then
                    ' Example: equal Limit items do not help when LimitOn differs, because False
                    ' comes back here first.
                    Return False
                End If
                If Not Me.Limit.Equals(.Limit) Then
                    Return False
                End If
            End With

            ' Both items matched through CDefineItem.Equals.
            Return True
        End Function
    End Class

End Namespace
