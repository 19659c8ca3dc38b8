Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Namespace GUI.Main.ChangeCounterArea
''' <summary>
''' Builds the shared wizard setting (the one of ChangeAuthMode) and shows the counter area wizard
''' modally over the parent form.
''' </summary>
Public Class CWizardControl

    Private m_WizardSetting As ChangeAuthMode.CWizardSetting
    Private m_ParentForm As Form
    Private m_HelpFolderPath As String

    ''' <summary>コンストラクタ</summary>
    ''' <param name="_DeviceManagementInfo">デバイス管理台帳情報</param>
    ''' <param name="_Device">デバイスデータ</param>
    ''' <param name="_Parent">親フォーム</param>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                   ByVal _Device As v4.DataObjectV511s.CDevice, _
                   ByVal _Parent As Form, ByVal _LogFolderPath As String, ByVal _DataFolderPath As String, ByVal _CryptoKey As String, ByVal _MessageBoxTitle As String, ByVal _HelpFolderPath As String)
        Me.m_ParentForm = _Parent
        ' This wizard chooses no authentication template.
        Me.m_WizardSetting = New ChangeAuthMode.CWizardSetting(Nothing)
        ' The wizard edits copies; callers read the outcome through ResultDevice and
        ' ResultManagementInfo.
        Me.m_WizardSetting.ManagementInfo = _DeviceManagementInfo.Copy()
        Me.m_WizardSetting.Device = _Device.Copy()
        Me.m_WizardSetting.LogFolderPath = _LogFolderPath
        Me.m_WizardSetting.DataFolderPath = _DataFolderPath
        Me.m_WizardSetting.CryptoKey = _CryptoKey
        Me.m_WizardSetting.MessageBoxTitle = _MessageBoxTitle
        Me.m_HelpFolderPath = _HelpFolderPath
    End Sub

    ''' <summary>ウィザード実行</summary>
    ''' <returns>書込みに成功した場合True</returns>
    Public Function Execute() As Boolean
        Using mainWizard As FWizardMain = New FWizardMain(Me.m_HelpFolderPath)
            mainWizard.WizardSetting = Me.m_WizardSetting
            mainWizard.StartPosition = FormStartPosition.CenterParent
            If mainWizard.ShowDialog(Me.m_ParentForm) <> DialogResult.OK Then Return False
            Me.m_WizardSetting = mainWizard.WizardSetting
        End Using
        Return Me.m_WizardSetting.EndWithSuccess
    End Function

    ''' <summary>デバイスデータ</summary>
    ReadOnly Property ResultDevice() As v4.DataObjectV511s.CDevice
        Get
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
