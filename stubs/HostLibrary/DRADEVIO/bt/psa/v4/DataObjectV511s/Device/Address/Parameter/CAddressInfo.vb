' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAddressInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CAddressInfo
      Inherits CDataObject

      Public Property AbbrNo As String = ""
      Public Property BoxMode As New Device.Address.Parameter.CBoxMode()
      Public Property EmailMode As New Device.Address.Parameter.CEmailMode()
      Public Property FaxMode As New Device.Address.Parameter.CFaxMode()
      Public Property FtpServerMode As New Device.Address.Parameter.CFtpServerMode()
      Public Property GroupAbbrNo As String = ""
      Public Property IconID As String = ""
      Public Property IfaxMode As New Device.Address.Parameter.CIfaxMode()
      Public Property ImageType As String = ""
      Public Property IPAddressFaxMode As New Device.Address.Parameter.CIPAddressFaxMode()
      Public Property PhotoData As String = ""
      Public Property PhotoEditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property SendMode As String = ""
      Public Property SipFaxMode As New CSipFaxMode()
      Public Property SmbMode As New CSmbMode()
      Public Property SmimeData As String = ""
      Public Property SmimeSetting As New Device.Address.Parameter.CSMimeSetting()
      Public Property WebDavMode As New Device.Address.Parameter.CWebDavMode()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAddressInfo
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public ReadOnly Property DispAbbrNo() As String
         Get
            Return AbbrNo
         End Get
      End Property

      Public ReadOnly Property DispGroupAbbrNo() As String
         Get
            Return GroupAbbrNo
         End Get
      End Property

      ''' <summary>Clears the destination back to the state of a new one, send mode included.</summary>
      Public Sub SetDefault()
         Dim objNew As New CAddressInfo()
         AbbrNo = objNew.AbbrNo
         GroupAbbrNo = objNew.GroupAbbrNo
         SendMode = objNew.SendMode
         BoxMode = objNew.BoxMode
         EmailMode = objNew.EmailMode
         FaxMode = objNew.FaxMode
         FtpServerMode = objNew.FtpServerMode
         IfaxMode = objNew.IfaxMode
         IPAddressFaxMode = objNew.IPAddressFaxMode
         SipFaxMode = objNew.SipFaxMode
         SmbMode = objNew.SmbMode
         WebDavMode = objNew.WebDavMode
         SmimeSetting = objNew.SmimeSetting
         SmimeData = objNew.SmimeData
      End Sub

      ''' <summary>The SipFaxMode part of CAddressInfo.</summary>
      <Serializable()>
      Public Class CSipFaxMode
         Inherits CDataObject

         Public Property PhoneNumber As String = ""
      End Class

      ''' <summary>The SmbMode part of CAddressInfo.</summary>
      <Serializable()>
      Public Class CSmbMode
         Inherits CDataObject

         Public Property Folder As String = ""
         Public Property Host As String = ""
         Public Property Password As String = ""
         Public Property User As String = ""
      End Class
   End Class

End Namespace
