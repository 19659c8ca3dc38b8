' Dialog that edits one IPsec PFS entry: a PFS flag, a destination address, a pre-shared key and
' an encapsulation mode. The constructor initializes the controls and caches each label's text in
' a plain and a "required" form, and the Load handler then copies the CPfsInfo set through
' EditIpsecPfsInfo into the controls. On OK the control values are written back into that same
' object and checked by CAdmin.PfsInfoValidator against the entry list and IPsec flag the caller
' supplied. A failed check focuses the offending control and shows an error; a passing check
' returns DialogResult.OK. Ticking the PFS box switches the address and key labels to their
' "required" text.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
''' <summary>
''' Callers must set EditIpsecPfsInfo before the form loads, because ObjectToGUI reads it in Load.
''' EditPfsInfoList and IPsecOn should be set before OK is pressed, because both are handed to the
''' validator.
''' </summary>
Public Class FPfsSetting
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' InitializeComponent must run before myInit, since myInit styles and initializes controls
    ''' that it creates.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期処理
        Me.myInit(_ParameterInfo)
    End Sub

#End Region

#Region " メンバー変数定義 "

    '********************************************************************************
    '* メンバー変数定義 *
    '********************************************************************************

    ''' <summary>
    ''' パラメータ情報
    ''' </summary>
    ''' <remarks></remarks>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' メッセージボックス
    ''' </summary>
    ''' <remarks></remarks>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' 編集するPFS情報
    ''' </summary>
    ''' <remarks></remarks>
    Private myEditPfsInfo As CPfsInfo
    ''' <summary>
    ''' PFS情報リスト
    ''' </summary>
    ''' <remarks></remarks>
    Private myPfsInfoList As CPfsInfoList
    ''' <summary>
    ''' Ipsec設定値
    ''' </summary>
    ''' <remarks></remarks>
    Private myIpSecEnable As Boolean

    '2008/03/03 初画面呼び出し時に必須表示を行う為追加 --->>>>
    ''' <summary>宛先アドレス(Ipsec設定)ラベル Text</summary>
    Private mylblAddressText As String
    ''' <summary>宛先アドレス(Ipsec設定)ラベル Text (必須入力項目)</summary>
    Private mylblAddressNecessaryText As String
    ''' <summary>Pre-SharedKy文字列(Ipsec設定)ラベル Text</summary>
    Private mylblPreSharedKeyText As String
    ''' <summary>Pre-SharedKy文字列(Ipsec設定)ラベル Text (必須入力項目)</summary>
    Private mylblPreSharedKeyNecessaryText As String
    '2008/03/03 初画面呼び出し時に必須表示を行う為追加 ---<<<<

#End Region

#Region " プロパティ定義 "

    '********************************************************************************
    '* プロパティ定義 *
    '********************************************************************************

    ''' <summary>
    ''' 編集するPFS情報プロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public Property EditIpsecPfsInfo() As CPfsInfo
        Get
            ' Returns the same object the setter received. GUIToObject writes into it in place, so
            ' the caller sees the form's values after OK.
            Return Me.myEditPfsInfo
        End Get
        Set(ByVal value As CPfsInfo)
            '指定PFS情報を保持
            Me.myEditPfsInfo = value
        End Set
    End Property

    ''' <summary>
    ''' PFS情報リストプロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property EditPfsInfoList() As CPfsInfoList
        Set(ByVal value As CPfsInfoList)
            '指定PFS情報リストを保持
            Me.myPfsInfoList = value
        End Set
    End Property

    ''' <summary>
    ''' Ipsec設定値プロパティ
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property IPsecOn() As Boolean
        Set(ByVal value As Boolean)
            Me.myIpSecEnable = value
        End Set
    End Property

#End Region

