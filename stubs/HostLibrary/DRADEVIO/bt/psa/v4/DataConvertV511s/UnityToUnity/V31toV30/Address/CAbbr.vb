' Stand-in for the host library DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity (conversion between data format versions): V31toV30.Address.CAbbr.
Namespace DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V31toV30.Address

   ''' <summary>
   ''' Converts speed dials from the v3.1 format to the v3.0 format.
   ''' </summary>
   Public Class CAbbr

      Public Shared Function CreateCollection(ByVal srcCollection As DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection) As DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection
         Dim retCollection As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection
         For Each src As DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbr In srcCollection
            retCollection.Add(ConvertItem(src))
         Next
         Return retCollection
      End Function

      Public Shared Function ConvertItem(ByVal src As DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbr) As DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbr
         Dim ret As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbr
         ret.EditFlag = src.EditFlag
         ret.IsEntry = src.IsEntry
         ret.AbbrNo = src.AbbrNo
         ret.Name = src.Name
         ret.SearchKey = src.SearchKey
         ret.SendMode = src.SendMode
         ret.EmailAddress = src.EmailAddress
         ret.FaxNumber = src.FaxNumber
         ret.IfaxAddress = src.IfaxAddress
         ret.SmbHost = src.SmbHost
         ret.SmbFolder = src.SmbFolder
         ret.SmbUser = src.SmbUser
         ret.SmbPassword = src.SmbPassword
         ret.FtpAddress = src.FtpAddress
         ret.FtpFolder = src.FtpFolder
         ret.FtpPort = src.FtpPort
         ret.FtpUser = src.FtpUser
         ret.FtpPassword = src.FtpPassword
         ret.IPAddressFaxHost = src.IPAddressFaxHost
         ret.IPAddressFaxPort = src.IPAddressFaxPort
         ret.SipFaxNumber = src.SipFaxNumber
         ret.WebDavAddress = src.WebDavAddress
         ret.WebDavFolder = src.WebDavFolder
         ret.WebDavPort = src.WebDavPort
         ret.WebDavUser = src.WebDavUser
         ret.WebDavPassword = src.WebDavPassword
         Return ret
      End Function

   End Class

End Namespace
