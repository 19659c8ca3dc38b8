' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.CDetailInfoLoadSequence.
Imports System.IO
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' Detail information of a device managed in a local file (no printer is reached).
   ''' </summary>
   Public Class CDetailInfoLoadSequence

      Private m_DataFolderPath As String
      Private m_DeviceManagementInfo As CDeviceManagementInfo
      Private m_Parent As Form

      Public Sub New(ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal ignoreStartLoading As Boolean, ByVal showObserveMessage As Boolean, ByVal reload As Boolean)
         m_DataFolderPath = dataFolderPath
      End Sub

      Public Property DeviceManagementInfo() As CDeviceManagementInfo
         Get
            Return m_DeviceManagementInfo
         End Get
         Set(ByVal value As CDeviceManagementInfo)
            m_DeviceManagementInfo = value
         End Set
      End Property

      Public Property Parent() As Form
         Get
            Return m_Parent
         End Get
         Set(ByVal value As Form)
            m_Parent = value
         End Set
      End Property

      ''' <summary>
      ''' Makes the definition folder a local load works in (data folder's
      ''' Define\CtrPh10Plugin\WSDL); the definitions shipped there are the stand-in's whole
      ''' description of the device, so nothing is added to them.
      ''' </summary>
      Public Sub ExtractforLacal()
         Directory.CreateDirectory(Path.Combine(m_DataFolderPath, "Define\CtrPh10Plugin\WSDL"))
      End Sub

   End Class

End Namespace
