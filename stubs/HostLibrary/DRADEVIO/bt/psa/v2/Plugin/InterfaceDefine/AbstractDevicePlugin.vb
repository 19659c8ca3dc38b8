' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): AbstractDevicePlugin.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine

   ''' <summary>
   ''' The base class of a device plug-in. The host sets the folders, crypto key, templates and
   ''' the target device, then asks for the device window. What the plug-in hands back to the
   ''' host (changed device information, closing) is raised as events here; the clipboard is
   ''' kept here.
   ''' </summary>
   Public MustInherit Class AbstractDevicePlugin

      ''' <summary>The host's clipboard, shared by every plug-in the host loads.</summary>
      Private Shared s_Clipboard As Transfer.CDragData

      ''' <summary>The managed device this plug-in works on.</summary>
      Protected m_TargetDeviceManagementInfo As DeviceManagement.CDeviceManagementInfo

      ''' <summary>Raised when the plug-in reports changed device information (last access dates).</summary>
      Public Event DeviceManagementChanged(ByVal sender As Object, ByVal info As DeviceManagement.CDeviceManagementInfo)
      ''' <summary>Raised when the plug-in's window for a device closes.</summary>
      Public Event PluginClosed(ByVal sender As Object, ByVal macAddress As String, ByVal hostAddress As String)

#Region "What the host sets"
      ''' <summary>The data folder, ending with a path separator.</summary>
      Public Property DataFolderPath As String
      Public Property LogFolderPath As String
      ''' <summary>The help folder, without a trailing separator.</summary>
      Public Property HelpFolderPath As String
      ''' <summary>The key of the encrypted device files.</summary>
      Public Property CryptoKey As String
      Public Property MessageBoxTitle As String
      Public Property TargetDeviceKeyCollection As CDeviceKeyCollection
      Public Property Template As Global.DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate
      Public Property AppOptionInfo As AppOption.CAppOption

      Public Property TargetDeviceManagementInfo As DeviceManagement.CDeviceManagementInfo
         Get
            Return m_TargetDeviceManagementInfo
         End Get
         Set(ByVal value As DeviceManagement.CDeviceManagementInfo)
            m_TargetDeviceManagementInfo = value
         End Set
      End Property
#End Region

#Region "What the host calls"
      ''' <summary>
      ''' The plug-in's window for the target device.
      ''' </summary>
      Public Function GetDeviceInfoForm() As Form
         Return GetDeviceInfoFormImpl()
      End Function

      ''' <summary>
      ''' The device models the plug-in supports.
      ''' </summary>
      Public Function GetTargetKeyCollection() As CDeviceKeyCollection
         Return GetTargetKeyCollectionImpl()
      End Function

      Protected MustOverride Function GetDeviceInfoFormImpl() As Form
      Protected MustOverride Function GetTargetKeyCollectionImpl() As CDeviceKeyCollection
      Public MustOverride Function SaveLocalFile(ByVal loadFilename As String, ByVal loadCryptoKey As String, ByVal saveFileName As String, ByVal saveCryptoKey As String) As Boolean
      Public MustOverride Function SetMarketAreaDataSource(ByVal _targetCombobox As ComboBox) As ArrayList
      Public MustOverride Function ConfirmAdmin(ByVal password As String, ByVal parentForm As Form) As Boolean
      Public MustOverride Function ChangeAdminPassword(ByVal oldPassword As String, ByVal newPassword As String, ByVal parentForm As Form) As Boolean
      Public MustOverride Function GetDeviceDateTime(ByVal password As String, ByVal parentForm As Form, ByRef outDateTime As DateTime, ByRef outTimeZone As String) As Boolean
      Public MustOverride Function ChangeDeviceDateTime(ByVal password As String, ByVal parentForm As Form, ByVal _SetToLocalPc As Boolean, ByVal _DateTime As DateTime, ByVal _TimeZone As String) As Boolean
      Public MustOverride Function ConvertToV2DataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.CDevice
      Public MustOverride Function ConvertToAllDataFormat(ByVal fileName As String, ByVal cryptoKey As String) As DRADEVIO.bt.psa.v2.DataObject.IDevice()
      Public MustOverride Function GetBulkCopyWriteTask(ByVal _device As DRADEVIO.bt.psa.v2.DataObject.CDevice, ByVal LogFileName As String) As DeviceManagement.IExecutableTask
      Public MustOverride Function GetConfirmAdminWithoutGuiTask() As DeviceManagement.IExecutableTask
      Public MustOverride Function GetBulkCopySourceDeviceLoadTask(ByVal LogFileName As String) As DeviceManagement.IExecutableTask
      Public MustOverride Function GetBulkCopyDestinationConfirm(ByVal LogFileName As String) As DeviceManagement.IExecutableTask
      Public MustOverride Function CanOperateFunction(ByVal _func As CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
      Public MustOverride Function CanOperateFunctionEx(ByVal _func As CEnumDefine.EFunction, ByVal sysOid As String) As Boolean
#End Region

#Region "What the plug-in calls"
      ''' <summary>
      ''' Hands changed device information to the host.
      ''' </summary>
      Public Sub NotifyChangeDeviceManagement(ByVal info As DeviceManagement.CDeviceManagementInfo)
         RaiseEvent DeviceManagementChanged(Me, info)
      End Sub

      ''' <summary>
      ''' Tells the host that the window for the device closed.
      ''' </summary>
      Public Sub ClosePlugin(ByVal macAddress As String, ByVal hostAddress As String)
         RaiseEvent PluginClosed(Me, macAddress, hostAddress)
      End Sub

      ''' <summary>
      ''' Puts data on the host's clipboard, replacing what was there.
      ''' </summary>
      Public Sub AddToClipboard(ByVal data As Transfer.CDragData)
         s_Clipboard = data
      End Sub

      ''' <summary>
      ''' The data on the host's clipboard, or Nothing when it is empty.
      ''' </summary>
      Public Function GetFromClipboard() As Transfer.CDragData
         Return s_Clipboard
      End Function

      ''' <summary>
      ''' The host's file import: asks for the file and reads it with the host's crypto key
      ''' (DRADEVIO.bt.psa.v2.Library.FileImportLib.CFileImportController).
      ''' </summary>
      Public Function FileImportExecute(ByVal request As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest) As DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CResult
         Return New DRADEVIO.bt.psa.v2.Library.FileImportLib.CFileImportController().Execute(request, Me.CryptoKey)
      End Function
#End Region

   End Class

End Namespace
