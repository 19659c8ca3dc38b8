' Edits one speed-dial entry in a modal form: the shared name, search key and well-use fields,
' plus one destination panel for each send mode. The constructor stores the parameter and device
' data, styles the form, initialises the controls, docks every panel and fills the search-key
' list. The caller sets EditAbbr, and usually OriginalAbbr, before showing the form. Load copies
' the entry into the controls and shows the panel for its send mode. OK writes the controls back
' into that same entry, validates it, asks about links from group entries, program keys, TSI and
' forwarding, and may ask for the fax number a second time before closing with OK.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.SpeedDial
Partial Public Class FSingleEdit
    Inherits Form

#Region "Declaration"

    ''' <summary>
    ''' Supplies the message box title, the help folder, device feature checks, the icon image list,
    ''' the data folder and the send mode display names.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Device data read throughout; both DeviceData and DeviceDataB02 are used, and DeviceDataB02
    ''' holds the stored copy of each speed-dial entry.
    ''' </summary>
    Private myDeviceInfo As CDevice
    ''' <summary>
    ''' The entry is edited in place: btnOK_Click writes the controls into it, so after OK the
    ''' caller reads the result through EditAbbr.
    ''' </summary>
    Private myEditAbbr As Device.Address.CAbbr                        '===[Edit]の簡易辞書情報
    ''' <summary>
    ''' Only read in btnOK_Click, as the baseline that decides whether the link warnings are
    ''' checked.
    ''' </summary>
    Private myOriginalAbbr As Device.Address.CAbbr
    Private mySendModeList As String()
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Send mode of the panel now shown; ChangePanel compares against it, and GUIToObject writes it
    ''' into the entry as its send mode.
    ''' </summary>
    Private mySendMode As String

    ''' <summary>
    ''' Working refer permission for the entry: taken from EditAbbr at Load, replaced when
    ''' FSelectRefer returns OK, and copied back into myEditAbbr by GUIToObject.
    ''' </summary>
    Private myReferLicence As CReferLicence 'DetailAddressReffer

    Private myIsSSLOn As Boolean

#End Region

#Region "Constructor"

    '' <summary>
    ' Constructor
    ''</summary>
    ''<param name=”_ParameterInfo”> </param>
    ''<param name=”_DeviceInfo”></param>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo, _DeviceInfo)

    End Sub

#End Region

#Region "Property"

    ''' <summary>
    ''' Must be set before the form loads, since Load and every later handler read myEditAbbr.
    ''' </summary>
    Public Property EditAbbr() As Device.Address.CAbbr
        Get
            Return myEditAbbr
        End Get
        Set(ByVal Value As Device.Address.CAbbr)
            myEditAbbr = Value
        End Set
    End Property

    ''' <summary>
    ''' Write-only; the value set here is only compared with the edited entry when OK is pressed.
    ''' </summary>
    Public WriteOnly Property OriginalAbbr() As Device.Address.CAbbr
        Set(ByVal Value As Device.Address.CAbbr)
            myOriginalAbbr = Value
        End Set
    End Property
    Public WriteOnly Property IsSSLOn As Boolean
        Set(ByVal value As Boolean)
            myIsSSLOn = value
        End Set
    End Property


#End Region

#Region "Method"


    '' <summary>
    ' Initialize
    ''</summary>
    ''<param name=”_ParameterInfo”> </param>
    ''<param name=”_DeviceInfo”></param>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        ' Both references are stored first because every later step in this method reads them.
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        ' Init MessageBox
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        'Init form style
        CFormUtility.SetFormStyle( _
            Me, CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
            myParameterInfo.HelpFolderPath, True, False, True)

        ' The controls get their validator definitions before the panels are docked and the
        ' search-key list is filled.
        InitControl()

        ' 送信モードタイプの一覧を作成する.
        CAbbr.CreateSendModeList(mySendModeList, myParameterInfo, myDeviceInfo)

        'Initialize Panel
        InitPanel()

        ' The list must be filled before Load, because ObjectToGUI then selects the entry's search
        ' key from it.
        CreateCombo()


    End Sub

    ''' <summary>
    ''' Sets up the name, the search key, the well-use box and every destination panel from the
    ''' speed dial definition.
    ''' </summary>
    Private Sub InitControl()
        ' Decides whether the fax panel offers second-line input.
        Dim blnInputFax2nd As Boolean

        ' Name and search key get their field definitions from the speed-dial validator
        ' definitions; lblNecessary is passed to the controls that can mark a required field.
        txtName.InitControl(Define.Validater.DefAddress_Abbr.Name, UserComponent.PsaInputText.ControlType.Normal, lblName_Acs, lblNecessary, ToolTip1)
        UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.SearchKey, cmbSearchKey, lblSearchKey_Acs, ToolTip1)
        UserComponent.CCheckBox.InitControl(chkWellUse_Acs, ToolTip1)

        ' A second line set to receive only turns off second-line input for fax.
        If myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") Then
            blnInputFax2nd = False
        Else
            blnInputFax2nd = myParameterInfo.IsSupportFax2nd(myDeviceInfo, "")
        End If
        ' Each destination panel takes its field definitions from the matching member of the
        ' AddressInfo definition.
        With Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo
            ctlFax.InitControl(.FaxMode, lblNecessary, ToolTip1, blnInputFax2nd, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo))
            ctlSmb.InitControl(.SmbMode, lblNecessary, ToolTip1)
            ctlFtp.InitControl(.FtpServerMode, lblNecessary, ToolTip1)
            ' The box panel lists boxes in SelectBoxFromAbbr mode and also gets the device's
            ' security setting.
            ctlBox.InitControl(.BoxMode, ToolTip1, UserControl.FSelectList.DataType.SelectBoxFromAbbr, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security)
            ctlEmail.InitControl(.EmailMode, lblNecessary, ToolTip1, myParameterInfo.MessageBoxTitle)
            ctlIfax.InitControl(.IfaxMode, lblNecessary, ToolTip1)
            ctlSipFax.InitControl(.SipFaxMode, lblNecessary, ToolTip1)
            ctlIpAddrFax.InitControl(.IPAddressFaxMode, lblNecessary, ToolTip1)
            ctlWebDav.InitControl(.WebDavMode, lblNecessary, ToolTip1)
        End With
    End Sub

    ''' <summary>
    ''' Every destination panel fills pnlMain; ChangePanel shows the one for the send mode.
    ''' </summary>
    Private Sub InitPanel()
        SetPanelProperty(ctlNoSetting)
        SetPanelProperty(ctlFax)
        SetPanelProperty(ctlSmb)
        SetPanelProperty(ctlFtp)
        SetPanelProperty(ctlBox)
        SetPanelProperty(ctlEmail)
        SetPanelProperty(ctlIfax)
        SetPanelProperty(ctlSipFax)
        SetPanelProperty(ctlIpAddrFax)
        SetPanelProperty(ctlWebDav)
    End Sub

    ''' <summary>
    ''' Shows the validation error and puts the focus on the name or on the destination panel.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strMessage As String)
        ' Define.Validater.ErrorItem_ABBR is read after CAbbr.Validator has failed, to pick the
        ' control that gets the focus.
        myMessageBox.ShowErrorMsg(strMessage, "")
        Select Case Define.Validater.ErrorItem_ABBR
            Case Define.Constant.Fixed.ABBR.Name
                txtName.Focus()
            Case Define.Constant.Fixed.ABBR.SearchKey
                cmbSearchKey.Focus()
            Case Else
                ' ChangePanel leaves at most one docked panel visible, so the first visible
                ' control in pnlMain is the current destination panel.
                For Each objControl As Control In pnlMain.Controls
                    If objControl.Visible Then
                        objControl.Focus()
                        Exit For
                    End If
                Next
        End Select
    End Sub

    Private Sub dispReffer()
        ' Shows the name FSelectRefer gives for the current myReferLicence.
        lblReferName.Text = FSelectRefer.GetReferName(myDeviceInfo, myReferLicence)
    End Sub

    Private Sub SetPanelProperty(ByVal objControl As Control)
        With objControl
            ' All panels fill pnlMain and overlap, so visibility alone decides which one is seen.
            .Dock = DockStyle.Fill
        End With
    End Sub

    Private Sub SetPanelVisible(ByVal objControl As Control, ByVal blnVisible As Boolean)
        With objControl
            .Visible = blnVisible
        End With
    End Sub

    ''' <summary>
    ''' Copies the shared fields, records the send mode, fills the destination panels and then shows
    ''' the icon or photo.
    ''' </summary>
    Private Sub ObjectToGUI()
        With myEditAbbr
            '共通部

            txtAbbrNo.Text = .DispAbbrNo
            txtName.Text = .Name
            ' WellUse is a string; GUIToObject stores it as "true" or "false", which CBool
            ' converts back.
            chkWellUse_Acs.Checked = CBool(.WellUse)

            ' An entry with no search key is shown under "Other".
            If (.SearchKey = "") Then
                cmbSearchKey.SelectedValue = "Other"
            Else
                cmbSearchKey.SelectedValue = .SearchKey
            End If

            ' Set here before Load calls ChangePanel with the same mode, so the first ChangePanel
            ' call never asks whether to discard edits.
            mySendMode = .SendConfiguration.AddressInfo.SendMode

        End With

        ' Every panel is filled, not only the visible one, so a later panel switch shows the
        ' loaded values.
        ObjectToGUI_AddressInfo()

