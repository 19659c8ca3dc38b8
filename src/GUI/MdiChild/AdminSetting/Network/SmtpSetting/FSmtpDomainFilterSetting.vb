' A modal dialog for adding or editing one SMTP receive domain-filter entry, in either allow or
' reject mode. The constructor stores the inputs, builds the message box, styles the form, and
' picks the help anchor, title and input definition for the mode. On Load, the Domain of the
' object in EditMailReceiveSmtpDomainInfo is shown in the text box. OK writes the text back into
' that same object, validates it, and closes with OK only when validation passes. The caller must
' assign EditMailReceiveSmtpDomainInfo before the form loads and reads the edited object back
' through it afterwards.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility.CAdmin

Namespace GUI.MdiChild.AdminSetting.Network.SmtpSetting
Public Class FSmtpDomainFilterSetting
    Inherits Form

#Region "宣言部"

#Region "変数"
    ''' <summary>
    ''' Supplies the message box title and the help folder path used during initialisation.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Chooses the help keyword, window title and input definition. Only Admission and Rejection
    ''' are handled; any other value leaves all three at their designer defaults.
    ''' </summary>
    Private myDomainModeType As UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType
    Private myMessageBox As CMessageBox

    'Ｎｅｘｔ5.1.1s_Nullチェック対応
    '編集されるオブジェクト
    Private myEditMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo
    Private myTempMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo
    'END Ｎｅｘｔ5.1.1s_Nullチェック対応
#End Region  '変数

#Region "コンストラクタ"
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DomainModeType As UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType, _
                   ByVal _TempMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo)
        InitializeComponent()
        ' Runs after InitializeComponent because myInit uses txtDomain, ToolTip1 and
        ' HelpProvider1, which must already exist.
        myInit(_ParameterInfo, _DomainModeType, _TempMailReceiveSmtpDomainInfo)
    End Sub
#End Region  'コンストラクタ

#Region "プロパティ"

    ''' <summary>
    ''' ObjectToGUI and GUIToObject dereference this value without a Nothing check. Set it before
    ''' the form is shown.
    ''' </summary>
    Public Property EditMailReceiveSmtpDomainInfo() As CMailReceiveSmtpDomainInfo
        Get
            Return myEditMailReceiveSmtpDomainInfo
        End Get
        Set(ByVal Value As CMailReceiveSmtpDomainInfo)
            myEditMailReceiveSmtpDomainInfo = Value
        End Set
    End Property
#End Region  'プロパティ

#End Region  '宣言部

#Region "コントロールイベント"
#Region "ボタンクリック"

    'OKボタン押下
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Copies the text box into the edited object first, so the validator sees what the user
        ' typed rather than the values loaded at start.
        GUIToObject()
        '値チェック
        Dim _ErrorItem As String = ""

        ' When validation fails, the validator returns False and puts the failing item's resource
        ' into _ErrorItem, which is then used for focus and message text.
        If Not SmtpDomainInfoValidator(myEditMailReceiveSmtpDomainInfo, _ErrorItem) Then
            ' エラー時
            SetFocusErrorControl(_ErrorItem)
            ' Leaving without setting DialogResult keeps the modal dialog open so the user can
            ' correct the entry.
            Exit Sub
        End If
        ' Assigning DialogResult on a modal form closes it and returns OK to the caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    'キャンセルボタン押下
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Also reached from Alt+F4 through PerformClick, so that path returns Cancel as well.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

#End Region  'ボタンクリック

    '「ヘルプ」クリックイベント
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, _
                 ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

#End Region  'コントロールイベント 

#Region "内部関数"

    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' The focus target is chosen from Validater.ErrorItem_MAIL_RECEIVE_SMTP; the
        ' strErrorResource argument only feeds the message text.
        Select Case (Validater.ErrorItem_MAIL_RECEIVE_SMTP)

            ' Both the admission and rejection domain items map to the single txtDomain box,
            ' because one dialog serves both modes.
            Case Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain, _
                 Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
                txtDomain.Focus()

        End Select
        ' Runs after any focus change, so the message appears with the faulty field already
        ' focused.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)

    End Sub

#Region "データ設定"

#Region "ObjectToGUI"
    'データ設定　:内部データ -> GUI    画面表示時
    Private Sub ObjectToGUI()

        'Ｎｅｘｔ5.1.1s_Nullチェック対応
        Dim _MailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo = myEditMailReceiveSmtpDomainInfo

        'ドメイン
        txtDomain.Text = _MailReceiveSmtpDomainInfo.Domain

        '項目オブジェクト解放
        _MailReceiveSmtpDomainInfo = Nothing
        'END Ｎｅｘｔ5.1.1s_Nullチェック対応

    End Sub
#End Region  'ObjectToGUI

