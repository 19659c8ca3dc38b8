' Edits a user's reference permissions: an enable check box with a level combo box, and an enable
' check box with a checked list of reference groups. The host calls InitControl and SetParameter
' first to fill the level choices and map each group number to a display name. It then calls
' SetData to show a CUserReferLicence and GetData to write the edits back. The CReferSetting
' passed alongside carries three-state marks, where Indeterminate shows a mixed value and leaves
' the matching licence field as it was. myItemIndex (list position to name) and myItemState (name
' to state) hold the group states; SetData rebuilds them and the ItemCheck handler updates them.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Namespace GUI.Setting.Authentication.UserControl
Partial Public Class UCtlReferSetting

    '参照許可レベルについてオリジナルの情報を保持するためのメンバ変数
    Private myOriginalReferLevel As String

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Public Property"
    ''' <summary>
    ''' Wraps the level label's text; after InitControl it ends with the ":" or "*:" suffix that
    ''' CComboBox.InitControl appends.
    ''' </summary>
    Public Property LabelLevelSetting() As String
        Get
            Return Me.lblReferLevel_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblReferLevel_Acs.Text = Value
        End Set
    End Property
    Public Property LabelGroupSetting() As String
        Get
            Return Me.lblReferGroup_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblReferGroup_Acs.Text = Value
        End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Needs SetParameter first, because group names come from myItemList and the level must be one
    ''' of the combo items. ReferGroupCheck is read by the same position as ReferGroupList, so it
    ''' needs at least as many entries.
    ''' </summary>
    Public Sub SetData(ByVal objUserReferLicence As CUserReferLicence, ByVal objUserReferSetting As CReferSetting)
        '参照許可レベルの設定を表示
        If objUserReferSetting.ReferLevelEnabledCheck.CheckState = CheckState.Indeterminate Then
            '不定
            Me.chkReferLevelEnable_Acs.CheckState = CheckState.Indeterminate
        Else
            Me.chkReferLevelEnable_Acs.CheckState = If(objUserReferLicence.ReferLevelSetting.IsEnableReferLevel, CheckState.Checked, CheckState.Unchecked)
        End If
        Me.cmbReferLevel.SelectedValue = objUserReferLicence.ReferLevelSetting.ReferLevel
        'オリジナルの値を保持
        Me.myOriginalReferLevel = objUserReferLicence.ReferLevelSetting.ReferLevel
        '参照許可グループの設定を表示
        If objUserReferSetting.ReferGroupEnabledCheck.CheckState = CheckState.Indeterminate Then
            '不定
            Me.chkReferGroupEnable_Acs.CheckState = CheckState.Indeterminate
        Else
            Me.chkReferGroupEnable_Acs.CheckState = If(objUserReferLicence.ReferGroupSetting.IsEnableReferGroup, CheckState.Checked, CheckState.Unchecked)
        End If
        Call BeginUpdate()
        With objUserReferLicence.ReferGroupSetting.ReferGroupList
            For intIndex As Integer = 0 To .Count - 1
                Call SetCheckList(CStr(myItemList(.Item(intIndex).ReferGroupNo)), CBool(.Item(intIndex).IsEnable), objUserReferSetting.ReferGroupCheck(intIndex))
            Next
        End With
        Call EndUpdate()
    End Sub
    ''' <summary>
    ''' Detaches the ItemCheck handler before items are added, so states set in code are not written
    ''' through it. It also clears both tables so positions restart at 0; EndUpdate reattaches the
    ''' handler.
    ''' </summary>
    Private Sub BeginUpdate()
        RemoveHandler clbReferGroup.ItemCheck, AddressOf Me.clbReferGroup_ItemCheck
        With Me.clbReferGroup
            .BeginUpdate()
            .Items.Clear()
            .EndUpdate()
        End With
        Me.myItemIndex.Clear()
        Me.myItemState.Clear()
    End Sub
    Private Sub EndUpdate()
        AddHandler clbReferGroup.ItemCheck, AddressOf Me.clbReferGroup_ItemCheck
    End Sub
    Private Sub SetCheckList(ByVal strItem As String, ByVal blnEnable As Boolean, ByVal objCheckBox As Parameter.CCheckBox)
        ' The next position equals the count of items already stored, so it matches the item's
        ' index in clbReferGroup. A repeated name makes Hashtable.Add throw.
        Dim intIndex As Integer = myItemState.Count
        myItemIndex.Add(intIndex, strItem)
        ' A mixed mark from the setting wins over the licence flag; otherwise IsEnable picks
        ' Checked or Unchecked.
        Select Case objCheckBox.CheckState
            Case CheckState.Indeterminate
                myItemState.Add(strItem, objCheckBox.CheckState)
            Case Else
                If blnEnable Then
                    myItemState.Add(strItem, CheckState.Checked)
                Else
                    myItemState.Add(strItem, CheckState.Unchecked)
                End If
        End Select
        Me.clbReferGroup.Items.Add(strItem, CType(myItemState(strItem), CheckState))
    End Sub
    Public Sub GetData(ByRef objUserReferLicence As CUserReferLicence, ByVal objUserReferSetting As CReferSetting)
        '参照許可レベルの設定を更新
        objUserReferSetting.ReferLevelEnabledCheck.CheckState = Me.chkReferLevelEnable_Acs.CheckState
        With objUserReferLicence.ReferLevelSetting
            ' CheckBox.Checked is True for Indeterminate as well, so a mixed box stores True here
            ' while the setting keeps Indeterminate.
            .IsEnableReferLevel = Me.chkReferLevelEnable_Acs.Checked
            .ReferLevel = CStr(Me.cmbReferLevel.SelectedValue)
            ' Marks the level as changed only when one is chosen and it differs from the value
            ' SetData loaded. For example, loaded "2" with "3" chosen gives Checked, and choosing
            ' "2" again gives Unchecked.
            If .ReferLevel <> "" And Me.myOriginalReferLevel <> .ReferLevel Then
                objUserReferSetting.ReferLevelCombo.CheckState = CheckState.Checked
            Else
                objUserReferSetting.ReferLevelCombo.CheckState = CheckState.Unchecked
            End If
        End With
        '参照許可グループの設定を更新
        objUserReferSetting.ReferGroupEnabledCheck.CheckState = Me.chkReferGroupEnable_Acs.CheckState
        With objUserReferLicence.ReferGroupSetting
            .IsEnableReferGroup = Me.chkReferGroupEnable_Acs.Checked
            With .ReferGroupList

                For intIndex As Integer = 0 To .Count - 1
                    ' Relies on myItemIndex positions matching the ReferGroupList order SetData
                    ' built from. Indeterminate leaves IsEnable as it was.
                    objUserReferSetting.ReferGroupCheck(intIndex).CheckState = CInt(Me.myItemState(Me.myItemIndex(intIndex)))
                    Select Case objUserReferSetting.ReferGroupCheck(intIndex).CheckState
                        Case CheckState.Indeterminate
                            '状態を変化させない
                        Case CheckState.Checked
                            .Item(intIndex).IsEnable = True
                        Case CheckState.Unchecked
                            .Item(intIndex).IsEnable = False
                        Case Else
                            '状態を変化させない
                    End Select
                Next
            End With
        End With
    End Sub
