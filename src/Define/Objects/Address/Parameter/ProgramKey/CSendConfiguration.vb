' Bundles the sending settings of a program key, a group item plus notification, e-mail and
' address objects, with Copy and Equals covering all four members.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.Abbr

Namespace Define.Objects.Address.Parameter.ProgramKey
#Region "CSendConfiguration"
    Public Class CSendConfiguration
#Region "Constructor"
        Public Sub New()
        End Sub
#End Region

#Region "Properties"
        Public Property SendGroup As New CDefineItem
        Public Property NotificationMode As New CNotificationMode
        Public Property EmailInfo As New CEmailInfo
        Public Property AddressInfo As New CAddressInfo
#End Region

#Region "Methods"
        ''' <summary>
        ''' SendGroup is assigned as-is while the three nested objects are duplicated through their
        ''' own Copy, invoked here without parentheses.
        ''' </summary>
        Public Function Copy() As CSendConfiguration
            Dim sendConfiguration As New CSendConfiguration
            With sendConfiguration
                .SendGroup = Me.SendGroup
                .NotificationMode = Me.NotificationMode.Copy
                .EmailInfo = Me.EmailInfo.Copy
                .AddressInfo = Me.AddressInfo.Copy
            End With
            Return sendConfiguration
        End Function

        ''' <summary>
        ''' Returns False at the first differing member, checked in declaration order; Nothing as
        ''' argument throws NullReferenceException.
        ''' </summary>
        Public Function Equals(ByVal objInfo As CSendConfiguration) As Boolean
            With objInfo
                If Not Me.SendGroup.Equals(.SendGroup) Then Return False
                If Not Me.NotificationMode.Equals(.NotificationMode) Then Return False
                If Not Me.EmailInfo.Equals(.EmailInfo) Then Return False
                If Not Me.AddressInfo.Equals(.AddressInfo) Then Return False
            End With
            Return True
        End Function
#End Region
    End Class
#End Region
End Namespace