#Region "Display Refer and Icon"

        'Display Icon
        dispIcon()

#End Region

    End Sub

    Private Sub ObjectToGUI_AddressInfo()

        ' The reference time is the device's communication date when its year is set, otherwise
        ' the PC's current time; the device date gives midnight as the time of day, and both are
        ' turned into text with the current culture format.
        Dim strTimeNow As String = ""
        Dim objNow As DateTime
        If IsNothing(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
            objNow = DateAndTime.Now
            strTimeNow = objNow.ToString()
        Else
            Dim objTemp As New DateTime(Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day))

            Dim aTempValue As DateTime = objTemp
            strTimeNow = aTempValue.ToString()
        End If

        With myEditAbbr

            'FAXの場合
            ctlFax.ObjectToGUI(.SendConfiguration.AddressInfo.FaxMode, .FaxConfiguration.FaxCommonMode)

            'SMBの場合
            ctlSmb.ObjectToGUI(.SendConfiguration.AddressInfo.SmbMode)

            'FTPの場合
            ctlFtp.ObjectToGUI(.SendConfiguration.AddressInfo.FtpServerMode)

            'BOXの場合
            ctlBox.ObjectToGUI(.SendConfiguration.AddressInfo.BoxMode, myParameterInfo, myDeviceInfo)

            ' S/MIME counts as on only when the device enables it and the entry has SmimeData
            ' "Exist". The e-mail panel also gets the stored S/MIME setting of the same entry from
            ' DeviceDataB02 at index AbbrNo − 1, since entry numbers start at 1: AbbrNo "3" reads
            ' element 2.
            Dim SmimeEnabled As Boolean = False
            If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime.IsEnable AndAlso .SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                SmimeEnabled = True
            End If

            'E-Mailの場合
            ctlEmail.ObjectToGUI(.SendConfiguration.AddressInfo.EmailMode, SmimeEnabled, False, .SendConfiguration.AddressInfo.SmimeSetting, .AbbrNo, myDeviceInfo.DeviceDataB02.Address.AbbrCollection(CInt(.AbbrNo) - 1).SendConfiguration.AddressInfo.SmimeSetting, strTimeNow)

            'Ifaxの場合
            ctlIfax.ObjectToGUI(.SendConfiguration.AddressInfo.IfaxMode, .FaxConfiguration.IfaxMode.Capability)

            'SIP-Faxの場合
            ctlSipFax.ObjectToGUI(.SendConfiguration.AddressInfo.SipFaxMode)

            'IPAddressFaxの場合
            ctlIpAddrFax.ObjectToGUI(.SendConfiguration.AddressInfo.IPAddressFaxMode)

            'WebDavの場合
            ctlWebDav.ObjectToGUI(.SendConfiguration.AddressInfo.WebDavMode)

        End With

    End Sub

    ''' <summary>
    ''' Writes the shared fields and then the destination fields into objEditAbbr; the refer
    ''' permission is always copied into myEditAbbr, even when objEditAbbr is a temporary copy.
    ''' </summary>
    Private Sub GUIToObject(ByVal objEditAbbr As Device.Address.CAbbr)
        '共通部
        With objEditAbbr

            .Name = txtName.Text
            ' Stored as lowercase "true" or "false".
            .WellUse = chkWellUse_Acs.Checked.ToString().ToLower()
            .SearchKey = CStr(cmbSearchKey.SelectedValue)
            ' The send mode comes from the shown panel, not from a control.
            .SendConfiguration.AddressInfo.SendMode = mySendMode

        End With

        GUIToObject_AddressInfo(objEditAbbr)

        myEditAbbr.ReferLicence = myReferLicence.Copy

    End Sub

    Private Sub GUIToObject_AddressInfo(ByVal objEditAbbr As Device.Address.CAbbr)
        ' Its value after the e-mail panel call chooses between "Exist" and "NoExist" for
        ' SmimeData.
        Dim blnEnable As Boolean

        With objEditAbbr

            'FAXの場合
            Call ctlFax.GUIToObject(.SendConfiguration.AddressInfo.FaxMode, .FaxConfiguration.FaxCommonMode)

            'SMBの場合
            Call ctlSmb.GUIToObject(.SendConfiguration.AddressInfo.SmbMode)

            'FTPの場合
            Call ctlFtp.GUIToObject(.SendConfiguration.AddressInfo.FtpServerMode)

            'BOXの場合
            Call ctlBox.GUIToObject(.SendConfiguration.AddressInfo.BoxMode)


            'E-Mailの場合
            Call ctlEmail.GUIToObject(.SendConfiguration.AddressInfo.EmailMode, .SendConfiguration.AddressInfo.SmimeSetting, blnEnable)
            ' "Exist" is the value ObjectToGUI_AddressInfo checks when it loads the entry.
            If blnEnable = True Then
                .SendConfiguration.AddressInfo.SmimeData = "Exist"
            Else
                .SendConfiguration.AddressInfo.SmimeData = "NoExist"
            End If


            'Ifaxの場合
            If myEditAbbr.SendConfiguration.AddressInfo.SendMode = "Ifax" Then
                ' The Ifax and IP-address fax panels are written only when myEditAbbr's send mode
                ' matches, and this check reads myEditAbbr even when objEditAbbr is a copy; the
                ' other panels are always written.
                Call ctlIfax.GUIToObject(.SendConfiguration.AddressInfo.IfaxMode, .FaxConfiguration.IfaxMode.Capability)
            End If

            'SIP-Faxの場合
            Call ctlSipFax.GUIToObject(.SendConfiguration.AddressInfo.SipFaxMode)

            'IPAddressFaxの場合
            If myEditAbbr.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
                Call ctlIpAddrFax.GUIToObject(.SendConfiguration.AddressInfo.IPAddressFaxMode)
            End If

            'WebDavの場合
            Call ctlWebDav.GUIToObject(.SendConfiguration.AddressInfo.WebDavMode)

        End With

    End Sub

    ''' <summary>
    ''' On a real mode change with edited destination data, the user is asked first. No returns
    ''' before any panel is hidden, so the old panel and mode stay. Yes resets the address info and
    ''' the common fax settings to their defaults, keeps the new mode and reloads the panels. In
    ''' every other case the panels are switched, and the mode is stored.
    ''' </summary>
    Private Sub ChangePanel(ByVal strSendMode As String)

        If mySendMode <> strSendMode Then
            ' Destination data still at its defaults switches without asking.
            If IsDataEdited() Then
                If myMessageBox.ShowYesNoMsg("Message_ChangeComMode") = Windows.Forms.DialogResult.No Then
                    Exit Sub
                Else

                    With myEditAbbr

                        .SendConfiguration.AddressInfo.SetDefault()
                        .FaxConfiguration.FaxCommonMode.SetDefault()

                        '送信モードタイプ変更時にwellUseの値を初期化しない様にする
                        .SendConfiguration.AddressInfo.SendMode = strSendMode

                    End With

                    ' Reloads every panel from the reset entry so the old values no longer show.
                    ObjectToGUI_AddressInfo()

                End If
            End If
        End If

        '全コントロールを非表示とする
        SetPanelVisible(ctlNoSetting, False)
        SetPanelVisible(ctlFax, False)
        SetPanelVisible(ctlSmb, False)
        SetPanelVisible(ctlFtp, False)
        SetPanelVisible(ctlBox, False)
        SetPanelVisible(ctlEmail, False)
        SetPanelVisible(ctlIfax, False)
        SetPanelVisible(ctlSipFax, False)
        SetPanelVisible(ctlIpAddrFax, False)
        SetPanelVisible(ctlWebDav, False)
        ' "None" and "" both show the empty panel; any other unlisted mode leaves every panel
        ' hidden.
        Select Case strSendMode
            Case "None"
                SetPanelVisible(ctlNoSetting, True)
            Case "Email"
                SetPanelVisible(ctlEmail, True)
            Case "Ifax"
                SetPanelVisible(ctlIfax, True)
            Case "Ftp"
                SetPanelVisible(ctlFtp, True)
            Case "Smb"
                SetPanelVisible(ctlSmb, True)
            Case "Box"
                SetPanelVisible(ctlBox, True)
            Case "Fax"
                SetPanelVisible(ctlFax, True)
            Case ""
                SetPanelVisible(ctlNoSetting, True)
            Case "SipFax"
                SetPanelVisible(ctlSipFax, True)
            Case "IPAddressFax"
                SetPanelVisible(ctlIpAddrFax, True)
            Case "WebDav"
                SetPanelVisible(ctlWebDav, True)
        End Select
        ' Stored even when the mode did not change.
        mySendMode = strSendMode
    End Sub

    ''' <summary>
    ''' Reads the controls into a copy and compares its destination data with a defaulted copy that
    ''' has the same send mode. It returns True when any destination field differs, for example when
    ''' a fax number was typed. Because GUIToObject is used, myEditAbbr.ReferLicence is also
    ''' overwritten.
    ''' </summary>
    Private Function IsDataEdited() As Boolean

        Dim objEditAbbr As Device.Address.CAbbr = myEditAbbr.Copy
        Dim objTempOriginalAbbr As Device.Address.CAbbr = myEditAbbr.Copy
        Call GUIToObject(objEditAbbr)
        With objTempOriginalAbbr.SendConfiguration.AddressInfo
            .SetDefault()
            ' The send mode is copied so that a mode alone does not count as an edit.
            .SendMode = objEditAbbr.SendConfiguration.AddressInfo.SendMode
        End With
        Return (Not objEditAbbr.SendConfiguration.AddressInfo.Equals(objTempOriginalAbbr.SendConfiguration.AddressInfo))

    End Function

    Private Sub CreateCombo()
        CFormUtility.SetComboBoxItem(cmbSearchKey, CDeviceInfo.GetSearchKeyItemList(myDeviceInfo, False))
    End Sub

    Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' ObjectToGUI must run first: it stores the mode, so the ChangePanel call below only shows
        ' the panel.
        ObjectToGUI()
        ChangePanel(myEditAbbr.SendConfiguration.AddressInfo.SendMode)


