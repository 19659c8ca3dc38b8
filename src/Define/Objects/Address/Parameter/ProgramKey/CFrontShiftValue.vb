Option Explicit On 

Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' シフト量設定アクセス情報オブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFrontShiftValue

        ''' <summary>
        ''' 横方向
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Horizontal() As CHorizontal

        ''' <summary>
        ''' 縦方向
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Vertical() As CVertical

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            Horizontal = New CHorizontal
            ' Horizontal and Vertical are created here, so Copy and Equals never find them Nothing
            ' unless they are set so later.
            Vertical = New CVertical
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFrontShiftValue

            'インスタンス作成
            Copy = New CFrontShiftValue

            ' Unlike the CDefineItem members in the other settings classes, both members here go
            ' through their own Copy.
            With Copy
                '横方向(コピー)
                .Horizontal = Horizontal.Copy
                '縦方向(コピー)
                .Vertical = Vertical.Copy

            End With

        End Function

        ''' <summary>
        ''' オブジェクトの比較
        ''' </summary>
        ''' <param name="objInfo">比較するオブジェクト</param>
        ''' <returns>True：同じ, False: 違う</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFrontShiftValue) As Boolean

            ' objInfo must not be Nothing. Horizontal is compared first, and a difference there
            ' returns False without checking Vertical.
            With objInfo

                '横方向(比較)
                If Me.Horizontal.Equals(.Horizontal) = False Then Return False
                '縦方向(比較)
                If Me.Vertical.Equals(.Vertical) = False Then Return False

            End With

            Return True
        End Function

    End Class
End Namespace
