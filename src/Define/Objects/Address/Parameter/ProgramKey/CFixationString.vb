Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 固定の文字列情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFixationString

        ''' <summary>
        ''' 固定ID設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem

        ''' <summary>
        ''' 固定ID選択
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property FixedID() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            Enable = New CDefineItem
            ' Both members are created here, so Copy and Equals can use them without checking for
            ' Nothing.
            FixedID = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFixationString

            'インスタンス作成
            Copy = New CFixationString

            ' Enable and FixedID are handed over by plain assignment; there is no nested object to
            ' copy.
            With Copy
                '固定ID設定
                .Enable = Enable


                '固定ID選択
                .FixedID = FixedID
            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True:同じ False:異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFixationString) As Boolean

            ' objInfo must not be Nothing. Enable is compared before FixedID, and a difference in
            ' Enable returns False without looking at FixedID.
            With objInfo
                '固定ID設定
                If Me.Enable.Equals(.Enable) = False Then Return False

                '固定ID選択
                If Me.FixedID.Equals(.FixedID) = False Then Return False

            End With

            Return True
        End Function

    End Class
End Namespace
