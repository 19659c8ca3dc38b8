' Groups three definition items for the tracked black-and-white send setting: a send flag, a limit
' on/off switch and a limit count. The constructor creates all three, so Copy and Equals can read
' them without null checks. Copy moves the items into a new instance through the setters. Equals
' compares them in the order Send, LimitOn, Limit, and returns False at the first item whose
' CDefineItem.Equals fails.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 追跡白黒送信
    '************************************************************************************************
    Public Class CTrackBwSend
        ''' <summary>
        ''' Backing field for Send, the first item that Copy transfers and that Equals compares.
        ''' </summary>
        Private mySend As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Backing field for Limit; it comes last in declaration, construction, copy and comparison
        ''' order.
        ''' </summary>
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem


        '------------------------------------------------------------------------------------------------------------------------------------------
        '  双方向メンバ
        '------------------------------------------------------------------------------------------------------------------------------------------

        '----------------------------------------------------------------------------------------------------------------------------------
        ' 送信
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property Send() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Get
                Return mySend
            End Get
            Set(ByVal Value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                ' Accepts Nothing; Equals would then fail with NullReferenceException when it
                ' calls Send.Equals on this object.
                mySend = Value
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
            '双方向メンバ
            mySend = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            myLimitOn = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' All three items must exist before Equals runs, since it calls Equals on each one
            ' without checking for Nothing.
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
        Public Function Copy() As CTrackBwSend
            ' New runs the constructor, so the copy briefly holds its own three items before the
            ' With block overwrites them.
            Dim objCopy As New CTrackBwSend
            With objCopy
                '双方向メンバ
                .Send = Me.Send
                .LimitOn = Me.LimitOn
                ' The three items are assigned as they are, with no per-item Copy; whether the two
                ' instances then share item objects depends on CDefineItem.
                .Limit = Me.Limit
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload next to Object.Equals, picked when the argument's static type is
        ''' CTrackBwSend. objInfo must not be Nothing, since .Send is read at once.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackBwSend) As Boolean
            With objInfo
                '双方向メンバ
                If Not Me.Send.Equals(.Send) Then
                    ' Example: with equal LimitOn and Limit but a different Send, this branch
                    ' returns False before either of the others is checked.
                    Return False
                End If
                If Not Me.LimitOn.Equals(.LimitOn) Then
                    ' Reached only after Send matched.
                    Return False
                End If
                If Not Me.Limit.Equals(.Limit) Then
                    ' Last check; Send and LimitOn have both matched by this point.
                    Return False
                End If
            End With
            ' All three items compared equal through CDefineItem.Equals.
            Return True
        End Function
    End Class

End Namespace
