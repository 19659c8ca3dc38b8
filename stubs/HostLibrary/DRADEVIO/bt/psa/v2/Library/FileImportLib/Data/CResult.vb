' Stand-in for the host library DRADEVIO.bt.psa.v2.Library.FileImportLib (the host's file import): Data.CResult.
Namespace DRADEVIO.bt.psa.v2.Library.FileImportLib.Data

   ''' <summary>
   ''' What the host read from the chosen file: the devices it held, each under its data format
   ''' key (CDevice.Key), and the v2.0 form of the file's device as DataObject.
   ''' </summary>
   Public Class CResult

      Private ReadOnly m_Devices As New Dictionary(Of String, Object)

      Public Property Status As Constant.Fixed.EStatus = Constant.Fixed.EStatus.Cancel
      Public Property DataObject As DRADEVIO.bt.psa.v2.DataObject.CDevice = New DRADEVIO.bt.psa.v2.DataObject.CDevice

      Public Sub AddDevice(ByVal key As String, ByVal device As Object)
         m_Devices(key) = device
      End Sub

      Public Function ContainsDevice(ByVal key As String) As Boolean
         Return key IsNot Nothing AndAlso m_Devices.ContainsKey(key)
      End Function

      Public Function GetDevice(ByVal key As String) As Object
         If Not ContainsDevice(key) Then Return Nothing
         Return m_Devices(key)
      End Function

   End Class

End Namespace