#Region "Display Refer and Check Icon Info"

        ' The refer name label is updated only when the entry names a refer permission; otherwise
        ' it keeps its designer text.
        myReferLicence = myEditAbbr.ReferLicence.Copy
        '本当は、myDeviceInfo.DeviceDataB02.Address.AbbrCollection(myEditAbbr.AbbrNo - 1).ReferLicence を使わないと駄目だが、
        'AbbrNoは入力してないので、myOriginalAbbrに書き込まれていれば、それを使う。そうでなければ、myEditAbbrに書き込まれた値を使う。
        If Not IsNothing(myReferLicence.UseReferLicence) AndAlso myReferLicence.UseReferLicence.Length > 0 Then
            dispReffer()
        End If

#End Region

        Dim aSendMode As String

        ' The title gains the mode's display name, with the target model name after a "/" for
        ' SipFax and IPAddressFax. A title T, mode name M and model name X give "T(M/X)".
        aSendMode = myParameterInfo.GetSendModeNameSpeedDial(myEditAbbr.SendConfiguration.AddressInfo.SendMode)
        If myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax" Or myEditAbbr.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
            aSendMode = aSendMode & "/" & myParameterInfo.GetTargetModelName(myEditAbbr.WhatIsMyTargetModel().ToString())
        End If

        Me.Text = Me.Text & "(" & aSendMode & ")"

        ' The refer controls show the entry's refer permission; the icon controls show only where
        ' the device holds icons.
        Dim blnIcon As Boolean = myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsFEK
        lblIcon.Visible = blnIcon               'アイコンラベル
        pctIcon.Visible = blnIcon               'アイコン表示のPictureBox 
        btnIconSet_AcsD.Visible = blnIcon       'アイコン設定のボタン 

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click

        Dim strMsg As String = ""

        'GUI到天露聽尖宙酳
        GUIToObject(myEditAbbr)

        ' Same reference time as in ObjectToGUI_AddressInfo, here passed to the validator along
        ' with the box selection state and prefix/suffix support.
        Dim strTimeNow As String = ""
        Dim objNow As DateTime
        If IsNothing(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
            objNow = DateAndTime.Now
            strTimeNow = objNow.ToString()
        Else
            Dim objTemp As New DateTime(Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day))

            Dim aTempValue As DateTime = objTemp
            strTimeNow = aTempValue.ToString()
        End If

        'GUI到天露聽店痕酳
        If Not CAbbr.Validator(myEditAbbr, strMsg, ctlBox.rdoSelectList_Acs.Checked.ToString, strTimeNow, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            ' Returns without setting DialogResult, so the form stays open with the focus on the
            ' failing control.
            Call SetFocusErrorControl(strMsg)
            Exit Sub
        End If

        ' Links are checked only when the edited entry differs from the one given through
        ' OriginalAbbr.
        If Not myEditAbbr.Equals(myOriginalAbbr) Then

            Dim fGroupAbbr As Boolean = False
            Dim fProgramKey As Boolean = False
            Dim fTsi As Boolean = False
            Dim fForwarding As Boolean = False

            With myEditAbbr
                ' Group entries and program keys are searched for this entry number; the program
                ' key search also gets the group collection.
                fGroupAbbr = CGroupAbbr.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.GroupAbbrCollection, .AbbrNo)
                fProgramKey = CProgramKey.IsFoundLinkAbbrData(myDeviceInfo.DeviceData.Address.ProgramKeyCollection, .AbbrNo, myDeviceInfo.DeviceData.Address.GroupAbbrCollection)

            End With

            ' TSI counts only when Enable reads "TRUE" in any letter case. Box-mode entries match
            ' a TSI destination by box number, other entries by entry number, and the first match
            ' ends the loop.
            If (myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper().Equals("TRUE")) Then
                For Each objTsiSetting As CTsiSetting In myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList
                    If (Not myEditAbbr.IsSendModeTypeBox) Then
                        If (objTsiSetting.IsDestinationAbbr()) Then
                            If (objTsiSetting.AbbrNo.Equals(myEditAbbr.AbbrNo)) Then
                                fTsi = True
                                Exit For
                            End If
                        End If
                    Else
                        If (objTsiSetting.IsDestinationBox()) Then
                            If (objTsiSetting.BoxNo.Equals(myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID)) Then
                                fTsi = True
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If

            With myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding
                ' Forwarding counts when a condition other than "None" is set, the kind is "Abbr"
                ' and the target is this entry number.
                If (Not IsNothing(.Condition)) AndAlso (Not .Condition.Equals("None")) Then
                    If (.Kind.Equals("Abbr")) Then
                        If (.TargetNo.Equals(myEditAbbr.AbbrNo)) Then
                            fForwarding = True
                        End If
                    End If
                End If
            End With

            strMsg = ""
            ' With no link, the confirmation is skipped and the twice-input check follows.
            If (Not fGroupAbbr) AndAlso (Not fProgramKey) AndAlso (Not fTsi) AndAlso (Not fForwarding) Then
                GoTo CheckTwiceInput
            End If

            ' The message is the heading, a blank line, then one line for each link kind found;
            ' for a group and a TSI link that is heading, blank, group line, TSI line.
            strMsg = CResource.GetResource("Message_LinkedAbbr", "", "") & vbCrLf

            If (fGroupAbbr) Then
                strMsg = strMsg & vbCrLf & CResource.GetResource("SendMode_GroupAbbr", "", "")
            End If
            If (fProgramKey) Then
                strMsg = strMsg & vbCrLf & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
            End If
            If (fTsi) Then
                strMsg = strMsg & vbCrLf & CResource.GetResource("LinkAbbrTsi", "", "")
            End If
            If (fForwarding) Then
                strMsg = strMsg & vbCrLf & CResource.GetResource("LinkAbbrForwarding", "", "")
            End If

            ' No leaves the form open with myEditAbbr already updated from the controls.
            If (myMessageBox.ShowYesNoMsgNatural(strMsg) = Windows.Forms.DialogResult.No) Then
                Exit Sub
            End If

        End If
