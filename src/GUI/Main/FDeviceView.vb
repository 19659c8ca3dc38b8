' Declares the state of a Windows Forms window that implements a plugin action interface and is
' built around a CCtrPh10Plugin instance. It holds the designer's menus, buttons, panels and
' status strip, a set of public parameter key strings, and private fields for the target device,
' error reporting, a worker thread, timers and progress counting. The constructor creates the
' designer controls and only then passes the plugin to myInit. Dispose releases the designer
' component container before the base form's cleanup.
Imports PluginInterface = DRADEVIO.bt.psa.Plugin.InterfaceDefine.PluginInterface
Imports DataObjects = DRADEVIO.bt.psa.DataObject
Imports PSLibrary = DRADEVIO.bt.psa.Library
Imports CommonDefine = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Common.CommonDefine

Imports DRADEVIO.bt.psa.v4.DataObjectV30.DataObject
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports CCtrPh10Plugin = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10Plugin

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction


#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Stays Nothing unless the designer registers non-control components, which is why Dispose
    ''' checks it before use.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods of this class attach with Handles clauses, and assigning a
    ''' new control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pnlButton As System.Windows.Forms.Panel
    Friend WithEvents btnLoad_AcsD As System.Windows.Forms.Button
    Friend WithEvents btnWrite_AcsD As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLoadFromDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWriteToDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLineReadWrite As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromLDAP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromDevice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImportFromFileAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportTrack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportAddress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExportAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLineClose As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditPaste As System.Windows.Forms.ToolStripMenuItem

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from finalization, and managed objects such as
        ' the container must not be touched then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases and releases the form's window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region "変数定義"
    '***************************************************************************************************
    ' 変数定義
    '***************************************************************************************************

    Private m_CtrPh10Plugin As CCtrPh10Plugin
    Private m_ParameterInfo As CParameterInfo
    Private m_DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    Private m_DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
    ''' <summary>
    ''' The array stays Nothing until it is sized, so indexing it before then throws.
    ''' </summary>
    Private m_MfpView() As AbstractMfpView
    Private m_LogFolderPath As String
    Private m_MessageBox As CMessageBox
    ''' <summary>
    ''' Starts at 0 as an Integer default.
    ''' </summary>
    Private m_KeyIndex As Integer

    Private m_CloseCancel As Boolean = False