#Region " イベント処理 "

    ''' <summary>
    ''' GUIToObject runs before validation, so the validator sees the current control values. The
    ''' caller's object keeps those values even if the check fails.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '画面情報をオブジェクトに反映
        Me.GUIToObject()

        '入力チェック
        Dim strErrorResource As String = ""
        ' strErrorResource is passed ByRef-style to collect the error message resource, which
        ' SetFocusErrorControl then displays.
        If (CAdmin.PfsInfoValidator(Me.myEditPfsInfo, Me.myPfsInfoList, strErrorResource, Me.myIpSecEnable) = False) Then
            'エラーフォーカス制御
            Me.SetFocusErrorControl(strErrorResource)
            ' Leaves without setting DialogResult, so this handler does not close the dialog with
            ' OK.
            Exit Sub
        End If

        'OK
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'キャンセル
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

#End Region

#Region " エラーフォーカス制御 "

    ''' <summary>
    ''' エラーフォーカス制御処理
    ''' </summary>
    ''' <param name="strErrorResource"></param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        ' The control to focus is chosen from Validater.ErrorItem_TCPIP_GENERAL_IPSEC, not from
        ' strErrorResource. When that value matches none of the four cases, nothing is focused,
        ' but the message is still shown.
        Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy
                chkPerfectForwardSecrecy_Acs.Focus()
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                txtAddress.Focus()
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                txtPreSharedKey.Focus()
            Case Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                cmbCapsuleMode.Focus()
        End Select
        ' The message is shown after focus is set, so the offending control is active once the box
        ' is dismissed.
        Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
    End Sub


#End Region

#Region " マッピング処理 "

    ''' <summary>
    ''' オブジェクト→GUI マッピング処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        ' Throws if EditIpsecPfsInfo was never set, because With dereferences myEditPfsInfo.
        With Me.myEditPfsInfo
            Me.chkPerfectForwardSecrecy_Acs.Checked = .IsPerfectForwardSecrecy
            Me.txtAddress.Text = .Address
            Me.txtPreSharedKey.Text = .PreSharedKey
            Me.cmbCapsuleMode.SelectedValue = .CapsuleMode

        End With

        '2008.03.13 チェックボックスOFF時、宛先アドレス、PreSahredKeyラベルに<必須>が表示されたままの為修正
        If Me.chkPerfectForwardSecrecy_Acs.Checked Then
            ' The labels are set explicitly here because CheckedChanged fires only when Checked
            ' actually changes. If the loaded flag equals the checkbox's current state, the
            ' handler would not run.
            Me.lblAddress_Acs.Text = Me.mylblAddressNecessaryText
            Me.lblPreSharedKey_Acs.Text = Me.mylblPreSharedKeyNecessaryText

        Else
            Me.lblAddress_Acs.Text = Me.mylblAddressText
            Me.lblPreSharedKey_Acs.Text = Me.mylblPreSharedKeyText

        End If

    End Sub

    ''' <summary>
    ''' GUI→オブジェクト マッピング処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GUIToObject()
        ' IsEntry is computed last, after the four fields have been copied from the controls, so
        ' isEditedData compares the new values.
        With Me.myEditPfsInfo
            .IsPerfectForwardSecrecy = Me.chkPerfectForwardSecrecy_Acs.Checked
            .Address = Me.txtAddress.Text
            .PreSharedKey = Me.txtPreSharedKey.Text
            .CapsuleMode = CStr(Me.cmbCapsuleMode.SelectedValue)

            '編集フラグ設定
            .IsEntry = isEditedData(Me.myEditPfsInfo)

        End With

    End Sub

    ''' <summary>
    ''' 編集データかチェック
    ''' </summary>
    ''' <param name="objInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isEditedData(ByVal objInfo As CPfsInfo) As Boolean
        'PFS情報オブジェクト作成
        Dim NullObject As New CPfsInfo()

        ' A freshly constructed CPfsInfo supplies the default values. Any field that differs from
        ' its default marks the entry as entered. For example, a non-default address alone yields
        ' True even when the PFS flag is off.
        With NullObject                                     '変更確認項目
            ' This compares PerfectForwardSecrecy, while the mapping methods use
            ' IsPerfectForwardSecrecy.
            If (.PerfectForwardSecrecy.Equals(objInfo.PerfectForwardSecrecy) = False) Then Return True
            If (.Address.Equals(objInfo.Address) = False) Then Return True
            If (.PreSharedKey.Equals(objInfo.PreSharedKey) = False) Then Return True
            If (.CapsuleMode.Equals(objInfo.CapsuleMode) = False) Then Return True
        End With

        ' Reached only when all four compared fields equal their defaults, so an untouched entry
        ' gets IsEntry = False.
        Return False
    End Function

#End Region

#Region " 初期化 "

    ''' <summary>
    ''' 初回呼び出しハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'マッピング処理
        Me.ObjectToGUI()
    End Sub
    ''' <summary>
    ''' Alt+F4 is routed through the Cancel button, so closing this way runs btnCancel_Click and
    ''' yields DialogResult.Cancel.
    ''' </summary>
    Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'ALT+F4
        If (e.Alt = True AndAlso e.KeyCode = Keys.F4) Then
            '閉じる
            Me.btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        'パラメータ情報
        Me.myParameterInfo = _ParameterInfo
        'メッセージボックス
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

        'フォームのスタイル設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, _
                                  Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, _
                                  Me.myParameterInfo.HelpFolderPath, True, False, True)

        'コントロール初期化処理
        Me.InitControl()


    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()
        'PerfectForwardSecrecy
        Call CCheckBox.InitControl(Me.chkPerfectForwardSecrecy_Acs, Me.ToolTip1)
        'アドレス
        Call Me.txtAddress.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Address, _
                                               PsaInputText.ControlType.TEXT, Me.lblAddress_Acs, Me.lblNecessary, Me.ToolTip1)
        'Pre-SharedKey文字列
        Call Me.txtPreSharedKey.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey, _
                                                PsaInputText.ControlType.PASSWORD, Me.lblPreSharedKey_Acs, Me.lblNecessary, Me.ToolTip1)
        'カプセル化モード
        Call CComboBox.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.CapsuleMode, _
                                       Me.cmbCapsuleMode, Me.lblCapsuleMode_Acs, Me.ToolTip1)

        'カプセル化モード
        CFormUtility.SetComboBoxItem(Me.cmbCapsuleMode, CAdmin.GetPfsCapsuleModeItemList)

        '2008/03/03 初画面呼び出し時に必須表示を行う為追加 --->>>>
        Me.mylblAddressText = Me.lblAddress_Acs.Text
        ' The label texts are captured only after the text boxes' InitControl calls, so any text
        ' those calls give the labels is part of both cached variants. The texts are cached here,
        ' before Load, so that ObjectToGUI and the checkbox handler can switch between them.
        Me.mylblAddressNecessaryText = Me.setLabelTextContainsNecessaryMark(Me.lblAddress_Acs.Text)
        Me.mylblPreSharedKeyText = Me.lblPreSharedKey_Acs.Text
        Me.mylblPreSharedKeyNecessaryText = Me.setLabelTextContainsNecessaryMark(Me.lblPreSharedKey_Acs.Text)
        '2008/03/03 初画面呼び出し時に必須表示を行う為追加 ---<<<<

    End Sub

    ''' <summary>
    ''' Inserts "*" before the label's last character. For example, "Address:" has length 8, the
    ''' insert index is 7, and the result is "Address*:". An empty label gives index -1, and
    ''' String.Insert throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Function setLabelTextContainsNecessaryMark(ByVal lblText As String) As String
        '文字数取得
        Dim length As Integer = lblText.Length
        'Labelに*追加
        Dim ret As String = lblText.Insert(length - 1, "*")

        ' The input string is not changed, because String.Insert returns a new string.
        Return ret
    End Function

    '必須入力項目用に追加 --->>>>
    Private Sub chkPerfectForwardSecrecy_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPerfectForwardSecrecy_Acs.CheckedChanged
        ' Uses the same rule as ObjectToGUI: with PFS on, the address and pre-shared key labels
        ' show the starred text, and with PFS off they show the plain text.
        If Me.chkPerfectForwardSecrecy_Acs.Checked Then
            Me.lblAddress_Acs.Text = Me.mylblAddressNecessaryText
            Me.lblPreSharedKey_Acs.Text = Me.mylblPreSharedKeyNecessaryText

        Else
            Me.lblAddress_Acs.Text = Me.mylblAddressText
            Me.lblPreSharedKey_Acs.Text = Me.mylblPreSharedKeyText

        End If
    End Sub
    '必須入力項目用に追加 ---<<<<

#End Region

End Class
End Namespace
