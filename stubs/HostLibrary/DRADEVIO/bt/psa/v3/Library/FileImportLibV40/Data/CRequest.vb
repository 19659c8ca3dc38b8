' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Data.CRequest.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data

   ''' <summary>
   ''' What the plug-in asks the import for: the file import request the host has answered
   ''' (SetV3DataObject), the send modes and card reader of the device, and the entries the
   ''' plug-in has already taken from a backup file (ImportData).
   ''' </summary>
   Public Class CRequest

      Public Property FileRequest As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest = New DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest
      Public Property AbbrRequestItems As CAbbrRequestItems = New CAbbrRequestItems
      Public Property ImportData As CImportData = New CImportData
      Public Property CardType As Constant.Fixed.ECardType
      ''' <summary>False drops the users' card data.</summary>
      Public Property IsImportCardId As Boolean

      Public Sub SetV3DataObject(ByVal request As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest)
         Me.FileRequest = request
      End Sub

      Public Class CAbbrRequestItems
         Public Property SendModeOptions As CSendModeOptions = New CSendModeOptions

         ''' <summary>
         ''' The send modes of v3 and later that the device supports (the older ones are in
         ''' FileRequest).
         ''' </summary>
         Public Class CSendModeOptions
            Public Property IPAddressFax As Boolean
            Public Property SipFax As Boolean
            Public Property WebDav As Boolean
         End Class
      End Class

      Public Class CImportData
         Public Property DeviceData As Info.Parameter.CDeviceData = New Info.Parameter.CDeviceData
      End Class

   End Class

End Namespace
