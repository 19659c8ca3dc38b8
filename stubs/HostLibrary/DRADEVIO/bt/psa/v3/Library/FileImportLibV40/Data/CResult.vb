' Stand-in for the host library DRADEVIO.bt.psa.v3.Library.FileImportLibV40 (import of address, user and department files): Data.CResult.
Namespace DRADEVIO.bt.psa.v3.Library.FileImportLibV40.Data

   ''' <summary>
   ''' The entries an import took and how it ended. Status holds a Constant.Fixed.EStatus (or the
   ''' FileImportLib status carried over by SetV3DataObject, which shares its numbers).
   ''' </summary>
   Public Class CResult

      Public Property Status As Object = Constant.Fixed.EStatus.CANCEL
      Public Property DeviceData As Info.Parameter.CDeviceData = New Info.Parameter.CDeviceData
      Public Property FileClass As Constant.Fixed.EFileClass
      Public Property LimitListSelect As Info.Parameter.ELimitListSelect

      Public Sub SetV3DataObject(ByVal result As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CResult)
         Me.Status = CType(CInt(result.Status), Constant.Fixed.EStatus)
      End Sub

   End Class

End Namespace
