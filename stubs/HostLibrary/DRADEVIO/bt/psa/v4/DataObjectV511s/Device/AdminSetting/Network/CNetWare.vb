' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CNetWare.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CNetWare
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property EnableAuthenticationSystem As String = ""
      Public Property IsEnableAuthenticationSystem() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableAuthenticationSystem)
         End Get
         Set(ByVal value As Boolean)
            EnableAuthenticationSystem = CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property EnableIpx As String = ""
      Public Property IsEnableIpx() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableIpx)
         End Get
         Set(ByVal value As Boolean)
            EnableIpx = CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property FrameType As String = ""
      Public Property NPrinterList As New CNPrinterList()
      Public Property PrintMode As String = ""
      Public Property PServerList As New CPServerList()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The NPrinterList part of CNetWare.</summary>
      <Serializable()>
      Public Class CNPrinterList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CNPrinter)
      End Class

      ''' <summary>The PServerList part of CNetWare.</summary>
      <Serializable()>
      Public Class CPServerList
         Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CPServer)
      End Class
   End Class

End Namespace
