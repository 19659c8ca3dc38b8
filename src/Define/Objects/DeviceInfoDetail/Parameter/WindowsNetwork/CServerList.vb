' Pairs an ArraySize item with a single CServer, forming the server list part of the WINS settings
' in CWins. The class stores exactly one CServer field, and ArraySize is kept as a CDefineItem
' like any other setting without being used here to size anything.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' サーバー構成一覧オブジェクトです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CServerList
        '/*****************************************************************************/

        Private myArraySize As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myServer As CServer

        '/*****************************************************************************/

        Public Property ArraySize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myArraySize = value
            End Set
            Get
                Return myArraySize
            End Get
        End Property

        '/*****************************************************************************/

        Public Property Server() As CServer
            Set(value As CServer)
                myServer = value
            End Set
            Get
                Return myServer
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            ' Both members start non-Nothing, and the nested CServer gets its own items from
            ' CServer's constructor.
            myArraySize = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myServer = New CServer
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CServerList
            Dim wkNewInfo As New CServerList

            With wkNewInfo
                .ArraySize = Me.ArraySize
                ' The server goes through CServer.Copy, so the copy owns a new CServer object,
                ' while ArraySize is assigned as it stands.
                .Server = Me.Server.Copy()
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CServerList) As Boolean
            ' objInfo and both members must be non-Nothing; ArraySize is compared first, and the
            ' server's three items only when it matches, via CServer.Equals.
            With objInfo
                If Not Me.ArraySize.Equals(.ArraySize) Then
                    Return False
                End If
                If Not Me.Server.Equals(.Server) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