#Region "GUIToObject"
    'データ設定　:GUI -> 内部データ    「OK」ボタン押下時
    Private Sub GUIToObject()

        'Ｎｅｘｔ5.1.1s_Nullチェック対応
        Dim _MailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo = myEditMailReceiveSmtpDomainInfo

        'ドメイン
        _MailReceiveSmtpDomainInfo.Domain = txtDomain.Text

        '入力エントリー判定
        If _MailReceiveSmtpDomainInfo.Domain = "" Then
            ' IsEntry follows whether the domain is empty: "" gives False, while "abc" gives True.
            ' Only an empty string counts as no entry; whitespace counts as an entry.
            _MailReceiveSmtpDomainInfo.IsEntry = False
        Else
            _MailReceiveSmtpDomainInfo.IsEntry = True
        End If

        '項目オブジェクト解放
        _MailReceiveSmtpDomainInfo = Nothing
        'END Ｎｅｘｔ5.1.1s_Nullチェック対応

    End Sub
#End Region  'GUIToObject

#End Region  'データ設定

#End Region  '内部関数

#Region "フォームイベント"
    '初期表示　データ設定
    Private Sub FSmtpDomainFilterSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is loaded here rather than in myInit, so the property set after construction is
        ' what gets displayed.
        ObjectToGUI()
    End Sub

    'Alt+F4押下
    Private Sub FSmtpDomainFilterSetting_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' Routes Alt+F4 through the Cancel button, so the result is always Cancel rather than
        ' depending on how the form was closed.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

#End Region  'フォームイベント

#Region "フォーム初期化"

#Region "初期処理"
    '初期処理
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DomainModeType As UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType, _
                       ByVal _TempMailReceiveSmtpDomainInfo As CMailReceiveSmtpDomainInfo)

        myParameterInfo = _ParameterInfo
        myDomainModeType = _DomainModeType
        'Ｎｅｘｔ5.1.1s_Nullチェック対応
        myTempMailReceiveSmtpDomainInfo = _TempMailReceiveSmtpDomainInfo
        'END Ｎｅｘｔ5.1.1s_Nullチェック対応
        'メッセージボックス
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォーム初期化
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        'ヘルプファイルのインデックス指定
        Select Case (myDomainModeType)

            '許可フィルター
            Case UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission
                ' The anchor after # selects the allow section of the shared help page; the
                ' Rejection case uses a different anchor.
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetSMTPRXPrint.html#Allow")
                'タイトル
                Me.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting_Admission", "", "")

            '拒否フィルター
            Case UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection
                HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetSMTPRXPrint.html#Not")
                'タイトル
                Me.Text = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting_Rejection", "", "")

        End Select

        'データ設定に関しては、ロード時に行うためこの時点ではデータ設定を行わない。

        'コントロール初期化
        InitControl()

    End Sub
#End Region  '初期処理

#End Region  'フォーム初期化

#Region " Input Text Control(s) Object Initialize "

    ''' <summary>
    ''' Binds txtDomain to the admission or rejection domain definition and links it to its label,
    ''' the required-field marker and the tooltip.
    ''' </summary>
    Private Sub InitControl()

        Select Case (myDomainModeType)

            Case UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission
                '許可フィルター
                Call txtDomain.InitControl( _
                    Validater.DefDeviceInfoDetail_MailReceiveSmtp.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName, _
                    UserComponent.PsaInputText.ControlType.TextBox, lblDomain_Acs, lblNecessary, ToolTip1)

            Case UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection
                '拒否フィルター
                Call txtDomain.InitControl( _
                    Validater.DefDeviceInfoDetail_MailReceiveSmtp.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.DomainName, _
                    UserComponent.PsaInputText.ControlType.TextBox, lblDomain_Acs, lblNecessary, ToolTip1)

        End Select

    End Sub

#End Region  ' Input Text Control(s) Object Initialize 

#Region "同一性チェック処理"
    '一致：true  　不一致：false
    Private Function Equals(ByVal objInfo1 As CMailReceiveSmtpDomainInfo, ByVal objInfo2 As CMailReceiveSmtpDomainInfo) As Boolean
        '項目分、一致するか判定、一致しない場合はFalseを返す

        'Index
        If Not objInfo1.Index.Equals(objInfo2.Index) Then
            ' Returns False at the first field that differs, so Domain is compared only when Index
            ' already matches.
            Return False
        End If

        'ドメイン
        If Not objInfo1.Domain.Equals(objInfo2.Domain) Then
            ' Domain.Equals is an ordinal, case-sensitive string comparison: "ABC" and "abc" count
            ' as different.
            Return False
        End If

        '全て項目が一致した場合、Trueを返す
        Return True

    End Function
#End Region  '同一性チェック処理

End Class
End Namespace
