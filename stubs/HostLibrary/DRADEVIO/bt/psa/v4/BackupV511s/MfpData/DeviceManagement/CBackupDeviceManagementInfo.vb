' Stand-in for the host library DRADEVIO.bt.psa.v4.BackupV511s (encrypted device files): MfpData.DeviceManagement.CBackupDeviceManagementInfo.
Namespace DRADEVIO.bt.psa.v4.BackupV511s.MfpData.DeviceManagement

   ''' <summary>
   ''' The host's information on the device, as kept in a file beside the device's settings.
   ''' </summary>
   <Serializable()> _
   Public Class CBackupDeviceManagementInfo

      Public Property HostAddress As String = ""
      Public Property MacAddress As String = ""
      Public Property RegisterName As String = ""
      Public Property GroupName As String = ""
      Public Property MarketArea As String = ""
      Public Property SysObjectId As String = ""
      Public Property SysName As String = ""
      Public Property ModelName As String = ""
      Public Property FWVersion As String = ""
      Public Property IsLocalFileManagement As Boolean
      Public Property LocalFileName As String = ""
      Public Property AccessLimitOn As Boolean
      Public Property IsSelected1 As Boolean
      Public Property IsSelected2 As Boolean
      Public Property KeyIndex As Integer
      Public Property ShowOnList As Boolean
      Public Property Status As Integer
      Public Property LoadConfigList As New CLoadConfigCollection
      Public Property AccessPermissionList As New CAccessPermissionCollection
      Public Property AdminInfo As New CAdminInfo
      Public Property OpenApiInfo As New COpenApiInfo

      <Serializable()> _
      Public Class CAdminInfo
         Public Property Password As String = ""
      End Class

      <Serializable()> _
      Public Class COpenApiInfo
         Public Property IsConnected As Boolean
         Public Property KMNetHttpdOpenAPiUri As String = ""
         Public Property KMNetHttpdOpenAPiSslUri As String = ""
         Public Property OpenApiUserName As String = ""
         Public Property OpenApiPassword As String = ""
         Public Property SaveOpenApiUserPassword As Boolean
         Public Property Port As Integer
         Public Property SSLOn As Boolean
         Public Property SslPort As Integer
      End Class

   End Class

End Namespace
