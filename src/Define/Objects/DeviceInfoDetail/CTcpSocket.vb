' Holds the TCP socket parameter group as six CDefineItem settings and gives it value-style
' behaviour. The constructor fills every property so that none starts as Nothing. Copy builds a
' new holder by assigning each item, and Equals compares the items one by one. Equals relies on
' that constructor work, because each check calls Equals on this instance's property and would
' throw if one had been set to Nothing.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter


Namespace Define.Objects.DeviceInfoDetail

    ''' <summary>
    ''' クラス:Tcp Socketのパラメータを管理する
    ''' </summary>
    Public Class CTcpSocket

        ''' <summary>
        ''' Copy and Equals visit these six settings in the same order as they are declared here.
        ''' </summary>
        Public Property Enable As CDefineItem
        Public Property PortNo As CDefineItem
        Public Property UserSslTsl As CDefineItem
        Public Property SslPortNo As CDefineItem
        Public Property AsciiMode As CDefineItem
        Public Property AsciiModePortNo As CDefineItem

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            Enable = New CDefineItem
            PortNo = New CDefineItem
            UserSslTsl = New CDefineItem
            SslPortNo = New CDefineItem
            AsciiMode = New CDefineItem
            AsciiModePortNo = New CDefineItem
        End Sub

        ''' <summary>
        ''' コピー作成
        ''' </summary>
        ''' <returns>
        ''' 生成したコピー
        ''' </returns>
        ''' <remarks></remarks>
        Public Function Copy() As CTcpSocket
            ' The items created by the new object's constructor are replaced right below by plain
            ' assignment. Whether the copy's items are independent of the source's therefore
            ' depends on what kind of type CDefineItem is.
            Dim result As New CTcpSocket

            With result
                .Enable = Me.Enable
                .PortNo = Me.PortNo
                .UserSslTsl = Me.UserSslTsl
                .SslPortNo = Me.SslPortNo
                .AsciiMode = Me.AsciiMode
                .AsciiModePortNo = Me.AsciiModePortNo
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
        Public Overloads Function Equals(ByVal objInfo As CTcpSocket) As Boolean
            ' Stops at the first differing item and returns False, and returns True only when all
            ' six match. A Nothing argument throws NullReferenceException on the first member
            ' access. Since this is Overloads rather than Overrides, a call through an
            ' Object-typed reference reaches Object.Equals instead.
            With objInfo
                If Me.Enable.Equals(.Enable) = False Then
                    Return False
                End If
                If Me.PortNo.Equals(.PortNo) = False Then
                    Return False
                End If
                If Me.UserSslTsl.Equals(.UserSslTsl) = False Then
                    Return False
                End If
                If Me.SslPortNo.Equals(.SslPortNo) = False Then
                    Return False
                End If
                If Me.AsciiMode.Equals(.AsciiMode) = False Then
                    Return False
                End If
                If Me.AsciiModePortNo.Equals(.AsciiModePortNo) = False Then
                    Return False
                End If
            End With
            Return True
        End Function

    End Class
End Namespace
