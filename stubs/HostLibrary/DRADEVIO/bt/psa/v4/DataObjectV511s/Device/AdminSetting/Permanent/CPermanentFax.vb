' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPermanentFax.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CPermanentFax</summary>
   <Serializable()>
   Public Class CPermanentFax

      Public Property CircuitParameter As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter()
      Public Property CloseReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCloseReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCloseReceive()
      Public Property DialIn As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CDialIn = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CDialIn()
      Public Property FaxID As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CFaxID = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CFaxID()
      Public Property FaxSender As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSender = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSender()
      Public Property Forwarding As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CForwarding = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CForwarding()
      Public Property FunctionInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CFunctionInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CFunctionInfo()
      Public Property Information As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CInformation = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CInformation()
      Public Property MemoryReceive As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CMemoryReceive = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CMemoryReceive()
      Public Property MultiLinesSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting()
      Public Property Pbx As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CPbx = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CPbx()
      Public Property RemoteOn As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CRemoteOn = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CRemoteOn()
      Public Property Report As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CReport = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CReport()
      Public Property Resend As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CResend = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CResend()
      Public Property SendReceiveMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode()

      ''' <summary>‹CPermanentFax.CircuitParameter›</summary>
      <Serializable()>
      Public Class CCircuitParameter

         Public Property AnsweringDevice As String = ""
         Public Property AutoCircuitChange As String = ""
         Public Property CircuitMonitorSound As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter.CCircuitMonitorSound = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter.CCircuitMonitorSound()
         Public Property DialType As String = ""
         Public Property IntervalOfReDial As String = ""
         Public Property IsAnsweringDevice() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AnsweringDevice)
            End Get
            Set(ByVal value As Boolean)
               AnsweringDevice = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsAutoCircuitChange() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoCircuitChange)
            End Get
            Set(ByVal value As Boolean)
               AutoCircuitChange = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property NumberOfReceive As String = ""
         Public Property NumberOfReDial As String = ""
         Public Property OuterTelephone As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter.COuterTelephone = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CCircuitParameter.COuterTelephone()
         Public Property ReceiveType As String = ""

         ''' <summary>‹CPermanentFax.CircuitParameter.CircuitMonitorSound›</summary>
         <Serializable()>
         Public Class CCircuitMonitorSound

            Public Property Enable As String = ""
            Public Property IsEnable() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
               End Get
               Set(ByVal value As Boolean)
                  Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property Volume As String = ""
         End Class

         ''' <summary>‹CPermanentFax.CircuitParameter.OuterTelephone›</summary>
         <Serializable()>
         Public Class COuterTelephone

            Public Property CallTime As String = ""
            Public Property IsSound() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Sound)
               End Get
               Set(ByVal value As Boolean)
                  Sound = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property Sound As String = ""
         End Class
      End Class

      ''' <summary>‹CPermanentFax.CloseReceive›</summary>
      <Serializable()>
      Public Class CCloseReceive

         Public Property CloseOn As String = ""
         Public Property Password As String = ""
      End Class

      ''' <summary>‹CPermanentFax.DialIn›</summary>
      <Serializable()>
      Public Class CDialIn

         Public Property Enable As String = ""
         Public Property FaxNo As String = ""
         Public Property PcFaxNo As String = ""
         Public Property TelNo As String = ""
      End Class

      ''' <summary>‹CPermanentFax.FaxID›</summary>
      <Serializable()>
      Public Class CFaxID

         Public Property ID As String = ""
      End Class

      ''' <summary>‹CPermanentFax.FunctionInfo›</summary>
      <Serializable()>
      Public Class CFunctionInfo

         Public Property Bind As String = ""
         Public Property FCode As String = ""
         Public Property IsInputTwiceRegistration As Boolean
         Public Property NameDisplay As String = ""
         Public Property NumberDisplay As String = ""
      End Class

      ''' <summary>‹CPermanentFax.Information›</summary>
      <Serializable()>
      Public Class CInformation

         Public Property IsPrintReceiversName() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PrintReceiversName)
            End Get
            Set(ByVal value As Boolean)
               PrintReceiversName = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property PrintReceiversName As String = ""
         Public Property Rti As String = ""
         Public Property Tti As String = ""
      End Class

      ''' <summary>‹CPermanentFax.MemoryReceive›</summary>
      <Serializable()>
      Public Class CMemoryReceive

         Public Property ReceiveOn As String = ""
      End Class

      ''' <summary>‹CPermanentFax.Pbx›</summary>
      <Serializable()>
      Public Class CPbx

         Public Property Enable As String = ""
         Public Property OutlineAccessCode As String = ""
      End Class

      ''' <summary>‹CPermanentFax.RemoteOn›</summary>
      <Serializable()>
      Public Class CRemoteOn

         Public Property Enable As String = ""
         Public Property No As String = ""
      End Class

      ''' <summary>‹CPermanentFax.Report›</summary>
      <Serializable()>
      Public Class CReport

         Public Property Board As String = ""
         Public Property Broadcast As String = ""
         Public Property CommunicationList As String = ""
         Public Property Confidential As String = ""
         Public Property PcFaxError As String = ""
         Public Property RelayAccept As String = ""
         Public Property RelayResult As String = ""
         Public Property Result As String = ""
         Public Property Sequential As String = ""
         Public Property ShowSendResult As String = ""
         Public Property TimerReserve As String = ""
      End Class

      ''' <summary>‹CPermanentFax.Resend›</summary>
      <Serializable()>
      Public Class CResend

         Public Property Enable As String = ""
         Public Property KeepTime As String = ""
      End Class

      ''' <summary>‹CPermanentFax.SendReceiveMode›</summary>
      <Serializable()>
      Public Class CSendReceiveMode

         Public Property AddressCheckDisplay As String = ""
         Public Property BoxError As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode.CBoxError = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode.CBoxError()
         Public Property Copies As String = ""
         Public Property DeleteAfterPolling As String = ""
         Public Property DuplexPrint As String = ""
         Public Property FeedTray As String = ""
         Public Property InchPaper As String = ""
         Public Property MinimumMagnification As String = ""
         Public Property OutputTray As String = ""
         Public Property PageSplit As String = ""
         Public Property PaperSelect As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode.CPaperSelect = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CPermanentFax.CSendReceiveMode.CPaperSelect()
         Public Property PowerSave As String = ""
         Public Property ProhibitMultiSend As String = ""
         Public Property ReceiveMode As String = ""
         Public Property Refuse As String = ""
         Public Property SendMode As String = ""

         ''' <summary>‹CPermanentFax.SendReceiveMode.BoxError›</summary>
         <Serializable()>
         Public Class CBoxError

            Public Property Over4Digit As String = ""
            Public Property UnregisteredBox As String = ""
         End Class

         ''' <summary>‹CPermanentFax.SendReceiveMode.PaperSelect›</summary>
         <Serializable()>
         Public Class CPaperSelect

            Public Property SizeCode As String = ""
            Public Property Type As String = ""
         End Class
      End Class
   End Class

End Namespace
