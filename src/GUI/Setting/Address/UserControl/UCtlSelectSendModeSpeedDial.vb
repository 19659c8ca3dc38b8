' Shows the send mode of a speed-dial address as radio buttons, one per mode, and converts between
' the chosen button and a mode name string. ObjectToGUI checks the button for a stored string.
' GUIToObject reads the checked button back into a string. Each button's CheckedChanged handler
' reports the newly selected mode to listeners through SendModeChanged. InitControl passes every
' button and the host's tooltip to CRadioButton.InitControl, then hides five of them. The Enabled
' properties let the host form gray out single modes.
Namespace GUI.Setting.Address.UserControl
Public Class UCtlSelectSendModeSpeedDial
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Listeners receive the mode as the shared SendModeType enum, not as the string form used by
    ''' ObjectToGUI and GUIToObject.
    ''' </summary>
    Public Delegate Sub SendModeEventHandler(ByVal sendModeType As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType)

    ''' <summary>
    ''' Raised only for a button that becomes checked. Nothing is raised from rdoBoxFax_Acs.
    ''' Re-checking a button that is already checked raises nothing, because CheckedChanged fires
    ''' only when the value changes.
    ''' </summary>
    Public Event SendModeChanged As SendModeEventHandler

    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, ByVal objSendModeType As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType)
        ' When buttons share a group, a switch raises CheckedChanged on both the old and the new
        ' button. Dropping the unchecked call means listeners see only the new mode: Email to Ftp
        ' yields a single SendModeChanged(Ftp).
        If (blnChecked) Then
            RaiseEvent SendModeChanged(objSendModeType)
        End If
    End Sub

    Public Sub ObjectToGUI(ByVal strSendMode As String)
        ' Matching is on exact strings. An unrecognized value, including Nothing, "Ifax" or
        ' "BoxFax", falls to Case Else and selects Email. Setting Checked raises CheckedChanged,
        ' so this also fires SendModeChanged whenever the selection really changes.
        Select Case strSendMode
            Case "Email"
                'オブジェクト->GUI
                rdoEmail_Acs.Checked = True

            Case "Ftp"
                rdoFtp_Acs.Checked = True

            Case "Smb"
                rdoSmb_Acs.Checked = True

            Case "Fax"
                rdoFax_Acs.Checked = True

            Case "Box"
                rdoBox_Acs.Checked = True

            ' InitControl hides the Box, SipFax and IPAddressFax buttons, yet these cases still
            ' check them. A hidden button can hold the selection and be read back by GUIToObject.
            Case "SipFax"
                rdoSipFax_Acs.Checked = True

            Case "IPAddressFax"
                rdoIPAddressFax_Acs.Checked = True

            Case "WebDav"
                rdoWebDav_Acs.Checked = True

            Case Else
                rdoEmail_Acs.Checked = True
        End Select
    End Sub

    Public Sub GUIToObject(ByRef strSendMode As String)
        ' The first checked button in this order wins. If no button is checked, or only Ifax or
        ' BoxFax is checked, no branch matches and strSendMode keeps the value the caller passed
        ' in.
        If rdoEmail_Acs.Checked Then
            'GUI->オブジェクト
            strSendMode = "Email"
        ElseIf rdoFtp_Acs.Checked Then
            strSendMode = "Ftp"
        ElseIf rdoSmb_Acs.Checked Then
            strSendMode = "Smb"
        ElseIf rdoFax_Acs.Checked Then
            strSendMode = "Fax"
        ElseIf rdoBox_Acs.Checked Then
            strSendMode = "Box"
        ElseIf rdoSipFax_Acs.Checked Then
            strSendMode = "SipFax"
        ElseIf rdoIPAddressFax_Acs.Checked Then
            strSendMode = "IPAddressFax"
        ElseIf rdoWebDav_Acs.Checked Then
            strSendMode = "WebDav"
        End If
    End Sub

    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)
        ' Every button goes through the shared initializer with the same tooltip, including the
        ' ones hidden below.
        UserComponent.CRadioButton.InitControl(rdoEmail_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoFax_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoFtp_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoSmb_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoIPAddressFax_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoSipFax_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoIfax_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoBox_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoBoxFax_Acs, objToolTip)
        UserComponent.CRadioButton.InitControl(rdoWebDav_Acs, objToolTip)

        ' Hiding comes after initialization. Hidden buttons keep their Enabled and Checked state
        ' and can still be selected from code.
        rdoBoxFax_Acs.Visible = False
        rdoBox_Acs.Visible = False
        rdoSipFax_Acs.Visible = False
        rdoIPAddressFax_Acs.Visible = False
        rdoIfax_Acs.Visible = False

    End Sub

    Private Sub rdoBox_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBox_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoBox_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Box)
    End Sub

    Private Sub rdoBoxFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoBoxFax_Acs.CheckedChanged
        'OCX実装と別仕様のため、関連処理なし
    End Sub

    Private Sub rdoEmail_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoEmail_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoEmail_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Email)
    End Sub

    Private Sub rdoFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFax_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoFax_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Fax)
    End Sub

    Private Sub rdoFtp_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFtp_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoFtp_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Ftp)
    End Sub

    ''' <summary>
    ''' Ifax can be reported to listeners here, but ObjectToGUI has no case for it and GUIToObject
    ''' has no branch for it.
    ''' </summary>
    Private Sub rdoIfax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIfax_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoIfax_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Ifax)
    End Sub

    Private Sub rdoIPAddressFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoIPAddressFax_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoIPAddressFax_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.IPAddressFax)
    End Sub

    Private Sub rdoSipFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSipFax_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoSipFax_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.SipFax)
    End Sub

    Private Sub rdoSmb_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSmb_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoSmb_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.Smb)
    End Sub

    Private Sub rdoWebDav_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWebDav_Acs.CheckedChanged
        'イベントを通知します。
        DoCheckChangedEvent(rdoWebDav_Acs.Checked, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType.WebDav)
    End Sub

    ''' <summary>
    ''' Ifax可/不可
    ''' </summary>
    Public Property IfaxEnabled() As Boolean
        Get
            ' Enabled only controls whether the user can click the button. Disabling a checked
            ' button leaves it checked, so GUIToObject still returns that mode.
            Return rdoIfax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoIfax_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' SipFax可/不可
    ''' </summary>
    Public Property SipFaxEnabled() As Boolean
        Get
            Return rdoSipFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoSipFax_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' IPAddressFax可/不可
    ''' </summary>
    Public Property IPAddressFaxEnabled() As Boolean
        Get
            Return rdoIPAddressFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoIPAddressFax_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' BoxFax可/不可
    ''' </summary>
    Public Property BoxFaxEnabled() As Boolean
        Get
            ' BoxFax has no mapping in ObjectToGUI or GUIToObject and raises no event, so this
            ' affects only the button's own state.
            Return rdoBoxFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoBoxFax_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' box可/不可
    ''' </summary>
    Public Property BoxEnabled() As Boolean
        Get
            Return rdoBox_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoBox_Acs.Enabled = Value
        End Set
    End Property
    ''' <summary>
    ''' smb設定可/不可
    ''' </summary>
    Public Property SmbEnabled() As Boolean
        Get
            Return rdoSmb_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoSmb_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' FTP可/不可
    ''' </summary>
    Public Property FtpEnabled() As Boolean
        Get
            Return rdoFtp_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoFtp_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' Fax可/不可
    ''' </summary>
    Public Property FaxEnabled() As Boolean
        Get
            Return rdoFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoFax_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' mail可/不可
    ''' </summary>
    Public Property EmailEnabled() As Boolean
        Get
            Return rdoEmail_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            rdoEmail_Acs.Enabled = Value
        End Set
    End Property


    ''' <summary>
    ''' Grays out or restores the WebDav button, following the same rule as the other Enabled
    ''' properties.
    ''' </summary>
    Public Property WebDavEnabled() As Boolean
        Get
            Return rdoWebDav_Acs.Enabled
        End Get
        Set(ByVal value As Boolean)
            rdoWebDav_Acs.Enabled = value
        End Set
    End Property
End Class
End Namespace
