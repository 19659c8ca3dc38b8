' Edits one authentication server entry's server name and NTLM domain in a modal dialog. The
' caller sets EditAuthenticationServerInfo before showing the form. On load, the entry's values
' fill the text boxes. On OK, the values are written back into that same object and validated
' against the device's server list; only if the entry passes is the domain uppercased and the form
' closed with DialogResult.OK. A failed check keeps the dialog open, focuses the offending field
' and shows an error, while Cancel and Alt+F4 set DialogResult.Cancel and copy nothing.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.Setting.Authentication.AuthServer
Public Class FEditNTLMv2

#Region "Field"

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Supplies the authentication server list that the OK handler passes to the validator along
    ''' with the edited entry.
    ''' </summary>
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice

    ''' <summary>
    ''' The entry is edited in place: ObjectToGUI reads it on load and GUIToObject overwrites it on
    ''' every OK click, so the caller sees the typed values through its own reference.
    ''' </summary>
    Private myEditAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
    Private myOriginalAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo

    ''' <summary>
    ''' Created in myInit with the title from the parameter info and used to show validation errors.
    ''' </summary>
    Private myMessageBox As Library.CMessageBox

#End Region

#Region "Constructor"

    ''' <summary>
    ''' 内部初期化処理をおこなう
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        'システムで必要
        Me.InitializeComponent()

        ' Must come after InitializeComponent, because myInit styles and initializes controls such
        ' as btnOK and txtServerName that the designer code creates.
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

#End Region

#Region "Property"

    ''' <summary>
    ''' 編集対象の認証サーバー情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property EditAuthenticationServerInfo() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Get
            ' Returns the same reference that OK modifies, so no copy is needed to read the
            ' result.
            Return myEditAuthenticationServerInfo
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            myEditAuthenticationServerInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 変更前の認証サーバー情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public WriteOnly Property OriginalAuthenticationServerInfo() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            myOriginalAuthenticationServerInfo = value
        End Set
    End Property

#End Region

#Region "Methods"
    ''' <summary>
    ''' 内部初期化処理をおこなう
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' Relies on myParameterInfo being assigned just above, since the title is read from it.
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'フォームの書式設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, Me.ttlToolTip, Me.hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)

        'コントロールの初期化
        InitControl()

    End Sub

    ''' <summary>
    ''' Binds each text box to its validation definition, with server name set up as CharInput and
    ''' domain as AsciiInput; both share the required-field label and the tool tip.
    ''' </summary>
    Private Sub InitControl()

        'サーバー名
        txtServerName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ServerName, PsaInputText.ControlType.CharInput, Me.lblServerName_Acs, Me.lblNecessary, Me.ttlToolTip)

        'ドメイン
        txtDomain.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.NtlmInfo.NtlmDomain, PsaInputText.ControlType.AsciiInput, Me.lblDomain_Acs, Me.lblNecessary, Me.ttlToolTip)

    End Sub

    ''' <summary>
    ''' GUIにオブジェクトの情報を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()

        ' Runs from the Load handler, so EditAuthenticationServerInfo must be set before the form
        ' is shown; reading members of Nothing here would throw.
        With myEditAuthenticationServerInfo
            ' Index is a string left-padded with zeros to two characters, e.g. "3" shows as "03"
            ' and "12" stays "12".
            lblNumber.Text = .Index.PadLeft(2, "0"c)												    'No.
            txtServerName.Text = .ServerName											                '外部サーバー名

            With .NtlmInfo
                txtDomain.Text = .NtlmDomain                                                             'ドメイン名

            End With

        End With

    End Sub

    ''' <summary>
    ''' オブジェクトにGUIの情報を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)

        ' Takes its target as a parameter; btnOK passes the edited entry itself, so the typed
        ' values are stored before validation and stay there even when validation fails.
        With objAuthenticationServerInfo
            .ServerName = txtServerName.Text                                                                'サーバー名

            With .NtlmInfo
                .NtlmDomain = txtDomain.Text                                                                'ドメイン名

            End With

        End With

    End Sub

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '設定値を画面に表示
        ObjectToGUI()

    End Sub
#End Region

#Region "Form/Control event"
    ''' <summary>
    ''' OKボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Passed to the validator and, on failure, handed to SetFocusErrorControl as the error
        ' message resource. The validator gets the one-based string Index converted to a
        ' zero-based position, e.g. "3" becomes 2.
        Dim CtrlName As String = ""

        '------------------------------------------------------------------
        '       GUIに設定された値を取得する
        '------------------------------------------------------------------
        GUIToObject(myEditAuthenticationServerInfo)

        '------------------------------------------------------------------
        '       入力されたデータの妥当性を調査する
        '------------------------------------------------------------------
        If CAuthServerSetting.Validator(myEditAuthenticationServerInfo, CInt(myEditAuthenticationServerInfo.Index) - 1,
                                        myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, CtrlName) = False Then
            SetFocusErrorControl(CtrlName)
            ' Exits without setting DialogResult, so the dialog stays open for correction.
            Exit Sub
        End If

        'ドメインを大文字に変換する
        With myEditAuthenticationServerInfo.NtlmInfo
            ' Uppercasing happens only after validation passes, so the validator sees the domain
            ' as typed while the stored value becomes, e.g., "CORP" from "corp".
            .NtlmDomain = .NtlmDomain.ToUpper()
        End With

        'OKボタン押下後、キャンセルボタン押下となった場合、
        '前回の時点に戻るため、GUI⇒オブジェクト変換不要。

        Me.DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Setting DialogResult closes the modal form and returns Cancel to the caller.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' キーイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Alt+F4 is routed through the Cancel button, so closing from the keyboard yields
        ' DialogResult.Cancel just like a click.
        If (e.Alt = True) AndAlso (e.KeyCode = Keys.F4) Then
            btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' 内容に不備があった場合の設定します
    ''' </summary>
    ''' <param name="strErrorResource">エラーメッセージのリソース</param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        ' The focus target comes from ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO, not from
        ' strErrorResource; any item other than server name or NTLM domain puts focus on OK.
        Select Case ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                txtServerName.Focus()
            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NtlmInfo_NtlmDomain
                txtDomain.Focus()
            Case Else
                btnOK.Focus()
        End Select

        'エラーメッセージを表示する
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, ErrorFormatPatternValue)

    End Sub

    ''' <summary>
    ''' ヘルプ押下処理.
    ''' </summary>
    ''' <param name="sender">汎用的なオブジェクト.</param>
    ''' <param name="e">リンクがクリックされた時に発生するイベントデータ.</param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        'Helpを中央表示する
        CFormUtility.DoShowHelp(Me, hlpHelp)
    End Sub

    Private Sub FEditNTLMv2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If (e.Alt = True) AndAlso (e.KeyCode = Keys.F4) Then
            btnCancel.PerformClick()
        End If
    End Sub
#End Region

End Class
End Namespace
