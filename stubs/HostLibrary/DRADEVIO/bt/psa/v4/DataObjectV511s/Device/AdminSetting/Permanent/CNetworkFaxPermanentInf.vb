' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNetworkFaxPermanentInf.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CNetworkFaxPermanentInf
      Inherits CDataObject

      Public Property NetworkFaxSetting As New CNetworkFaxSetting()
      Public Property Report As New CReport()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CNetworkFaxPermanentInf
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The NetworkFaxSetting part of CNetworkFaxPermanentInf.</summary>
      <Serializable()>
      Public Class CNetworkFaxSetting
         Inherits CDataObject

         Public Property CompressMono As String = ""
         Public Property IPAddressFax As New CIPAddressFax()
         Public Property SipFax As New CSipFax()
         Public Property TypeInfo As String = ""

         Public ReadOnly Property IsFaxTypeSipFax() As Boolean
            Get
               Return TypeInfo = "SipFax"
            End Get
         End Property

         ''' <summary>The IPAddressFax part of NetworkFaxSetting.</summary>
         <Serializable()>
         Public Class CIPAddressFax
            Inherits CDataObject

            Public Property ColorPermission As String = ""
            Public Property CompatibleSetting As String = ""
         End Class

         ''' <summary>The SipFax part of NetworkFaxSetting.</summary>
         <Serializable()>
         Public Class CSipFax
            Inherits CDataObject

            Public Property AdapterIPAddress As String = ""
            Public Property AdapterPortNo As String = ""
         End Class
      End Class

      ''' <summary>The Report part of CNetworkFaxPermanentInf.</summary>
      <Serializable()>
      Public Class CReport
         Inherits CDataObject

         Public Property NetworkFaxError As String = Boolean.FalseString

         Public Property IsNetworkFaxError() As Boolean
            Get
               Return CDataModelCopy.IsOn(NetworkFaxError)
            End Get
            Set(ByVal value As Boolean)
               NetworkFaxError = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class
   End Class

End Namespace
