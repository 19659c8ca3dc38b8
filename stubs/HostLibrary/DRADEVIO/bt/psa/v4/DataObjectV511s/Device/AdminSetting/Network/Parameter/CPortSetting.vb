' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPortSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPortSetting
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property Index As String = ""
      Public Property PortNo As String = ""
      Public Property PrintSetting As New Device.AdminSetting.Network.Parameter.CPortInfoPrintSetting()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
