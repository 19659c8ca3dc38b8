' Holds the desired and current AppleTalk zone as two CDefineItem values. The constructor creates
' both, Copy assigns them to a new instance, and Equals requires both to match.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail.Parameter.AppleTalk

    ''' <summary>
    ''' クラス:AppleTalk(DesiredZone)情報
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CZone

        Public Property Desired As CDefineItem
        Public Property Current As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            Me.Desired = New CDefineItem
            Me.Current = New CDefineItem
        End Sub

        ''' <summary>
        ''' コピー作成
        ''' </summary>
        ''' <returns>
        ''' 生成したコピー
        ''' </returns>
        ''' <remarks></remarks>
        Public Function Copy() As CZone
            ' Both items are assigned directly, not passed through CDefineItem's own Copy.
            Dim result As New CZone

            With result
                .Desired = Me.Desired
                .Current = Me.Current
            End With

            Return result
        End Function

        ''' <summary>
        ''' 値の比較
        ''' </summary>
        ''' <param name="objInfo">
        ''' 比較する値
        ''' </param>
        ''' <returns>
        ''' 判定結果
        ''' </returns>
        ''' <remarks></remarks>
        Public Overloads Function Equals(ByVal objInfo As CZone) As Boolean
            ' Desired is checked first, and a mismatch there returns False without looking at
            ' Current. A Nothing argument throws NullReferenceException.
            With objInfo
                If Me.Desired.Equals(.Desired) = False Then
                    Return False
                End If
                If Me.Current.Equals(.Current) = False Then
                    Return False
                End If
            End With
            Return True
        End Function
    End Class

End Namespace
