' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CChangeCounterWriteSequence.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' Writes the new counter area (the wizard's device data) to the printer of DeviceManagementInfo; Device is then
   ''' the given device with the printer's new settings in DeviceDataB01 and DeviceDataB02.
   ''' </summary>
   Public Class CChangeCounterWriteSequence
      Inherits CSdkSequence

      Public Sub New(ByVal device As CDevice, ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         m_Device = device
      End Sub

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   printer.Store(m_Device.DeviceData)
                   m_Device = m_Device.Copy()
                   m_Device.DeviceDataB01 = printer.Device.DeviceData.Copy()
                   m_Device.DeviceDataB02 = printer.Device.DeviceData.Copy()
                   Return True
                End Function, ESDKLIBERROR.DLGLB_USER_CANCEL)
      End Sub

   End Class

End Namespace
