' Holds the tracked colour send setting: three definition items (send, limit on/off, limit count)
' plus a nested CUserBoxLimit object. The constructor creates all four members. Copy assigns the
' three items to a new instance through the setters, but gives it its own CUserBoxLimit by calling
' that object's Copy. Equals compares the three items and then delegates to the typed Equals of
' CUserBoxLimit, so a difference anywhere in the nested box limit also makes the objects unequal.
Namespace Define.Objects.Auth.Parameter.AuthUserSetting

    '************************************************************************************************
    '* 機能 : 追跡カラー送信
    '************************************************************************************************
    Public Class CTrackColorSend
        ''' <summary>
        ''' Backing field for Send; Equals compares it first.
        ''' </summary>
        Private mySend As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myLimitOn As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Backing field for Limit, the last of the three plain items.
        ''' </summary>
        Private myLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        ''' <summary>
        ''' Nested box limit object; unlike the three items, it is duplicated through its own Copy
        ''' rather than assigned as is.
        ''' </summary>
        Private myCUserBoxLimit As CUserBoxLimit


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

        '----------------------------------------------------------------------------------------------------------------------------------
        'CUserBoxLimit
        '----------------------------------------------------------------------------------------------------------------------------------
        '----------------------------------------------------------------------------------------------------------------------------------------------
        Public Property CUserBoxLimit() As CUserBoxLimit
            Get
                Return myCUserBoxLimit
            End Get
            Set(ByVal Value As CUserBoxLimit)
                ' Storing Nothing here makes both Copy and Equals throw NullReferenceException,
                ' since each calls a member on this object without a check.
                myCUserBoxLimit = Value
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
            myLimit = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem()
            ' Creating the nested CUserBoxLimit here lets Copy call its Copy method, and Equals
            ' its Equals, on a newly built object.
            myCUserBoxLimit = New CUserBoxLimit()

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
        Public Function Copy() As CTrackColorSend
            ' The new object's constructor-made CUserBoxLimit is replaced a few steps later by a
            ' copy of this one's.
            Dim objCopy As New CTrackColorSend
            With objCopy
                '双方向メンバ
                .Send = Me.Send
                .LimitOn = Me.LimitOn
                ' These three items are assigned without a Copy call, so whether they are shared
                ' with the copy depends on CDefineItem.
                .Limit = Me.Limit
                ' Copy on the nested object builds a new CUserBoxLimit holding this one's LimitOn
                ' and Limit items. Later assignments to the copy's box-limit properties therefore
                ' do not reach this object's box limit.
                .CUserBoxLimit = Me.CUserBoxLimit.Copy
            End With
            Return objCopy
        End Function

        ''' <summary>
        ''' Typed overload next to Object.Equals. objInfo must not be Nothing, and neither may its
        ''' CUserBoxLimit, because the nested Equals reads that object's members.
        ''' </summary>
        Public Overloads Function Equals(ByVal objInfo As CTrackColorSend) As Boolean
            With objInfo
                '双方向メンバ
                If Not Me.Send.Equals(.Send) Then
                    ' The first mismatch wins: a differing Send returns False before the other
                    ' members are touched.
                    Return False
                End If
                If Not Me.LimitOn.Equals(.LimitOn) Then
                    Return False
                End If
                If Not Me.Limit.Equals(.Limit) Then
                    ' Limit is the last plain item checked before the nested comparison.
                    Return False
                End If
                If Not Me.CUserBoxLimit.Equals(.CUserBoxLimit) Then
                    ' Returned when the nested box limits differ. The argument is typed
                    ' CUserBoxLimit, so overload resolution sends it to that class's own Equals,
                    ' which compares LimitOn and Limit.
                    Return False
                End If
            End With
            ' Example: two objects whose items all match, but whose nested box limits hold
            ' different Limit items, fail at the nested check and never reach this line.
            Return True
        End Function

    End Class

End Namespace
