' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.CDeviceManagementInfo.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' What the host knows of one managed device: its address and identity, the credentials to
   ''' reach it, and how each function is loaded.
   ''' </summary>
   <Serializable()> _
   Public Class CDeviceManagementInfo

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
      Public Property SuperRestoreInfo As New CSuperRestoreInfo

      ''' <summary>
      ''' Whether the function is in LoadConfigList and set to be loaded.
      ''' </summary>
      Public Function IsLoadFunction(ByVal func As CEnumDefine.EFunction) As Boolean
         Dim config As CLoadConfig = LoadConfigList.ItemByFunction(func)
         Return config IsNot Nothing AndAlso config.DoLoad
      End Function

      ''' <summary>
      ''' A deep copy: nothing is shared with this object.
      ''' </summary>
      Public Function Copy() As CDeviceManagementInfo
         Using stream As New MemoryStream(ToBytes())
            Return CType(New BinaryFormatter().Deserialize(stream), CDeviceManagementInfo)
         End Using
      End Function

      ''' <summary>
      ''' True when the other object holds the same values, nested objects included.
      ''' </summary>
      Public Overrides Function Equals(ByVal obj As Object) As Boolean
         Dim other As CDeviceManagementInfo = TryCast(obj, CDeviceManagementInfo)
         If other Is Nothing Then
            Return False
         End If
         Return Convert.ToBase64String(ToBytes()) = Convert.ToBase64String(other.ToBytes())
      End Function

      Public Overrides Function GetHashCode() As Integer
         Return Convert.ToBase64String(ToBytes()).GetHashCode()
      End Function

      Private Function ToBytes() As Byte()
         Using stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, Me)
            Return stream.ToArray()
         End Using
      End Function

      ''' <summary>
      ''' The administrator credentials of the device.
      ''' </summary>
      <Serializable()> _
      Public Class CAdminInfo
         Public Property Password As String = ""
         Public Property SavePassword As Boolean
      End Class

      ''' <summary>
      ''' How to reach the device's OpenAPI and with which credentials.
      ''' </summary>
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

      ''' <summary>
      ''' A pending restore of the device from a file.
      ''' </summary>
      <Serializable()> _
      Public Class CSuperRestoreInfo
         Public Property Enable As Boolean
         Public Property FileName As String = ""
      End Class

   End Class

End Namespace
