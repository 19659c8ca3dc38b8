' Shows a modal dialog that sets how an address entry's reference permission is given: by a
' reference group from the device's permanent admin settings, or by a level. The constructor
' stores the device, the entry's CReferLicence and the parameter info, and then myInit fills both
' combo boxes and selects the current value. The radio buttons keep only the matching combo
' enabled. On OK an edited copy replaces the held entry, so the caller reads ReferData after
' DialogResult OK. Two shared helpers build the group list and the display text for a setting, and
' FSelectReferMulti reuses the group list.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s


Namespace GUI.Setting.Address.UserControl
Public Class FSelectRefer
    Dim devInfo As CDevice
    Dim myRefer As CReferLicence
    Dim myParameterInfo As CParameterInfo
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="dev"></param>
    ''' <param name="refData"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal dev As CDevice, _
                   ByVal refData As CReferLicence, ByVal _ParameterInfo As CParameterInfo, ByVal helpKeyWord As String)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        HelpProvider1.SetHelpKeyword(Me, helpKeyWord)

        devInfo = dev
        myRefer = refData
        myParameterInfo = _ParameterInfo
        ' myInit reads devInfo, myRefer and myParameterInfo, so it must run after all three are
        ' assigned.
        myInit()
    End Sub

    ''' <summary>
    ''' Public accessor
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ReferData() As CReferLicence
        Get
            ' Until OK is pressed this is the same object the constructor received; after OK it is
            ' the edited copy.
            Return myRefer
        End Get
        Set(ByVal Value As CReferLicence)
            myRefer = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills the level list and the device's reference groups, and shows the entry's current
    ''' setting: by group when UseReferLicence is "Group", by level otherwise.
    ''' </summary>
    Private Sub myInit()
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        CFormUtility.SetComboBoxItem(cmbReferLebel, Utility.CUser.GetReferLevelItemList(False))
        CFormUtility.SetComboBoxItem(cmbReferGroup, GetReferGroupItemList(devInfo))

        ' Any value other than "Group", including an empty or missing one, is shown as a level
        ' setting.
        If myRefer.UseReferLicence = "Group" Then
            rdoGroup_Acs.Checked = True
            cmbReferGroup.SelectedValue = myRefer.ReferGroupNo
        Else
            rdoLevel_Acs.Checked = True
            cmbReferLebel.SelectedValue = myRefer.ReferPossibleLevel
        End If
        ' Setting Checked raises CheckedChanged only when the value actually changes, so the
        ' enabled state is applied here explicitly as well.
        SetControlEnabled()
    End Sub

    ''' <summary>
    ''' The device's reference groups as "number:name", valued by group number.
    ''' </summary>
    Friend Shared Function GetReferGroupItemList(ByVal dev As CDevice) As ArrayList
        Dim arlItemList As New ArrayList
        ' Groups are listed in the order the device stores them; a device with no groups gives an
        ' empty combo.
        For Each objGroup As Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup In dev.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList
            ' For example, group 3 named "Sales" appears as "3:Sales" with the value 3.
            arlItemList.Add(New v2.Library.Combo.CComboBoxListItem(objGroup.ReferGroupNo, objGroup.ReferGroupNo & ":" & objGroup.ReferGroupName))
        Next
        Return arlItemList
    End Function

    ''' <summary>
    ''' The text shown for a reference setting: the group as "number:name", or the level name.
    ''' </summary>
    Friend Shared Function GetReferName(ByVal dev As CDevice, ByVal objRefer As CReferLicence) As String
        Dim arlItemList As ArrayList
        Dim strValue As String
        If objRefer.UseReferLicence = "Group" Then
            arlItemList = GetReferGroupItemList(dev)
            strValue = objRefer.ReferGroupNo
        Else
            arlItemList = Utility.CUser.GetReferLevelItemList(False)
            strValue = objRefer.ReferPossibleLevel
        End If
        ' Values are compared as strings, and the first matching item supplies the text.
        For Each objItem As v2.Library.Combo.CComboBoxListItem In arlItemList
            If CStr(objItem.ValueMember) = strValue Then Return objItem.DisplayMember
        Next
        ' An empty string is returned when the stored number or level matches no listed item.
        Return ""
    End Function

    Private Sub SetControlEnabled()
        ' Each combo is enabled exactly when its own radio button is checked.
        cmbReferLebel.Enabled = rdoLevel_Acs.Checked
        cmbReferGroup.Enabled = rdoGroup_Acs.Checked
    End Sub

    Private Sub rdoGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoGroup_Acs.CheckedChanged
        SetControlEnabled()
    End Sub

    Private Sub rdoLevel_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLevel_Acs.CheckedChanged
        SetControlEnabled()
    End Sub

    ''' <summary>
    ''' Keeps the chosen level or group in ReferData; the other value stays as it was.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The changes go onto the result of Copy, and myRefer is replaced only after the kind and
        ' the chosen value are both set.
        Dim objRefer As CReferLicence = myRefer.Copy
        If rdoGroup_Acs.Checked Then
            objRefer.UseReferLicence = "Group"
            objRefer.ReferGroupNo = CStr(cmbReferGroup.SelectedValue)
        Else
            objRefer.UseReferLicence = "Level"
            objRefer.ReferPossibleLevel = CStr(cmbReferLebel.SelectedValue)
        End If
        myRefer = objRefer
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel reports No rather than Cancel, so callers that test for OK treat it as not
        ' accepted.
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    Private Sub FSelectRefer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is routed through the Cancel button so that closing this way gives the same
        ' result as Cancel.
        If e.Alt AndAlso (e.KeyCode = System.Windows.Forms.Keys.F4) Then
            Me.btnCancel.PerformClick()
        End If
    End Sub
End Class

End Namespace
