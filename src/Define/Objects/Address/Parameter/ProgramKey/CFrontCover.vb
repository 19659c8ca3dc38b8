Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 表紙情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFrontCover

        ''' <summary>
        ''' 表紙設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Enable() As CDefineItem

        ''' <summary>
        ''' とじ込み設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Insertion() As CDefineItem

        ''' <summary>
        ''' 給紙先選択
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property PaperSource() As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            Enable = New CDefineItem
            ' Enable, Insertion and PaperSource all start as new CDefineItem instances, so Copy
            ' and Equals can use them without a Nothing check.
            Insertion = New CDefineItem
            PaperSource = New CDefineItem
        End Sub

        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns>完全コピーを行ったオブジェクト</returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFrontCover

            'インスタンス作成
            Copy = New CFrontCover

            ' All three members are passed by plain assignment; this class has no nested settings
            ' object to copy.
            With Copy
                'パラメータ設定
                '表紙設定
                .Enable = Enable

                'とじ込み設定
                .Insertion = Insertion

                '給紙先選択
                .PaperSource = PaperSource
            End With

        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFrontCover) As Boolean

            ' objInfo must not be Nothing, or the first check throws NullReferenceException. The
            ' checks run Enable, Insertion, then PaperSource, and stop at the first difference.
            With objInfo

                '表紙設定
                If Me.Enable.Equals(.Enable) = False Then Return False

                'とじ込み設定
                If Me.Insertion.Equals(.Insertion) = False Then Return False

                '給紙先選択
                If Me.PaperSource.Equals(.PaperSource) = False Then Return False

            End With

            ' Reached only when all three members match.
            Return True
        End Function

    End Class
End Namespace
