' Holds the state shared by every panel of the authentication-mode wizard. CWizardControl fills it
' before the dialog opens, and panels read or replace its device, management info and template
' list. The log file name is fixed when the object is built. The public fields carry the folder
' paths, key, message title, success flag and API error text between panels and the caller.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v2.Library
Imports DRADEVIO.bt.psa.v2.Library.AppSetting
Namespace GUI.Main.ChangeAuthMode
Public Class CWizardSetting

#Region " Private Variable "

    Private m_ManagementInfo As CDeviceManagementInfo
    ''' <summary>
    ''' Stays Nothing until the Device property is assigned, so panels reading it before then will
    ''' fail.
    ''' </summary>
    Private m_Device As v4.DataObjectV511s.CDevice
    Private m_AuthTemplateList As CAuthSettingCollection
    ''' <summary>
    ''' Starts at 0, and neither the field nor its property checks it against the template list's
    ''' size.
    ''' </summary>
    Private m_SelectedIndex As Integer = 0
    Private m_logFileName As String

#End Region

#Region " Public Variable "

    ''' <summary>
    ''' Stays False unless some code in the wizard sets it.
    ''' </summary>
    Public EndWithSuccess As Boolean = False
    Public LogFolderPath As String
    Public DataFolderPath As String
    Public CryptoKey As String
    Public MessageBoxTitle As String
    ''' <summary>
    ''' Starts as an empty string instead of Nothing, so it can be shown or compared without a null
    ''' check.
    ''' </summary>
    Public OpenApiErrorInfo As String = ""

#End Region

#Region " Constructor "

    Public Sub New(ByVal _AuthTemplateList As CAuthSettingCollection)
        ' The file name is taken once at construction, so every panel logs to the same file unless
        ' LogFilename is reassigned.
        m_logFileName = CInterfaceUtility.GetLogFileName

        ' Keeps the caller's collection reference, not a copy, so changes through AuthTemplateList
        ' affect that same collection.
        m_AuthTemplateList = _AuthTemplateList
    End Sub

#End Region

#Region " Properties "

    Public Property ManagementInfo() As CDeviceManagementInfo
        Get
            Return m_ManagementInfo
        End Get
        Set(ByVal Value As CDeviceManagementInfo)
            m_ManagementInfo = Value
        End Set
    End Property

    Public Property AuthTemplateList() As CAuthSettingCollection
        Get
            Return m_AuthTemplateList
        End Get
        Set(ByVal Value As CAuthSettingCollection)
            m_AuthTemplateList = Value
        End Set
    End Property

    ''' <summary>
    ''' 選択している機種のインデックス
    ''' </summary>
    Public Property SelectedIndex() As Integer
        Get
            Return Me.m_SelectedIndex
        End Get
        Set(ByVal value As Integer)
            Me.m_SelectedIndex = value
        End Set
    End Property

    Public Property LogFilename() As String
        Get
            Return Me.m_logFileName
        End Get
        Set(ByVal Value As String)
            Me.m_logFileName = Value
        End Set
    End Property

    ''' <summary>デバイスクラス</summary>
    Public Property Device() As v4.DataObjectV511s.CDevice
        Get
            Return Me.m_Device
        End Get
        Set(ByVal value As v4.DataObjectV511s.CDevice)
            Me.m_Device = value
        End Set
    End Property

#End Region

End Class
End Namespace
