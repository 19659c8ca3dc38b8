' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): PublicInterface.CConfirmAdminController.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.PublicInterface

   ''' <summary>
   ''' Logs in to a printer as its administrator with DeviceManagementInfo.AdminInfo.Password:
   ''' LoadResult tells whether the printer took it (else LastError is esdklibAdminAuthError);
   ''' on success Device holds the printer's settings.
   ''' </summary>
   Public Class CConfirmAdminController
      Inherits CSdkSequence

      Public Sub New(ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal deviceManagementInfo As CDeviceManagementInfo)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         Me.DeviceManagementInfo = deviceManagementInfo
      End Sub

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   If Not String.Equals(printer.AdminPassword, DeviceManagementInfo.AdminInfo.Password) Then
                      Fail(ESDKLIBERROR.esdklibAdminAuthError)
                      Return False
                   End If
                   m_Device = printer.Read()
                   DeviceManagementInfo = DeviceManagementInfo.Copy()
                   Return True
                End Function, ESDKLIBERROR.ESDKLIBERROR_USERCANCEL)
      End Sub

   End Class

End Namespace
