' Entry point for running the restore wizard. The constructor packs the management info, device,
' folder paths, crypto key, message title and flags into one new AuthRestoreSetting. Execute shows
' AuthRestoreWizard modally over the parent form with that setting. The Result properties then
' read back whatever the wizard left in the same object, so call Execute before reading them.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Main.AuthRestore

#Region "コントロール"
Public Class AuthRestoreControl

    Private m_AuthRestoreSetting As AuthRestoreSetting
    Private m_ParentForm As System.Windows.Forms.Form
    ' ヘルプファイル格納場所
    Private m_HelpFolderPath As String = ""

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                        ByVal _Device As CDevice, ByVal _Parent As System.Windows.Forms.Form, _
                        ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, _
                        ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, _
                        ByVal _HelpFolderPath As String, ByVal _DeviceConflict As Boolean, _
                        ByVal _CanUseAuthDevice As Boolean)

        '親フォームの退避
        m_ParentForm = _Parent
        ' ヘルプフォルダ
        m_HelpFolderPath = _HelpFolderPath

        '設定情報の生成
        m_AuthRestoreSetting = New AuthRestoreSetting
        ' Device is assigned by reference, so ResultDevice returns the caller's own device object.
        With m_AuthRestoreSetting

            '管理情報のコピーを作成
            .ManagementInfo = _DeviceManagementInfo.Copy

            'デバイス情報への参照をコピーする
            .Device = _Device
            .LogFolderPath = _LogFolderPath
            .DataFolderPath = _DataFolderPath
            .CryptoKey = _CryptoKey
            .MessageBoxTitle = _MessageBoxTitle
            .DeviceConflict = _DeviceConflict
            .EnableAuthDevice = _CanUseAuthDevice

        End With


    End Sub


    ''' <summary>
    ''' Returns False only when the dialog ends with Cancel, and True for any other result. Using
    ''' disposes the wizard on both paths, including the early Return.
    ''' </summary>
    Public Function Execute() As Boolean

        Using wizard As New AuthRestoreWizard(m_HelpFolderPath)
        wizard.AuthRestoreSetting = m_AuthRestoreSetting
        ' CenterParent centers on the owner, which is the parent form given to the constructor.
        wizard.StartPosition = FormStartPosition.CenterParent
        'ウィザードを開く
        If wizard.ShowDialog(m_ParentForm) = Windows.Forms.DialogResult.Cancel Then
            Return False
        End If
        End Using

        Return True

    End Function

    Public ReadOnly Property ResultDevice() As CDevice
        Get
            Return m_AuthRestoreSetting.Device
        End Get
    End Property

    Public ReadOnly Property ResultManagementInfo() As CDeviceManagementInfo
        Get
            Return m_AuthRestoreSetting.ManagementInfo
        End Get
    End Property

    ''' <summary>
    ''' 「Read from Referece Rights」選択可能かチェックする
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ResultCanRestoreReferLicence() As Boolean
        Get
            ' Reflects the start-page choice stored in the shared setting; it is read even if the
            ' wizard was cancelled.
            Return m_AuthRestoreSetting.CanRestoreReferLicence
        End Get
    End Property

End Class

#End Region

End Namespace
