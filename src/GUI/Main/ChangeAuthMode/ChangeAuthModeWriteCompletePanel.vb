' Final page of the authentication-mode wizard, showing the outcome of the write recorded in the
' shared CWizardSetting that the wizard frame assigns. On load it takes one of two paths. On
' success it shows the success message with the authentication mode before (from DeviceDataB01)
' and after (from DeviceData). Otherwise it shows the failure message, hides the result panel and,
' for one specific error code, shows an extra error box. The log button opens the write's log file
' through the shell, and Next is the only enabled button.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Resources
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteCompletePanel : Inherits UserControl : Implements GUI.IWizardPanel
    ''' <summary>
    ''' Compared by exact string equality with OpenApiErrorInfo; the write page fills that value
    ''' only for failed device (non-local-file) writes that report a non-empty error detail.
    ''' </summary>
    Private Const OverInspectLogLimit As String = "GeneralOverInspectLogLimit"


#Region "IWizardPanel メンバ"

    ''' <summary>コントロールの初期化</summary>
    Public Sub New()

        '  この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.InitControl()
    End Sub

    ''' <summary>キャンセルボタンの表示名</summary>
    Public ReadOnly Property CaptionCancel() As String Implements GUI.IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    ''' <summary>次へボタンの表示名</summary>
    Public ReadOnly Property CaptionNext() As String Implements GUI.IWizardPanel.CaptionNext
        Get
            Return Library.CResource.GetResource("btnComplete_AcsD", "", "")
        End Get
    End Property

    ''' <summary>戻るボタンの有効無効を制御する値</summary>
    Public ReadOnly Property EnableBack() As Boolean Implements GUI.IWizardPanel.EnableBack
        Get
            ' Back and Cancel are both off on this page, so after the write the user cannot return
            ' to earlier pages and Next is the only way on.
            Return False
        End Get
    End Property

    ''' <summary>キャンセルボタンの有効無効を制御する値</summary>
    Public ReadOnly Property EnableCancel() As Boolean Implements GUI.IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    ''' <summary>次へボタンの有効無効を制御する値</summary>
    Public ReadOnly Property EnableNext() As Boolean Implements GUI.IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    ''' <summary>「次へ」ボタンを押した時に発動するイベント</summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    ''' <summary>UserControlが参照する設定情報</summary>
    ''' <remarks>ウィザードのフレームコントロールが設定するプロパティ</remarks>
    Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
        End Set
    End Property

    ''' <summary>コントロールのボタンの有効無効を制御する</summary>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged

#End Region

    ''' <summary>きめ細かい初期化処理</summary>
    Private Sub myInit()
        '処理がうまく行っていればOKのメッセージを表示
        If m_WizardSetting.EndWithSuccess Then
            ' The before/after panel is shown only on success; the failure branch hides it.
            pnlResult.Visible = True
            lblResult_No.Text = CWizardResource.SuccessMessage
            'H02 or H03が設定されている。
            Dim AuthTypeServer As Boolean = Me.IsAuthTypeServer(m_WizardSetting.Device.DeviceDataB01)
            ' DeviceDataB01 holds the settings before the write; the write page copies the
            ' device's B01 authentication back into it.
            txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression(m_WizardSetting.Device.DeviceDataB01.Authentication.AuthSetting, AuthTypeServer)

            ' Recomputed for DeviceData because the before and after settings can use different
            ' authentication types, and each display expression needs its own flag.
            AuthTypeServer = Me.IsAuthTypeServer(m_WizardSetting.Device.DeviceData)
            'eスキップは常に対応。書き込み時に対応していない場合はNG設定をセットしているので
            'その値を表示すればよい。
            txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression(m_WizardSetting.Device.DeviceData.Authentication.AuthSetting, AuthTypeServer)
        Else
            '失敗の旨表示
            lblResult_No.Text = CWizardResource.FailsMessage
            pnlResult.Visible = False

            'ログ検査上限件数オーバーエラーの判定
            If m_WizardSetting.OpenApiErrorInfo = OverInspectLogLimit Then
                Dim MessageBox As New CMessageBox(m_WizardSetting.MessageBoxTitle)
                MessageBox.ShowErrorMsg("Message_OverInspectLogLimit", "")
            End If
        End If

        '2010/02/02
        'SDカード書き込み時は「ログ表示」ボタンを表示しない
        btnLog_Acs.Visible = Not m_WizardSetting.ManagementInfo.IsLocalFileManagement
    End Sub

    ''' <summary>コントロールの初期化処理</summary>
    Private Sub InitControl()
        '共通のコントロール初期化処理
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub


    ''' <summary>対象のテンプレートであるかを調べる</summary>
    ''' <returns>対象ならば、Trueを返す</returns>
    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As CAuthSettingTemplate) As Boolean
    End Function

    ''' <summary>ロード時の処理</summary>
    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' myInit dereferences m_WizardSetting, so the frame must assign WizardSetting before this
        ' control loads.
        myInit()
    End Sub

    ''' <summary>ログ表示ボタン押下処理</summary>
    Private Sub BtnLog_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog_Acs.Click

        'ログファイルの存在を確認する
        Dim strLogFile As String = m_WizardSetting.LogFilename
        ' Process.Start with a file path opens it with the program the shell associates with that
        ' file type.
        If System.IO.File.Exists(strLogFile) Then
            'メモ帳で開く
            System.Diagnostics.Process.Start(strLogFile)
        Else
            'ログファイルが存在しない場合はエラーメッセージを表示する
            Dim MessageBox As New CMessageBox("")
            ' A missing file, including an empty or unset LogFilename, ends here with an OK-only
            ' dialog and an empty title.
            MessageBox.ShowConfirmMsg("Error_MissingLogFile", MessageBoxButtons.OK, "")
        End If
    End Sub

    ''' <summary>次へボタンの処理</summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        ' Nothing is left to validate on the last page, so Next is always accepted.
        Return True
    End Function

    ''' <summary>認証方式がサーバーであるか判定する。</summary>
    ''' <param name="objDeviceData">チェック対象のCDeviceDataクラス。</param>
    Private Function IsAuthTypeServer(ByVal objDeviceData As CDeviceData) As Boolean
        IsAuthTypeServer = False
        ' Exact, case-sensitive comparison: any other AuthType value, including an empty one,
        ' leaves the preset False result.
        If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Wizard state supplied by the frame; read here by myInit and the log-button handler.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    Private m_ListViewControl As DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary.CListViewControl
End Class
End Namespace
