' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAddressInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CAddressInfo</summary>
   <Serializable()>
   Public Class CAddressInfo

      Public Property AbbrNo As String = ""
      Public Property BoxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CBoxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CBoxMode()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DispAbbrNo As String = ""
      Public Property DispGroupAbbrNo As String = ""
      Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode()
      Public Property FaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxMode()
      Public Property FtpServerMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFtpServerMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFtpServerMode()
      Public Property GroupAbbrNo As String = ""
      Public Property IconID As String = ""
      Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIfaxMode()
      Public Property ImageType As String = ""
      Public Property IPAddressFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIPAddressFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIPAddressFaxMode()
      Public Property PhotoData As String = ""
      Public Property PhotoEditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property SendMode As String = ""
      Public Sub SetDefault()
         Throw New NotImplementedException()
      End Sub

      Public Property SipFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo.CSipFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo.CSipFaxMode()
      Public Property SmbMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo.CSmbMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo.CSmbMode()
      Public Property SmimeData As String = ""
      Public Property SmimeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting()
      Public Property WebDavMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CWebDavMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CWebDavMode()

      ''' <summary>‹Parameter.CAddressInfo.SipFaxMode›</summary>
      <Serializable()>
      Public Class CSipFaxMode

         Public Property PhoneNumber As String = ""
      End Class

      ''' <summary>‹Parameter.CAddressInfo.SmbMode›</summary>
      <Serializable()>
      Public Class CSmbMode

         Public Property Folder As String = ""
         Public Property Host As String = ""
         Public Property Password As String = ""
         Public Property User As String = ""
      End Class
   End Class

End Namespace
