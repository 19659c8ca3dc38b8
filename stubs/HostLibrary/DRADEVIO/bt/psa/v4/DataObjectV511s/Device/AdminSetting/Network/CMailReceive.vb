' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceive.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CMailReceive
      Inherits CDataObject

      Public Property Apop As String = Boolean.FalseString
      Public Property AutoReceiveCheck As New CAutoReceiveCheck()
      Public Property Enable As String = Boolean.FalseString
      Public Property IsPasswordEnable As Boolean
      Public Property MdnResult As String = Boolean.FalseString
      Public Property Password As String = ""
      Public Property PortNo As String = ""
      Public Property ServerAddress As String = ""
      Public Property SslTslPortNo As String = ""
      Public Property TimeOut As String = ""
      Public Property User As String = ""
      Public Property UserSslTsl As String = Boolean.FalseString
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsApop() As Boolean
         Get
            Return CDataModelCopy.IsOn(Apop)
         End Get
         Set(ByVal value As Boolean)
            Apop = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsMdnResult() As Boolean
         Get
            Return CDataModelCopy.IsOn(MdnResult)
         End Get
         Set(ByVal value As Boolean)
            MdnResult = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUserSslTsl() As Boolean
         Get
            Return CDataModelCopy.IsOn(UserSslTsl)
         End Get
         Set(ByVal value As Boolean)
            UserSslTsl = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The AutoReceiveCheck part of CMailReceive.</summary>
      <Serializable()>
      Public Class CAutoReceiveCheck
         Inherits CDataObject

         Public Property Enable As String = Boolean.FalseString
         Public Property PollingInterval As String = ""

         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class
   End Class

End Namespace
