Namespace GUI.Main.SuperRestore
''' <summary>
''' Settings shared by the super restore: the target device's management info, the device read
''' from the backup file, and the outcome of the write.
''' </summary>
Public Class CSuperRestoreSetting

    Public ManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    '復元するバックアップのデバイス
    Public Device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
    Public LogFolderPath As String
    Public DataFolderPath As String
    Public CryptoKey As String
    '復元実行の成否
    Public EndWithSuccess As Boolean = False
    Public LogFilename As String = ""
    Public OpenApiErrorInfo As String = ""

End Class
End Namespace
