Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 折り設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFolding
        ''' <summary>
        ''' 折り設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem

        ''' <summary>
        ''' 折りの種別設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Type() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            Enable = New CDefineItem
            ' Enable and Type both start as new CDefineItem instances, so Copy and Equals need no
            ' Nothing check.
            Type = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFolding

            'インスタンス作成
            Copy = New CFolding

            ' CFinishing.Copy reaches this method for its Folding member. Both fields are passed
            ' by plain assignment.
            With Copy
                'パラメータ設定
                '折り設定
                .Enable = Enable

                '折りの種別設定
                .Type = Type

            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFolding) As Boolean

            ' objInfo must not be Nothing. CFinishing.Equals relies on this method for its Folding
            ' member.
            With objInfo
                '折り設定
                If Me.Enable.Equals(.Enable) = False Then Return False
                '折りの種別設定
                If Me.Type.Equals(.Type) = False Then Return False

            End With

            ' Reached only when Enable and Type both match.
            Return True
        End Function
    End Class
End Namespace
