' Saves a device's edited settings either to a local data file or to the device itself, then
' reports whether the write worked. WriteDeviceSetting calls executeWrite, which picks
' writeMfpToFile or writeMfpInfo depending on the management info. Both paths record their outcome
' in the shared m_LoadResult flag and may replace m_Device. The device path first runs
' preConvertData over the edited entries, and on failure copies the SDK's error codes into the
' fields behind the LastSdkError, LastError and LastOpenApiError properties.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Control
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.SdkLibV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace MainControl
Partial Public Class CMfpWriteControl


#Region "   Declare  "

#Region "  Const  "
#End Region

#Region "  Member  "

    Private m_DeviceManagementInfo As CDeviceManagementInfo
    Private m_Device As DataObjectV511s.CDevice
    Private m_LogFolderPath As String
    Private m_DataFolderPath As String
    Private m_LoadResult As Boolean
    ''' <summary>
    ''' Set only when a device write fails, so after a success or a local-file write it keeps
    ''' whatever value it held before.
    ''' </summary>
    Private m_LastSdkError As Integer
    Private m_LastError As SdkLibV511s.ComSequence.CSdkSequence.ESDKLIBERROR
    Private m_LastOpenApiError As String
    Private m_CryptoKey As String
    Private m_CreateUserBoxAuto As Boolean
    Private m_BoxNameToUserName As Boolean

    Private m_Parent As GUI.Main.FDeviceView

    Private m_LogFile As String

#End Region

#End Region

#Region "  Props  "

    Public ReadOnly Property LastSdkError As Integer
        Get
            Return m_LastSdkError
        End Get
    End Property

    Public ReadOnly Property LastError As SdkLibV511s.ComSequence.CSdkSequence.ESDKLIBERROR
        Get
            Return m_LastError
        End Get
    End Property

    Public ReadOnly Property LastOpenApiError As String
        Get
            Return m_LastOpenApiError
        End Get
    End Property

#End Region

