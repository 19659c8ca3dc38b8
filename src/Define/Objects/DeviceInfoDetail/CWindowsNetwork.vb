' Holds the Windows network settings: workgroup, host, comment and direct hosting as CDefineItem
' values, plus nested scan, print and WINS groups. The constructor creates all seven members, Copy
' builds a new instance from them, and Equals compares all seven in declared order. Copy treats
' DirectHosting differently from the other three CDefineItem members by calling its Copy rather
' than assigning it.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork


Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:Windowsのネットワーク機能のパラメータを管理する
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CWindowsNetwork

        Public Property WorkGroup As CDefineItem
        Public Property Host As CDefineItem
        Public Property Comment As CDefineItem
        Public Property ScanFunction As CScanFunction
        Public Property PrintFunction As CPrintFunction
        Public Property Wins As CWins
        Public Property DirectHosting As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            Me.WorkGroup = New CDefineItem
            Me.Host = New CDefineItem
            Me.Comment = New CDefineItem
            Me.ScanFunction = New CScanFunction
            Me.PrintFunction = New CPrintFunction
            Me.Wins = New CWins
            Me.DirectHosting = New CDefineItem
        End Sub

        ''' <summary>
        ''' コピー作成
        ''' </summary>
        ''' <returns>
        ''' 生成したコピー
        ''' </returns>
        ''' <remarks></remarks>
        Public Function Copy() As CWindowsNetwork
            ' WorkGroup, Host and Comment are assigned as they are. ScanFunction, PrintFunction,
            ' Wins and DirectHosting take the value that their Copy returns. A change to how
            ' CDefineItem copies therefore affects DirectHosting here but not the other three
            ' items.
            Dim result As New CWindowsNetwork

            With result
                .WorkGroup = Me.WorkGroup
                .Host = Me.Host
                .Comment = Me.Comment
                .ScanFunction = Me.ScanFunction.Copy
                .PrintFunction = Me.PrintFunction.Copy
                .Wins = Me.Wins.Copy
                .DirectHosting = Me.DirectHosting.Copy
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
        Public Overloads Function Equals(ByVal objInfo As CWindowsNetwork) As Boolean
            ' Walks all seven members and returns False at the first mismatch; for example, a
            ' differing Host ends the check before any nested group is compared. True means every
            ' member matched. Because this is Overloads, a call through an Object reference uses
            ' Object.Equals instead.
            With objInfo
                If Me.WorkGroup.Equals(.WorkGroup) = False Then
                    Return False
                End If
                If Me.Host.Equals(.Host) = False Then
                    Return False
                End If
                If Me.Comment.Equals(.Comment) = False Then
                    Return False
                End If
                If Me.ScanFunction.Equals(.ScanFunction) = False Then
                    Return False
                End If
                If Me.PrintFunction.Equals(.PrintFunction) = False Then
                    Return False
                End If
                If Me.Wins.Equals(.Wins) = False Then
                    Return False
                End If
                If Me.DirectHosting.Equals(.DirectHosting) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class

End Namespace
