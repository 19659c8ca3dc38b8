' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailSend.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CMailSend</summary>
   <Serializable()>
   Public Class CMailSend

      Public Property Authentication As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailSendAuthentication = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailSendAuthentication()
      Public Property BinaryDivision As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend.CBinaryDivision = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend.CBinaryDivision()
      Public Property Enable As String = ""
      Public Property EnableEncryption As Boolean
      Public Property EncryptionSetting As String = ""
      Public Property From As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsScanSending() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(ScanSending)
         End Get
         Set(ByVal value As Boolean)
            ScanSending = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsStatusNotify() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(StatusNotify)
         End Get
         Set(ByVal value As Boolean)
            StatusNotify = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsTotalCounterNotify() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(TotalCounterNotify)
         End Get
         Set(ByVal value As Boolean)
            TotalCounterNotify = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PortNo As String = ""
      Public Property ReplyTo As String = ""
      Public Property ScanSending As String = ""
      Public Property ServerAddress As String = ""
      Public Property ServerLimit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend.CServerLimit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend.CServerLimit()
      Public Property SslTslPortNo As String = ""
      Public Property StatusNotify As String = ""
      Public Property TimeOut As String = ""
      Public Property TotalCounterNotify As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()

      ''' <summary>‹CMailSend.BinaryDivision›</summary>
      <Serializable()>
      Public Class CBinaryDivision

         Public Property DispDivisionSize As String = ""
         Public Property DivisionSize As String = ""
         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

      End Class

      ''' <summary>‹CMailSend.ServerLimit›</summary>
      <Serializable()>
      Public Class CServerLimit

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property LimitSize As String = ""
      End Class
   End Class

End Namespace
