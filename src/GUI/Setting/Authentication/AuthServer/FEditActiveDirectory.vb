' Lets the user edit one Active Directory authentication server entry, its server name and domain,
' in a modal dialog. The caller builds the form with the plugin parameters and device data, then
' sets EditAuthenticationServerInfo before showing it. On load, ObjectToGUI copies the entry into
' the text boxes. On OK, GUIToObject writes the boxes back into that same object, which is then
' validated against the device's server list. The dialog either reports and focuses the failing
' field, or closes with OK. Cancel and Alt+F4 close with Cancel.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

Namespace GUI.Setting.Authentication.AuthServer
Public Class FEditActiveDirectory


#Region "変数"

    Private myParameterInfo As CtrPh10Plugin.GUI.CParameterInfo          ''//Plugin IF
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice   ''//MFP情報

    ''' <summary>
    ''' The caller's entry object, read on load and overwritten in place on OK, so the caller sees
    ''' the typed values through this reference.
    ''' </summary>
    Private myEditAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo       ''// Edit 選択しているテーブル
    Private myOriginalAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo  ''//表示しているテーブル
    Private myMessageBox As Library.CMessageBox                                              ''//メッセージボックス表示用

#End Region

#Region "プロパティー"

    ''' <summary>
    ''' Must be assigned before the form loads, because ObjectToGUI dereferences the stored object
    ''' without a null check.
    ''' </summary>
    Public Property EditAuthenticationServerInfo() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Get
            Return myEditAuthenticationServerInfo
        End Get
        Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            myEditAuthenticationServerInfo = value
        End Set
    End Property
    Public WriteOnly Property OriginalAuthenticationServerInfo() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo
        Set(ByVal value As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)
            myOriginalAuthenticationServerInfo = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        ''// この呼び出しは、Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

        ' Runs after InitializeComponent because myInit and InitControl use the designer-created
        ' buttons, tooltip, help provider and text boxes.
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

#End Region

#Region "初期化"

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' Every error dialog from this form carries the title supplied by the plugin parameters.
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

        '画面共通設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, _
                                  Me.btnOK, Me.btnCancel, Nothing, Me.ttlToolTip, Me.hlpHelp, _
                                  myParameterInfo.HelpFolderPath, True, False, True)

        ' Binds each text box to its validation definition and labels. The domain box uses the
        ' TextNecessary control type, while the server name box uses plain Text.
        InitControl()

    End Sub

#End Region

#Region "部品の初期化"

    Private Sub InitControl()

        ''// サーバー名
        Me.txtServerName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ServerName, _
                                          Define.Objects.Defines.Parameter.CDefineItem.ControlType.Text, _
                                          Me.lblServerName_Acs, Me.lblNecessary, Me.ttlToolTip)
        ''// ACTIVE_DIRECTORY_INFO/ActiveDirectoryDomain
        Me.txtDomain.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ActiveDirectoryInfo.ActiveDirectoryDomain, _
                                          Define.Objects.Defines.Parameter.CDefineItem.ControlType.TextNecessary, _
                                          Me.lblDomain_Acs, Me.lblNecessary, Me.ttlToolTip)

    End Sub

#End Region

#Region "オブジェクト->GUI Object->Windows フォーム デザイナーで生成されたコードの例外"

    ''' <summary>
    ''' オブジェクト->GUI Object->Windows フォーム デザイナーで生成されたコードの例外
    ''' </summary>
    Private Sub ObjectToGUI()

        With Me.myEditAuthenticationServerInfo

            ' Index is held as a string: "3" is shown as "03", and "12" is left unchanged.
            Me.lblNumber.Text = .Index.PadLeft(2, "0"c)              ''// No

            Me.txtServerName.Text = .ServerName                     ''// ServerName

            With .ActiveDirectoryInfo

                Me.txtDomain.Text = .ActiveDirectoryDomain                  ''// ActiveDirectoryInfo/ActiveDirectoryDomain

            End With
        End With

    End Sub

#End Region

#Region "GUI Object->オブジェクト->Windows フォーム デザイナーで生成されたコードの例外"

    ''' <summary>
    ''' GUI Object->オブジェクト->Windows フォーム デザイナーで生成されたコードの例外
    ''' </summary>
    Private Sub GUIToObject(ByVal objAuthenticationServerInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo)

        ' Only the server name and domain are copied back, so Index and any other fields of the
        ' entry keep their loaded values.
        With objAuthenticationServerInfo

            .ServerName = Me.txtServerName.Text                     ''// ServerName

            With .ActiveDirectoryInfo

                .ActiveDirectoryDomain = Me.txtDomain.Text                  ''// ActiveDirectoryInfo/ActiveDirectoryDomain

            End With
        End With


    End Sub

#End Region

#Region "フォームロード"

    ''' <summary>
    ''' ObjectToGUI runs at load rather than in the constructor because the entry is assigned
    ''' through the property after construction.
    ''' </summary>
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles MyBase.Load

        ''// オブジェクト->GUI表示
        ObjectToGUI()

    End Sub

#End Region

#Region "ボタン釦"

    ''' <summary>
    ''' OK
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles btnOK.Click

        Dim ErrorItem As String = ""

        ''// GUI表示->オブジェクト
        GUIToObject(Me.myEditAuthenticationServerInfo)

        ' The typed values are copied into the shared entry before validation, so they stay in it
        ' even when validation fails. Index is converted to a zero-based list position, for
        ' example "3" gives 2, and is passed with the device's server list to the validator, which
        ' reports the failing item through ErrorItem.
        If Utility.CAuthServerSetting.Validator(Me.myEditAuthenticationServerInfo, _
                                                CInt(Me.myEditAuthenticationServerInfo.Index) - 1, _
                                                Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, _
                                                ErrorItem) = False Then
            ''// エラー
            Me.SetFocusErrorControl(ErrorItem)
            ' Leaves DialogResult unset so the dialog stays open for correction.
            Return

        End If

        ' Setting DialogResult on a form shown modally closes it and returns OK to the caller.
        DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub
    ''' <summary>
    ''' キャンセル
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

#End Region

#Region "ファンクション釦操作"

    ''' <summary>
    ''' Alt+F4 is routed through the Cancel button so the close follows the same Cancel path as a
    ''' click.
    ''' </summary>
    Private Sub FSingleEdit_KeyDown(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ''//Altキーが押された場合
        If e.Alt = True Then
            ''// F4
            If e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End If

    End Sub

#End Region

#Region "エラー項目フォーカスセット"

    ''' <summary>
    ''' Chooses which text box gets focus by matching the validator's
    ''' ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO value against the fixed item constants,
    ''' then shows the error message for strErrorResource.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ''// 該当項目にフォーカスをセット
        Select Case Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO

            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName       ''// ServerName
                Me.txtServerName.Focus()

            Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDomain
                '// ActiveDirectoryInfo/ActiveDirectoryDomain
                Me.txtDomain.Focus()

            ' Any unrecognized item leaves focus on the OK button.
            Case Else
                Me.btnOK.Focus()

        End Select

        ''// エラーメッセージ表示
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)


    End Sub

#End Region


#Region "リンクヘルプ"

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        ' Opens help through the help provider, whose folder path was set in myInit.
        CFormUtility.DoShowHelp(Me, Me.hlpHelp)

    End Sub

#End Region

#Region "ファクションキー"

    ''' <summary>
    ''' Also handles the form's KeyDown and sends Alt+F4 to the Cancel button.
    ''' </summary>
    Private Sub FEditActiveDirectory_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ''//Altキーが押された場合
        If e.Alt = True Then
            ''// F4
            If e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End If

    End Sub

#End Region

End Class
End Namespace
