' Shows a dialog for choosing a fax addressing mode (SIP, IP address or none), a device
' authentication method and a security level, and returns each choice as an enum value through
' read-only properties. The constructor sets up the controls, fills both combo boxes from CAdmin
' item lists and applies defaults. The security level combo starts hidden and is enabled only
' while a biometric authentication method is selected. SetEnable applies that rule once during
' setup and again each time the user commits a new authentication choice. The OK button sets
' DialogResult to OK, and the caller reads the properties afterwards.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Namespace GUI.Main
Public Class FLocalFileSettingMs2

#Region "列挙体定義"
    ''' <summary>
    ''' 装置種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum DeviceAuthMethodType
        ''' <summary>カード一般</summary>
        CardAuth = 0
        ''' <summary>生体認証(ID-101)</summary>
        BiometricAuth101 = 1
        ''' <summary>生体認証(ID-102)</summary>
        BiometricAuth102 = 2
        ''' <summary>設定なし</summary>
        NoSetting = 3
        ''' <summary>カード種別(FeliCa)</summary>
        CardTypeFelica = 4
        ''' <summary>カード種別(MIFARE)</summary>
        CardTypeMifare = 5
        ''' <summary>カード種別(HID)</summary>
        CardTypeHID = 6
        ''' <summary>カード種別(HID iClass)</summary>
        CardTypeHIDiClass = 7
        ''' <summary>カード種別(FCF Campus)</summary>
        CardTypeFcfCampus = 8
        ''' <summary>カード種別(FCF General)</summary>
        CardTypeFcfGeneral = 9
        ''' <summary>カード種別(SSFC)</summary>
        CardTypeSsfc = 10
        ''' <summary>カード種別(MIFARE PID)</summary>
        CardTypeMifarePid = 11
        ''' <summary>カード種別(LEGIC PID)</summary>
        CardTypeLegicPid = 12

    End Enum
    ''' <summary>
    ''' セキュリティレベル
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SecurityLevelType
        ''' <summary>最高</summary>
        Highest
        ''' <summary>高い</summary>
        High
        ''' <summary>中</summary>
        Middle
        ''' <summary>低</summary>
        Low
        ''' <summary>最低</summary>
        Lowest

    End Enum
    ''' <summary>
    ''' SIPファクスとIPアドレスファクス
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SipFaxType
        ''' <summary>SIPファクス</summary>
        SipFax = 0
        ''' <summary>IPアドレスファクス</summary>
        IPAddressFax = 1
        ''' <summary>設定しない</summary>
        NoSetting = 2

    End Enum
#End Region


#Region "初期化処理"
    Public Sub New(ByVal strHelpFolderPath As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(strHelpFolderPath)

    End Sub
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal strHelpFolderPath As String)

        ' フォームの共通設定を行う
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, _
                                         Nothing, Nothing, ToolTip1, HelpProvider1, strHelpFolderPath, False, _
                                         False, True)

        '-------------------------------------
        '各コントロールの初期化
        '-------------------------------------
        'ラジオボタン
        Call CRadioButton.InitControl(rdoSelectSIPFax_Acs, ToolTip1)
        Call CRadioButton.InitControl(rdoSelectIPAddr_Acs, ToolTip1)
        Call CRadioButton.InitControl(rdoSelectNothing_Acs, ToolTip1)
        'コンボボックス
        Call CComboBox.InitControl(Nothing, cmbSecurityLevel, lblSecurityLevel_Acs, ToolTip1)
        Call CComboBox.InitControl(Nothing, cmbDeviceAuthMethod, lblDeviceAuthMethod_Acs, ToolTip1)

        ' The default values set below are looked up among these items, so the combo boxes must be
        ' filled before they are assigned.
        Call CFormUtility.SetComboBoxItem(cmbSecurityLevel, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility.CAdmin.GetSecurityLevelItemList())
        Call CFormUtility.SetComboBoxItem(cmbDeviceAuthMethod, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility.CAdmin.GetDeviceAuthMethodItemList())

        rdoSelectNothing_Acs.Checked = True

        ' "3" maps to SecurityLevelType.Middle in SelectSecurityLevelType.
        cmbSecurityLevel.SelectedValue = "3"
        ' "None" maps to NoSetting, so the SetEnable call below starts with the security level
        ' combo disabled.
        cmbDeviceAuthMethod.SelectedValue = "None"

        lblSecurityLevel_Acs.Visible = False
        cmbSecurityLevel.Visible = False
        lblDeviceAuthMethod_Acs.Text = lblDeviceAuthMethod_Acs.Text & ":"
        ' SelectionChangeCommitted fires only when the user commits a change, not when
        ' SelectedValue is assigned in code, so the starting enabled state has to be applied by
        ' this direct call.
        Call SetEnable()
        ' The handler is attached in code rather than with Handles, and it is attached only after
        ' the defaults and the first SetEnable call are done.
        AddHandler cmbDeviceAuthMethod.SelectionChangeCommitted, AddressOf cmbDeviceAuthMethod_SelectionChangeCommitted
    End Sub


#End Region
#Region "データ値の取得"

    ''' <summary>
    ''' SIPファクスとIPアドレスファクス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectSipFaxType() As SipFaxType
        Get
            ' The buttons are checked in order, so SIP wins if more than one reports Checked.
            If rdoSelectSIPFax_Acs.Checked = True Then
                Return SipFaxType.SipFax
            ElseIf rdoSelectIPAddr_Acs.Checked = True Then
                Return SipFaxType.IPAddressFax
            Else
                ' This covers rdoSelectNothing_Acs and also the case where no button is checked at
                ' all.
                Return SipFaxType.NoSetting
            End If
        End Get
    End Property
    ''' <summary>
    ''' 装置種別
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectDeviceAuthMethodType() As DeviceAuthMethodType
        Get
            ' The combo's SelectedValue is converted to a string and mapped to the enum. A value
            ' that matches no case leaves the Get without a Return, so it yields the enum's
            ' default 0, which is CardAuth.
            Select Case CStr(cmbDeviceAuthMethod.SelectedValue)
                Case "None"
                    Return DeviceAuthMethodType.NoSetting
                Case "Au101"
                    Return DeviceAuthMethodType.BiometricAuth101
                Case "Au102"
                    Return DeviceAuthMethodType.BiometricAuth102
                Case "CardAuth"
                    Return DeviceAuthMethodType.CardAuth
                Case "Felica"
                    Return DeviceAuthMethodType.CardTypeFelica
                Case "Mifare"
                    Return DeviceAuthMethodType.CardTypeMifare
                Case "Hid"
                    Return DeviceAuthMethodType.CardTypeHID
                Case "HidIClass"
                    Return DeviceAuthMethodType.CardTypeHIDiClass
                Case "FcfGeneral"
                    Return DeviceAuthMethodType.CardTypeFcfGeneral
                Case "FcfCampus"
                    Return DeviceAuthMethodType.CardTypeFcfCampus
                Case "Ssfc"
                    Return DeviceAuthMethodType.CardTypeSsfc
                Case "MifarePid"
                    Return DeviceAuthMethodType.CardTypeMifarePid
                Case "LegicPid"
                    Return DeviceAuthMethodType.CardTypeLegicPid

            End Select
        End Get
    End Property
    ''' <summary>
    ''' セキュリティレベル
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property SelectSecurityLevelType() As SecurityLevelType
        Get
            ' The string values run opposite to the enum order: "5" gives Highest (0) and "1"
            ' gives Lowest (4). A value that matches no case returns the default 0, which is
            ' Highest.
            Select Case CStr(cmbSecurityLevel.SelectedValue)
                Case "5"
                    Return SecurityLevelType.Highest
                Case "4"
                    Return SecurityLevelType.High
                Case "3"
                    Return SecurityLevelType.Middle
                Case "2"
                    Return SecurityLevelType.Low
                Case "1"
                    Return SecurityLevelType.Lowest
            End Select
        End Get
    End Property

#End Region
#Region "End-User が行ったイベント"
    ''' <summary>
    ''' OKボタン押下時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' When the form is shown modally, setting DialogResult closes it and hands OK back to the
        ' caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Attached by AddHandler in myInit. It runs only for choices the user commits, not for changes
    ''' made in code.
    ''' </summary>
    Private Sub cmbDeviceAuthMethod_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        Call SetEnable()
    End Sub

    ''' <summary>
    ''' The enabled state is decided from the mapped enum, not from the raw string. For example,
    ''' "Au101" maps to BiometricAuth101 and enables the combo, while "Felica" maps to
    ''' CardTypeFelica and disables it.
    ''' </summary>
    Private Sub SetEnable()
        Select Case SelectDeviceAuthMethodType
            ' Only the two biometric methods enable the security level. Every other value,
            ' including NoSetting and an unmatched value that maps to CardAuth, disables it.
            Case DeviceAuthMethodType.BiometricAuth101, DeviceAuthMethodType.BiometricAuth102
                cmbSecurityLevel.Enabled = True
            Case Else
                cmbSecurityLevel.Enabled = False
        End Select
    End Sub

#End Region
End Class
End Namespace
