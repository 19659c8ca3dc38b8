' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): PublicInterface.CWriteController.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.PublicInterface

   ''' <summary>
   ''' Writes the edits of device.DeviceData to its printer, then reads the printer back: Device
   ''' is the caller's device with the printer's new settings in DeviceDataB01 and DeviceDataB02.
   ''' A cancel (an abort of the writing thread) gives DLGLB_USER_CANCEL and writes nothing.
   ''' </summary>
   Public Class CWriteController
      Inherits CSdkSequence

      Private m_Source As CDevice

      Public Sub New(ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal device As CDevice, ByVal deviceManagementInfo As CDeviceManagementInfo,
                     ByVal createUserBoxAuto As Boolean, ByVal boxNameToUserName As Boolean, ByVal parent As Form)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         m_Source = device
         Me.DeviceManagementInfo = deviceManagementInfo
         m_Parent = parent
      End Sub

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   printer.Store(m_Source.DeviceData)
                   m_Device = m_Source.Copy()
                   m_Device.DeviceDataB01 = printer.Device.DeviceData.Copy()
                   m_Device.DeviceDataB02 = printer.Device.DeviceData.Copy()
                   DeviceManagementInfo = DeviceManagementInfo.Copy()
                   Return True
                End Function, ESDKLIBERROR.DLGLB_USER_CANCEL)
      End Sub

   End Class

End Namespace
