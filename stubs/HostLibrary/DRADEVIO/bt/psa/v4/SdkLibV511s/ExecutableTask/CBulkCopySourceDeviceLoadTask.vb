' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ExecutableTask.CBulkCopySourceDeviceLoadTask.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ExecutableTask

   ''' <summary>
   ''' The host's bulk-copy task that loads the source printer (of DeviceManagementInfo) like
   ''' CLoadController, without a window, logging to the log file the host names.
   ''' </summary>
   Public Class CBulkCopySourceDeviceLoadTask
      Inherits CSdkSequence
      Implements IExecutableTask

      Public Sub New(ByVal logFolderPath As String, ByVal logFileName As String, ByVal dataFolderPath As String, ByVal cryptoKey As String)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         m_LogFileName = logFileName
      End Sub

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   m_Device = printer.Read()
                   DeviceManagementInfo = DeviceManagementInfo.Copy()
                   Return True
                End Function, ESDKLIBERROR.esdklibDeviceLoadCancel)
      End Sub

   End Class

End Namespace
