' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): PublicInterface.CLoadController.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.PublicInterface

   ''' <summary>
   ''' Loads a printer's settings: Device gets them in DeviceData, DeviceDataB01 and
   ''' DeviceDataB02, DeviceManagementInfo a copy of the caller's. A cancel (an abort of the
   ''' loading thread) gives esdklibDeviceLoadCancel.
   ''' </summary>
   Public Class CLoadController
      Inherits CSdkSequence

      Private m_SysOID_Collection As CDeviceKeyCollection

      Public Sub New(ByVal logFolderPath As String, ByVal dataFolderPath As String, ByVal cryptoKey As String,
                     ByVal deviceManagementInfo As CDeviceManagementInfo, ByVal parent As Form,
                     ByVal ignoreStartLoading As Boolean, ByVal showObserveMessage As Boolean, ByVal reload As Boolean)
         MyBase.New(logFolderPath, dataFolderPath, cryptoKey)
         Me.DeviceManagementInfo = deviceManagementInfo
         m_Parent = parent
      End Sub

      ''' <summary>The device models the caller handles.</summary>
      Public Property SysOID_Collection() As CDeviceKeyCollection
         Get
            Return m_SysOID_Collection
         End Get
         Set(ByVal value As CDeviceKeyCollection)
            m_SysOID_Collection = value
         End Set
      End Property

      Public Overrides Sub Execute()
         Access(Function(printer As CStandInPrinter)
                   m_Device = printer.Read()
                   DeviceManagementInfo = DeviceManagementInfo.Copy()
                   Return True
                End Function, ESDKLIBERROR.esdklibDeviceLoadCancel)
      End Sub

   End Class

End Namespace
