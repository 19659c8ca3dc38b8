' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V511stoV20.Address.CAbbr.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V511stoV20.Address

   ''' <summary>
   ''' Converts speed dials from the v5.1s format to the v2.0 format.
   ''' </summary>
   Public Class CAbbr

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection) As DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection
         Dim retCollection As New DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbrCollection
         For Each src As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr) As DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbr
         Dim ret As New DRADEVIO.bt.psa.v2.DataObject.Device.Address.CAbbr
         ret.EditFlag = CConvertCommon.ToOldEditFlag(src.EditFlag)
         ret.IsEntry = src.IsEntry
         ret.AbbrNo = src.AbbrNo
         ret.Name = src.Name
         ret.SearchKey = src.SearchKey
         ret.SendMode = src.SendConfiguration.AddressInfo.SendMode
         ret.EmailAddress = src.SendConfiguration.AddressInfo.EmailMode.ToInfo
         ret.FaxNumber = src.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
         ret.IfaxAddress = src.SendConfiguration.AddressInfo.IfaxMode.ToInfo
         ret.SmbHost = src.SendConfiguration.AddressInfo.SmbMode.Host
         ret.SmbFolder = src.SendConfiguration.AddressInfo.SmbMode.Folder
         ret.SmbUser = src.SendConfiguration.AddressInfo.SmbMode.User
         ret.SmbPassword = src.SendConfiguration.AddressInfo.SmbMode.Password
         ret.FtpAddress = src.SendConfiguration.AddressInfo.FtpServerMode.Address
         ret.FtpFolder = src.SendConfiguration.AddressInfo.FtpServerMode.Folder
         ret.FtpPort = src.SendConfiguration.AddressInfo.FtpServerMode.PortNo
         ret.FtpUser = src.SendConfiguration.AddressInfo.FtpServerMode.User
         ret.FtpPassword = src.SendConfiguration.AddressInfo.FtpServerMode.Password
         ret.IPAddressFaxHost = src.SendConfiguration.AddressInfo.IPAddressFaxMode.Host
         ret.IPAddressFaxPort = src.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo
         ret.SipFaxNumber = src.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
         ret.WebDavAddress = src.SendConfiguration.AddressInfo.WebDavMode.Address
         ret.WebDavFolder = src.SendConfiguration.AddressInfo.WebDavMode.Folder
         ret.WebDavPort = src.SendConfiguration.AddressInfo.WebDavMode.PortNo
         ret.WebDavUser = src.SendConfiguration.AddressInfo.WebDavMode.User
         ret.WebDavPassword = src.SendConfiguration.AddressInfo.WebDavMode.Password
         Return ret
      End Function

   End Class

End Namespace
