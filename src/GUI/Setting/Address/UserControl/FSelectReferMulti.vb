' Shows a modal dialog that picks either a reference group or a level, taking the current choice
' as two strings instead of a CReferLicence. myInit fills both combos, using FSelectRefer's group
' list, and selects the value passed in. OK stays enabled only while the active combo has a
' selection, and this is rechecked whenever a radio button or a committed combo choice changes.
' After OK the caller reads UseReferLicence plus whichever of ReferGroupNo or ReferPossibleLevel
' matches it. IsGroupEdit must be set before the form loads, because the help page is chosen at
' Load.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
Public Class FSelectReferMulti
    Dim myRefer As CReferLicence
    Dim myParameterInfo As CParameterInfo
    Dim myDeviceInfo As CDevice
    ''' <summary>
    ''' This holds the constructor's kind until OK sets it to "Group" or "Level".
    ''' </summary>
    Dim myTargetRefer As String
    ''' <summary>
    ''' This value is preselected in whichever combo matches myTargetRefer.
    ''' </summary>
    Dim myReferConfig As String
    ''' <summary>
    ''' This stays Nothing unless OK picks a level or the caller sets ReferPossibleLevel.
    ''' </summary>
    Dim myReferPossibleLevel As String
    Dim myReferGroupNo As String
    ''' <summary>
    ''' This is read only by initHelpLink when the form loads.
    ''' </summary>
    Dim myGroupEdit As Boolean = False
    Public Sub New(ByVal _DeviceInfo As CDevice, _
                  ByVal _TargetRefer As String, _
                  ByVal _ReferConfig As String, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myTargetRefer = _TargetRefer
        myReferConfig = _ReferConfig
        myInit()
    End Sub
    ''' <summary>
    ''' Fills the level list and the device's reference groups and selects the setting handed in:
    ''' _TargetRefer says whether it is a group ("Group") or a level, _ReferConfig its value.
    ''' </summary>
    Private Sub myInit()
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_180, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        CFormUtility.SetComboBoxItem(cmbReferLebel, Utility.CUser.GetReferLevelItemList(False))
        CFormUtility.SetComboBoxItem(cmbReferGroup, FSelectRefer.GetReferGroupItemList(myDeviceInfo))

        If myTargetRefer = "Group" Then
            rdoGroup_Acs.Checked = True
            ' If _ReferConfig matches no item, the group combo may have no selection, and
            ' SetOkBtnEnable then leaves OK disabled.
            cmbReferGroup.SelectedValue = myReferConfig
        Else
            rdoLevel_Acs.Checked = True
            cmbReferLebel.SelectedValue = myReferConfig
        End If
        ' This is called directly because SelectionChangeCommitted does not fire for the
        ' programmatic selection above.
        SetOkBtnEnable()
    End Sub

    ''' <summary>
    ''' Only the list of the chosen kind is usable, and OK needs a value picked in it.
    ''' </summary>
    Private Sub SetOkBtnEnable()
        cmbReferLebel.Enabled = rdoLevel_Acs.Checked
        cmbReferGroup.Enabled = rdoGroup_Acs.Checked
        If rdoGroup_Acs.Checked Then
            ' For example, in group mode on a device with no groups the list is empty,
            ' SelectedIndex is -1, and OK stays disabled.
            btnOK.Enabled = (cmbReferGroup.SelectedIndex >= 0)
        Else
            btnOK.Enabled = (cmbReferLebel.SelectedIndex >= 0)
        End If
    End Sub

    Private Sub rdoGroup_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoGroup_Acs.CheckedChanged
        SetOkBtnEnable()
    End Sub

    Private Sub rdoLevel_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLevel_Acs.CheckedChanged
        SetOkBtnEnable()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If rdoGroup_Acs.Checked Then
            ' Only the field for the chosen kind is written; the other keeps its earlier value.
            myTargetRefer = "Group"
            myReferGroupNo = CStr(cmbReferGroup.SelectedValue)
        Else
            myTargetRefer = "Level"
            myReferPossibleLevel = CStr(cmbReferLebel.SelectedValue)
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Before OK this returns the _TargetRefer passed to the constructor.
    ''' </summary>
    Public Property UseReferLicence() As String
        Get
            Return myTargetRefer
        End Get
        Set(ByVal Value As String)
            myTargetRefer = Value
        End Set
    End Property

    Public Property ReferPossibleLevel() As String
        Get
            Return myReferPossibleLevel
        End Get
        Set(ByVal Value As String)
            myReferPossibleLevel = Value
        End Set
    End Property

    Public Property ReferGroupNo() As String
        Get
            Return myReferGroupNo
        End Get
        Set(ByVal Value As String)
            myReferGroupNo = Value
        End Set
    End Property

    ''' <summary>
    ''' SelectionChangeCommitted fires only for a choice made by the user, which is when OK may need
    ''' re-enabling.
    ''' </summary>
    Private Sub cmbReferLebel_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferLebel.SelectionChangeCommitted
        SetOkBtnEnable()
    End Sub


    Private Sub cmbReferGroup_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReferGroup.SelectionChangeCommitted
        SetOkBtnEnable()
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    ''' <summary>
    ''' Changing this after Load has no effect on the help keyword.
    ''' </summary>
    Public Property IsGroupEdit() As Boolean
        Get
            Return myGroupEdit
        End Get
        Set(ByVal value As Boolean)
            myGroupEdit = value
        End Set
    End Property

    Private Sub initHelpLink()

        ' Chooses between two help page anchors depending on group editing.
        If myGroupEdit = True Then
            HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressGEdit.html#DetailAddressReffer")
        Else
            HelpProvider1.SetHelpKeyword(Me, "/data/ABU2_addressPEdit.html#DetailAddressReffer")
        End If

        ' Enables help for the form through HelpProvider1 using the keyword just set.
        HelpProvider1.SetShowHelp(Me, True)
    End Sub

    ''' <summary>
    ''' The help setup runs at Load instead of in the constructor, so that an IsGroupEdit value set
    ''' after construction is already in place.
    ''' </summary>
    Private Sub FSelectReferMulti_Load(sender As Object, e As EventArgs) Handles Me.Load
        initHelpLink()
    End Sub
End Class
End Namespace
