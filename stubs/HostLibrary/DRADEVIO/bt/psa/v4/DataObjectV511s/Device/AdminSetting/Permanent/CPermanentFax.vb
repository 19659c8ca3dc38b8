' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPermanentFax.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CPermanentFax
      Inherits CDataObject

      Public Property CircuitParameter As New CCircuitParameter()
      Public Property CloseReceive As New CCloseReceive()
      Public Property DialIn As New CDialIn()
      Public Property FaxID As New CFaxID()
      Public Property FaxSender As New Device.AdminSetting.Permanent.Parameter.CFaxSender()
      Public Property Forwarding As New Device.AdminSetting.Permanent.Parameter.CForwarding()
      Public Property FunctionInfo As New CFunctionInfo()
      Public Property Information As New CInformation()
      Public Property MemoryReceive As New CMemoryReceive()
      Public Property MultiLinesSetting As New Device.AdminSetting.Permanent.Parameter.CMultiLinesSetting()
      Public Property Pbx As New CPbx()
      Public Property RemoteOn As New CRemoteOn()
      Public Property Report As New CReport()
      Public Property Resend As New CResend()
      Public Property SendReceiveMode As New CSendReceiveMode()

      ''' <summary>The CircuitParameter part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CCircuitParameter
         Inherits CDataObject

         Public Property AnsweringDevice As String = Boolean.FalseString
         Public Property AutoCircuitChange As String = Boolean.FalseString
         Public Property CircuitMonitorSound As New CCircuitMonitorSound()
         Public Property DialType As String = ""
         Public Property IntervalOfReDial As String = ""
         Public Property NumberOfReceive As String = ""
         Public Property NumberOfReDial As String = ""
         Public Property OuterTelephone As New COuterTelephone()
         Public Property ReceiveType As String = ""

         Public Property IsAnsweringDevice() As Boolean
            Get
               Return CDataModelCopy.IsOn(AnsweringDevice)
            End Get
            Set(ByVal value As Boolean)
               AnsweringDevice = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsAutoCircuitChange() As Boolean
            Get
               Return CDataModelCopy.IsOn(AutoCircuitChange)
            End Get
            Set(ByVal value As Boolean)
               AutoCircuitChange = CDataModelCopy.OnText(value)
            End Set
         End Property

         ''' <summary>The CircuitMonitorSound part of CircuitParameter.</summary>
         <Serializable()>
         Public Class CCircuitMonitorSound
            Inherits CDataObject

            Public Property Enable As String = Boolean.FalseString
            Public Property Volume As String = ""

            Public Property IsEnable() As Boolean
               Get
                  Return CDataModelCopy.IsOn(Enable)
               End Get
               Set(ByVal value As Boolean)
                  Enable = CDataModelCopy.OnText(value)
               End Set
            End Property
         End Class

         ''' <summary>The OuterTelephone part of CircuitParameter.</summary>
         <Serializable()>
         Public Class COuterTelephone
            Inherits CDataObject

            Public Property CallTime As String = ""
            Public Property Sound As String = Boolean.FalseString

            Public Property IsSound() As Boolean
               Get
                  Return CDataModelCopy.IsOn(Sound)
               End Get
               Set(ByVal value As Boolean)
                  Sound = CDataModelCopy.OnText(value)
               End Set
            End Property
         End Class
      End Class

      ''' <summary>The CloseReceive part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CCloseReceive
         Inherits CDataObject

         Public Property CloseOn As String = ""
         Public Property Password As String = ""
      End Class

      ''' <summary>The DialIn part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CDialIn
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property FaxNo As String = ""
         Public Property PcFaxNo As String = ""
         Public Property TelNo As String = ""
      End Class

      ''' <summary>The FaxID part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CFaxID
         Inherits CDataObject

         Public Property ID As String = ""
      End Class

      ''' <summary>The FunctionInfo part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CFunctionInfo
         Inherits CDataObject

         Public Property Bind As String = ""
         Public Property FCode As String = ""
         Public Property IsInputTwiceRegistration As Boolean
         Public Property NameDisplay As String = ""
         Public Property NumberDisplay As String = ""
      End Class

      ''' <summary>The Information part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CInformation
         Inherits CDataObject

         Public Property PrintReceiversName As String = Boolean.FalseString
         Public Property Rti As String = ""
         Public Property Tti As String = ""

         Public Property IsPrintReceiversName() As Boolean
            Get
               Return CDataModelCopy.IsOn(PrintReceiversName)
            End Get
            Set(ByVal value As Boolean)
               PrintReceiversName = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The MemoryReceive part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CMemoryReceive
         Inherits CDataObject

         Public Property ReceiveOn As String = ""
      End Class

      ''' <summary>The Pbx part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CPbx
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property OutlineAccessCode As String = ""
      End Class

      ''' <summary>The RemoteOn part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CRemoteOn
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property No As String = ""
      End Class

      ''' <summary>The Report part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CReport
         Inherits CDataObject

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

      ''' <summary>The Resend part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CResend
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property KeepTime As String = ""
      End Class

      ''' <summary>The SendReceiveMode part of CPermanentFax.</summary>
      <Serializable()>
      Public Class CSendReceiveMode
         Inherits CDataObject

         Public Property AddressCheckDisplay As String = ""
         Public Property BoxError As New CBoxError()
         Public Property Copies As String = ""
         Public Property DeleteAfterPolling As String = ""
         Public Property DuplexPrint As String = ""
         Public Property FeedTray As String = ""
         Public Property InchPaper As String = ""
         Public Property MinimumMagnification As String = ""
         Public Property OutputTray As String = ""
         Public Property PageSplit As String = ""
         Public Property PaperSelect As New CPaperSelect()
         Public Property PowerSave As String = ""
         Public Property ProhibitMultiSend As String = ""
         Public Property ReceiveMode As String = ""
         Public Property Refuse As String = ""
         Public Property SendMode As String = ""

         ''' <summary>The BoxError part of SendReceiveMode.</summary>
         <Serializable()>
         Public Class CBoxError
            Inherits CDataObject

            Public Property Over4Digit As String = ""
            Public Property UnregisteredBox As String = ""
         End Class

         ''' <summary>The PaperSelect part of SendReceiveMode.</summary>
         <Serializable()>
         Public Class CPaperSelect
            Inherits CDataObject

            Public Property SizeCode As String = ""
            Public Property Type As String = ""
         End Class
      End Class
   End Class

End Namespace
