Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits an FTP destination: server, folder, account, port and the anonymous, proxy and passive
''' switches.
''' </summary>
Public Class UCtlFtp

#Region "Const & Variable"
    ''' <summary>
    ''' Kept as text since it goes straight into txtPortNo.
    ''' </summary>
    Private Const DEF_FTP_PORTNO As String = "21"
#End Region

#Region "Objectの情報をGUIに移し替える"
    ''' <summary>
    ''' Each field of the object is copied into its control. Anonymous is held as text, while proxy
    ''' and passive are Booleans.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal objFtpServerMode As CFtpServerMode)
        With objFtpServerMode
            Me.txtHost.Text = .Address
            Me.txtFilePath.Text = .Folder
            Me.txtUserID.Text = .User
            Me.txtPassword.Text = .Password
            Me.txtPortNo.Text = .PortNo
            ' Anonymous is held as "true"/"false" text.
            Me.chkAnonymous_Acs.Checked = (LCase(.Anonymous) = "true")
            Me.chkProxy_Acs.Checked = .IsProxy
            Me.chkPassive_Acs.Checked = .IsPassive
        End With

        ' A blank port is shown as 21.
        If Trim(txtPortNo.Text) = "" Then
            ' Trim means a port of only spaces also counts as blank. The default is written into
            ' the box itself, so a later GUIToObject stores "21".
            Me.txtPortNo.Text = DEF_FTP_PORTNO
        End If
    End Sub
#End Region

#Region "GUIの情報をObjectに移し替える"
    ''' <summary>
    ''' This is the reverse of ObjectToGUI. Every field is written onto the passed object.
    ''' </summary>
    Public Sub GUIToObject(ByRef objFtpServerMode As CFtpServerMode)
        With objFtpServerMode
            .Address = Me.txtHost.Text
            .Folder = Me.txtFilePath.Text
            .User = Me.txtUserID.Text
            .Password = Me.txtPassword.Text
            ' The port is stored exactly as typed. The 21 default is applied only when loading.
            .PortNo = Me.txtPortNo.Text
            ' Boolean.ToString gives "True" or "False", and ToLower turns that into "true" or
            ' "false", the form ObjectToGUI reads back.
            .Anonymous = Me.chkAnonymous_Acs.Checked.ToString().ToLower()
            .IsProxy = Me.chkProxy_Acs.Checked
            .IsPassive = Me.chkPassive_Acs.Checked
        End With
    End Sub
#End Region

#Region "コントロールの初期化"
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CFtpServerMode, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip)
        ' Each text box gets its definition item, its input type, its caption label, and the
        ' shared required-field label and tool tip. Password and port use their own input types.
        Me.txtHost.InitControl(objDefine.Address, UserComponent.PsaInputText.ControlType.NamePath, Me.lblHost_Acs, objLabelNecessary, objToolTip)
        Me.txtFilePath.InitControl(objDefine.Folder, UserComponent.PsaInputText.ControlType.NamePath, Me.lblFilePath_Acs, objLabelNecessary, objToolTip)
        Me.txtUserID.InitControl(objDefine.User, UserComponent.PsaInputText.ControlType.NamePath, Me.lblUserID_Acs, objLabelNecessary, objToolTip)
        Me.txtPassword.InitControl(objDefine.Password, UserComponent.PsaInputText.ControlType.Password, Me.lblPassword_Acs, objLabelNecessary, objToolTip)
        Me.txtPortNo.InitControl(objDefine.PortNo, UserComponent.PsaInputText.ControlType.PortNumber, Me.lblPortNo_Acs, objLabelNecessary, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkAnonymous_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkProxy_Acs, objToolTip)
        UserComponent.CCheckBox.InitControl(Me.chkPassive_Acs, objToolTip)
    End Sub
#End Region

End Class
End Namespace
