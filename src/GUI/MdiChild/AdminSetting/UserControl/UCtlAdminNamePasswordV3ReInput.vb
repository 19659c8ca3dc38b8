' Provides an administrator user-name and password panel in which the user picks a security level,
' enters a user name, and turns the authentication and privacy passwords on or off. Each password
' has a new, current and re-entry box. InitControl wires the child controls and loads display
' strings, and SetData loads values and keeps a snapshot of them. The checkbox and combo handlers
' then recompute which fields are enabled through SetControlEnabled and raise DataChanged.
' GetData, GetValue and GetText read the live controls for enabled sections and fall back to the
' snapshot for disabled ones, so untouched settings come back as they were loaded.
Option Strict On
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Parameter.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ValueConverting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminNamePasswordV3ReInput

    ''' <summary>
    ''' Selects read or write access; InitControl stores the chosen member in myAccessType.
    ''' </summary>
    Public Enum AccessType
        AccessRead
        AccessWrite
    End Enum

    ''' <summary>
    ''' Raised by every text box, both checkboxes and, once InitControl has attached its handler,
    ''' the security-level combo; the sender is always this control and the child control's
    ''' EventArgs is passed through unchanged.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Supplies the no-setting message that GetText returns when the panel is disabled and spread
    ''' display is switched off.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Resource-loaded captions written before "=" in the GetText summary, for example
    ''' "caption=value".
    ''' </summary>
    Private myUserNameTitle As String
    Private mySecurityTitle As String

    ''' <summary>
    ''' Set from the InitControl argument.
    ''' </summary>
    Private myAccessType As AccessType

    ''' <summary>
    ''' Defaults to Yes through the optional InitControl parameter; GetText checks it so a disabled
    ''' panel can still show its values.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    ''' <summary>
    ''' Snapshot taken by SetData. GetData and GetValue return these instead of control text for any
    ''' section that is disabled or unchecked, so values the user could not edit are passed back
    ''' exactly as loaded.
    ''' </summary>
    Private myInitSecurityLevel As String
    Private myInitUserName As String
    Private myInitIsAuthPasswordEnable As Boolean
    Private myInitIsPrivPasswordEnable As Boolean
    Private myInitAuthPassword As String
    Private myInitPrivPassword As String
    ''' <summary>
    ''' Fixed phrases loaded in InitControl that GetText appends to report each password's on/off
    ''' state.
    ''' </summary>
    Private myAuthPasswordEnableMessage As String
    Private myAuthPasswordDisableMessage As String
    Private myPrivPasswordEnableMessage As String
    Private myPrivPasswordDisableMessage As String

    '*********************************************************************************
    '*　機能:タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleTextUserName() As String
        Get
            ' The title properties only forward to their labels' Text; nothing else reads these
            ' captions.
            Return lblUserName_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            lblUserName_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleTextSecurityLevel() As String
        Get
            Return lblSecurityLevel_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            lblSecurityLevel_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:有効／無効タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleEnableAuthPassword() As String
        Get
            Return chkEnableAuthPassword_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            chkEnableAuthPassword_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:有効／無効タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleEnablePrivatePassword() As String
        Get
            Return chkEnablePrivatePassword_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            chkEnablePrivatePassword_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleTextPasswordAuth() As String
        Get
            Return lblAuthPassword_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            lblAuthPassword_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:現パスワード入力内容の設定
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし()
    '*********************************************************************************
    Public Property TitleTextOldPasswordAuth() As String
        Get
            ' Caption for the box where the current authentication password is typed; GetData
            ' returns that box's text as the old value.
            Return lblAuthPasswordOld_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblAuthPasswordOld_Acs.Text = Value
        End Set
    End Property

    '*********************************************************************************
    '*　機能:再入力パスワード入力内容の設定
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし()
    '*********************************************************************************
    Public Property TitleTextReInputPasswordAuth() As String
        Get
            ' Caption for the box where the new authentication password is typed a second time.
            Return lblAuthPasswordRe_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblAuthPasswordRe_Acs.Text = Value
        End Set
    End Property

    '*********************************************************************************
    '*　機能:タイトル文字列(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property TitleTextPasswordPriv() As String
        Get
            Return lblPrivPassword_Acs.Text
        End Get
        Set(ByVal Value As String)

            '文字列設定()
            lblPrivPassword_Acs.Text = Value

        End Set

    End Property

    '*********************************************************************************
    '*　機能:現パスワード入力内容の設定
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし()
    '*********************************************************************************
    Public Property TitleTextOldPasswordPriv() As String
        Get
            Return lblPrivPasswordOld_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPrivPasswordOld_Acs.Text = Value
        End Set
    End Property

    '*********************************************************************************
    '*　機能:再入力パスワード入力内容の設定
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし()
    '*********************************************************************************
    Public Property TitleTextReInputPasswordPriv() As String
        Get
            Return lblPrivPasswordRe_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPrivPasswordRe_Acs.Text = Value
        End Set
    End Property

    '*********************************************************************************
    '*　機能:ユーザ名欄の説明文のプロパティ(Read / write)
    '*　𠮷　数:なし()
    '*　返り値:なし
    '*　備　考:なし
    '*********************************************************************************
    Public Property HelpText() As String
        Get
            ' Free help text shown in lblDetail; it is not part of any value this control returns.
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)

            lblDetail.Text = Value

        End Set
    End Property

    '*********************************************************************************
    '*　機能:SetData
    '*　返り値:なし
    '*　備　考: なし
    '*********************************************************************************
    Public Sub SetData(ByVal _ValueSecurityLevel As String,
                       ByVal _ValueUserName As String,
                       ByVal _ValueAuthEnablePassword As Boolean,
                       ByVal _ValueAuthPassword As String,
                       ByVal _ValuePrivEnablePassword As Boolean,
                       ByVal _ValuePrivPassword As String)
        ' Setting the checkboxes below raises their CheckedChanged handlers when the state
        ' changes, and setting the text boxes raises DataChanged, so loading data fires events.
        ' The current and re-entry boxes are not cleared here and keep whatever text they already
        ' hold.
        cmbSecurityLevel.SelectedValue = _ValueSecurityLevel
        txtUserName.Text = _ValueUserName

        chkEnableAuthPassword_Acs.Checked = _ValueAuthEnablePassword
        chkEnablePrivatePassword_Acs.Checked = _ValuePrivEnablePassword

        txtAuthPassword.Text = _ValueAuthPassword
        txtPrivPassword.Text = _ValuePrivPassword

        ' The snapshot is taken after the controls are filled and is the baseline for every later
        ' fallback in GetData and GetValue.
        myInitSecurityLevel = _ValueSecurityLevel
        myInitUserName = _ValueUserName
        myInitIsAuthPasswordEnable = _ValueAuthEnablePassword
        myInitIsPrivPasswordEnable = _ValuePrivEnablePassword
        myInitAuthPassword = _ValueAuthPassword
        myInitPrivPassword = _ValuePrivPassword
        ' This call is needed even though handlers also call SetControlEnabled. The combo handler
        ' runs only after InitControl attaches it and only on a real change of selection, and
        ' CheckedChanged fires only when the value differs, so without it the enabled states could
        ' stay stale from an earlier load.
        SetControlEnabled(_ValueSecurityLevel, myInitIsAuthPasswordEnable, myInitIsPrivPasswordEnable)
    End Sub


    '*********************************************************************************
    '*　機能:GetData
    '*　返り値:なし
    '*　備　考: なし
    '*********************************************************************************
    Public Sub GetData(ByRef _ValueSecurityLevel As String,
                       ByRef _ValueUserName As String,
                       ByRef _ValueAuthEnablePassword As Boolean,
                       ByRef _ValueAuthPassword As String,
                       ByRef _ValueAuthPasswordOld As String,
                       ByRef _ValueAuthPasswordRe As String,
                       ByRef _ValuePrivEnablePassword As Boolean,
                       ByRef _ValuePrivPassword As String,
                       ByRef _ValuePrivPasswordOld As String,
                       ByRef _ValuePrivPasswordRe As String)
        ' When the whole panel is disabled, every output comes from the SetData snapshot and the
        ' old and re-entry values are Nothing, so the caller receives the loaded settings
        ' unchanged.
        If Me.Enabled = True Then
            _ValueSecurityLevel = CStr(cmbSecurityLevel.SelectedValue)
            ' The level string chosen in the combo decides which sections are read live. "None"
            ' reads nothing live, "AuthPassword" reads only the user name and authentication
            ' section, and any other string reads both password sections.
            Select Case _ValueSecurityLevel
                Case "None"
                    ' At level "None" only the level itself is new. The user name, both flags and
                    ' both passwords are the loaded values, so switching to None and back does not
                    ' lose them.
                    _ValueUserName = myInitUserName
                    _ValueAuthEnablePassword = myInitIsAuthPasswordEnable
                    _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
                    _ValueAuthPassword = myInitAuthPassword
                    _ValuePrivPassword = myInitPrivPassword
                    _ValueAuthPasswordOld = Nothing
                    _ValuePrivPasswordOld = Nothing
                    _ValueAuthPasswordRe = Nothing
                    _ValuePrivPasswordRe = Nothing
                Case "AuthPassword"
                    _ValueUserName = txtUserName.Text
                    _ValueAuthEnablePassword = chkEnableAuthPassword_Acs.Checked
                    ' When the authentication password is unchecked, its boxes are ignored and the
                    ' loaded password is returned, with Nothing for old and re-entry.
                    If _ValueAuthEnablePassword = True Then
                        _ValueAuthPassword = txtAuthPassword.Text
                        _ValueAuthPasswordOld = txtAuthPasswordOld.Text
                        _ValueAuthPasswordRe = txtAuthPasswordRe.Text
                    Else
                        _ValueAuthPassword = myInitAuthPassword
                        _ValueAuthPasswordOld = Nothing
                        _ValueAuthPasswordRe = Nothing
                    End If
                    ' Privacy settings cannot be edited at this level, so the loaded flag and
                    ' password are returned unchanged.
                    _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
                    _ValuePrivPassword = myInitPrivPassword
                    _ValuePrivPasswordOld = Nothing
                    _ValuePrivPasswordRe = Nothing
                ' This branch covers "AuthPrivPassword" and any other value, including a Nothing
                ' selection converted by CStr.
                Case Else
                    _ValueUserName = txtUserName.Text
                    _ValueAuthEnablePassword = chkEnableAuthPassword_Acs.Checked
                    If _ValueAuthEnablePassword = True Then
                        _ValueAuthPassword = txtAuthPassword.Text
                        _ValueAuthPasswordOld = txtAuthPasswordOld.Text
                        _ValueAuthPasswordRe = txtAuthPasswordRe.Text
                    Else
                        _ValueAuthPassword = myInitAuthPassword
                        _ValueAuthPasswordOld = Nothing
                        _ValueAuthPasswordRe = Nothing
                    End If
                    _ValuePrivEnablePassword = chkEnablePrivatePassword_Acs.Checked
                    If _ValuePrivEnablePassword = True Then
                        _ValuePrivPassword = txtPrivPassword.Text
                        _ValuePrivPasswordOld = txtPrivPasswordOld.Text
                        _ValuePrivPasswordRe = txtPrivPasswordRe.Text
                    Else
                        _ValuePrivPassword = myInitPrivPassword
                        _ValuePrivPasswordOld = Nothing
                        _ValuePrivPasswordRe = Nothing
                    End If
            End Select
        Else
            ' The snapshot includes the level, so a disabled panel reports the level it was loaded
            ' with rather than whatever the combo shows.
            _ValueSecurityLevel = myInitSecurityLevel
            _ValueUserName = myInitUserName
            _ValueAuthEnablePassword = myInitIsAuthPasswordEnable
            _ValuePrivEnablePassword = myInitIsPrivPasswordEnable
            _ValueAuthPassword = myInitAuthPassword
            _ValuePrivPassword = myInitPrivPassword
            _ValueAuthPasswordOld = Nothing
            _ValuePrivPasswordOld = Nothing
            _ValueAuthPasswordRe = Nothing
            _ValuePrivPasswordRe = Nothing
        End If
    End Sub

    '*********************************************************************************
    '*　機能:GetText
    '*　𠮷　数:なし()
    '*　返り値:文字列
    '*　備　考: なし
    '*********************************************************************************
    Public Function GetText() As String
        ' Or evaluates both operands, so GetDoDispValueOnSpread runs even when the panel is
        ' enabled. The summary is built when the panel is enabled or when spread display is
        ' requested.
        If Me.Enabled = True Or _
           CConst.GetDoDispValueOnSpread(myDispSpread) = True Then

            Dim myText As String
            myText = ""
            ' Uses the combo's display Text, not SelectedValue. If the caption were "Level" and
            ' the item text "AuthPriv", the summary would start "Level=AuthPriv".
            myText = myText & mySecurityTitle & "=" & cmbSecurityLevel.Text

            ' The enabled states set by SetControlEnabled stand in for the level here. At "None"
            ' the user-name box is disabled, so only the level part is produced, and at
            ' "AuthPassword" the privacy checkbox is disabled, so its phrase is left out.
            If txtUserName.Enabled = True Then
                myText = myText & ", " & myUserNameTitle & "=" & txtUserName.Text
                If chkEnableAuthPassword_Acs.Enabled = True Then
                    If chkEnableAuthPassword_Acs.Checked = True Then
                        myText = myText & ", " & myAuthPasswordEnableMessage
                    Else
                        myText = myText & ", " & myAuthPasswordDisableMessage
                    End If
                End If
                If chkEnablePrivatePassword_Acs.Enabled = True Then
                    If chkEnablePrivatePassword_Acs.Checked = True Then
                        myText = myText & ", " & myPrivPasswordEnableMessage
                    Else
                        myText = myText & ", " & myPrivPasswordDisableMessage
                    End If
                End If
            End If
            Return myText
        Else
            ' Disabled panel with spread display off: the summary is replaced by the parameter's
            ' no-setting message.
            Return myParameterInfo.GetNoSettingMessage
        End If

    End Function

    '*********************************************************************************
    '*　機能:CreateValueList
    '*　返り値:String
    '*　備　考:なし()
    '*********************************************************************************
    Public Function CreateValueList(ByVal _ValueSecurityLevel As String,
                                    ByVal _ValueUserName As String,
                                    ByVal _ValueEnableAuthPassword As Boolean,
                                    ByVal _ValueAuthPassword As String,
                                    ByVal _ValueEnablePrivPassword As Boolean,
                                    ByVal _ValuePrivPassword As String) As String
        ' 文字列を作る()
        Select Case _ValueSecurityLevel
            ' Builds the comma-separated value string for one admin setting. At level "None" the
            ' result is only the level name, and the user name and passwords are dropped.
            Case "None"
                Return _ValueSecurityLevel
            Case "AuthPassword"
                Dim strValueList As String = ""
                ' Boolean flags are concatenated as "True" or "False". For example
                ' ("AuthPassword", "admin", True, "pw1") gives "AuthPassword,admin,True,pw1",
                ' while with False the password is left off, giving "AuthPassword,admin,False".
                strValueList = strValueList & _
                                _ValueSecurityLevel & "," & _
                                _ValueUserName & "," & _
                                _ValueEnableAuthPassword
                If _ValueEnableAuthPassword = True Then
                    strValueList = strValueList & "," & _ValueAuthPassword
                End If
                Return strValueList
            Case Else
                ' Both flags come before any password, and a password is appended only when its
                ' flag is True. For example ("AuthPrivPassword", "u", False, "a", True, "p") gives
                ' "AuthPrivPassword,u,False,True,p", so a reader must check the flags to know
                ' which password a trailing field holds.
                Dim strValueList As String = ""
                strValueList = strValueList & _
                                _ValueSecurityLevel & "," & _
                                _ValueUserName & "," & _
                                _ValueEnableAuthPassword & "," & _
                                _ValueEnablePrivPassword
                If _ValueEnableAuthPassword = True Then
                    strValueList = strValueList & "," & _ValueAuthPassword
                End If
                If _ValueEnablePrivPassword = True Then
                    strValueList = strValueList & "," & _ValuePrivPassword
                End If
                Return strValueList
        End Select
    End Function

    '*********************************************************************************
    '*　機能:GetValue
    '*　𠮷　数:()
    '*　返り値:エラーの場合、Nothingを返す。エラーがなければ値を返す。
    '*　備　考:なし()
    '*********************************************************************************
    Public Function GetValue() As String
        ' Assembles CreateValueList arguments from live controls and the snapshot. The level, user
        ' name and both checkbox states are always read live while the panel is enabled, and only
        ' the password texts fall back to the snapshot. Current and re-entry boxes never enter
        ' this string.
        If Me.Enabled = True Then
            If chkEnableAuthPassword_Acs.Checked = True Then
                If chkEnablePrivatePassword_Acs.Checked = True Then
                    Return CreateValueList(CStr(cmbSecurityLevel.SelectedValue), txtUserName.Text, chkEnableAuthPassword_Acs.Checked, txtAuthPassword.Text, chkEnablePrivatePassword_Acs.Checked, txtPrivPassword.Text)
                Else
                    Return CreateValueList(CStr(cmbSecurityLevel.SelectedValue), txtUserName.Text, chkEnableAuthPassword_Acs.Checked, txtAuthPassword.Text, chkEnablePrivatePassword_Acs.Checked, myInitPrivPassword)
                End If
            Else
                ' When authentication is unchecked, both passwords come from the snapshot, even if
                ' the privacy checkbox is checked.
                Return CreateValueList(CStr(cmbSecurityLevel.SelectedValue), txtUserName.Text, chkEnableAuthPassword_Acs.Checked, myInitAuthPassword, chkEnablePrivatePassword_Acs.Checked, myInitPrivPassword)
            End If
        Else
            ' Disabled panel: the string is rebuilt wholly from the SetData snapshot.
            Return CreateValueList(myInitSecurityLevel, myInitUserName, myInitIsAuthPasswordEnable, myInitAuthPassword, myInitIsPrivPasswordEnable, myInitPrivPassword)
        End If
    End Function

    ''' <summary>
    ''' Maps a level string and the two checkbox states to the enabled state of every label and box.
    ''' Because the Select has no Else, an unrecognised level leaves all five flags at their default
    ''' False, so everything is disabled as for "None".
    ''' </summary>
    Private Sub SetControlEnabled(ByVal strSecurityLevel As String, ByVal blnCheckAuthPassword As Boolean, ByVal blnCheckPrivPassword As Boolean)
        Dim blnEnableUserMode As Boolean
        Dim blnEnableAuthHint As Boolean
        Dim blnEnablePrivHint As Boolean
        Dim blnEnableAuth As Boolean
        Dim blnEnablePriv As Boolean
        Select Case strSecurityLevel
            Case "None"  ' none
                blnEnableUserMode = False
                blnEnableAuthHint = False
                blnEnablePrivHint = False
                blnEnableAuth = False
                blnEnablePriv = False
            Case "AuthPassword"  ' Auth
                blnEnableUserMode = True
                blnEnableAuthHint = True
                blnEnablePrivHint = False
                ' Authentication password fields open only when the level allows them and their
                ' checkbox is checked. Their checkbox is usable at this level, but the privacy
                ' checkbox is not.
                blnEnableAuth = blnCheckAuthPassword
                blnEnablePriv = False
            Case "AuthPrivPassword"  ' AuthPriv
                blnEnableUserMode = True
                blnEnableAuthHint = True
                blnEnablePrivHint = True
                blnEnableAuth = blnCheckAuthPassword
                blnEnablePriv = blnCheckPrivPassword
        End Select
        ' The two checkboxes follow the level alone, not their own Checked state, so a user can
        ' always re-check a password they turned off.
        lblUserName_Acs.Enabled = blnEnableUserMode
        txtUserName.Enabled = blnEnableUserMode
        chkEnableAuthPassword_Acs.Enabled = blnEnableAuthHint
        chkEnablePrivatePassword_Acs.Enabled = blnEnablePrivHint
        lblAuthPassword_Acs.Enabled = blnEnableAuth
        txtAuthPassword.Enabled = blnEnableAuth
        lblPrivPassword_Acs.Enabled = blnEnablePriv
        txtPrivPassword.Enabled = blnEnablePriv
        ' Each password's current and re-entry boxes always share the same enabled state as its
        ' new-password box.
        lblAuthPasswordOld_Acs.Enabled = blnEnableAuth
        txtAuthPasswordOld.Enabled = blnEnableAuth
        lblPrivPasswordOld_Acs.Enabled = blnEnablePriv
        txtPrivPasswordOld.Enabled = blnEnablePriv
        lblAuthPasswordRe_Acs.Enabled = blnEnableAuth
        txtAuthPasswordRe.Enabled = blnEnableAuth
        lblPrivPasswordRe_Acs.Enabled = blnEnablePriv
        txtPrivPasswordRe.Enabled = blnEnablePriv
    End Sub

    ''' <summary>
    ''' Every edit in any password box is reported upward immediately, with no validation here.
    ''' </summary>
    Private Sub txtAuthPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub txtAuthPasswordOld_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPasswordOld.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtAuthPasswordRe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAuthPasswordRe.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub txtPrivPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPassword.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
    Private Sub txtPrivPasswordOld_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPasswordOld.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtPrivPasswordRe_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPrivPasswordRe.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' No Handles clause: InitControl attaches this with AddHandler, so selection changes made
    ''' before that call, such as while the combo list is being filled, do not run it.
    ''' </summary>
    Private Sub cmbSecurityLevel_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The enabled states are recomputed before DataChanged is raised, so listeners that read
        ' GetValue or GetText see the new layout.
        SetControlEnabled(CStr(cmbSecurityLevel.SelectedValue), chkEnableAuthPassword_Acs.Checked, chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Checking or unchecking a password reopens or closes its three boxes through
    ''' SetControlEnabled and then notifies listeners.
    ''' </summary>
    Private Sub chkEnableAuthPassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnableAuthPassword_Acs.CheckedChanged
        SetControlEnabled(CStr(cmbSecurityLevel.SelectedValue), chkEnableAuthPassword_Acs.Checked, chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkEnablePrivatePassword_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEnablePrivatePassword_Acs.CheckedChanged
        SetControlEnabled(CStr(cmbSecurityLevel.SelectedValue), chkEnableAuthPassword_Acs.Checked, chkEnablePrivatePassword_Acs.Checked)
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <param name="enmDispSpread">省略可能パラメータ</param>
    Public Sub InitControl(ByVal objDefineUserName As CDefineItem,
                           ByVal objDefineAuthPassword As CDefineItem,
                           ByVal objDefinePrivPassword As CDefineItem,
                           ByVal objDefineSecurityLevel As CDefineItem,
                           ByVal aryComboList As ArrayList,
                           ByRef objToolTip As ToolTip,
                           ByVal objParameterInfo As CParameterInfo,
                           ByVal enmAccessType As AccessType,
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        ' The combo items are loaded before the selection handler is attached below. InitControl
        ' should run once, before SetData, because each call adds another handler and doubles the
        ' DataChanged events for a single selection change.
        CFormUtility.SetComboBoxItem(cmbSecurityLevel, aryComboList)
        myParameterInfo = objParameterInfo
        myAccessType = enmAccessType

        CComboBox.InitControl(objDefineSecurityLevel, cmbSecurityLevel, lblSecurityLevel_Acs, objToolTip)
        CCheckBox.InitControl(chkEnableAuthPassword_Acs, objToolTip)
        CCheckBox.InitControl(chkEnablePrivatePassword_Acs, objToolTip)
        ' The user name field takes any text, within the user-name define item's limits.
        txtUserName.InitControl(objDefineUserName, PsaInputText.ControlType.Normal, lblUserName_Acs, Nothing, objToolTip)
        ' Each current and re-entry box uses the same define item as its new-password box, so all
        ' three share the same input limits and all are password-type inputs.
        txtAuthPassword.InitControl(objDefineAuthPassword, PsaInputText.ControlType.Password, lblAuthPassword_Acs, Nothing, objToolTip)
        txtPrivPassword.InitControl(objDefinePrivPassword, PsaInputText.ControlType.Password, lblPrivPassword_Acs, Nothing, objToolTip)
        txtAuthPasswordOld.InitControl(objDefineAuthPassword, PsaInputText.ControlType.Password, lblAuthPasswordOld_Acs, Nothing, objToolTip)
        txtPrivPasswordOld.InitControl(objDefinePrivPassword, PsaInputText.ControlType.Password, lblPrivPasswordOld_Acs, Nothing, objToolTip)
        txtAuthPasswordRe.InitControl(objDefineAuthPassword, PsaInputText.ControlType.Password, lblAuthPasswordRe_Acs, Nothing, objToolTip)
        txtPrivPasswordRe.InitControl(objDefinePrivPassword, PsaInputText.ControlType.Password, lblPrivPasswordRe_Acs, Nothing, objToolTip)
        ' These resource strings feed only GetText; the two captions are written before "=" and
        ' the four messages report each password's on/off state.
        myUserNameTitle = CResource.GetResource("ColumnName_SnmpUserName", "", "")
        mySecurityTitle = CResource.GetResource("ColumnName_SnmpSecurityLevel", "", "")
        ' Stored for GetText, which uses it to decide whether a disabled panel still shows its
        ' values.
        myDispSpread = enmDispSpread
        myAuthPasswordEnableMessage = CResource.GetResource("AuthPasswordEnableMessage", "", "")
        myAuthPasswordDisableMessage = CResource.GetResource("AuthPasswordDisableMessage", "", "")
        myPrivPasswordEnableMessage = CResource.GetResource("PrivPasswordEnableMessage", "", "")
        myPrivPasswordDisableMessage = CResource.GetResource("PrivPasswordDisableMessage", "", "")

        ' 表示の確定後、選択値が変更された場合に動きがおかしくなるため
        ''ハンドラを追加します。
        AddHandler cmbSecurityLevel.SelectedValueChanged, AddressOf cmbSecurityLevel_SelectedValueChanged
    End Sub

End Class
End Namespace