#End Region

#Region "Public Function"
    Public Sub InitControl(ByVal objDefine As Define.Objects.Auth.CAuthUserSetting, ByRef objToolTip As ToolTip)
        Call UserComponent.CCheckBox.InitControl(Me.chkReferLevelEnable_Acs, objToolTip)
        Call UserComponent.CCheckBox.InitControl(Me.chkReferGroupEnable_Acs, objToolTip)
        With objDefine.ReferLicence
            Call UserComponent.CComboBox.InitControl(.ReferLevelSetting.ReferLevel, Me.cmbReferLevel, Me.lblReferLevel_Acs, objToolTip)
        End With
        ' Adds the colon by hand because this label gets no CComboBox.InitControl call.
        Me.lblReferGroup_Acs.Text += ":"
    End Sub

    '参照許可レベルと参照許可グループのリスト
    Private myItemIndex As New Hashtable
    Private myItemState As New Hashtable
    Private myItemList As New Hashtable

    Public Sub SetParameter(ByVal objReferLicenceGroupList As CReferLicenceGroupList, ByVal blnSingleEdit As Boolean)
        ' Fills the level choices, passing the negated single-edit flag. A ReferGroupNo seen
        ' twice, including on a second call, makes Hashtable.Add throw.
        Call CFormUtility.SetComboBoxItem(Me.cmbReferLevel, CUser.GetReferLevelItemList(Not blnSingleEdit))
        For Each objReferLicenceGroup As CReferLicenceGroup In objReferLicenceGroupList
            Me.myItemList.Add(objReferLicenceGroup.ReferGroupNo, GetReferGroupName(objReferLicenceGroup))
        Next
    End Sub
    Private Function GetReferGroupName(ByVal objReferLicenceGroup As CReferLicenceGroup) As String
        Dim strReferGroup As String = CStr("")
        With objReferLicenceGroup
            ' Builds the shown text as number, colon, name; for example, group 3 named Sales
            ' becomes "3:Sales".
            strReferGroup = .ReferGroupNo + ":"
            strReferGroup += .ReferGroupName
        End With
        Return strReferGroup
    End Function

#End Region

    Private Sub clbReferGroup_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        With clbReferGroup
            ' ItemCheck fires before the box changes, so NewValue is the state to keep. The name
            ' is looked up by the list's SelectedIndex.
            Me.myItemState.Item(CStr(Me.myItemIndex(.SelectedIndex))) = e.NewValue
        End With
    End Sub
End Class
End Namespace
