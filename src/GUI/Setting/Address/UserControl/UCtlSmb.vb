Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Edits the host, folder, user and password of an SMB destination.
''' </summary>
Public Class UCtlSmb

#Region "Objectの情報をGUIに移し替える"
    ''' <summary>
    ''' Host, folder, user and password are copied as they are. Unlike the FTP port, no default is
    ''' filled in.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal objSmbMode As CAddressInfo.CSmbMode)
        With objSmbMode
            Me.txtHost.Text = .Host
            Me.txtFilePath.Text = .Folder
            Me.txtUserID.Text = .User
            Me.txtPassword.Text = .Password
        End With
    End Sub
#End Region

#Region "GUIの情報をObjectに移し替える"
    ''' <summary>
    ''' This is the reverse of ObjectToGUI. The same four fields are written onto the passed object.
    ''' </summary>
    Public Sub GUIToObject(ByRef objSmbMode As CAddressInfo.CSmbMode)
        With objSmbMode
            .Host = Me.txtHost.Text
            .Folder = Me.txtFilePath.Text
            .User = Me.txtUserID.Text
            .Password = Me.txtPassword.Text
        End With
    End Sub
#End Region

#Region "コントロールの初期化"
    Public Sub InitControl(ByVal objDefine As Define.Objects.Address.Parameter.ProgramKey.CSmbMode, _
                           ByRef objLabelNecessary As Label, _
                           ByRef objToolTip As ToolTip)
        ' Host, folder and user use the NamePath input type, and the password uses Password. Each
        ' has its own caption label plus the shared required-field label and tool tip.
        Me.txtHost.InitControl(objDefine.Host, UserComponent.PsaInputText.ControlType.NamePath, Me.lblHost_Acs, objLabelNecessary, objToolTip)
        Me.txtFilePath.InitControl(objDefine.Folder, UserComponent.PsaInputText.ControlType.NamePath, Me.lblFilePath_Acs, objLabelNecessary, objToolTip)
        Me.txtUserID.InitControl(objDefine.User, UserComponent.PsaInputText.ControlType.NamePath, Me.lblUserID_Acs, objLabelNecessary, objToolTip)
        Me.txtPassword.InitControl(objDefine.Password, UserComponent.PsaInputText.ControlType.Password, Me.lblPassword_Acs, objLabelNecessary, objToolTip)
    End Sub
#End Region

End Class
End Namespace
