' Refreshes the device parameter tree's edit and error state and enables the write button from it.
' UpdateTree refreshes the auth and address sections, then the admin section, while
' UpdateTree_Admin refreshes only the admin section. UpdateAdminTree takes per-function edit flags
' from UpdateAdminNode, raises each flag up the node's ancestors, sets each node's text style, and
' returns the admin root's flag through a ByRef argument. Both public methods then store the admin
' edited/error state in fields and derive the write button's state from all three sections.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting

Namespace GUI
Partial Public Class CParameterInfo

#Region "Public Member"

    'メンバー変数

    'クラス外から使用する定数

    Public Sub UpdateTree(ByVal objDevice As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice, Optional ByVal blnUpdateTrackList As Boolean = False, Optional blnUpdateUserList As Boolean = False)
        ClearUpdateCounter()

        ' 認証設定はサポート機種で無い場合は左ツリーに表示しなくなった為、機能リストか判定する
        ' UpdateAdminTree、 UpdateAddressTreeで左ツリーの状態を変更する為UpdateAuthTreeより先に呼ぶ
        UpdateAuthTree(objDevice)

        UpdateAddressTree(objDevice)
        ' The address view at slot 7 is redrawn only when a view object exists there, after
        ' UpdateAddressTree has recomputed the address data.
        If (Not Me.myAbstractMfpView(7) Is Nothing) Then CType(Me.myAbstractMfpView(7), DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AddressSetting.MfpAddressInfo).DispData()


        ' 画面表示中の場合表示を更新する
        If (blnUpdateTrackList) Then
            ' The list views at slots 5 and 6 are redrawn only when the caller asks and the view
            ' object exists, so normal refreshes skip the list rebuild.
            If (Not Me.myAbstractMfpView(5) Is Nothing) Then CType(Me.myAbstractMfpView(5), DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpTrackSetting).DispListView()
        End If
        If (blnUpdateUserList) Then
            If (Not Me.myAbstractMfpView(6) Is Nothing) Then CType(Me.myAbstractMfpView(6), DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AuthSetting.MfpUserSetting).DispListView()
        End If

        Dim enmParentEditFlag As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        ' When the Config function is loaded, UpdateAdminTree fills enmParentEditFlag through
        ' ByRef with the admin root's flag.
        If myDeviceManagementInfo.LoadConfigList.ItemByFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Config).DoLoad Then
            Call UpdateAdminTree(enmParentEditFlag, objDevice)
        Else
            ' Without loaded config, the admin section is reported as Unchanged, so it counts as
            ' neither edited nor in error below.
            enmParentEditFlag = v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchanged
        End If

        myFDeviceView.SetMenuEnabled()

        myAdminSettingEdited = IsAdminSettingEdited(enmParentEditFlag)
        myAdminSettingOnError = IsAdminSettingError(enmParentEditFlag)

        ' Errors take precedence: an error in any one section disables writing even if other
        ' sections hold edits.
        If (IsAuthSettingError() OrElse IsAddressSettingError() OrElse myAdminSettingOnError) Then
            SetEnabledWriteButton(False)

        ElseIf (IsAuthSettingEdited() OrElse IsAddressSettingEdited() OrElse myAdminSettingEdited) Then
            SetEnabledWriteButton(True)

        Else
            ' Nothing edited and nothing in error means there is nothing to write.
            SetEnabledWriteButton(False)
        End If
    End Sub

    ''' <summary>
    ''' 管理タブ内の左ツリーを再設定
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateTree_Admin(ByVal objDevice As v4.DataObjectV511s.CDevice)
        ' Same admin steps as UpdateTree, without refreshing auth or address; their
        ' IsAuth/IsAddress checks still feed the write button from their current state.
        ClearUpdateCounter()

        Dim enmParentEditFlag As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
        If myDeviceManagementInfo.LoadConfigList.ItemByFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Config).DoLoad Then
            Call UpdateAdminTree(enmParentEditFlag, objDevice)
        Else
            enmParentEditFlag = v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchanged
        End If

        myFDeviceView.SetMenuEnabled()

        myAdminSettingEdited = IsAdminSettingEdited(enmParentEditFlag)
        myAdminSettingOnError = IsAdminSettingError(enmParentEditFlag)

        If (IsAuthSettingError() OrElse IsAddressSettingError() OrElse myAdminSettingOnError) Then
            SetEnabledWriteButton(False)

        ElseIf (IsAuthSettingEdited() OrElse IsAddressSettingEdited() OrElse myAdminSettingEdited) Then
            SetEnabledWriteButton(True)

        Else
            SetEnabledWriteButton(False)
        End If
    End Sub

