' Gathers the WINS settings: Enable, AutoObtainSetting and NodeType as flat CDefineItem entries,
' plus a nested CServerList that in turn holds one CServer. Copy and Equals descend through that
' nesting, from CWins to CServerList to CServer, so duplicating or comparing a CWins touches every
' item at all three levels.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' ＷＩＮＳの定義項目群クラスです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CWins
        '/*****************************************************************************/

        Private myEnable As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myAutoObtainSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myServerList As CServerList
        Private myNodeType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '/*****************************************************************************/

        Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myEnable = value
            End Set
            Get
                Return myEnable
            End Get
        End Property

        '/*****************************************************************************/

        Public Property AutoObtainSetting() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myAutoObtainSetting = value
            End Set
            Get
                Return myAutoObtainSetting
            End Get
        End Property

        '/*****************************************************************************/

        Public Property ServerList() As CServerList
            Set(value As CServerList)
                myServerList = value
            End Set
            Get
                Return myServerList
            End Get
        End Property

        '/*****************************************************************************/

        Public Property NodeType() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myNodeType = value
            End Set
            Get
                Return myNodeType
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            ' Because the constructors chain from CWins to CServerList to CServer, a new CWins
            ' already holds a complete tree of items with no Nothing members.
            myEnable = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myAutoObtainSetting = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myServerList = New CServerList
            myNodeType = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CWins
            ' Only ServerList is copied through its own Copy; Enable, AutoObtainSetting and
            ' NodeType are assigned as they stand, so the copy ends up with new CServerList and
            ' CServer objects but is handed the source's CDefineItem entries at every level.
            Dim wkNewInfo As New CWins

            With wkNewInfo
                .Enable = Me.Enable
                .AutoObtainSetting = Me.AutoObtainSetting
                .ServerList = Me.ServerList.Copy()
                .NodeType = Me.NodeType
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CWins) As Boolean
            ' Picked only when the argument is statically a CWins; objInfo and every member on
            ' both sides, down through the server list, must be non-Nothing or a
            ' NullReferenceException is raised.
            With objInfo
                If Not Me.Enable.Equals(.Enable) Then
                    Return False
                End If
                If Not Me.AutoObtainSetting.Equals(.AutoObtainSetting) Then
                    Return False
                End If
                ' Delegates to CServerList.Equals, which compares ArraySize and then CServer's
                ' Index, Priority and IpAddress; two objects that match in every item except the
                ' server's IpAddress are rejected here, and NodeType is never compared.
                If Not Me.ServerList.Equals(.ServerList) Then
                    Return False
                End If
                If Not Me.NodeType.Equals(.NodeType) Then
                    Return False
                End If
            End With
            ' Returned only after all four members, including the nested server list, compared
            ' equal.
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
