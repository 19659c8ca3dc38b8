' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CChangeCounterWriteLocal.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' The local-file form of CChangeCounterWriteSequence: no printer is reached; Device is the given
   ''' device with its DeviceData, as written, in DeviceDataB01 and DeviceDataB02 (the wizard
   ''' then saves it to the local file).
   ''' </summary>
   Public Class CChangeCounterWriteLocal
      Inherits CSdkSequence

      Public Sub New(ByVal device As CDevice, ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         m_Device = device
      End Sub

      Public Overrides Sub Execute()
         Local(Function()
                  m_Device = m_Device.Copy()
                  m_Device.DeviceDataB01 = CStandInPrinter.Settled(m_Device.DeviceData)
                  m_Device.DeviceDataB02 = m_Device.DeviceDataB01.Copy()
                  Return True
               End Function)
      End Sub

   End Class

End Namespace
