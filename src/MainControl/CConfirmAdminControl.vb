' Confirms administrator access to a device by passing the management info, log folder, and the
' plugin's data folder and crypto key to an SDK controller, then keeping its outcome. On success,
' the controller's device and management info replace the stored ones. On failure, its error codes
' are kept instead.
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.PublicInterface

Namespace MainControl
    Public Class CConfirmAdminControl

        Private m_Phase2Plugin As CCtrPh10Plugin

        Private m_DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Private m_Device As v4.DataObjectV511s.CDevice
        Private m_LogFolderPath As String
        Private m_LoadResult As Boolean
        Private m_LastSdkError As Integer
        Private m_LastError As SdkLibV511s.ComSequence.CSdkSequence.ESDKLIBERROR

        ''' <summary>
        ''' Private, so an instance can only be built with the management info, log folder and
        ''' plugin it needs.
        ''' </summary>
        Private Sub New()
        End Sub

        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo,
         ByVal _LogFolderPath As String, ByVal _Phase2Plugin As CCtrPh10Plugin)
            m_LogFolderPath = _LogFolderPath
            m_DeviceManagementInfo = _DeviceManagementInfo
            m_Phase2Plugin = _Phase2Plugin
        End Sub

        Public Function Execute(ByVal password As String) As Boolean
            m_DeviceManagementInfo.AdminInfo.Password = password
            ' With local file management no check runs, so the value returned is whatever the last
            ' run left, or False if none has run.
            If m_DeviceManagementInfo.IsLocalFileManagement Then
            Else
                ConfirmAdminExecute()
            End If

            Return m_LoadResult
        End Function

        Public Function Execute() As Boolean
            ConfirmAdminExecute()
            Return m_LoadResult
        End Function

        Private Sub ConfirmAdminExecute()
            Dim confirmAdminCtrl As New SdkLibV511s.PublicInterface.CConfirmAdminController(m_LogFolderPath, m_Phase2Plugin.DataFolderPath,
                m_Phase2Plugin.CryptoKey, m_DeviceManagementInfo)
            confirmAdminCtrl.Execute()
            m_LoadResult = confirmAdminCtrl.LoadResult
            If m_LoadResult Then
                m_Device = confirmAdminCtrl.Device
                ' Replacing the stored info means later calls and the DeviceManagementInfo
                ' property see the controller's version, not the object given to the constructor.
                m_DeviceManagementInfo = confirmAdminCtrl.DeviceManagementInfo
            Else
                m_LastSdkError = confirmAdminCtrl.LastSdkError
                m_LastError = confirmAdminCtrl.LastError
            End If

        End Sub

        Public ReadOnly Property DeviceManagementInfo() As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
            Get
                Return m_DeviceManagementInfo
            End Get
        End Property

    End Class
End Namespace
