' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V34toV511s.Address.CAbbr.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V34toV511s.Address

   ''' <summary>
   ''' Converts speed dials from the v3.4 format to the v5.1s format.
   ''' </summary>
   Public Class CAbbr

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CAbbrCollection) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection
         Dim retCollection As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection
         For Each src As DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CAbbr In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CAbbr) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
         Dim ret As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbr
         ret.EditFlag = CConvertCommon.ToV511sEditFlag(src.EditFlag)
         ret.IsEntry = src.IsEntry
         ret.AbbrNo = src.AbbrNo
         ret.Name = src.Name
         ret.SearchKey = src.SearchKey
         ret.SendConfiguration.AddressInfo.SendMode = src.SendMode
         ret.SendConfiguration.AddressInfo.EmailMode.ToInfo = src.EmailAddress
         ret.SendConfiguration.AddressInfo.FaxMode.PhoneNumber = src.FaxNumber
         ret.SendConfiguration.AddressInfo.IfaxMode.ToInfo = src.IfaxAddress
         ret.SendConfiguration.AddressInfo.SmbMode.Host = src.SmbHost
         ret.SendConfiguration.AddressInfo.SmbMode.Folder = src.SmbFolder
         ret.SendConfiguration.AddressInfo.SmbMode.User = src.SmbUser
         ret.SendConfiguration.AddressInfo.SmbMode.Password = src.SmbPassword
         ret.SendConfiguration.AddressInfo.FtpServerMode.Address = src.FtpAddress
         ret.SendConfiguration.AddressInfo.FtpServerMode.Folder = src.FtpFolder
         ret.SendConfiguration.AddressInfo.FtpServerMode.PortNo = src.FtpPort
         ret.SendConfiguration.AddressInfo.FtpServerMode.User = src.FtpUser
         ret.SendConfiguration.AddressInfo.FtpServerMode.Password = src.FtpPassword
         ret.SendConfiguration.AddressInfo.IPAddressFaxMode.Host = src.IPAddressFaxHost
         ret.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo = src.IPAddressFaxPort
         ret.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber = src.SipFaxNumber
         ret.SendConfiguration.AddressInfo.WebDavMode.Address = src.WebDavAddress
         ret.SendConfiguration.AddressInfo.WebDavMode.Folder = src.WebDavFolder
         ret.SendConfiguration.AddressInfo.WebDavMode.PortNo = src.WebDavPort
         ret.SendConfiguration.AddressInfo.WebDavMode.User = src.WebDavUser
         ret.SendConfiguration.AddressInfo.WebDavMode.Password = src.WebDavPassword
         Return ret
      End Function

   End Class

End Namespace