#End Region

#Region "Private Method"

    ''' <summary>
    ''' 管理タブ内の左ツリーを設定
    ''' </summary>
    ''' <param name="enmParentEditFlag">認証、アドレス帳の設定内容編集状態</param>
    ''' <remarks></remarks>
    Private Sub UpdateAdminTree(ByRef enmParentEditFlag As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag, ByVal objDevice As v4.DataObjectV511s.CDevice)
        ' One flag per entry of FunctionValueArray, indexed the same way as FunctionNodeArray.
        Dim enmEditFlag(UBound(FunctionValueArray)) As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag

        Me.UpdateAdminNode(enmEditFlag, objDevice)

        Dim index As Integer
        Dim child As Integer

        ' Each function's flag is raised onto every ancestor that maps to an index, by severity
        ' Unchanged < Changed < ChangeFaild. For example, a leaf at ChangeFaild under an Unchanged
        ' parent and a Changed grandparent turns both ancestors into ChangeFaild. Every node walks
        ' its whole ancestor chain, so the result does not depend on index order.
        For index = 0 To UBound(FunctionValueArray)
            If enmEditFlag(index) <> DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchecked Then
                If Me.FunctionNodeArray(index) IsNot Nothing Then
                    Dim objTreeNode As System.Windows.Forms.TreeNode
                    objTreeNode = Me.FunctionNodeArray(index).Parent
                    Do While objTreeNode IsNot Nothing
                        ' Despite its name, child holds the ancestor's index; -1 means the
                        ' ancestor has no entry of its own and is passed over, but the walk
                        ' continues above it.
                        child = NodeToIndex(CType(objTreeNode.Tag, CCtrPh10PluginTypes.FunctionTreeNodeType))
                        If child <> -1 Then
                            ' An ancestor flag is only ever raised, never lowered. Ancestors that
                            ' are Unchecked or already ChangeFaild keep their flag.
                            Select Case enmEditFlag(child)
                                Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchanged
                                    Select Case enmEditFlag(index)
                                        Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.ChangeFaild
                                            enmEditFlag(child) = v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.ChangeFaild
                                        Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Changed
                                            enmEditFlag(child) = v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Changed
                                    End Select
                                Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Changed
                                    Select Case enmEditFlag(index)
                                        Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.ChangeFaild
                                            enmEditFlag(child) = v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.ChangeFaild
                                    End Select
                            End Select
                        End If
                        objTreeNode = objTreeNode.Parent
                    Loop
                End If
            End If
        Next

        ' Node text is restyled from the propagated flags. Unchecked nodes are left untouched.
        For index = 0 To UBound(FunctionValueArray)
            If enmEditFlag(index) <> DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchecked Then
                Select Case enmEditFlag(index)
                    Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Unchanged
                        SetNodeText(NodeType.Normal, index)
                    Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Changed
                        SetNodeText(NodeType.Edited, index)
                    Case v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.ChangeFaild
                        SetNodeText(NodeType.OnError, index)
                End Select
            End If
        Next

        ' The admin root's flag already includes every descendant's state, so it alone tells the
        ' caller whether the admin section is edited or in error.
        enmParentEditFlag = enmEditFlag(NodeToIndex(FunctionNodeArray(TreeItem_AdminSetting).Tag))

        'プラグイン単位の機能に関してツリー状態に反映します。
        If Me.myAbstractMfpView(CParameterInfo.TreeItem_PowerManageRoot) IsNot Nothing Then CType(Me.myAbstractMfpView(CParameterInfo.TreeItem_PowerManageRoot), CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpPawerManageInfo).ReviewSubItem()
        ' The power-manage and IP-filter views, when present, re-evaluate their own sub-items
        ' after the tree flags are set.
        If Me.myAbstractMfpView(CParameterInfo.TreeItem_IpFilterRoot) IsNot Nothing Then CType(Me.myAbstractMfpView(CParameterInfo.TreeItem_IpFilterRoot), CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network.MfpIPFilteringInfo).ReviewSubItem()
    End Sub

#End Region

End Class

End Namespace
