' Runs an LDAP connection test from a settings screen: SetData must supply the server settings
' first, then the button click builds credentials, endpoint and session options from them and
' binds once. The outcome of the bind is shown to the user as a localized message box, with
' invalid credentials reported apart from other failures. The button caption and help label are
' exposed as properties so the hosting form can set their text.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailButton

#Region "デリゲート定義およびイベント"
    Public Delegate Sub DataChangedEventHandler(sender As Object, e As System.EventArgs)
    Public Event DataChanged As DataChangedEventHandler

    ''' <summary>
    ''' Caption of the test button; reading or writing it goes straight to the button's text.
    ''' </summary>
    Public Property TitleText() As String
        Get
            Return btnConnect_Acs.Text
        End Get
        Set(value As String)
            btnConnect_Acs.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Explanatory text shown in the label beside the button.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(value As String)
            lblDetail.Text = value
        End Set
    End Property
#End Region

    Protected m_DeviceInfo As DataObjectV511s.CDevice
    Private myLdapServer As DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer

    ''' <summary>
    ''' Stores the server settings that the click handler reads; without this call the click fails
    ''' with a null reference, which the general handler reports as a connection error.
    ''' </summary>
    Public Sub SetData(_LdapServer As DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer)
        myLdapServer = _LdapServer
    End Sub

    Private Sub btnConnect_Acs_Click(sender As Object, e As EventArgs) Handles btnConnect_Acs.Click
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Dim _AuthType As System.DirectoryServices.Protocols.AuthType
        Try
            ' Credentials come from the first entry of the user list; an empty list throws here
            ' and ends as a connection error message.
            Dim _LoginName As String = myLdapServer.AuthenticationUserList(0).User
            Dim _Password As String = myLdapServer.AuthenticationUserList(0).Password
            Dim _DomainName As String = txtDomainName.Text
            Dim _PortNo As String = ""
            ' Each method also decides which credential parts are sent: Anonymous clears all
            ' three, Simple drops the domain, and the NTLM and SASL cases keep the domain typed in
            ' the text box.
            Select Case myLdapServer.AuthenticationMethod
                Case "Anonymous"    'Anonymous
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Anonymous
                    _LoginName = ""
                    _Password = ""
                    _DomainName = ""
                Case "Simple"    'Simple
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Basic
                    _DomainName = ""
                Case "Ntlmv1"    'Ntlmv1
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Ntlm
                Case "Ntlmv2"    'Ntlmv2
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Ntlm
                Case "Sasl"   'Sasl
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Digest
                    ' SASL Digest needs a domain, so the test stops here with a warning, restoring
                    ' the cursor itself because Return skips the reset at the end.
                    If (txtDomainName.Text = "") Then
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        MessageBox.Show(Library.CResource.GetResource("Message_LDAP_DomainName_Empty", "", ""), Application.ProductName, _
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return
                    End If
                Case "ActiveDirectory"    'ActiveDirectory
                    _AuthType = System.DirectoryServices.Protocols.AuthType.Kerberos
            End Select

            If myLdapServer.IsSslOn Then
                _PortNo = myLdapServer.SslPortNo
            Else
                _PortNo = myLdapServer.PortNo
            End If

            Dim _NetworkCredential As New System.Net.NetworkCredential(_LoginName, _Password, _DomainName)
            ' A non-numeric port makes CInt throw, which the general handler reports as a
            ' connection error.
            Dim _LdapDirectoryIdentifier As New System.DirectoryServices.Protocols.LdapDirectoryIdentifier(String.Format("{0}:{1}", myLdapServer.ServerAddress, CInt(_PortNo)))
            Using _LdapConnection As New System.DirectoryServices.Protocols.LdapConnection(_LdapDirectoryIdentifier, _NetworkCredential, _AuthType)
            _LdapConnection.SessionOptions.SecureSocketLayer = myLdapServer.IsSslOn
            ' TimeOut is taken as seconds and converted to 100-nanosecond ticks; for example "30"
            ' gives 300,000,000 ticks, a 30-second timeout.
            _LdapConnection.Timeout = New TimeSpan(CLng(10000000.0 * CDbl(myLdapServer.TimeOut)))
            If myLdapServer.Referral = "True" Then
                _LdapConnection.SessionOptions.ReferralChasing = System.DirectoryServices.Protocols.ReferralChasingOptions.All
            Else
                _LdapConnection.SessionOptions.ReferralChasing = System.DirectoryServices.Protocols.ReferralChasingOptions.None
            End If
            ' Bind performs the actual connection and authentication; any failure throws and skips
            ' the success message.
            _LdapConnection.Bind()
            End Using
            MessageBox.Show(Library.CResource.GetResource("Message_LDAP_Connected_Ok", "", ""), Application.ProductName,
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As System.DirectoryServices.Protocols.LdapException
            ' 49 is the standard LDAP result code for invalid credentials, so it gets the
            ' authentication error message instead of the generic one.
            If ex.ErrorCode = 49 Then
                MessageBox.Show(Library.CResource.GetResource("Message_LDAP_Attestation_Error", "", ""), Application.ProductName,
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show(Library.CResource.GetResource("Message_LDAP_Connected_Error", "", ""), Application.ProductName,
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            MessageBox.Show(Library.CResource.GetResource("Message_LDAP_Connected_Error", "", ""), Application.ProductName,
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        ' Reached after success and after either handled failure, returning the cursor to normal.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects the whole domain name so that typing replaces it.
    ''' </summary>
    Private Sub txtDomainName_Enter(sender As Object, e As EventArgs)
        txtDomainName.SelectAll()
    End Sub

    ''' <summary>
    ''' Loads localized tooltips for the login name and domain name boxes each time the control
    ''' loads.
    ''' </summary>
    Private Sub UCtlDetailButton_Load(sender As Object, e As EventArgs) Handles Me.Load
        'ToolTip設定
        ToolTip1.SetToolTip(txtLoginName, Library.CResource.GetResource("GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_txtLoginName_ToolTip", "", ""))
        ToolTip1.SetToolTip(txtDomainName, Library.CResource.GetResource("GUI_MdiChild_AdminSetting_Network_LDAP_MfpServerSetting_pnlDetail_grpSetting_ctlLdapConnectTest_txｔDomainName_ToolTip", "", ""))
    End Sub

End Class
End Namespace
