Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

Namespace GUI.Main.SuperRestore
''' <summary>
''' Restores a device from the backup file named in SuperRestoreInfo before its window opens:
''' Init reads the backup, Execute writes its authentication settings to the device (or the local
''' file) and switches the restore off.
''' </summary>
Public Class CSuperRestoreControl

    Private m_Setting As CSuperRestoreSetting

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _LogFolderPath As String, _
                   ByVal _DataFolderPath As String, ByVal _HelpFolderPath As String)
        m_Setting = New CSuperRestoreSetting
        With m_Setting
            .ManagementInfo = _DeviceManagementInfo.Copy
            .LogFolderPath = _LogFolderPath
            .DataFolderPath = _DataFolderPath
        End With
    End Sub

    ''' <summary>復元後のデバイス管理台帳情報</summary>
    Public ReadOnly Property DeviceManagementInfo() As CDeviceManagementInfo
        Get
            Return m_Setting.ManagementInfo
        End Get
    End Property

    ''' <summary>
    ''' Reads the backup file; a name without a folder is taken from the data folder. False when
    ''' the file cannot be read with the key.
    ''' </summary>
    Public Function Init(ByVal _DataFolderPath As String, ByVal _CryptoKey As String) As Boolean
        Dim fileName As String = m_Setting.ManagementInfo.SuperRestoreInfo.FileName
        If String.IsNullOrEmpty(fileName) Then Return False
        If Not System.IO.Path.IsPathRooted(fileName) Then
            fileName = _DataFolderPath & "\" & fileName
        End If
        m_Setting.CryptoKey = _CryptoKey
        m_Setting.Device = MainControl.CLocalFileConctol.GetDeviceData(fileName, _CryptoKey)
        If m_Setting.Device Is Nothing Then Return False
        ' A backup holds the settings as read (DeviceDataB02); they are the ones written.
        m_Setting.Device.DeviceData = m_Setting.Device.DeviceDataB02
        Return True
    End Function

    ''' <summary>
    ''' Writes the backup's authentication settings, counters, reference rights and auth devices;
    ''' on success the restore is switched off in DeviceManagementInfo and the cache file written.
    ''' </summary>
    Public Function Execute() As Boolean
        Dim sequence As IComExecutable
        With m_Setting
            If .ManagementInfo.IsLocalFileManagement Then
                sequence = New CAuthRestoreWriteLocal(.Device, .LogFolderPath, .DataFolderPath, .CryptoKey, True, True, True, True)
            Else
                sequence = New CAuthRestoreWriteSequence(.Device, .LogFolderPath, .DataFolderPath, .CryptoKey, True, True, True, True)
            End If
            sequence.DeviceManagementInfo = .ManagementInfo
            sequence.Execute()

            .EndWithSuccess = sequence.ExecuteResult
            .LogFilename = sequence.LogFileName
            If Not .EndWithSuccess Then
                .OpenApiErrorInfo = sequence.LastOpenAPIErrorDetail
                Dim oMessage As New Library.CMessageBox(Library.CResource.GetResource("GUI.Main.SuperRestore.Title_Restore", "", ""), .LogFilename)
                oMessage.ShowErrorMsg("Message_WriteError", .OpenApiErrorInfo)
                Return False
            End If

            .ManagementInfo = sequence.DeviceManagementInfo.Copy
            .ManagementInfo.SuperRestoreInfo.Enable = False
            .ManagementInfo.SuperRestoreInfo.FileName = ""
            MainControl.CLocalFileConctol.WriteToCacheFile(.ManagementInfo, sequence.Device, .DataFolderPath & "\" & .ManagementInfo.LocalFileName, .CryptoKey)
        End With
        Return True
    End Function

End Class
End Namespace
