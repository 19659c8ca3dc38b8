Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' FAXの共通設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFaxCommonMode

        ''' <summary>
        ''' ファックス機能設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxCapability() As CDefineItem

        ''' <summary>
        ''' 通信回線設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CommLine() As CCommLine

        ''' <summary>
        ''' オーバーシーズ設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Overseas() As CDefineItem

        ''' <summary>
        ''' ECMモード設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Ecm() As CDefineItem

        ''' <summary>
        ''' V34モード設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property V34Modem() As CDefineItem

        ''' <summary>
        ''' 内外線切換設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property InOutSide() As CInOutSide

        ''' <summary>
        ''' 原稿読込み枚数表示設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NumberOfOriginal() As CDefineItem

        ''' <summary>
        ''' 相手機確認設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Check() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

            'プロパティの初期化
            FaxCapability = New CDefineItem
            ' CommLine and InOutSide are settings objects with their own Copy and Equals; the rest
            ' are CDefineItem. Every member is created here so that Copy and Equals never meet
            ' Nothing.
            CommLine = New CCommLine
            Overseas = New CDefineItem
            Ecm = New CDefineItem
            V34Modem = New CDefineItem
            InOutSide = New CInOutSide
            NumberOfOriginal = New CDefineItem
            Check = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFaxCommonMode

            'インスタンス作成
            Copy = New CFaxCommonMode

            ' CDefineItem members go across by plain assignment; only CommLine and InOutSide are
            ' duplicated through their Copy calls. A new member must be added here, in the
            ' constructor and in Equals, or copies and comparisons will leave it out.
            With Copy

                'パラメータ設定
                .FaxCapability = FaxCapability

                '通信回線設定
                .CommLine = CommLine.Copy

                .Overseas = Overseas
                .Ecm = Ecm
                .V34Modem = V34Modem

                '内外線切換設定
                .InOutSide = InOutSide.Copy

                .NumberOfOriginal = NumberOfOriginal
                .Check = Check
            End With
        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFaxCommonMode) As Boolean

            ' This overload is picked only when the argument is statically a CFaxCommonMode; a
            ' call through an Object reference uses Object.Equals instead. objInfo must not be
            ' Nothing, or the first check throws.
            With objInfo
                'ファックス機能設定
                If Me.FaxCapability.Equals(.FaxCapability) = False Then Return False

                '通信回線設定
                If Me.CommLine.Equals(.CommLine) = False Then Return False

                'オーバーシーズ設定
                If Me.Overseas.Equals(.Overseas) = False Then Return False

                'ECMモード設定
                If Me.Ecm.Equals(.Ecm) = False Then Return False

                'V34モード設定
                If Me.V34Modem.Equals(.V34Modem) = False Then Return False

                '内外線切換設定
                If Me.InOutSide.Equals(.InOutSide) = False Then Return False

                '原稿読込み枚数表示設定
                If Me.NumberOfOriginal.Equals(.NumberOfOriginal) = False Then Return False

                '相手機確認設定
                If Me.Check.Equals(.Check) = False Then Return False

            End With
            ' Reached only when all eight members match.
            Return True
        End Function

    End Class
End Namespace
