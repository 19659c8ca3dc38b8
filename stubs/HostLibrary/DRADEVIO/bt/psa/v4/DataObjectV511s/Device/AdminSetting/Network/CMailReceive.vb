' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceive.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CMailReceive</summary>
   <Serializable()>
   Public Class CMailReceive

      Public Property Apop As String = ""
      Public Property AutoReceiveCheck As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceive.CAutoReceiveCheck = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailReceive.CAutoReceiveCheck()
      Public Property Enable As String = ""
      Public Property IsApop() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Apop)
         End Get
         Set(ByVal value As Boolean)
            Apop = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsMdnResult() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(MdnResult)
         End Get
         Set(ByVal value As Boolean)
            MdnResult = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPasswordEnable As Boolean
      Public Property IsUserSslTsl() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(UserSslTsl)
         End Get
         Set(ByVal value As Boolean)
            UserSslTsl = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property MdnResult As String = ""
      Public Property Password As String = ""
      Public Property PortNo As String = ""
      Public Property ServerAddress As String = ""
      Public Property SslTslPortNo As String = ""
      Public Property TimeOut As String = ""
      Public Property User As String = ""
      Public Property UserSslTsl As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()

      ''' <summary>‹Network.CMailReceive.AutoReceiveCheck›</summary>
      <Serializable()>
      Public Class CAutoReceiveCheck

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property PollingInterval As String = ""
      End Class
   End Class

End Namespace