CheckTwiceInput:

        'Fax就誓-欠 20110318
        Dim flgTwiceInput As Boolean = False
        ' The number is asked a second time only when the device demands it and the mode is Fax or
        ' SipFax.
        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration Then
            If myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                flgTwiceInput = True
            ElseIf myEditAbbr.SendConfiguration.AddressInfo.SendMode = "Fax" Then
                flgTwiceInput = True
            End If
        End If

        If (flgTwiceInput) Then
            Dim fTwice As FFaxNoInputTwice
            Dim objDialogResult As System.Windows.Forms.DialogResult
            Dim aPhoneNumber As String
            ' The number to confirm comes from the panel of the current mode.
            If myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                aPhoneNumber = myEditAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
            Else
                aPhoneNumber = myEditAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
            End If
            fTwice = New FFaxNoInputTwice(aPhoneNumber, myParameterInfo, "/data/ABU2_addressEdit.html#Two")
            ' The dialog is disposed once its result is read; only Cancel stops the OK, and any
            ' other result goes on.
            objDialogResult = fTwice.ShowDialog
            fTwice.Dispose()
            If (objDialogResult = Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If
        End If

        ' OK Button Clicked
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        ' Cancel Button Clicked
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 goes through btnCancel, so it ends the dialog the same way as Cancel.
            btnCancel.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' 堪麗
    ''' </summary>
    ''' <param name="sender">防歌協甲航</param>
    ''' <param name="e">防歌協甲諒</param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        ' The help anchor follows the visible panel in this order; box, Ifax, SipFax, IP-address
        ' fax and the empty panel use the general page.
        If ctlFax.Visible Then
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#fax")
        ElseIf ctlEmail.Visible Then
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#email")
        ElseIf ctlFtp.Visible Then
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#ftp")
        ElseIf ctlSmb.Visible Then
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#smb")
        ElseIf ctlWebDav.Visible Then
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html#WebDAV")
        Else
            Me.HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressEdit.html")
        End If

        CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub

    Private Sub btnSetRefer_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetRefer_AcsD.Click

        ' The refer dialog starts from the current permission; on OK its ReferData replaces it and
        ' the label is updated, and the dialog is disposed in every case.
        Dim fDialog As New FSelectRefer(myDeviceInfo, myReferLicence, myParameterInfo, "/data/ABU2_addressEdit.html#DetailAddressReffer")

        Try
            With fDialog
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    myReferLicence = fDialog.ReferData
                    dispReffer()
                End If
            End With
        Finally
            fDialog.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' An icon comes from the image list at IconID − 1, so IconID "1" shows image 0. A photo's hex
    ''' data is written to TmpPhoto.bmp in the data folder, loaded into the picture box and the file
    ''' deleted. Any other image type clears the picture.
    ''' </summary>
    Private Sub dispIcon()

        If myEditAbbr.SendConfiguration.AddressInfo.ImageType = "Icon" Then

            'アイコンが設定された場合
            pctIcon.Image = myParameterInfo.IconImageLst.Images(CInt(myEditAbbr.SendConfiguration.AddressInfo.IconID) - 1)

        ElseIf myEditAbbr.SendConfiguration.AddressInfo.ImageType = "Photo" Then

            '写真が設定された場合

            With myEditAbbr.SendConfiguration.AddressInfo
                If .ImageType = "Photo" Then

                    '一時ファイルパス作成
                    Dim aFilePath As String = myParameterInfo.DataFolderPath & "TmpPhoto.bmp"

                    'ストリームの作成
                    Dim fs As System.IO.FileStream
                    Dim buf As Byte()

                    '16進数の文字列をbinaryに変換
                    buf = hexStringToByteArray(.PhotoData)
                    ' A failed delete is ignored; FileMode.Create below replaces an existing file
                    ' anyway.
                    Try
                        '既にファイルが存在する場合は削除
                        If (System.IO.File.Exists(aFilePath)) Then
                            System.IO.File.Delete(aFilePath)
                        End If
                    Catch eExcept As Exception

                    End Try

                    'Contentsをwriteする
                    fs = Nothing
                    fs = New System.IO.FileStream(aFilePath, System.IO.FileMode.Create)
                    Try
                        ' The stream is closed before the file is loaded and deleted below.
                        fs.Write(buf, 0, buf.Length)
                        fs.Close()
                    Finally
                        fs = Nothing
                    End Try

                    Try
                        ' Any failure to load or delete is ignored, and the picture box keeps what
                        ' it had.
                        pctIcon.Load(aFilePath)
                        If (System.IO.File.Exists(aFilePath)) Then
                            System.IO.File.Delete(aFilePath)
                        End If
                    Catch eExcept As Exception
                    End Try
                End If
            End With
        Else
            'アイコン設定がされていない場合
            pctIcon.Image = Nothing
        End If
    End Sub


    Private Sub btnIconSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIconSet_AcsD.Click

        ' With IsFEK, the icon-or-photo dialog is used; otherwise only an icon can be chosen.
        Dim fEK As Boolean = False
        fEK = myDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsFEK

        If fEK Then
            '-------- EKの場合 --------
            Dim frmWhichIcon As GUI.Common.FWhichIconOrPic = _
                    New GUI.Common.FWhichIconOrPic( _
                            myEditAbbr.SendConfiguration.AddressInfo.Copy(), _
                            myParameterInfo, _
                            "data/ABU2_addressEdit.html#Photo")

            Try
                If frmWhichIcon.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' The address info returned by the dialog replaces the entry's. Its photo flag
                    ' is then set by comparing with the stored entry at AbbrNo − 1: icon over a
                    ' stored photo gives DeletePhoto, a photo over no stored photo gives AddPhoto,
                    ' and a changed photo gives EditPhoto. Otherwise the flag stays as the dialog
                    ' returned it.
                    myEditAbbr.SendConfiguration.AddressInfo = frmWhichIcon.AddressInfo.Copy()
                    With myEditAbbr.SendConfiguration.AddressInfo
                        If .ImageType = "Icon" Then
                            ' アイコン設定に変わった場合
                            If (myDeviceInfo.DeviceDataB02.Address.AbbrCollection(CInt(myEditAbbr.AbbrNo) - 1).SendConfiguration.AddressInfo.ImageType = "Photo") Then
                                .PhotoEditFlag = CEnumDefine.EEditFlag.DeletePhoto
                            End If
                        ElseIf .ImageType = "Photo" Then
                            ' 写真設定に変わった場合
                            If (myDeviceInfo.DeviceDataB02.Address.AbbrCollection(CInt(myEditAbbr.AbbrNo) - 1).SendConfiguration.AddressInfo.ImageType <> "Photo") Then
                                .PhotoEditFlag = CEnumDefine.EEditFlag.AddPhoto
                            Else
                                ' 写真編集した場合
                                If (myDeviceInfo.DeviceDataB02.Address.AbbrCollection(CInt(myEditAbbr.AbbrNo) - 1).SendConfiguration.AddressInfo.PhotoData <> .PhotoData) Then
                                    .PhotoEditFlag = CEnumDefine.EEditFlag.EditPhoto
                                End If
                            End If
                        End If
                    End With
                    dispIcon()
                End If
            Finally
                frmWhichIcon.Dispose()
                frmWhichIcon = Nothing
            End Try
        Else
            '-------- SAの場合 --------

            Dim fIconSel As GUI.Common.FIconSelect = _
                    New GUI.Common.FIconSelect(myParameterInfo, "data/PSDA_IconOp.html")
            Try
                If (myEditAbbr.SendConfiguration.AddressInfo.ImageType = "Icon") Then
                    ' The current icon is preselected only when the entry shows an icon.
                    fIconSel.IconIdx = myEditAbbr.SendConfiguration.AddressInfo.IconID
                End If

                If fIconSel.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' Choosing an icon sets the image type to "Icon" as well as the icon number.
                    myEditAbbr.SendConfiguration.AddressInfo.ImageType = "Icon"
                    myEditAbbr.SendConfiguration.AddressInfo.IconID = fIconSel.IconIdx
                    dispIcon()
                End If
            Finally
                fIconSel.Dispose()
                fIconSel = Nothing
            End Try
        End If

    End Sub

    ''' <summary>
    ''' 16進数の文字列を表すASCIIコードで書かれた文字列をbyte配列に変換する
    ''' </summary>
    ''' <param name="hexString">16進数の文字列</param>
    ''' <returns>byte配列</returns>
    ''' <remarks>16進数の文字列を表すASCIIコードで書かれた文字列を
    ''' byte配列に変換して返す</remarks>
    Private Function hexStringToByteArray(ByVal hexString As String) As Byte()
        '16進数で書かれていない場合はnullを返す
        If (hexString.Length Mod 2 <> 0) Then
            ' An odd length cannot be split into pairs and yields Nothing; an empty string gives
            ' an empty array.
            Return Nothing
        End If

        Dim arrRes As Byte()

        ' The length is even here, so the division is exact: "0AFF" has length 4 and gives 2
        ' bytes.
        Dim datLen As Integer = Convert.ToInt32((hexString.Length) / 2)

        ReDim arrRes(datLen - 1)

        '16進数の文字列（2文字ずつ）をbyteに変換
        For i As Integer = 0 To datLen - 1
            ' Each pair is parsed as hex in either letter case, "0A" to 10 and "FF" to 255; any
            ' other character makes Parse throw a FormatException.
            arrRes(i) = [Byte].Parse(hexString.Substring(i * 2, 2), Globalization.NumberStyles.AllowHexSpecifier)
        Next i
        Return arrRes
    End Function 'hexStringToByteArray

#End Region

End Class
End Namespace
