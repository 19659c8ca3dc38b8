' Edits WebDAV destination settings by copying a CWebDavMode's address, folder, user, password,
' proxy flag, SSL flag and port into text boxes and checkboxes, and back again. InitControl binds
' each input to its definition, caption label, shared required-field label and tooltip. When the
' stored port is blank, ObjectToGUI fills in a default port: 443 with SSL, 80 without. Toggling
' the SSL checkbox replaces whatever port is shown with that same default.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
Public Class UCtlWebDav

#Region "Const & Variable"
    Private mylblPasswordNesText As String

    ''' <summary>
    ''' Kept as strings because they are written straight into the port text box.
    ''' </summary>
    Private Const DEF_WEBDAV_PORTNO As String = "80"
    Private Const DEF_WEBDAV_PORTNO_ON As String = "443"
#End Region

#Region "コンストラクタ"
    Public Sub New()
        InitializeComponent()
        Call myInit()
    End Sub
#End Region

#Region "コントロール初期化処理"
    Private Sub myInit()
        ' Nothing
    End Sub
#End Region

#Region "Objectの情報をGUIに移し替える"
    Public Sub ObjectToGUI(ByVal objWebDavMode As CWebDavMode)
        With objWebDavMode
            Me.txtHost.Text = .Address
            Me.txtFilePath.Text = .Folder
            Me.txtUserID.Text = .User
            Me.txtPassword.Text = .Password
            Me.chkProxy_Acs.Checked = .IsProxy
            Me.chkSsl_Acs.Checked = .IsSsl
            ' The port must be set after the SSL checkbox. Changing IsSsl fires
            ' chkSsl_Acs_CheckedChanged, which overwrites the port with a default, so reordering
            ' these lines would lose the stored port.
            Me.txtPortNo.Text = .PortNo
        End With

        ' A blank or all-space port falls back to 443 when SSL is on, otherwise to 80.
        If Trim(txtPortNo.Text) = "" Then
            If Me.chkSsl_Acs.Checked Then
                Me.txtPortNo.Text = DEF_WEBDAV_PORTNO_ON
            Else
                Me.txtPortNo.Text = DEF_WEBDAV_PORTNO
            End If
        End If
    End Sub
#End Region

#Region "GUIの情報をObjectに移し替える"
    ''' <summary>
    ''' The port is copied as typed with no default applied, so a port the user cleared is stored
    ''' blank, and a later ObjectToGUI shows 80 or 443 for it.
    ''' </summary>
    Public Sub GUIToObject(ByRef objWebDavMode As CWebDavMode)
        With objWebDavMode
            .Address = Me.txtHost.Text
            .Folder = Me.txtFilePath.Text
            .User = Me.txtUserID.Text
            .Password = Me.txtPassword.Text
            .IsProxy = Me.chkProxy_Acs.Checked
            .IsSsl = Me.chkSsl_Acs.Checked
            .PortNo = Me.txtPortNo.Text
        End With
    End Sub
#End Region

#Region "コントロールの初期化"
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.Abbr.CWebDavMode, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip)
        Me.txtHost.InitControl( _
                objDefine.Address, UserComponent.PsaInputText.ControlType.NamePath, Me.lblHost_Acs, _
                objLabelNecessary, objToolTip)
        Me.txtFilePath.InitControl( _
                objDefine.Folder, UserComponent.PsaInputText.ControlType.NamePath, Me.lblFilePath_Acs, _
                objLabelNecessary, objToolTip)
        Me.txtUserID.InitControl( _
                objDefine.User, UserComponent.PsaInputText.ControlType.NamePath, Me.lblUserID_Acs, _
                objLabelNecessary, objToolTip)
        '上書きが発生するため、デフォルトで設定されていた値を保存
        mylblPasswordNesText = Me.lblPassword_Acs.Text & ":"
        Me.txtPassword.InitControl( _
                objDefine.Password, UserComponent.PsaInputText.ControlType.NamePath, Me.lblPassword_Acs, _
                objLabelNecessary, objToolTip)
        Me.txtPortNo.InitControl( _
                objDefine.PortNo, UserComponent.PsaInputText.ControlType.IP, Me.lblPortNo_Acs, _
                objLabelNecessary, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkSsl_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkProxy_Acs, objToolTip)
    End Sub
#End Region

#Region "チェックボックス チェックチェンジ時処理"
    ''' <summary>
    ''' Runs for user clicks and for the programmatic change in ObjectToGUI. For example, with port
    ''' 8443 shown, unchecking SSL sets it to 80 and the custom value is lost.
    ''' </summary>
    Private Sub chkSsl_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSsl_Acs.CheckedChanged
        If Me.chkSsl_Acs.Checked Then
            Me.txtPortNo.Text = DEF_WEBDAV_PORTNO_ON
        Else
            Me.txtPortNo.Text = DEF_WEBDAV_PORTNO
        End If
    End Sub
#End Region

    Public WriteOnly Property IsSSLOn() As Boolean
        Set(ByVal value As Boolean)
        End Set
    End Property
End Class
End Namespace
