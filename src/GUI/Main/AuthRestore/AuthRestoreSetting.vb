' Holds the options and results shared by the auth-restore wizard panels. The device data,
' management info, paths, crypto key and restore flags go in, and the progress panel writes back
' the result, log file name, device data and error code. Two properties tie the auth-device flags
' together, forcing CanRestoreAuthDevice off when the feature is disabled or a conflict is set.
Namespace GUI.Main.AuthRestore
Public Class AuthRestoreSetting

    Private m_ManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    Private m_Device As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
    Private m_SelectedIndex As Integer = 0
    Private m_logFileName As String = ""

    ''' <summary>
    ''' Stays at its default unless a failed run reports a nonzero SDK error.
    ''' </summary>
    Public LastErrorInfo As DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence.CSdkSequence.ESDKLIBERROR
    '暗号キー
    Public CryptoKey As String
    '登録対象機器の認証デバイス設定を復元するか
    Public CanRestoreAuthCounter As Boolean = True
    '登録対象機器のリファレンスライセンス設定を復元するか
    Public CanRestoreReferLicence As Boolean = True
    '第4引数 書込データ取得用のファイルを保持するフォルダのパス
    Public DataFolderPath As String
    '指定デバイスマネージメントデータを使用して復元実行の成否
    Public EndWithSuccess As Boolean = False
    Public LogFolderPath As String
    Public MessageBoxTitle As String
    Public OpenApiErrorInfo As String = ""
    '登録対象機器に認証デバイスを登録するか
    Public CanRestoreAuthDevice As Boolean = True
    '認証デバイス機能を使用可能にするかを指定
    Public CanUseAuthDevice As Boolean = False
    '認証デバイスがオーナー、administrator、バックアップのデバイスと重複していた場合に
    '復元処理を行うか
    Public IsDeviceConflict As Boolean = False

#Region "プロパティ"

    ''' <summary>
    ''' Setting False also clears CanRestoreAuthDevice. Setting True leaves it as it was, so
    ''' enabling again does not bring back an earlier True.
    ''' </summary>
    Public Property EnableAuthDevice() As Boolean
        Get
            Return CanUseAuthDevice
        End Get
        Set(ByVal value As Boolean)
            CanUseAuthDevice = value
            If value = False Then CanRestoreAuthDevice = value
        End Set
    End Property

    ''' <summary>
    ''' Setting True clears CanRestoreAuthDevice; setting False leaves it unchanged.
    ''' </summary>
    Public Property DeviceConflict() As Boolean
        Get
            Return IsDeviceConflict
        End Get
        Set(ByVal value As Boolean)
            IsDeviceConflict = value
            If value = True Then CanRestoreAuthDevice = Not value
        End Set
    End Property

    Public Property Device() As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
        Get
            Return m_Device
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
            m_Device = value
        End Set
    End Property

    Public Property LogFilename() As String
        Get
            Return m_logFileName
        End Get
        Set(ByVal value As String)
            m_logFileName = value
        End Set
    End Property

    Public Property ManagementInfo() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Get
            Return m_ManagementInfo
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo)
            m_ManagementInfo = value
        End Set
    End Property

    Public Property SelectedIndex() As Integer
        Get
            Return m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            m_SelectedIndex = value
        End Set
    End Property

#End Region

    Public Sub New()
        ' The log file name starts from the application's default and is overwritten by the
        ' progress panel's taskEnd with the sequence's own log file name.
        m_logFileName = DRADEVIO.bt.psa.v2.Library.AppSetting.CInterfaceUtility.GetLogFileName()
    End Sub

End Class
End Namespace
