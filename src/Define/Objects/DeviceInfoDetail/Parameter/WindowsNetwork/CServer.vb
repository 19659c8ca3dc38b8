' Describes one server entry through three CDefineItem values, Index, Priority and IpAddress, and
' supports duplicating and comparing that entry. CServerList keeps one of these and reaches Copy
' and Equals here through its own Copy and Equals, so changes to this class also change how server
' lists, and the CWins settings that contain them, are copied and compared.
Imports System

Namespace Define.Objects.DeviceInfoDetail.Parameter.WindowsNetwork
    ''' <summary>
    ''' サーバー構成情報オブジェクトです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CServer
        '/*****************************************************************************/

        Private myIndex As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myPriority As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Private myIpAddress As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem

        '/*****************************************************************************/

        Public Property Index() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIndex = value
            End Set
            Get
                Return myIndex
            End Get
        End Property

        '/*****************************************************************************/

        Public Property Priority() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myPriority = value
            End Set
            Get
                Return myPriority
            End Get
        End Property

        '/*****************************************************************************/

        Public Property IpAddress() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            Set(value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
                myIpAddress = value
            End Set
            Get
                Return myIpAddress
            End Get
        End Property

        '/*****************************************************************************/

        Public Sub New()
            ' All three fields start as new items, so a server created by New, including the one
            ' made by CServerList's constructor, has no Nothing members.
            myIndex = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myPriority = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
            myIpAddress = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        End Sub

        '/*****************************************************************************/

        Public Function Copy() As CServer
            ' Builds a new entry and gives it the source's Index, Priority and IpAddress items
            ' directly; whether those end up shared with the source depends on how CDefineItem is
            ' declared.
            Dim wkNewInfo As New CServer

            With wkNewInfo
                .Index = Me.Index
                .Priority = Me.Priority
                .IpAddress = Me.IpAddress
            End With

            Return wkNewInfo
        End Function

        '/*****************************************************************************/

        Public Overloads Function Equals(ByVal objInfo As CServer) As Boolean
            ' Requires a non-Nothing objInfo and non-Nothing items on both sides; checks run
            ' Index, Priority, IpAddress and return False at the first difference, so two entries
            ' with the same index but another priority are rejected before the address is looked
            ' at.
            With objInfo
                If Not Me.Index.Equals(.Index) Then
                    Return False
                End If
                If Not Me.Priority.Equals(.Priority) Then
                    Return False
                End If
                If Not Me.IpAddress.Equals(.IpAddress) Then
                    Return False
                End If
            End With
            Return True
        End Function

        '/*****************************************************************************/
    End Class

End Namespace
