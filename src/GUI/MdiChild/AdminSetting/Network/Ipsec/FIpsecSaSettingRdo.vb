' Modal dialog that edits one IPsec SA record through four radio-button groups: security protocol,
' ESP encryption, ESP authentication and AH authentication, each held in the record as a string.
' The constructor styles the form and prepares the buttons. The caller must assign
' EditIpsecSaInfo, and the list used for checking, before the form loads, because Load copies that
' record into the buttons. A cascade of SetEnable methods then disables choices that do not fit
' the selected protocol or encryption, and only after that are CheckedChanged handlers attached,
' so later clicks re-run the cascade. OK copies the buttons back into the record, validates it
' against the list, and closes with DialogResult.OK only when validation passes.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Enums
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.SOAP
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Validater

Imports System.Resources
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

#Region "FIpsecSaRdo"

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
Public Class FIpsecSaSettingRdo

#Region "メンバー変数"

    ''' <summary>
    ''' Kept for the dialog's whole life: it supplies the message box title in myInit and the help
    ''' folder path passed to SetFormStyle.
    ''' </summary>
    Private myParameterInfo As CParameterInfo                   '読み込み専用の為、メンバー変数で保存
    ''' <summary>
    ''' Shows validation errors from SetFocusErrorControl; built once in myInit with the title taken
    ''' from myParameterInfo.
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Record being edited: read by ObjectToGUI on Load and overwritten field by field by
    ''' GUIToObject when OK is pressed, before validation runs. It must be assigned before the form
    ''' loads.
    ''' </summary>
    Private myEditIpsecSaInfo As CIpsecSaInfo                     'EditするIPSECSAデータ実体
    ''' <summary>
    ''' Only passed to CAdmin.IpsecSaValidator together with the edited record; the dialog never
    ''' reads it otherwise.
    ''' </summary>
    Private myIpsecSaInfoList As CIpsecSaInfoList                 'Editする際のチェックに用いるIPSECSAデータリスト実体
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because myInit and InitControl use the designer-created
    ''' buttons, tooltip and help provider.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo)
        InitializeComponent()
        'コントロール初期化
        myInit(_ParameterInfo)
    End Sub

    ''' <summary>
    ''' Stores the parameters before anything else, since both the message box title and the help
    ''' folder path come from them.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)
        myParameterInfo = _ParameterInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, Me.myParameterInfo.HelpFolderPath, True, False, True)
        'コントロール初期化
        InitControl()
    End Sub

    ''' <summary>
    ''' The caller sets this before showing the dialog and can read it afterwards; the getter
    ''' returns the same field that GUIToObject writes into.
    ''' </summary>
    Public Property EditIpsecSaInfo() As CIpsecSaInfo
        Get
            Return myEditIpsecSaInfo
        End Get
        Set(ByVal Value As CIpsecSaInfo)
            myEditIpsecSaInfo = Value
        End Set
    End Property
    ''' <summary>
    ''' Write-only: the dialog needs the list solely as input to validation in btnOK_Click.
    ''' </summary>
    Public WriteOnly Property EditIpsecSaInfoList() As CIpsecSaInfoList
        Set(ByVal Value As CIpsecSaInfoList)
            myIpsecSaInfoList = Value
        End Set
    End Property

#Region "ボタン処理"

    ''' <summary>
    ''' Copies the radio buttons into the record first, so the validator checks what is on screen
    ''' rather than what was loaded.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        GUIToObject()

        '入力チェック
        Dim strErrorResource As String = ""
        ' strErrorResource goes into the validator and then on to SetFocusErrorControl; returning
        ' here keeps the dialog open so the user can correct the choice.
        If (Not CAdmin.IpsecSaValidator(myEditIpsecSaInfo, myIpsecSaInfoList, strErrorResource)) Then
            SetFocusErrorControl(strErrorResource)
            Return
        End If

        ' Setting DialogResult on a modal form closes it, so the caller sees OK only after
        ' validation has passed.
        DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Only closes the dialog. GUIToObject runs before the check in btnOK_Click, so after a failed
    ''' OK the record already holds the on-screen values.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

#End Region
    '#######################################################################################
    '機能：入力チェックエラーアイテムを特定しフォーカスを当てる
    '      メッセージボックスをアイテムの前に表示する
    '引数：Byval strErrorResource As String：エラーメッセージリソース
    '返値：なし
    '備考：
    '#######################################################################################
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        ' Chooses the group box from the shared Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC
        ' value, not from strErrorResource. Any value outside the four IPsec SA items leaves focus
        ' where it is, but the message below is still shown.
        Select Case Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC
            Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol
                grpSecurityProtocol.Focus()
            Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm
                grpEspEncryptionAlgorithm.Focus()
            Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm
                grpEspAuthAlgorithm.Focus()
            Case Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm
                grpAhAuthAlgorithm.Focus()
        End Select
        ' Shown after focusing, with the resource text and ErrorFormatPatternValue as the format
        ' pattern.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

    End Sub

#Region "オブジェクト→GUI,GUI→オブジェクト"
    ''' <summary>
    ''' Each GUI_ setter checks the button matching the stored string, so every field must hold one
    ''' of the exact strings handled by the Selected...Control functions. Any other string yields
    ''' Nothing, and setting Checked on Nothing throws.
    ''' </summary>
    Private Sub ObjectToGUI()

        With myEditIpsecSaInfo
            '--------------------------------------------------
            ' SecurityProtocol
            '--------------------------------------------------
            Me.GUI_SecurityProtocol = .SecurityProtocol

            '--------------------------------------------------
            ' EspEncryptionAlgorithm
            '--------------------------------------------------
            Me.GUI_EspEncryptionAlgorithm = .EspEncryptionAlgorithm

            '--------------------------------------------------
            ' EspAuthAlgorithm
            '--------------------------------------------------
            Me.GUI_EspAuthAlgorithm = .EspAuthAlgorithm

            '--------------------------------------------------
            ' AhAuthAlgorithm
            '--------------------------------------------------
            Me.GUI_AhAuthAlgorithm = .AhAuthAlgorithm

        End With

        ' Runs the enable cascade once while handlers are still detached: security protocol limits
        ' ESP encryption, ESP encryption limits ESP authentication, and the protocol also limits
        ' AH authentication. A loaded combination that does not fit is corrected here.
        SetEnableEspEncryptionAlgorithm()
        ' Handlers are attached only now, so the button assignments above do not each trigger the
        ' cascade; from here on, user clicks re-run it.
        AddHandlerProcess()
    End Sub

    ''' <summary>
    ''' Mirror of ObjectToGUI; each getter returns an empty string if no button in its group is
    ''' checked.
    ''' </summary>
    Private Sub GUIToObject()
        ' Writes straight into the object held by EditIpsecSaInfo. IsEntry at the end is True only
        ' when isEditedData and isEnableData both hold; VB's And evaluates both calls.
        With myEditIpsecSaInfo
            '--------------------------------------------------
            ' SecurityProtocol
            '--------------------------------------------------
            .SecurityProtocol = Me.GUI_SecurityProtocol

            '--------------------------------------------------
            ' EspEncryptionAlgorithm
            '--------------------------------------------------
            .EspEncryptionAlgorithm = Me.GUI_EspEncryptionAlgorithm

            '--------------------------------------------------
            ' EspAuthAlgorithm
            '--------------------------------------------------
            .EspAuthAlgorithm = Me.GUI_EspAuthAlgorithm

            '--------------------------------------------------
            ' AhAuthAlgorithm
            '--------------------------------------------------
            .AhAuthAlgorithm = Me.GUI_AhAuthAlgorithm

            'データを編集したなら、更新の必要有りとマークする
            .IsEntry = isEditedData(myEditIpsecSaInfo) And isEnableData()
        End With
    End Sub

