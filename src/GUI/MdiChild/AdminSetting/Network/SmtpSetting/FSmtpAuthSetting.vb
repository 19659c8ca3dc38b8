' A modal dialog for editing an SMTP authentication setting (user name, a password-enable flag and
' a password) of the mail receive configuration. The caller assigns the setting object through
' EditMailReceiveSmtpAuthSetting before the form loads. On load, ObjectToGUI copies that object
' into the controls. OK writes the controls back into the same object, validates it and closes
' only when validation passes. Cancel, or Alt+F4, closes the dialog without writing anything back.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace GUI.MdiChild.AdminSetting.Network.SmtpSetting
Public Class FSmtpAuthSetting

#Region "Constructor"

    ''' <summary>
    ''' InitializeComponent must run first, because myInit styles and initialises controls that the
    ''' designer creates.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call Me.myInit(_ParameterInfo)


    End Sub

#End Region

#Region "Constant"

#End Region

#Region "Enum"

#End Region

#Region "Structure"

#End Region

#Region "Member"

    Private myParameterInfo As CParameterInfo
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' This object is edited in place and is not copied, so the caller sees every change that
    ''' GUIToObject makes to it.
    ''' </summary>
    Private myEditMailReceiveSmtpAuthSetting As DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting

#End Region

#Region "Init screen"

    ''' <summary>
    ''' The parameter info is stored before anything else, because the message box title and the
    ''' help folder path are both read from it.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        myParameterInfo = _ParameterInfo
        myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)
        Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, Me.ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        Call Me.InitControl()
    End Sub

#End Region

#Region "Interface"
    Public Property EditMailReceiveSmtpAuthSetting() As DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
        Get
            Return myEditMailReceiveSmtpAuthSetting
        End Get
        Set(value As DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting)
            myEditMailReceiveSmtpAuthSetting = value
        End Set
    End Property
#End Region

#Region "Form control event"
    ''' <summary>
    ''' GUIToObject runs before validation, so the object already holds the screen values even when
    ''' validation then fails and the dialog stays open.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call Me.GUIToObject()

        Dim strErrorResource As String = ""
        ' On failure DialogResult is left unset, which keeps the dialog open so the user can
        ' correct the input.
        If Not Utility.CAdmin.SmtpAuthValidator(myEditMailReceiveSmtpAuthSetting, strErrorResource) Then
            Call SetFocusErrorControl(strErrorResource)
            Return
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        Library.CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub

    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        ' The control to focus comes from Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP, not from
        ' strErrorResource. If neither case matches, focus does not move, but the error message is
        ' still shown.
        Select Case Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP

            Case Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_User
                Me.txtUserName.Focus()

            Case Fixed.MAIL_RECEIVE_SMTP.Authentication_AuthSettingList_AuthSetting_Password
                Me.txtPassword.Focus()

        End Select
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
    End Sub

    ''' <summary>
    ''' The password box is editable only while the enable checkbox is ticked.
    ''' </summary>
    Private Sub SetPasswordEnable()
        Me.txtPassword.Enabled = Me.chkEnablePassword_Acs.Checked
    End Sub

#End Region

#Region "Convert data between screen and Info"
    ''' <summary>
    '''  Information -> Screen
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        With myEditMailReceiveSmtpAuthSetting
            Me.txtUserName.Text = .User
            Me.chkEnablePassword_Acs.Checked = .IsPasswordEnable
            Me.txtPassword.Text = .Password
        End With
        ' This is called explicitly because assigning Checked raises CheckedChanged only when the
        ' value actually changes.
        Call SetPasswordEnable()
    End Sub

    ''' <summary>
    '''  Screen -> Info
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GUIToObject()
        With myEditMailReceiveSmtpAuthSetting
            .User = Me.txtUserName.Text
            .IsPasswordEnable = Me.chkEnablePassword_Acs.Checked
            ' With the password disabled, an empty string is stored, so any text left in the
            ' disabled box is discarded.
            If Me.chkEnablePassword_Acs.Checked Then
                .Password = Me.txtPassword.Text
            Else
                .Password = ""
            End If
            ' IsEntry records whether the values now differ from those of a newly constructed
            ' setting.
            .IsEntry = isEditedData(myEditMailReceiveSmtpAuthSetting)
        End With
    End Sub

    ''' <summary>
    ''' The method returns True as soon as User, Password or PasswordEnable differs from a default
    ''' instance, and False when all three match. For example, a form left at the constructor
    ''' defaults gives False.
    ''' </summary>
    Private Function isEditedData(ByVal objInfo As DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting) As Boolean
        Dim objInit As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting
        With objInit
            If Not .User.Equals(objInfo.User) Then Return True
            If Not .Password.Equals(objInfo.Password) Then Return True
            If Not .PasswordEnable.Equals(objInfo.PasswordEnable) Then Return True
        End With
        Return False
    End Function

#End Region

#Region "Another"
    Private Sub FSmtpAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.ObjectToGUI()
    End Sub

    Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Alt+F4 is routed through the Cancel button, so closing this way always results in
        ' DialogResult.Cancel.
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The user name and password inputs are set up with their validation definitions, their labels
    ''' and the shared required-field label and tooltip.
    ''' </summary>
    Private Sub InitControl()
        Call Me.txtUserName.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.Authentication.SmtpAuthSettingList.SmtpAuthSetting.User, GUI.UserComponent.PsaInputText.ControlType.TextBox, Me.lblUserName_Acs, Me.lblNecessary, Me.ToolTip1)
        Call Me.txtPassword.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.Authentication.SmtpAuthSettingList.SmtpAuthSetting.Password, GUI.UserComponent.PsaInputText.ControlType.Password, Me.lblPassword_Acs, Me.lblNecessary, Me.ToolTip1)

        Call GUI.UserComponent.CCheckBox.InitControl(Me.chkEnablePassword_Acs, Me.ToolTip1)
    End Sub

#End Region

    ''' <summary>
    ''' This keeps the password box's enabled state in step with the checkbox while the user toggles
    ''' it.
    ''' </summary>
    Private Sub chkEnablePassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePassword_Acs.CheckedChanged
        Call Me.SetPasswordEnable()
    End Sub
End Class
End Namespace
