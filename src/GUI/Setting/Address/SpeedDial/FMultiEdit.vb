' A dialog that collects a frequently-used flag, a search key and a reference permission set
' either by level or by group. The constructor stores the parameters, styles the form, fills the
' three combo boxes and attaches handlers. Load then shows the incoming ReferData in the radio
' buttons and combos. The check boxes and radio buttons decide which controls are enabled through
' SetControlEnabled. OK stores a changed copy of ReferData and closes with DialogResult.OK, after
' which the caller reads the results through the public properties.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library


Namespace GUI.Setting.Address.SpeedDial
Public Class FMultiEdit

    '--------------------------------------------------------------------------------
    '　クラス変数宣言
    '--------------------------------------------------------------------------------
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV511s.CDevice
    ''' <summary>
    ''' Holds the reference permission that Load shows and OK replaces with an edited copy; it stays
    ''' Nothing until the caller sets ReferData or Load creates one.
    ''' </summary>
    Private myRefer As DataObjectV511s.Device.Address.Parameter.CReferLicence
    Private myCheckState As CheckState

#Region "プロパティ"

    ''' <summary>
    ''' The Load, OK and radio button handlers are attached here instead of with Handles. They come
    ''' after myInit so the combos already have items when Load sets their SelectedValue.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        MyBase.New()
        InitializeComponent()

        ' Must follow InitializeComponent, because myInit styles and fills the designer-created
        ' controls.
        Call myInit(_ParameterInfo, _DeviceInfo)
        AddHandler Load, AddressOf FMultiEdit_Load
        AddHandler btnOK.Click, AddressOf btnOK_Click
        AddHandler rdoReferLevel_Acs.CheckedChanged, AddressOf rdoReferLevel_Acs_CheckedChanged
        AddHandler rdoReferGroup_Acs.CheckedChanged, AddressOf rdoReferGroup_Acs_CheckedChanged
    End Sub
#End Region
    Private Sub InitControl()

        '-- クローム
        GUI.UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.SearchKey, cmbSearchKey, lblSearchKey_Acs, ToolTip1)
        GUI.UserComponent.CCheckBox.InitControl(chkWellUse_Acs, ToolTip1)
        GUI.UserComponent.CCheckBox.InitControl(chkSearchKey_Acs, ToolTip1)
        GUI.UserComponent.CCheckBox.InitControl(chkRefer_Acs, ToolTip1)
        GUI.UserComponent.CRadioButton.InitControl(rdoReferGroup_Acs, ToolTip1)
        GUI.UserComponent.CRadioButton.InitControl(rdoReferLevel_Acs, ToolTip1)

        '-- 参照許可グループ、参照許可レベルのコントロール用Tips
        Dim rdoReferGroup_Caption As String = GUI.UserComponent.CTitle.GetItemName(rdoReferGroup_Acs.Text)
        Dim rdoReferLevel_Caption As String = GUI.UserComponent.CTitle.GetItemName(rdoReferLevel_Acs.Text)

        ' Both reference combos share this default tooltip text, each headed by the caption taken
        ' from its own radio button.
        Dim tmpDispToolTip As String = CResource.GetResource("ToolTipDefault_ComboBox", "", "")
        '参照許可グループ
        GUI.UserComponent.CTitle.DispToolTip(cmbReferGroup, _
                                            ToolTip1, _
                                            rdoReferGroup_Caption, _
                                            tmpDispToolTip)

        '参照許可レベル
        GUI.UserComponent.CTitle.DispToolTip(cmbReferLevel_Acs, _
                                            ToolTip1, _
                                            rdoReferLevel_Caption, _
                                            tmpDispToolTip)

    End Sub

    '-- 新規チェックボックス用プロパティ
    Public Property WellUseValue() As Boolean
        Get
            Return chkWellUse_Acs.Checked
        End Get
        Set(ByVal value As Boolean)
            chkWellUse_Acs.Checked = value
        End Set
    End Property
    '-- 新規チェックボックス用プロパティ
    Public Property WellUseCheckState() As CheckState
        Get
            Return chkWellUse_Acs.CheckState
        End Get
        Set(ByVal value As CheckState)
            chkWellUse_Acs.CheckState = value
            myCheckState = value
        End Set
    End Property

    '-- 検索文字列コンボボックス用プロパティ
    Public Property SearchKeyValue() As String
        Get
            ' Works on the bound value, not the shown text; the setter selects the item whose
            ' value matches.
            Return cmbSearchKey.SelectedValue
        End Get
        Set(ByVal value As String)
            cmbSearchKey.SelectedValue = value
        End Set
    End Property

    '-- 参照許可用プロパティ
    Public Property ReferData() As DataObjectV511s.Device.Address.Parameter.CReferLicence
        Get
            Return myRefer
        End Get
        Set(ByVal value As DataObjectV511s.Device.Address.Parameter.CReferLicence)
            myRefer = value
        End Set
    End Property

    ''' <summary>
    ''' Keeps the parameters, styles the form and fills the search key, reference level and
    ''' reference group lists.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo

        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
                                  myParameterInfo.HelpFolderPath, True, False, True)
        InitControl()

        ' The lists are filled before Load runs, so the SelectedValue assignments there can find
        ' matching items.
        CFormUtility.SetComboBoxItem(cmbSearchKey, DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CDeviceInfo.GetSearchKeyItemList(myDeviceInfo, False))
        CFormUtility.SetComboBoxItem(cmbReferLevel_Acs, Utility.CUser.GetReferLevelItemList(False))
        CFormUtility.SetComboBoxItem(cmbReferGroup, GUI.Setting.Address.UserControl.FSelectRefer.GetReferGroupItemList(myDeviceInfo))
    End Sub

    ''' <summary>
    ''' Shows the reference setting handed in through ReferData; the search key and reference
    ''' choices stay off until their check boxes are ticked.
    ''' </summary>
    Private Sub FMultiEdit_Load(ByVal sender As Object, ByVal e As EventArgs)
        ' Lets the dialog open without a ReferData from the caller. Any UseReferLicence other than
        ' "Group" selects the level radio button and level combo.
        If myRefer Is Nothing Then myRefer = New DataObjectV511s.Device.Address.Parameter.CReferLicence
        If myRefer.UseReferLicence = "Group" Then
            rdoReferGroup_Acs.Checked = True
            cmbReferGroup.SelectedValue = myRefer.ReferGroupNo
        Else
            rdoReferLevel_Acs.Checked = True
            cmbReferLevel_Acs.SelectedValue = myRefer.ReferPossibleLevel
        End If
        ' Called directly so the enabled states match the starting check boxes even when no
        ' CheckedChanged event fired above.
        SetControlEnabled()
    End Sub

    ''' <summary>
    ''' Each flag follows one check box or radio button. Example: search key unticked, reference
    ''' ticked and Group chosen gives grpSearchKey off, grpRefer on, the level combo off and the
    ''' group combo on.
    ''' </summary>
    Private Sub SetControlEnabled()
        grpSearchKey.Enabled = chkSearchKey_Acs.Checked
        grpRefer.Enabled = chkRefer_Acs.Checked
        cmbReferLevel_Acs.Enabled = rdoReferLevel_Acs.Checked
        cmbReferGroup.Enabled = rdoReferGroup_Acs.Checked
    End Sub

    ''' <summary>
    ''' One handler serves both check boxes, because either one changes which group box is enabled.
    ''' </summary>
    Private Sub chkSearchKey_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSearchKey_Acs.CheckedChanged, chkRefer_Acs.CheckedChanged
        SetControlEnabled()
    End Sub

    Private Sub rdoReferLevel_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        SetControlEnabled()
    End Sub

    Private Sub rdoReferGroup_Acs_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        SetControlEnabled()
    End Sub

    ''' <summary>
    ''' Puts the chosen reference level or group into ReferData and closes with OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Works on a copy so myRefer is replaced only after the new choice is written. Only the
        ' field for the chosen mode is set, so the other mode keeps the value from the original.
        Dim objRefer As DataObjectV511s.Device.Address.Parameter.CReferLicence = myRefer.Copy
        If rdoReferGroup_Acs.Checked Then
            objRefer.UseReferLicence = "Group"
            objRefer.ReferGroupNo = CStr(cmbReferGroup.SelectedValue)
        Else
            objRefer.UseReferLicence = "Level"
            objRefer.ReferPossibleLevel = CStr(cmbReferLevel_Acs.SelectedValue)
        End If
        myRefer = objRefer
        ' Setting DialogResult closes a form shown modally; the caller then reads the new value
        ' through ReferData.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel leaves myRefer as it was after Load.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    '-- Alt + F4キーが押下されたときの処理を追加します。
    Private Sub FMultiEdit_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' Sends Alt+F4 through the Cancel button so the form closes with DialogResult.Cancel.
        If e.Alt AndAlso e.KeyCode = Windows.Forms.Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub

    ' ヘルプボタン押下時イベント
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
