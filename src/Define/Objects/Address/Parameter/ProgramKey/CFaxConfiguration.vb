Option Explicit On 

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' FAX設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFaxConfiguration

        ''' <summary>
        ''' FAXの共通設定情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxCommonMode() As CFaxCommonMode

        ''' <summary>
        ''' 通信設定の項目
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FaxSendMode() As CFaxSendMode

        ''' <summary>
        ''' NW-FAX通信設定情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property NetworkFaxMode() As CNetworkFaxMode

        ''' <summary>
        ''' IFAX通信設定情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property IfaxMode() As CIfaxCapability

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            FaxCommonMode = New CFaxCommonMode
            ' Each of the four sections starts as an empty instance of its own type, so Copy and
            ' Equals can call into them without a Nothing check.
            FaxSendMode = New CFaxSendMode
            NetworkFaxMode = New CNetworkFaxMode
            IfaxMode = New CIfaxCapability
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFaxConfiguration

            'インスタンス作成
            Copy = New CFaxConfiguration

            ' Every section is duplicated through its own Copy, so how deep the copy goes depends
            ' on each section's Copy.
            With Copy
                '共通設定情報
                .FaxCommonMode = FaxCommonMode.Copy()
                '通信設定情報
                .FaxSendMode = FaxSendMode.Copy()
                'NW-FAX通信設定情報
                .NetworkFaxMode = NetworkFaxMode.Copy()
                'IFAX通信設定情報
                .IfaxMode = IfaxMode.Copy()

            End With
        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFaxConfiguration) As Boolean

            ' objInfo must not be Nothing. Sections are compared in the same order they are
            ' copied, and the first mismatch returns False.
            With objInfo
                '共通設定情報
                If Me.FaxCommonMode.Equals(.FaxCommonMode) = False Then Return False
                '通信設定情報
                If Me.FaxSendMode.Equals(.FaxSendMode) = False Then Return False
                'NW-FAX通信設定情報
                If Me.NetworkFaxMode.Equals(.NetworkFaxMode) = False Then Return False
                'IFAX通信設定情報
                If Me.IfaxMode.Equals(.IfaxMode) = False Then Return False
            End With

            ' Reached only when all four sections report equal.
            Return True
        End Function

    End Class
End Namespace
