' Carries an Enable item and a LimitSize item and supports copying and comparing them. The class
' neither reads nor checks either value; it only carries them.
Namespace Define.Objects.DeviceInfoDetail.Parameter.MailSend
Public Class CServerLimit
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

    Private myLimitSize As New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
    Public Property LimitSize() As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        Get
            Return myLimitSize
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem)
            myLimitSize = value
        End Set
    End Property
#End Region
#Region "Method"
    ''' <summary>
    ''' Each field initializer of the new instance makes a CDefineItem that the two assignments then
    ''' replace. The items are handed over without a Copy call.
    ''' </summary>
    Public Function Copy() As CServerLimit
        Dim objTemp As New CServerLimit()
        With objTemp
            .Enable = Me.Enable
            .LimitSize = Me.LimitSize
        End With
        Return objTemp
    End Function
    ''' <summary>
    ''' Enable is compared first, and LimitSize only if Enable matched. Nothing as objInfo raises
    ''' NullReferenceException at the first read through With.
    ''' </summary>
    Public Function Equals(ByVal objInfo As CServerLimit) As Boolean
        With objInfo
            If Me.Enable.Equals(.Enable) = False Then Return False
            If Me.LimitSize.Equals(.LimitSize) = False Then Return False
        End With
        Return True
    End Function
#End Region
End Class
End Namespace
