' Runs the authentication-mode change wizard as a modal dialog and hands its results back to the
' caller. The constructor packs the template's auth setting list, the Copy() results of the
' management info and the device, and the folder paths, key and title into one CWizardSetting.
' Execute gives that same object to FWizardMain, whose panels read and change it. ResultDevice and
' ResultManagementInfo then read it back, so call the constructor first, then Execute, then the
' Result properties.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Namespace GUI.Main.ChangeAuthMode
Public Class CWizardControl

    ''' <summary>
    ''' The single setting object shared by reference with the dialog, so changes made inside the
    ''' wizard show up in the Result properties.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    Private m_ParentForm As Form
    Private m_HelpFolderPath As String

    ''' <summary>コンストラクタ</summary>
    ''' <param name="_DeviceManagementInfo">デバイス管理台帳情報</param>
    ''' <param name="_Device">デバイスデータ</param>
    ''' <param name="_Template">機種・Serviceテンプレート情報</param>
    ''' <param name="_Parent">親フォーム</param>
    ''' <param name="_LogFolderPath">ログファイルの保存先パス</param>
    ''' <param name="_DataFolderPath">データファイル一時ファイルの保存先パス</param>
    ''' <param name="_MessageBoxTitle">MessageBox表示時のタイトル文字列</param>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                   ByVal _Device As v4.DataObjectV511s.CDevice, _
                   ByVal _Template As v2.Plugin.InterfaceDefine.Template.CTemplate, _
                   ByVal _Parent As Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String)
        Me.m_ParentForm = _Parent
        Me.m_WizardSetting = New CWizardSetting(_Template.AuthSettingTemplateList)
        ' The setting holds what Copy() returns rather than the caller's own instance.
        Me.m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy()
        Me.m_WizardSetting.Device = _Device.Copy()
        Me.m_WizardSetting.LogFolderPath = _LogFolderPath
        Me.m_WizardSetting.DataFolderPath = _DataFolderPath
        Me.m_WizardSetting.CryptoKey = _CryptoKey
        Me.m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
        Me.m_HelpFolderPath = _HelpFolderPath
    End Sub


    ''' <summary>ウィザード実行</summary>
    ''' <returns>成功場合True</returns>
    Public Function Execute() As Boolean
        ' Using disposes the dialog once ShowDialog returns, whether the result is True or False.
        Using mainWizard As FWizardMain = New FWizardMain(Me.m_HelpFolderPath)
            mainWizard.WizardSetting = Me.m_WizardSetting
            mainWizard.StartPosition = FormStartPosition.CenterParent  '中央表示
            ' Only DialogResult.Cancel gives False; OK, Abort or any other result counts as
            ' success.
            If mainWizard.ShowDialog(Me.m_ParentForm) = DialogResult.Cancel Then Return False
            Return True
        End Using
    End Function


    ''' <summary>デバイスデータ</summary>
    ReadOnly Property ResultDevice() As v4.DataObjectV511s.CDevice
        Get
            ' Before Execute this is the object stored by the constructor; afterwards it is
            ' whatever the wizard left in the setting.
            Return Me.m_WizardSetting.Device
        End Get
    End Property

    ''' <summary>デバイス管理台帳情報</summary>
    ReadOnly Property ResultManagementInfo() As CDeviceManagementInfo
        Get
            Return Me.m_WizardSetting.ManagementInfo
        End Get
    End Property

End Class
End Namespace