#Region " Parameter key "
    ' Parameter key
    Public Const DEF_PLUGINID As String = "pluginid"
    ''' <summary>
    ''' The first three keys are lowercase and the rest PascalCase. Public Const values are compiled
    ''' into calling code as literals, so changing a spelling here also requires rebuilding every
    ''' caller that uses it.
    ''' </summary>
    Public Const DEF_EXTENSIONID As String = "extensionid"
    Public Const DEF_ACTIONID As String = "actionid"
    Public Const DEF_WINDOW_STYLE As String = "WindowStyle"
    Public Const DEF_APPLICATION_FOLDER As String = "ApplicationFolder"
    Public Const DEF_APPSYSTEM_FOLDER As String = "AppSystemFolder"
    Public Const DEF_DOCUMENT_FOLDER As String = "DocumentFolder"
    Public Const DEF_PLUGIN_FOLDER As String = "PluginFolder"
    Public Const DEF_IS_GENERIC As String = "IsGeneric"
    Public Const DEF_LANGUAGE As String = "Language"
    Public Const DEF_SMB_HOST_NAME As String = "SmbHostName"
    Public Const DEF_HOST_MAC_ADDRESS As String = "HostMacAddress"
    Public Const DEF_LOGIN_USER_NAME As String = "LoginUserName"
    Public Const DEF_AUTOPROTECT_ENABLE As String = "AutoprotectEnable"
    Public Const DEF_AUTOPROTECT_PASSWORD As String = "AutoprotectPassword"
    Public Const DEF_AUTOPROTECT_TIMEOUT As String = "AutoprotectTimeout"
    Public Const DEF_LDAPSERVER_LIST As String = "LdapServerList"
    Public Const DEF_SNMPSEARCHSETTING_LIST As String = "SnmpSearchSettingList"
#End Region

    ''' <summary>
    ''' Dim at class level is Private, so this field and myThread are visible only inside this form.
    ''' </summary>
    Dim myAccessStatus As Integer
    Dim myThread As System.Threading.Thread

    Private m_TargetDevice As DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
    ''' <summary>
    ''' StringCollection keeps insertion order and allows duplicate strings.
    ''' </summary>
    Private m_TargetDeviceKeyList As System.Collections.Specialized.StringCollection
    Private m_PluginID As String
    Private m_ExtensionID As String
    Private m_ActionID As String
    Private m_ErrorMessage As String = ""
    Private m_Discription1 As String = ""
    ''' <summary>
    ''' This initializer can name a constant declared further down because a Const is fixed at
    ''' compile time. The W and E levels are ordinary instance fields, and instance initializers run
    ''' in declaration order, so an initializer placed here that read them would get Nothing.
    ''' </summary>
    Private m_ErrorLevel As String = DEF_LASTERRORLEVEL_INFOMATION
    Private m_AccessInfoBean As DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
    Private disposedValue As Boolean = False       ' 重複する呼び出しを検出するには


    '画面表示制御用
    Private myTargetFunction As CCtrPh10PluginTypes.FunctionTreeNodeType

    '　プログレスバー用ステップ時間カウンタ
    Private m_StepValue As Integer = 0

    '時間計測
    Private m_ProgressTimer As Threading.Timer
    ''' <summary>
    ''' A System.Threading.Timer raises its callback on a thread-pool thread rather than the UI
    ''' thread, so code run from it has to marshal to the form before touching controls.
    ''' </summary>
    Private m_StartTimer As Threading.Timer

    ''' <summary>
    ''' Both flags start False by default, since they have no initializer.
    ''' </summary>
    Private myTaskEnd As Boolean
    Private myCancelEnd As Boolean
    Private m_ProcessingTime As Integer = 30 '30秒

    Private Const TIMER_INTERVAL As Integer = 100           'integer 
    Private Const PROGRESS_VALUE As Integer = 10
    ''' <summary>
    ''' This is an instance copy of the constant 10, so its value can change per window while
    ''' PROGRESS_VALUE stays fixed.
    ''' </summary>
    Private myPROGRESS_VALUE As Integer = PROGRESS_VALUE    'integer 
    '時間計測
    Private m_TimerInterVal As Integer = TIMER_INTERVAL

    Private m_EnableCancelBtn As Boolean = False

    ''' <summary>
    ''' Both options start False and stay so unless code sets them.
    ''' </summary>
    Private m_autoCreate As Boolean = False
    Private m_boxNameToUserName As Boolean = False

    Private DEF_LASTERRORLEVEL_WARNING As String = "W"
    Private DEF_LASTERRORLEVEL_ERROR As String = "E"
    Private Const DEF_LASTERRORLEVEL_INFOMATION As String = "I"

    'MultiLanguage対応（カルチャー情報の設定）
    Dim myCulture As System.Globalization.CultureInfo

#End Region

#Region " Constructor "
    '***************************************************************************************************
    ' コンストラクタ
    '***************************************************************************************************
    Public Sub New(ByVal _Phase3Plugin As CCtrPh10Plugin)
        ' The base constructor call has to be the first statement of the constructor.
        MyBase.New()

        InitializeComponent()

        ' Runs after InitializeComponent, so the designer controls already exist when the plugin
        ' is passed in.
        myInit(_Phase3Plugin)

    End Sub

#End Region

#Region " Event "
    '***************************************************************************************************
    ' イベント
    '***************************************************************************************************


#End Region


#Region " Variable "
    '***************************************************************************************************
    ' 変数定義
    '***************************************************************************************************
    Private myCanClose As Boolean = False           ' FormClosing時におけ

    ''' <summary>
    ''' Starts at 0 by default.
    ''' </summary>
    Private m_NextProgressValue As Integer

    Private m_MfpAccessIsErrorEnd As Boolean = False 'プログレスバーが85往復するまでTimer内で状態を保持するためのフラグ

    ''' <summary>
    ''' Has the same type as m_DeviceManagementInfo, so it can hold a second reference alongside
    ''' that field.
    ''' </summary>
    Private bkDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
    Private myStatus As String

#End Region


End Class
End Namespace
