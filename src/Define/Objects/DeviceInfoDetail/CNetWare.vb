' Holds NetWare settings as five CDefineItem values and two nested list objects, with a copy and a
' member-by-member comparison. Copy and Equals cover the same seven members in the same order, so
' both need updating when a property is added.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace Define.Objects.DeviceInfoDetail
Public Class CNetWare
    Public Property Enable As CDefineItem = New CDefineItem
    Public Property FrameType As CDefineItem = New CDefineItem
    Public Property PrintMode As CDefineItem = New CDefineItem
    Public Property EnableAuthenticationSystem As CDefineItem = New CDefineItem
    Public Property EnableIpx As CDefineItem = New CDefineItem
    Public Property PServerList As DeviceInfoDetail.Parameter.NetWare.CPServerList = New DeviceInfoDetail.Parameter.NetWare.CPServerList
    Public Property NPrinterList As DeviceInfoDetail.Parameter.NetWare.CNPrinterList = New DeviceInfoDetail.Parameter.NetWare.CNPrinterList

    ''' <summary>
    ''' The five CDefineItem values are carried over as they are, while PServerList and NPrinterList
    ''' are built through their own Copy calls.
    ''' </summary>
    Public Function Copy() As CNetWare
        Dim objReturn As CNetWare = New CNetWare
        With objReturn
            .Enable = Me.Enable
            .FrameType = Me.FrameType
            .PrintMode = Me.PrintMode
            .EnableAuthenticationSystem = Me.EnableAuthenticationSystem
            .EnableIpx = Me.EnableIpx
            .PServerList = Me.PServerList.Copy()
            .NPrinterList = Me.NPrinterList.Copy()
        End With
        Return objReturn
    End Function

    ''' <summary>
    ''' Returns False at the first mismatch, so True means all seven members matched. objInfo must
    ''' not be Nothing, or reading its members throws NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CNetWare) As Boolean
        With objInfo
            If Not Me.Enable.Equals(.Enable) Then Return False
            If Not Me.FrameType.Equals(.FrameType) Then Return False
            If Not Me.PrintMode.Equals(.PrintMode) Then Return False
            If Not Me.EnableAuthenticationSystem.Equals(.EnableAuthenticationSystem) Then Return False
            If Not Me.EnableIpx.Equals(.EnableIpx) Then Return False
            If Not Me.PServerList.Equals(.PServerList) Then Return False
            If Not Me.NPrinterList.Equals(.NPrinterList) Then Return False
        End With
        Return True
    End Function
End Class
End Namespace
