' Pairs an Enable item with a CDomainInfoList, with copy and comparison in the same pattern as
' CMailReceiveSmtpRejectionDomain. The list type differs, so neither class can be assigned to the
' other.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailReceiveSmtp
Public Class CRejectionDomain
#Region "Define"
    Private myEnable As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property Enable() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myEnable
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myEnable = value
        End Set
    End Property

    Private myDomainInfoList As New CDomainInfoList
    Public Property DomainInfoList() As CDomainInfoList
        Get
            Return myDomainInfoList
        End Get
        Set(ByVal value As CDomainInfoList)
            myDomainInfoList = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' Duplicates the list through CDomainInfoList.Copy, so the result holds whatever that method
    ''' returns. Enable is assigned without a Copy call.
    ''' </summary>
    Public Function Copy() As CRejectionDomain
        Dim objTemp As New CRejectionDomain()
        With objTemp
            .Enable = Me.Enable
            .DomainInfoList = Me.DomainInfoList.Copy()
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Stops at the first unequal member, checking Enable first. Nothing as objInfo raises
    ''' NullReferenceException.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CRejectionDomain) As Boolean
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.DomainInfoList.Equals(.DomainInfoList) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