#Region "  Constructor  "

    ''' <summary>
    ''' The parent form is cast to FDeviceView, so passing any other Form type throws
    ''' InvalidCastException here, while passing Nothing leaves m_Parent as Nothing.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _Device As DataObjectV511s.CDevice, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _CreateUserBoxAuto As Boolean, ByVal _BoxNameToUserName As Boolean, ByVal _Parent As Form)
        Me.m_LogFolderPath = _LogFolderPath
        Me.m_DataFolderPath = _DataFolderPath
        Me.m_Device = _Device
        Me.m_DeviceManagementInfo = _DeviceManagementInfo
        Me.m_CryptoKey = _CryptoKey
        Me.m_CreateUserBoxAuto = _CreateUserBoxAuto
        Me.m_BoxNameToUserName = _BoxNameToUserName
        Me.m_Parent = CType(_Parent, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FDeviceView)
    End Sub

    ''' <summary>
    ''' Returns Nothing on failure and a copy of the device on success, with bolResult set to the
    ''' same outcome as the write.
    ''' </summary>
    Public Function WriteDeviceSetting(ByRef bolResult As Boolean) As DataObjectV511s.CDevice
        bolResult = executeWrite()
        If bolResult Then
            'Replace standardization value (to Device data) after saving to the device
            Utility.CCommon.SettingDefaultCollection(m_Device.DeviceDataB02, m_Device)
            ' Defaults are applied before validation, so the validator checks DeviceDataB02 after
            ' the default values are filled in. DeviceData and DeviceDataB01 are then both filled
            ' from this result.
            Utility.CCommon.AllValidator(m_Device.DeviceDataB02, m_Device)
            'Convert device data to setting data and backup setting file after saving to the devices.
            m_Device.DeviceData = m_Device.DeviceDataB02.Copy()
            m_Device.DeviceDataB01 = m_Device.DeviceDataB02.Copy()
            Return m_Device.Copy()
        End If
        Return Nothing
    End Function

    'Write to the local file or to the device
    Private Function executeWrite() As Boolean
        ' In local mode the file path is taken instead, which never runs preConvertData and never
        ' updates the error fields.
        If m_DeviceManagementInfo.IsLocalFileManagement Then
            writeMfpToFile()
        Else
            writeMfpInfo()
        End If
        Return m_LoadResult
    End Function

    Private Sub writeMfpToFile()

        m_LoadResult = CLocalFileConctol.WriteToLocalFile(m_Device, m_DeviceManagementInfo, m_DataFolderPath, m_CryptoKey, Me.m_CreateUserBoxAuto)
        ' The device is reloaded from the data folder even when WriteToLocalFile returned False,
        ' so m_Device always reflects what is on disk afterwards.
        m_Device = CLocalFileConctol.LoadLocalFile(m_DataFolderPath, m_DeviceManagementInfo, m_CryptoKey)

    End Sub

    Private Sub writeMfpInfo()

        ' Runs before the write controller is created, so the controller receives device data
        ' whose edited entries have already been converted.
        preConvertData(m_Device.DeviceData)

        'Execute Write
        Dim oWriteController As New SdkLibV511s.PublicInterface.CWriteController(m_LogFolderPath, m_DataFolderPath, m_CryptoKey, m_Device, m_DeviceManagementInfo, Me.m_CreateUserBoxAuto, Me.m_BoxNameToUserName, Me.m_Parent)
        oWriteController.Execute()
        Me.m_LoadResult = oWriteController.LoadResult
        ' The device and management info are taken from the controller only on success. On failure
        ' the pre-write m_Device stays in place, including any changes preConvertData made.
        If m_LoadResult Then
            'Write Sucessful 
            m_Device = oWriteController.Device
            m_DeviceManagementInfo = oWriteController.DeviceManagementInfo
        Else
            'Write Fail 
            m_LastSdkError = oWriteController.LastSdkError
            m_LastError = oWriteController.LastError
            m_LastOpenApiError = oWriteController.LastOpenApiError
        End If

    End Sub

    Private Sub preConvertData(ByVal targetData As DataObjectV511s.Device.CDeviceData)
        'convert unicode
        Dim nEditFlag As Common.CEnumDefine.EEditFlag

        For i As Integer = 0 To targetData.Address.AbbrCollection.Count - 1
            nEditFlag = targetData.Address.AbbrCollection(i).EditFlag
            ' Only entries flagged Add or Edited are converted. For example, among three
            ' abbreviations flagged Add, None and Edited, the first and third are passed to
            ' UpdateSmbData.
            If nEditFlag = Common.CEnumDefine.EEditFlag.Add OrElse nEditFlag = Common.CEnumDefine.EEditFlag.Edited Then
                CAddressSetting.UpdateSmbData(targetData.Address.AbbrCollection(i).SendConfiguration.AddressInfo)
            End If
        Next

        For j As Integer = 0 To targetData.Address.ProgramKeyCollection.Count - 1
            nEditFlag = targetData.Address.ProgramKeyCollection(j).EditFlag
            If nEditFlag = Common.CEnumDefine.EEditFlag.Add OrElse nEditFlag = Common.CEnumDefine.EEditFlag.Edited Then
                CAddressSetting.UpdateSmbData(targetData.Address.ProgramKeyCollection(j).SendConfiguration.AddressInfo)
            End If
        Next

        ' Unlike the address loops, authentication is converted only when flagged Edited, not Add.
        If targetData.Authentication.AuthSetting.EditFlag = Common.CEnumDefine.EEditFlag.Edited Then
            CAuthSetting.UpdateSmbData(targetData.Authentication.AuthSetting)
        End If

        ' The Windows network settings are converted only when the TemplateBox function is loaded,
        ' whatever their edit state.
        If m_DeviceManagementInfo.IsLoadFunction(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.TemplateBox) Then
            CAdmin.UpdateSmbData(targetData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)
        End If

    End Sub

#End Region

#Region "   Properties  "
    Public ReadOnly Property LogFile() As String
        Get
            ' Returns an empty string rather than Nothing when no log file name has been assigned.
            If Me.m_LogFile Is Nothing Then
                Me.m_LogFile = ""
            End If
            Return Me.m_LogFile
        End Get
    End Property
#End Region

#Region "   Event declaration  "
    Public Event OnNextLocal(ByVal sender As Double)
#End Region

End Class
End Namespace
