Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace Define.Objects.Address.Parameter.ProgramKey

    ''' <summary>
    ''' 仕上げ設定情報アクセスオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CFinishing
        ''' <summary>
        ''' オフセット設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Offset() As CDefineItem

        ''' <summary>
        ''' クロススタック設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property CrossSort() As CDefineItem

        ''' <summary>
        ''' ジョブ間でオフセット設定
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property OffsetBetweenJobs() As CDefineItem

        ''' <summary>
        ''' 面
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Face() As CDefineItem

        ''' <summary>
        ''' ホッチキス
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Staple() As CStaple

        ''' <summary>
        ''' 穴開け
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Punch() As CPunch

        ''' <summary>
        ''' 折り
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property Folding() As CFolding

        ''' <summary>
        ''' とじ込み/製本
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property BindCreate() As CBindCreate

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            'プロパティの初期化
            Offset = New CDefineItem
            ' Offset, CrossSort, OffsetBetweenJobs and Face are CDefineItem values. Copy passes
            ' them by plain assignment, while the four nested objects go through their Copy.
            CrossSort = New CDefineItem
            OffsetBetweenJobs = New CDefineItem
            Face = New CDefineItem
            ' Staple, Punch, Folding and BindCreate are settings objects with their own Copy and
            ' Equals. All eight members are created here so that neither Copy nor Equals meets
            ' Nothing.
            Staple = New CStaple
            Punch = New CPunch
            Folding = New CFolding
            ' Folding is a CFolding, the type defined in this namespace, so its Copy and Equals
            ' below are those of that class.
            BindCreate = New CBindCreate

        End Sub
        ''' <summary>
        ''' オブジェクトのコピーを作成する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function Copy() As CFinishing

            'インスタンス作成
            Copy = New CFinishing

            'パラメータ設定
            With Copy
                'オフセット設定
                .Offset = Offset
                'クロススタック設定
                .CrossSort = CrossSort
                'ジョブ間でオフセット設定
                .OffsetBetweenJobs = OffsetBetweenJobs
                '面
                .Face = Face
                'ホッチキス
                .Staple = Staple.Copy
                '穴開け
                .Punch = Punch.Copy
                '折り
                .Folding = Folding.Copy
                'とじ込み/製本
                .BindCreate = BindCreate.Copy
            End With
        End Function

        ''' <summary>
        ''' オブジェクト比較
        ''' </summary>
        ''' <param name="objInfo">比較対象オブジェクト</param>
        ''' <returns>True：同じ、False：異なる</returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CFinishing) As Boolean

            ' objInfo must not be Nothing. The nested Staple, Punch, Folding and BindCreate are
            ' compared by their own Equals, and the first mismatch returns False without checking
            ' the rest.
            With objInfo
                'オフセット設定
                If Me.Offset.Equals(.Offset) = False Then Return False
                'クロススタック設定
                If Me.CrossSort.Equals(.CrossSort) = False Then Return False
                'ジョブ間でオフセット設定
                If Me.OffsetBetweenJobs.Equals(.OffsetBetweenJobs) = False Then Return False
                '面
                If Me.Face.Equals(.Face) = False Then Return False
                'ホッチキス
                If Me.Staple.Equals(.Staple) = False Then Return False
                '穴開け
                If Me.Punch.Equals(.Punch) = False Then Return False
                '折り
                If Me.Folding.Equals(.Folding) = False Then Return False
                'とじ込み/製本
                If Me.BindCreate.Equals(.BindCreate) = False Then Return False
            End With

            ' Reached only when all eight members match.
            Return True
        End Function

    End Class
End Namespace
