' Wizard page shown just before the new authentication mode is written, displaying the current
' mode beside the new one. When the page loads it reads the device from the shared CWizardSetting.
' The mode from DeviceDataB02 goes into the before box and the mode from DeviceData into the after
' box. Both texts come from CWizardResource. Next is relabelled as the write-start button and
' Back, Next and Cancel stay enabled, while DoNext itself does no work and always lets the wizard
' move on.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.SystemAuth
Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteStartPanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
		MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。
        InitControl()
    End Sub

#End Region

#Region " IWizardPanel "
    ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            ' An empty caption is returned here, so the host decides what Cancel shows.
            Return ""
        End Get
    End Property

    ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return CResource.GetResource("btnWriteStart_AcsD", "", "")
        End Get
    End Property

    ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return True
        End Get
    End Property

    ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' Must be assigned before the panel loads, since myInit dereferences it during the Load event.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    ''' <summary>
    ''' ウィザード情報を渡す
    ''' </summary>
    Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return Me.m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            Me.m_WizardSetting = Value
        End Set
    End Property

    Public Event OnButtonEnableChanged As IWizardPanel.OnButtonEnableChangedEventHandler Implements IWizardPanel.OnButtonEnableChanged
#End Region

    Private Sub myInit()
        ' Server type is read only from DeviceDataB02 and reused for both boxes, so the after text
        ' follows the current device's connection type.
        Dim bIsAuthTypeServer As Boolean = Me.IsAuthTypeServer(Me.m_WizardSetting.Device.DeviceDataB02)

        Me.txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression(Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting, bIsAuthTypeServer)
        ' DeviceData holds the mode to be written, so this box shows the result the write will
        ' produce.
        Me.txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression(Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting, bIsAuthTypeServer)
    End Sub

    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate) As Boolean
    End Function


#Region " Private Variable "

    Private m_ListViewControl As v2.Library.GUI.ListViewLibrary.CListViewControl

#End Region

#Region " Private Method "
    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the boxes at Load rather than in the constructor lets the host set WizardSetting
        ' first.
        Me.myInit()
    End Sub

    ''' <summary>
	''' コントロールの初期化
	''' </summary>
	''' <remarks></remarks>
	Private Sub InitControl()
		'リソースから文字列を読み込みコントロールに設定します。
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
	End Sub

    ''' <summary>
    ''' 次へボタンを押したときの処理
    ''' </summary>
    ''' <returns>成功した場合 True</returns>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        ' Always True, so pressing Next never blocks here; any writing must happen elsewhere in
        ' the wizard.
        Return True
    End Function

    ''' <summary>
    ''' 接続位置タイプが"Server"か調べる
    ''' </summary>
    Private Function IsAuthTypeServer(ByVal objDeviceData As DataObjectV511s.Device.CDeviceData) As Boolean

        ' Only the exact string "Server" counts; a Nothing AuthType compares equal to an empty
        ' string in VB and gives False.
        If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        End If
        Return False
    End Function

#End Region

End Class
End Namespace
