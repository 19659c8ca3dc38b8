' Dialog for editing one NDS-type authentication server entry: its server name, tree and context.
' The caller builds it with parameter and device data, assigns EditAuthenticationServerInfo, then
' shows it, and Load copies that object into the text boxes. OK writes the boxes back into that
' same object and validates it against the device's server list. It closes with OK only if
' validation passes; otherwise it focuses a field and shows an error. Cancel and Alt+F4 close with
' Cancel.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Authentication.AuthServer

    Public Class FEditNDS

#Region "メンバー"

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As CDevice
        ''' <summary>
        ''' Entry shown and edited; it must be assigned before the form loads, because Load
        ''' dereferences it with no null check.
        ''' </summary>
        Private myEditAuthenticationServerInfo As CAuthenticationServerInfo
        Private myOriginalAuthenticationServerInfo As CAuthenticationServerInfo
        ''' <summary>
        ''' メッセージ管理クラス
        ''' </summary>
        ''' <remarks></remarks>
        Private myMessageBox As CMessageBox
#End Region

#Region "コンストラクタ"
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            ' InitializeComponent has to run before myInit, which passes the designer's buttons,
            ' tooltip and help controls to the setup helpers.
            MyBase.New()
            InitializeComponent()
            Call myInit(_ParameterInfo, _DeviceInfo)
        End Sub
#End Region

#Region "プロパティ"
        Public WriteOnly Property OriginalAuthenticationServerInfo() As CAuthenticationServerInfo
            Set(ByVal Value As CAuthenticationServerInfo)
                myOriginalAuthenticationServerInfo = Value
            End Set

        End Property

        Public Property EditAuthenticationServerInfo() As CAuthenticationServerInfo
            Get
                Return myEditAuthenticationServerInfo
            End Get
            Set(ByVal Value As CAuthenticationServerInfo)
                myEditAuthenticationServerInfo = Value
            End Set

        End Property

#End Region
#Region "Init"
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            '初期値を格納
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo

            ' Titled from the parameter info; SetFocusErrorControl uses it to report validation
            ' failures.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            '画面の初期設定
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, Me.ttlToolTip, hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)

            '画面項目の初期設定
            Call InitControl()
        End Sub
        ''' <summary>
        ''' Ties each text box to its validator definition, its required label and the shared
        ''' tooltip: the server name takes normal input, the tree half-width input and the context
        ''' full-width input.
        ''' </summary>
        Private Sub InitControl()
            Call Me.txtServerName.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.ServerName, GUI.UserComponent.PsaInputText.ControlType.Normal, lblServerName_Acs, lblNecessary, ttlToolTip)
            Call Me.txtTree.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.NdsInfo.NdsTree, GUI.UserComponent.PsaInputText.ControlType.HalfWidth, lblTree_Acs, lblNecessary, ttlToolTip)
            Call Me.txtContext.InitControl(Define.Validater.DefAuth_AuthSettingServerInfo.NdsInfo.NdsContext, GUI.UserComponent.PsaInputText.ControlType.FullWidth, lblContext_Acs, lblNecessary, ttlToolTip)
        End Sub
#End Region

#Region "ObjectToGUI"
        Private Sub ObjectToGUI()
            With Me.myEditAuthenticationServerInfo
                ' Index is held as text and shown as at least two digits, so "3" appears as "03"
                ' while "12" is unchanged.
                Me.lblNumber.Text = .Index.PadLeft(2, "0"c)
                Me.txtServerName.Text = .ServerName
                With .NdsInfo
                    Me.txtTree.Text = .NdsTree
                    Me.txtContext.Text = .NdsContext
                End With
            End With
        End Sub
#End Region

#Region "GUIToObject"
        ''' <summary>
        ''' Only the name, tree and context are overwritten; Index and any other fields of the entry
        ''' keep their values.
        ''' </summary>
        Private Sub GUIToObject(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo)
            With objAuthenticationServerInfo
                .ServerName = txtServerName.Text

                With .NdsInfo
                    .NdsTree = txtTree.Text
                    .NdsContext = txtContext.Text
                End With

            End With
        End Sub
#End Region

#Region "Form_Load"
        Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Call ObjectToGUI()
        End Sub
#End Region
#Region "btnOK_Click"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            Dim strErrorResource As String = ""
            ' The edited object is updated before validation, so values rejected by the validator
            ' still remain in it when the dialog stays open.
            Call GUIToObject(Me.myEditAuthenticationServerInfo)
            ' The one-based Index becomes a zero-based position in the device's server list, e.g.
            ' "3" gives 2; a non-numeric Index makes CInt throw.
            If CAuthServerSetting.Validator(Me.myEditAuthenticationServerInfo, CInt(Me.myEditAuthenticationServerInfo.Index) - 1, Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList, strErrorResource) = False Then
                Call SetFocusErrorControl(strErrorResource)
                Return
            End If
            ' Setting DialogResult on a form shown modally closes it and returns OK to the caller.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub
#End Region

#Region "btnCancel_Click"
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub
        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                ' Alt+F4 is routed through the Cancel button so the dialog ends with the same
                ' Cancel result as a click.
                Call btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "SetFocusErrorControl"
        ''' <summary>
        ''' Picks the control to focus from the validator's error item; any item not listed falls
        ''' back to the OK button. The message is shown after focus has moved.
        ''' </summary>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            'バリデータのエラーの場合
            '*********************************************************
            'エラーリソースにより、フォーカスを当てるコントロールを制御
            '*********************************************************
            Select Case Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO
                '-----外部サーバー名-----
                Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
                    Me.txtServerName.Focus()
                Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsTree
                    Me.txtTree.Focus()
                Case Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.NdsInfo_NdsContext
                    Me.txtContext.Focus()
                Case Else
                    Me.btnOK.Focus()
            End Select

            ' Shows the error resource text using the validator's error format pattern.
            Call myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Plugin.CtrPh10Plugin.Define.Validater.ErrorFormatPatternValue)
        End Sub
#End Region

#Region "ヘルプのイベント"

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help for this form through the shared help provider configured in myInit.
            Call CFormUtility.DoShowHelp(Me, hlpHelp)
        End Sub
        ''' <summary>
        ''' Handles the same Alt+F4 key as FSingleEdit_KeyDown; both handlers are attached to this
        ''' form's KeyDown event.
        ''' </summary>
        Private Sub FEditNDS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                Call btnCancel.PerformClick()
            End If
        End Sub
#End Region

    End Class
End Namespace
