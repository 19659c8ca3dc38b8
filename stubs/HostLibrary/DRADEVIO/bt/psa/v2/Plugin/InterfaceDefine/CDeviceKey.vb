' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): CDeviceKey.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

   ''' <summary>
   ''' One device model a plug-in supports.
   ''' </summary>
   <Serializable()> _
   Public Class CDeviceKey

      Private m_SysObjectId As String
      Private m_FirmwareVersion As String
      Private m_DeviceDisplayName As String

      Public Sub New(ByVal sysObjectId As String, ByVal firmwareVersion As String, ByVal deviceDisplayName As String)
         m_SysObjectId = sysObjectId
         m_FirmwareVersion = firmwareVersion
         m_DeviceDisplayName = deviceDisplayName
      End Sub

      Public ReadOnly Property SysObjectId() As String
         Get
            Return m_SysObjectId
         End Get
      End Property

      Public Function Copy() As CDeviceKey
         Return New CDeviceKey(m_SysObjectId, m_FirmwareVersion, m_DeviceDisplayName)
      End Function

   End Class

End Namespace
