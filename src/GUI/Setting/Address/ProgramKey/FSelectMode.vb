Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.ProgramKey
''' <summary>
''' Chooses the send group (scan or fax) and the send mode of a new program key.
''' </summary>
Public Class FSelectMode

    ''' <summary>
    ''' Supplies the help folder, the fax-support check and the display name of each send mode.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    ''' <summary>
    ''' Shared with the caller through EditProgramKey, which must be set before the form loads. Load
    ''' reads the send group and mode from this object. Only OK writes back into it, so Cancel
    ''' leaves the caller's key as it was.
    ''' </summary>
    Private myEditProgramKey As Device.Address.CProgramKey

    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
        InitializeComponent()

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, _
                                  myParameterInfo.HelpFolderPath, True, False, True)
        ' The help page is fixed for this form.
        HelpProvider1.SetHelpKeyword(Me, "data/ABU2_addressPEdit.html")
        ctlSendGroup.InitControl(ToolTip1)
        ' The handler is attached after InitControl, so any group change raised during InitControl
        ' does not reach SendGroupChanged. Every later switch of the radio buttons rebuilds the
        ' send mode list.
        AddHandler ctlSendGroup.SendGroupChanged, AddressOf SendGroupChanged
    End Sub

    Public Property EditProgramKey() As Device.Address.CProgramKey
        Get
            Return myEditProgramKey
        End Get
        Set(ByVal value As Device.Address.CProgramKey)
            myEditProgramKey = value
        End Set
    End Property

    ''' <summary>
    ''' The send modes of the chosen group (Utility.CProgramKey.CreateSendModeList).
    ''' </summary>
    Private Sub SetSendModeList()
        Dim strSendGroup As String = ""
        Dim strSendModeList() As String = Nothing
        Dim arlItemList As New ArrayList

        ' The group comes from the control's current radio state, not from the stored key. The
        ' mode list therefore always matches what the user sees.
        ctlSendGroup.GUIToObject(strSendGroup)
        Utility.CProgramKey.CreateSendModeList(strSendModeList, myParameterInfo, strSendGroup, myDeviceInfo)
        For Each strSendMode As String In strSendModeList
            ' Each item's value is the mode code that OK stores. Its text is the program-key
            ' display name for that code.
            arlItemList.Add(New v2.Library.Combo.CComboBoxListItem(strSendMode, myParameterInfo.GetSendModeNameProgramKey(strSendMode, True)))
        Next
        CFormUtility.SetComboBoxItem(cmbSendMode, arlItemList)
    End Sub

    ''' <summary>
    ''' The group argument is not used. SetSendModeList reads the group from the control itself.
    ''' </summary>
    Private Sub SendGroupChanged(ByVal sendGroupType As CEnumDefine.SendGroupType)
        SetSendModeList()
    End Sub

    Private Sub FSelectMode_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Order matters here. The stored group is shown first. The fax check may then force scan.
        ' Only after that is the list built and the stored mode selected, so the list belongs to
        ' the final group.
        ctlSendGroup.ObjectToGUI(myEditProgramKey.SendConfiguration.SendGroup)
        ' On a device without fax, the scan group is forced and fax is disabled. The mode list
        ' built below then comes from the scan group.
        If Not myParameterInfo.IsSupportFax(myDeviceInfo, "") Then
            ctlSendGroup.rdoScanGroup_Acs.Checked = True
            ctlSendGroup.FaxGroupEnabled = False
        End If
        SetSendModeList()
        cmbSendMode.SelectedValue = myEditProgramKey.SendConfiguration.AddressInfo.SendMode
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        ' The group and mode are written into the shared key here, and only on OK.
        With myEditProgramKey.SendConfiguration
            ctlSendGroup.GUIToObject(.SendGroup)
            .AddressInfo.SendMode = CStr(cmbSendMode.SelectedValue)
        End With
        ' Setting DialogResult on a modal form closes it and returns OK to the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub FSelectMode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            ' Alt+F4 is routed through Cancel, so the caller gets DialogResult.Cancel and the key
            ' stays unchanged.
            btnCancel.PerformClick()
        End If
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

End Class
End Namespace
