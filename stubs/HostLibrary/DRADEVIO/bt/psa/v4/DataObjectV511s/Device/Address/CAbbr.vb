' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAbbr.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CAbbr</summary>
   <Serializable()>
   Public Class CAbbr

      Public Property AbbrNo As String = ""
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DispAbbrNo As String = ""
      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration()
      Public Property IsEntry As Boolean
      Public Function IsExist() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsSendModeTypeBox As Boolean
      Public Property Name As String = ""
      Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CReferLicence()
      Public Property SearchKey As String = ""
      Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration()
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

      Public Property WellUse As String = ""
      Public Property WhatIsMySendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType
      Public Function WhatIsMyTargetModel() As String
         Throw New NotImplementedException()
      End Function


      ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.FaxConfiguration›</summary>
      <Serializable()>
      Public Class CFaxConfiguration

         Public Property FaxCommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode()
         Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration.CIfaxMode()
         Public Property NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CFaxConfiguration.CNetworkFaxMode()

         ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.FaxConfiguration.IfaxMode›</summary>
         <Serializable()>
         Public Class CIfaxMode

            Public Property Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCapability()
         End Class

         ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.FaxConfiguration.NetworkFaxMode›</summary>
         <Serializable()>
         Public Class CNetworkFaxMode

            Public Property Model As String = ""
         End Class
      End Class

      ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.SendConfiguration›</summary>
      <Serializable()>
      Public Class CSendConfiguration

         Public Property AddressInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo()
         Public Property EmailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration.CEmailInfo()
         Public Property NotificationMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr.CSendConfiguration.CNotificationMode()
         Public Property SendGroup As String = ""

         ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.SendConfiguration.EmailInfo›</summary>
         <Serializable()>
         Public Class CEmailInfo

            Public Property ContentsNo As String = ""
            Public Property SubjectNo As String = ""
         End Class

         ''' <summary>‹DataObjectV511s.Device.Address.CAbbr.SendConfiguration.NotificationMode›</summary>
         <Serializable()>
         Public Class CNotificationMode

            Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode()
            Public Property Notification As String = ""
         End Class
      End Class
   End Class

End Namespace