#End Region
#Region "編集チェック処理"
    ''' <summary>
    ''' Compares against a newly constructed CIpsecSaInfo, not against the values loaded on open. It
    ''' returns True at the first of the four fields that differs from that default, and False when
    ''' all four match it.
    ''' </summary>
    Private Function isEditedData(ByVal objInfo As CIpsecSaInfo) As Boolean
        '既存データの場合のチェック
        Dim Info As New CIpsecSaInfo
        With Info
            If Not .SecurityProtocol.Equals(objInfo.SecurityProtocol) Then
                Return True
            End If
            If Not .EspEncryptionAlgorithm.Equals(objInfo.EspEncryptionAlgorithm) Then
                Return True
            End If
            If Not .EspAuthAlgorithm.Equals(objInfo.EspAuthAlgorithm) Then
                Return True
            End If
            If Not .AhAuthAlgorithm.Equals(objInfo.AhAuthAlgorithm) Then
                Return True
            End If
        End With

        Return False
    End Function

    '2011.02.14 追加
    Private Function isEnableData() As Boolean
        ' False only when all four groups are on Off. For example, Off/Off/Off/Off gives IsEntry
        ' False even if the defaults differ, while any single non-Off choice, such as Security
        ' Protocol Ah, gives True.
        If rdoSecurityProtocolOff_Acs.Checked = True _
            And rdoEspEncryptionAlgorithmOff_Acs.Checked = True _
            And rdoEspAuthAlgorithmOff_Acs.Checked = True _
            And rdoAhAuthAlgorithmOff_Acs.Checked = True _
        Then
            Return False
        Else
            Return True
        End If
    End Function

#End Region
    ''' <summary>
    ''' Load, not the constructor, fills the controls, which is why EditIpsecSaInfo can be assigned
    ''' after construction.
    ''' </summary>
    Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Alt+F4 is routed through the Cancel button, so closing that way also goes through
        ' btnCancel_Click and returns DialogResult.Cancel.
        If (e.Alt AndAlso e.KeyCode = Keys.F4) Then
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Applies the shared radio-button setup with the form tooltip to all sixteen buttons across
    ''' the four groups, then hides the required-field label.
    ''' </summary>
    Private Sub InitControl()

        CRadioButton.InitControl(Me.rdoSecurityProtocolOff_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoSecurityProtocolAh_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoSecurityProtocolEsp_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoSecurityProtocolEspAh_Acs, Me.ToolTip1)

        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithmOff_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithmDesCbc_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithm3DesCbc_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithmAesCbc_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithmAesCtr_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspEncryptionAlgorithmNull_Acs, Me.ToolTip1)

        CRadioButton.InitControl(Me.rdoEspAuthAlgorithmOff_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspAuthAlgorithmMd5_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoEspAuthAlgorithmSha1_Acs, Me.ToolTip1)

        CRadioButton.InitControl(Me.rdoAhAuthAlgorithmOff_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoAhAuthAlgorithmMd5_Acs, Me.ToolTip1)
        CRadioButton.InitControl(Me.rdoAhAuthAlgorithmSha1_Acs, Me.ToolTip1)

        lblNecessary.Visible = False

    End Sub

#Region "画面上コンポーネント取得・設定"
    '--------------------------------------------------
    ' SecurityProtocol
    '--------------------------------------------------
    Private Property GUI_SecurityProtocol() As String
        Get
            ' Checked in order, and the first checked button wins. The strings returned here are
            ' the same keys SelectedSecurityProtocolControl accepts, so getter and setter
            ' round-trip.
            If rdoSecurityProtocolOff_Acs.Checked Then Return "Off"
            If rdoSecurityProtocolAh_Acs.Checked Then Return "Ah"
            If rdoSecurityProtocolEsp_Acs.Checked Then Return "Esp"
            If rdoSecurityProtocolEspAh_Acs.Checked Then Return "Esp_Ah"

            Return ""
        End Get
        Set(ByVal value As String)
            SelectedSecurityProtocolControl(value).Checked = True
        End Set
    End Property
    '--------------------------------------------------
    ' EspEncryptionAlgorithm
    '--------------------------------------------------
    Private Property GUI_EspEncryptionAlgorithm() As String
        Get
            ' The keys differ from the button names: 3DesCbc maps to "3Des_Cbc" and the Null
            ' button to "Esp_Null". SetEnableEspAuthAlgorithm matches on these exact strings.
            If rdoEspEncryptionAlgorithmOff_Acs.Checked Then Return "Off"
            If rdoEspEncryptionAlgorithmDesCbc_Acs.Checked Then Return "Des_Cbc"
            If rdoEspEncryptionAlgorithm3DesCbc_Acs.Checked Then Return "3Des_Cbc"
            If rdoEspEncryptionAlgorithmAesCbc_Acs.Checked Then Return "Aes_Cbc"
            If rdoEspEncryptionAlgorithmAesCtr_Acs.Checked Then Return "Aes_Ctr"
            If rdoEspEncryptionAlgorithmNull_Acs.Checked Then Return "Esp_Null"

            Return ""
        End Get
        Set(ByVal value As String)
            SelectedEspEncryptionAlgorithmControl(value).Checked = True
        End Set
    End Property
    '--------------------------------------------------
    ' EspAuthAlgorithm
    '--------------------------------------------------
    Private Property GUI_EspAuthAlgorithm() As String
        Get
            ' Uses the same three keys as the AH group, so the strings Off, Md5 and Sha1 serve
            ' both authentication settings.
            If rdoEspAuthAlgorithmOff_Acs.Checked Then Return "Off"
            If rdoEspAuthAlgorithmMd5_Acs.Checked Then Return "Md5"
            If rdoEspAuthAlgorithmSha1_Acs.Checked Then Return "Sha1"

            Return ""
        End Get
        Set(ByVal value As String)
            SelectedEspAuthAlgorithmControl(value).Checked = True
        End Set
    End Property
    '--------------------------------------------------
    ' AhAuthAlgorithm
    '--------------------------------------------------
    Private Property GUI_AhAuthAlgorithm() As String
        Get
            If rdoAhAuthAlgorithmOff_Acs.Checked Then Return "Off"
            If rdoAhAuthAlgorithmMd5_Acs.Checked Then Return "Md5"
            If rdoAhAuthAlgorithmSha1_Acs.Checked Then Return "Sha1"

            Return ""
        End Get
        Set(ByVal value As String)
            SelectedAhAuthAlgorithmControl(value).Checked = True
        End Set
    End Property

#End Region

#Region "SelectedControl"
    ''' <summary>
    ''' Inverse of the GUI_SecurityProtocol getter. Returns Nothing for any other string, including
    ''' the empty string that getter returns when nothing is checked.
    ''' </summary>
    Private Function SelectedSecurityProtocolControl(ByVal strValue As String) As RadioButton
        Select Case strValue
            Case "Off"
                Return rdoSecurityProtocolOff_Acs
            Case "Ah"
                Return rdoSecurityProtocolAh_Acs
            Case "Esp"
                Return rdoSecurityProtocolEsp_Acs
            Case "Esp_Ah"
                Return rdoSecurityProtocolEspAh_Acs
        End Select

        Return Nothing
    End Function
    ''' <summary>
    ''' Used both by the setter and by SetEnableEspEncryptionAlgorithm to find the currently
    ''' selected button; a Nothing result there would throw when Enabled is read.
    ''' </summary>
    Private Function SelectedEspEncryptionAlgorithmControl(ByVal strValue As String) As RadioButton
        Select Case strValue
            Case "Off"
                Return rdoEspEncryptionAlgorithmOff_Acs
            Case "Des_Cbc"
                Return rdoEspEncryptionAlgorithmDesCbc_Acs
            Case "3Des_Cbc"
                Return rdoEspEncryptionAlgorithm3DesCbc_Acs
            Case "Aes_Cbc"
                Return rdoEspEncryptionAlgorithmAesCbc_Acs
            Case "Aes_Ctr"
                Return rdoEspEncryptionAlgorithmAesCtr_Acs
            Case "Esp_Null"
                Return rdoEspEncryptionAlgorithmNull_Acs
        End Select

        Return Nothing
    End Function
    Private Function SelectedEspAuthAlgorithmControl(ByVal strValue As String) As RadioButton
        Select Case strValue
            Case "Off"
                Return rdoEspAuthAlgorithmOff_Acs
            Case "Md5"
                Return rdoEspAuthAlgorithmMd5_Acs
            Case "Sha1"
                Return rdoEspAuthAlgorithmSha1_Acs
        End Select

        Return Nothing
    End Function
    Private Function SelectedAhAuthAlgorithmControl(ByVal strValue As String) As RadioButton
        Select Case strValue
            Case "Off"
                Return rdoAhAuthAlgorithmOff_Acs
            Case "Md5"
                Return rdoAhAuthAlgorithmMd5_Acs
            Case "Sha1"
                Return rdoAhAuthAlgorithmSha1_Acs
        End Select

        Return Nothing
    End Function
#End Region

#Region "control処理"
    ''' <summary>
    ''' Recomputes the AH group when the ESP authentication choice changes; the AH rules themselves
    ''' depend only on the security protocol.
    ''' </summary>
    Private Sub rdoEspAuthAlgorithmMd5_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableAhAuthAlgorithm()
    End Sub
    Private Sub rdoEspAuthAlgorithmOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableAhAuthAlgorithm()
    End Sub
    Private Sub rdoEspAuthAlgorithmSha1_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableAhAuthAlgorithm()
    End Sub

    ''' <summary>
    ''' Any change in ESP encryption re-runs the ESP authentication rules, which in turn re-run the
    ''' AH rules.
    ''' </summary>
    Private Sub rdoEspEncryptionAlgorithm3DesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub
    Private Sub rdoEspEncryptionAlgorithmAesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub
    Private Sub rdoEspEncryptionAlgorithmAesCtr_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub
    Private Sub rdoEspEncryptionAlgorithmDesCbc_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub
    Private Sub rdoEspEncryptionAlgorithmNull_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub
    Private Sub rdoEspEncryptionAlgorithmOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspAuthAlgorithm()
    End Sub

    ''' <summary>
    ''' Any change in security protocol re-runs the whole cascade from ESP encryption down. The
    ''' recompute reads only the current button state, so running it more than once for a single
    ''' switch leaves the same result.
    ''' </summary>
    Private Sub rdoSecurityProtocolAh_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspEncryptionAlgorithm()
    End Sub
    Private Sub rdoSecurityProtocolEsp_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspEncryptionAlgorithm()
    End Sub
    Private Sub rdoSecurityProtocolEspAh_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspEncryptionAlgorithm()
    End Sub
    Private Sub rdoSecurityProtocolOff_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        SetEnableEspEncryptionAlgorithm()
    End Sub

    ''' <summary>
    ''' Maps the security protocol to the allowed ESP encryption buttons: Off and Ah allow only Off,
    ''' while Esp and every other value allow all five algorithms but not Off.
    ''' </summary>
    Private Sub SetEnableEspEncryptionAlgorithm()
        Dim isDesCbcEnable As Boolean
        Dim is3DesCbcEnable As Boolean
        Dim isAesCbcEnable As Boolean
        Dim isAesCtrEnable As Boolean
        Dim isNullEnable As Boolean
        Dim isOffEnable As Boolean

        Dim strSecurityProtocol As String = GUI_SecurityProtocol
        Select Case strSecurityProtocol
            Case "Off"
                isOffEnable = True

                isDesCbcEnable = False
                is3DesCbcEnable = False
                isAesCbcEnable = False
                isAesCtrEnable = False
                isNullEnable = False
            Case "Ah"
                isOffEnable = True

                isDesCbcEnable = False
                is3DesCbcEnable = False
                isAesCbcEnable = False
                isAesCtrEnable = False
                isNullEnable = False
            Case "Esp"
                isOffEnable = False

                isDesCbcEnable = True
                is3DesCbcEnable = True
                isAesCbcEnable = True
                isAesCtrEnable = True
                isNullEnable = True
            ' Covers Esp_Ah and also the empty string, so having no protocol selected is treated
            ' like an ESP protocol.
            Case Else
                isOffEnable = False

                isDesCbcEnable = True
                is3DesCbcEnable = True
                isAesCbcEnable = True
                isAesCtrEnable = True
                isNullEnable = True
        End Select
        ' Disabling a button does not uncheck it, so the check below moves the selection when the
        ' current choice has just become unavailable.
        Me.rdoEspEncryptionAlgorithmOff_Acs.Enabled = isOffEnable
        Me.rdoEspEncryptionAlgorithmDesCbc_Acs.Enabled = isDesCbcEnable
        Me.rdoEspEncryptionAlgorithm3DesCbc_Acs.Enabled = is3DesCbcEnable
        Me.rdoEspEncryptionAlgorithmAesCbc_Acs.Enabled = isAesCbcEnable
        Me.rdoEspEncryptionAlgorithmAesCtr_Acs.Enabled = isAesCtrEnable
        Me.rdoEspEncryptionAlgorithmNull_Acs.Enabled = isNullEnable

        If Not SelectedEspEncryptionAlgorithmControl(GUI_EspEncryptionAlgorithm).Enabled Then
            ' Falls back to the first enabled button in the fixed order Off, Des_Cbc, 3Des_Cbc,
            ' Aes_Cbc, Aes_Ctr, Esp_Null. For example, switching protocol from Off to Esp disables
            ' the checked Off button, so Des_Cbc becomes checked; switching on to Ah re-checks
            ' Off.
            If isOffEnable = True Then
                rdoEspEncryptionAlgorithmOff_Acs.Checked = True
            ElseIf isDesCbcEnable = True Then
                rdoEspEncryptionAlgorithmDesCbc_Acs.Checked = True
            ElseIf is3DesCbcEnable = True Then
                rdoEspEncryptionAlgorithm3DesCbc_Acs.Checked = True
            ElseIf isAesCbcEnable = True Then
                rdoEspEncryptionAlgorithmAesCbc_Acs.Checked = True
            ElseIf isAesCtrEnable = True Then
                rdoEspEncryptionAlgorithmAesCtr_Acs.Checked = True
            ElseIf isNullEnable = True Then
                rdoEspEncryptionAlgorithmNull_Acs.Checked = True
            End If
        End If

        ' Called explicitly because on the first run from ObjectToGUI no handlers are attached
        ' yet, so changing the encryption selection above would not reach the authentication
        ' groups on its own.
        SetEnableEspAuthAlgorithm()

    End Sub

    ''' <summary>
    ''' Maps the ESP encryption choice to the allowed ESP authentication buttons: Off allows only
    ''' Off, Aes_Ctr and Esp_Null require Md5 or Sha1, and Des_Cbc, 3Des_Cbc and Aes_Cbc allow all
    ''' three.
    ''' </summary>
    Private Sub SetEnableEspAuthAlgorithm()
        Dim isMd5Enable As Boolean
        Dim isSha1Enable As Boolean
        Dim isOffEnable As Boolean

        Dim strEspEncryption As String = GUI_EspEncryptionAlgorithm
        Select Case strEspEncryption
            Case "Off"
                isOffEnable = True

                isMd5Enable = False
                isSha1Enable = False
            ' For example, choosing Aes_Ctr while authentication is Off disables Off, and the
            ' fallback below then checks Md5.
            Case "Aes_Ctr", "Esp_Null"
                isOffEnable = False

                isMd5Enable = True
                isSha1Enable = True
            Case Else
                isOffEnable = True

                isMd5Enable = True
                isSha1Enable = True
        End Select
        Me.rdoEspAuthAlgorithmOff_Acs.Enabled = isOffEnable
        Me.rdoEspAuthAlgorithmMd5_Acs.Enabled = isMd5Enable
        Me.rdoEspAuthAlgorithmSha1_Acs.Enabled = isSha1Enable

        ' Fallback order is Off, Md5, Sha1, as in the other groups. A selection that is still
        ' enabled is kept, so Sha1 survives a switch from Des_Cbc to Aes_Cbc.
        If Not SelectedEspAuthAlgorithmControl(GUI_EspAuthAlgorithm).Enabled Then
            If isOffEnable = True Then
                rdoEspAuthAlgorithmOff_Acs.Checked = True
            ElseIf isMd5Enable = True Then
                rdoEspAuthAlgorithmMd5_Acs.Checked = True
            ElseIf isSha1Enable = True Then
                rdoEspAuthAlgorithmSha1_Acs.Checked = True
            End If
        End If

        ' The AH group is recomputed last, so every path through the cascade ends with all three
        ' dependent groups adjusted.
        SetEnableAhAuthAlgorithm()

    End Sub

    ''' <summary>
    ''' AH authentication depends only on the security protocol: Off and Esp allow only Off, while
    ''' Ah and Esp_Ah allow only Md5 and Sha1. For example, protocol Ah leaves ESP encryption Off,
    ''' ESP authentication Off and AH on Md5, unless Sha1 was already chosen.
    ''' </summary>
    Private Sub SetEnableAhAuthAlgorithm()
        Dim isMd5Enable As Boolean
        Dim isSha1Enable As Boolean
        Dim isOffEnable As Boolean

        Dim strSecurityProtocol As String = GUI_SecurityProtocol
        ' There is no Case Else: for an empty protocol string all three flags keep their default
        ' False, so every AH button is disabled and the fallback below selects nothing.
        Select Case strSecurityProtocol
            Case "Off"
                isOffEnable = True

                isMd5Enable = False
                isSha1Enable = False
            Case "Esp"
                isOffEnable = True

                isMd5Enable = False
                isSha1Enable = False
            Case "Ah"
                isOffEnable = False

                isMd5Enable = True
                isSha1Enable = True
            Case "Esp_Ah"
                isOffEnable = False

                isMd5Enable = True
                isSha1Enable = True
        End Select
        Me.rdoAhAuthAlgorithmOff_Acs.Enabled = isOffEnable
        Me.rdoAhAuthAlgorithmMd5_Acs.Enabled = isMd5Enable
        Me.rdoAhAuthAlgorithmSha1_Acs.Enabled = isSha1Enable

        If Not SelectedAhAuthAlgorithmControl(GUI_AhAuthAlgorithm).Enabled Then
            If isOffEnable = True Then
                rdoAhAuthAlgorithmOff_Acs.Checked = True
            ElseIf isMd5Enable = True Then
                rdoAhAuthAlgorithmMd5_Acs.Checked = True
            ElseIf isSha1Enable = True Then
                rdoAhAuthAlgorithmSha1_Acs.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Attaches handlers only to the security protocol and ESP encryption buttons; each handler
    ''' starts the cascade at the level its group controls.
    ''' </summary>
    Private Sub AddHandlerProcess()

        AddHandler rdoSecurityProtocolOff_Acs.CheckedChanged, AddressOf Me.rdoSecurityProtocolOff_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolAh_Acs.CheckedChanged, AddressOf Me.rdoSecurityProtocolAh_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolEsp_Acs.CheckedChanged, AddressOf Me.rdoSecurityProtocolEsp_Acs_CheckedChanged
        AddHandler rdoSecurityProtocolEspAh_Acs.CheckedChanged, AddressOf Me.rdoSecurityProtocolEspAh_Acs_CheckedChanged

        AddHandler rdoEspEncryptionAlgorithm3DesCbc_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithm3DesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmAesCbc_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithmAesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmAesCtr_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithmAesCtr_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmDesCbc_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithmDesCbc_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmNull_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithmNull_Acs_CheckedChanged
        AddHandler rdoEspEncryptionAlgorithmOff_Acs.CheckedChanged, AddressOf Me.rdoEspEncryptionAlgorithmOff_Acs_CheckedChanged

    End Sub

#End Region

End Class
End Namespace
#End Region
