Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 電子メールのモード設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CEmailMode
        ''' <summary>
        ''' TO情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ToInfo() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

            ' Constructing ToInfo here keeps it from being Nothing, which Copy and Equals rely on,
            ' since neither checks for Nothing.
            ToInfo = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CEmailMode

            'インスタンス作成
            Copy = New CEmailMode

            ' ToInfo is handed to the copy by plain assignment, not through a Copy call.
            With Copy

                'パラメータ設定
                .ToInfo = ToInfo
            End With
        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CEmailMode) As Boolean

            ' objInfo must not be Nothing; reading .ToInfo on it throws NullReferenceException.
            With objInfo

                'TO情報
                If Me.ToInfo.Equals(.ToInfo) = False Then Return False
            End With

            Return True
        End Function
    End Class
End Namespace
