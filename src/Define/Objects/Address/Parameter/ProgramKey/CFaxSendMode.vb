Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' FAXの送信設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFaxSendMode

        ''' <summary>
        ''' 即時送信
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property QuickSend() As CDefineItem

        ''' <summary>
        ''' パスワード送信
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PasswordSend() As CDefineItem

        ''' <summary>
        ''' ポーリング送信
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PollingSend() As CDefineItem

        ''' <summary>
        ''' F-Code
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FCode() As CDefineItem

        ''' <summary>
        ''' IDを送る設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property IdSend() As CDefineItem

        ''' <summary>
        ''' タイマー設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Timer() As CTimer

        ''' <summary>
        ''' TxSUB
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TxSUB() As CDefineItem

        ''' <summary>
        ''' TxPWD
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TxPWD() As CDefineItem

        ''' <summary>
        ''' TxSEP
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TxSEP() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            QuickSend = New CDefineItem
            PasswordSend = New CDefineItem
            PollingSend = New CDefineItem
            FCode = New CDefineItem
            IdSend = New CDefineItem
            ' Timer is the one member with its own settings type; the others are CDefineItem. All
            ' nine are created here because Copy and Equals call into each without checking for
            ' Nothing.
            Timer = New CTimer
            TxSUB = New CDefineItem
            TxPWD = New CDefineItem
            TxSEP = New CDefineItem

        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFaxSendMode

            'インスタンス作成
            Copy = New CFaxSendMode

            ' Only Timer is duplicated through Copy. The eight CDefineItem members, including
            ' TxSUB, TxPWD and TxSEP, are assigned directly.
            With Copy

                '即時送信
                .QuickSend = QuickSend
                'パスワード送信
                .PasswordSend = PasswordSend
                'ポーリング送信
                .PollingSend = PollingSend
                'F-Code
                .FCode = FCode
                'IDを送る設定
                .IdSend = IdSend
                'タイマ設定
                .Timer = Timer.Copy()
                '次の送信登録
                .TxSUB = TxSUB
                .TxPWD = TxPWD
                .TxSEP = TxSEP

            End With
        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFaxSendMode) As Boolean
            ' objInfo must not be Nothing. The checks follow the same order as Copy and return
            ' False at the first member that differs. A member added to the class must be added
            ' here too, or two objects differing only in it compare equal.
            With objInfo

                '即時送信
                If Me.QuickSend.Equals(.QuickSend) = False Then Return False
                'パスワード送信
                If Me.PasswordSend.Equals(.PasswordSend) = False Then Return False
                'ポーリング送信
                If Me.PollingSend.Equals(.PollingSend) = False Then Return False
                'F-Code
                If Me.FCode.Equals(.FCode) = False Then Return False
                'IDを送る設定
                If Me.IdSend.Equals(.IdSend) = False Then Return False
                'タイマ設定
                If Me.Timer.Equals(.Timer) = False Then Return False
                'TxSUB
                If Me.TxSUB.Equals(.TxSUB) = False Then Return False
                'TxPWD
                If Me.TxPWD.Equals(.TxPWD) = False Then Return False
                'TxSEP
                If Me.TxSEP.Equals(.TxSEP) = False Then Return False
            End With

            ' Reached only when all nine members match.
            Return True
        End Function
    End Class
End Namespace
