' A modal dialog for editing the encryption and authentication algorithms of one IKE entry. The
' constructor fills the two combo boxes with their allowed items. The caller must then set
' EditIkeInfo before the form loads, because the Load handler copies that object into the combos.
' On OK, the combo values are written back into the same object, IsEntry is recomputed, and the
' object is validated. Only a passing validation closes the dialog with OK; otherwise focus moves
' to the failing combo and an error message is shown.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility


Namespace GUI.MdiChild.AdminSetting.Network.Ipsec

    ''' <summary>
    ''' 【 FIkeSetting (クラス) 】
    ''' IKE情報の設定を提供するフォーム
    ''' </summary>
    Public Class FIkeSetting
        Inherits System.Windows.Forms.Form

#Region "Member Variables"
        ''' <summary>項目情報</summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>メッセージ表示用のMessageBoxクラス</summary>
        Private myMessageBox As CMessageBox
#End Region

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo)

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            '初期処理
            myInit(_ParameterInfo)
        End Sub

#Region "初期処理メソッド"
        ''' <summary>
        ''' Form Initializer
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

            ' myInit runs after InitializeComponent because SetFormStyle and InitControl both use
            ' controls created by the designer code.
            myParameterInfo = _ParameterInfo
            ' The title comes from the parameter info, so every error message this dialog shows
            ' shares it.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            'ダイアログの種類に応じた初期処理
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)


            '項目の設定
            Call InitControl()

        End Sub
#End Region

#Region "プロパティ"
        ''' <summary>
        ''' Must be set before the form loads, since ObjectToGUI and GUIToObject read and write its
        ''' members directly.
        ''' </summary>
        Private myEditIkeInfo As CIkeInfo
        Public Property EditIkeInfo() As CIkeInfo
            Get
                Return myEditIkeInfo
            End Get
            Set(ByVal value As CIkeInfo)
                myEditIkeInfo = value
            End Set
        End Property
#End Region
#Region "イベントハンドラ"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            'GUI情報を内部情報に反映
            Call GUIToObject()

            'Validate処理
            Dim errorResource As String = ""
            ' On failure IkeValidator fills errorResource, and DialogResult is left unset, so the
            ' form stays open for correction.
            If Not Utility.CAdmin.IkeValidator(myEditIkeInfo, errorResource) Then
                Call SetFocusErrorControl(errorResource)
                Exit Sub
            End If

            '戻り値を設定
            Me.DialogResult = DialogResult.OK
        End Sub
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            '戻り値を設定
            Me.DialogResult = DialogResult.Cancel
        End Sub
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            'ヘルプ処理
            CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' The failing item is read from Validater.ErrorItem_TCPIP_GENERAL_IPSEC, not from the
            ' resource string. For any other item no control takes focus, but the message is still
            ' shown.
            Select Case Validater.ErrorItem_TCPIP_GENERAL_IPSEC
                Case Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_EncryptionAlgorithm
                    cmbEncryptionAlgorithm.Focus()
                Case Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike_IkeInfoList_IkeInfo_AuthenticationAlgorithm
                    cmbAuthenticationAlgorithm.Focus()
            End Select
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub
#End Region
#Region "データのGUI反映メソッド（内部メモリ⇒GUI）"
        ''' <summary>
        ''' 内部情報からGUI情報の反映を行う
        ''' </summary>
        Private Sub ObjectToGUI()

            With myEditIkeInfo
                ' SelectedValue only matches values already loaded by SetComboBoxItem in
                ' InitControl. The constructor runs that before Load fires.
                cmbEncryptionAlgorithm.SelectedValue = .EncryptionAlgorithm
                cmbAuthenticationAlgorithm.SelectedValue = .AuthenticationAlgorithm
            End With

        End Sub
#End Region
#Region "GUI情報を内部メモリに格納"
        ''' <summary>
        ''' GUI情報から内部情報に反映を行う
        ''' </summary>
        Private Sub GUIToObject()

            With myEditIkeInfo
                .EncryptionAlgorithm = cmbEncryptionAlgorithm.SelectedValue
                .AuthenticationAlgorithm = cmbAuthenticationAlgorithm.SelectedValue
                ' Computed after both assignments, so the comparison uses the selections just
                ' taken from the combos.
                .IsEntry = isEditedData(myEditIkeInfo)
            End With
        End Sub

        ''' <summary>
        ''' 編集されたデータか判断する
        ''' </summary>
        Private Function isEditedData(ByVal objInfo As CIkeInfo) As Boolean

            ' A freshly constructed CIkeInfo is the baseline, so "edited" means differing from a
            ' new instance's defaults. For example, if both combos still show the default values,
            ' IsEntry becomes False. Equals is called on the baseline's values, so those must not
            ' be Nothing.
            Dim objOldIkeInfo As New CIkeInfo
            With objOldIkeInfo
                '暗号化アルゴリズム
                If Not .EncryptionAlgorithm.Equals(objInfo.EncryptionAlgorithm) Then
                    Return True
                End If
                '認証アルゴリズム
                If Not .AuthenticationAlgorithm.Equals(objInfo.AuthenticationAlgorithm) Then
                    Return True
                End If
            End With
            ' Reached only when both algorithms equal the baseline.
            Return False
        End Function
#End Region

        ''' <summary>
        ''' Fires after the constructor and after the caller has set EditIkeInfo, so the combos show
        ''' the object being edited.
        ''' </summary>
        Private Sub FSmtpAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            '初期値設定
            'GUI反映
            Call ObjectToGUI()
        End Sub

        ''' <summary>
        ''' Alt+F4キー押下時にCancelボタンのClickイベントを発生させる
        ''' </summary>
        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Routing Alt+F4 through the Cancel button gives keyboard closing the same Cancel
            ' result as clicking Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub

        ''' <summary>
        ''' 画面項目初期処理設定
        ''' </summary>
        Private Sub InitControl()
            ' Each combo is bound to its definition entry with its label and tooltip before its
            ' item list is filled below.
            CComboBox.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.Ike.IkeInfoList.IkeInfo.EncryptionAlgorithm, cmbEncryptionAlgorithm, lblEncryptionAlgorithm_Acs, ToolTip1)
            CComboBox.InitControl(Validater.DefDeviceInfoDetail_TcpipGeneral.Ipsec.Ike.IkeInfoList.IkeInfo.AuthenticationAlgorithm, cmbAuthenticationAlgorithm, lblAuthenticationAlgorithm_Acs, ToolTip1)

            'コンボボックスへの値セット(暗号化アルゴリズム)
            CFormUtility.SetComboBoxItem(cmbEncryptionAlgorithm, Utility.CAdmin.GetIkeEncryptionAlgorithmItemList())

            'コンボボックスへの値セット(認証アルゴリズム)
            CFormUtility.SetComboBoxItem(cmbAuthenticationAlgorithm, Utility.CAdmin.GetIkeAuthenticationAlgorithmItemList())

        End Sub
    End Class

End Namespace
