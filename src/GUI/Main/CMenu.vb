Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device

Namespace GUI.Main
    ''' <summary>
    ''' メニューの活性化制御
    ''' Enables each menu item of FDeviceView for the selected tree node: an item is enabled where
    ''' its command acts (the node types its AbstractMfpView dispatcher or its handler serves) and
    ''' the function it belongs to is loaded. The write menu follows the write button
    ''' (CParameterInfo.SetEnabledWriteButton).
    ''' </summary>
    Public Class CMenu

        Public Shared Sub SetMenuEnabled(ByVal view As FDeviceView, ByVal node As CCtrPh10PluginTypes.FunctionTreeNodeType, _
                                         ByVal deviceData As CDeviceData, ByVal deviceDataB02 As CDeviceData)
            ' Each of these three flags is true for one node type only.
            Dim isTrack As Boolean = (node = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType)
            Dim isUser As Boolean = (node = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType)
            Dim isAbbr As Boolean = (node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType)
            ' Speed dial, group and program lists. A group node, for example, gets copy, paste,
            ' search, modify and remove, but no import or export, which need isAbbr.
            Dim isAddressList As Boolean = isAbbr OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType
            ' Every list whose entries can be modified or removed: the address lists plus the
            ' track, user, title, text, prefix and suffix, auth mode server and page name nodes.
            Dim isEditList As Boolean = isTrack OrElse isUser OrElse isAddressList OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName
            ' These three node types are the only ones that allow Set Default; each is also in
            ' isEditList.
            Dim isDefault As Boolean = node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTitleType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType OrElse _
                node = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthModeServerType
            ' The two DoLoad flags depend only on which functions the device view loads, not on
            ' the selected node.
            Dim loadConfigs As DeviceManagement.CLoadConfigCollection = view.TargetDeviceManagementInfo.LoadConfigList
            Dim doAuth As Boolean = loadConfigs.ItemByFunction(CEnumDefine.EFunction.Auth).DoLoad
            Dim doAddress As Boolean = loadConfigs.ItemByFunction(CEnumDefine.EFunction.Address).DoLoad

            With view
                ' Loading from the device and closing stay enabled for every node.
                .mnuLoadFromDevice.Enabled = True
                .mnuFileClose.Enabled = True

                'ファイルから取込み
                .mnuFileImportFromFile.Enabled = isTrack OrElse isUser OrElse isAbbr
                .mnuFileImportFromLDAP.Enabled = isTrack OrElse isUser OrElse isAbbr
                ' Device and old-device imports serve track and speed dial nodes; the four imports
                ' below them serve user nodes only.
                .mnuFileImportFromDevice.Enabled = isTrack OrElse isAbbr
                .mnuFileImportFromOldDeviceFile.Enabled = isTrack OrElse isAbbr
                .mnuFileImportFromICCardFile.Enabled = isUser
                .mnuFileImportFromHidICCardFile.Enabled = isUser
                .mnuFileImportFromICCardFileSerial.Enabled = isUser
                .mnuFileImportRtua.Enabled = isUser
                ' The parent import menu is enabled when any of its entries could be.
                .mnuFileImport.Enabled = isTrack OrElse isUser OrElse isAbbr

                'ファイルへ保存
                .mnuFileExportTrack.Enabled = isTrack
                .mnuFileExportUser.Enabled = isUser
                .mnuFileExportAddress.Enabled = isAbbr
                .mnuFileExportRtua.Enabled = isUser
                ' Enabled exactly when one of the four export entries above is.
                .mnuFileExport.Enabled = isTrack OrElse isUser OrElse isAbbr

                ' The whole-file import and export and the restore follow only the loaded
                ' functions, whatever node is selected.
                .mnuFileImportFromFileAll.Enabled = doAddress
                .mnuFileExportAll.Enabled = doAddress
                .mnuAuthRestore.Enabled = doAuth

                '編集
                .mnuEditAdd.Enabled = isTrack OrElse isUser
                .mnuEditModify.Enabled = isEditList
                .mnuEditRemove.Enabled = isEditList
                .mnuListColumnSetting.Enabled = isTrack OrElse isUser
                .mnuEditCopy.Enabled = isTrack OrElse isUser OrElse isAddressList
                .mnuEditPaste.Enabled = isTrack OrElse isUser OrElse isAddressList
                .mnuEditSearch.Enabled = isAddressList
                .mnuEditSetDefault.Enabled = isDefault

                '上限設定・カウンタクリア
                .mnuSettingLimitTrack.Enabled = isTrack
                .mnuSettingLimitUser.Enabled = isUser
                ' Each parent mirrors the union of its track and user entries, like the import and
                ' export parents.
                .mnuSettingLimit.Enabled = isTrack OrElse isUser
                .mnuClearCounterTrack.Enabled = isTrack
                .mnuClearCounterUser.Enabled = isUser
                .mnuClearCounter.Enabled = isTrack OrElse isUser

                ' Setting menus, like the file menus above, follow the load configuration alone.
                .mnuAuthSetting.Enabled = doAuth
                .mnuAbbrSetting.Enabled = doAddress
            End With
        End Sub

    End Class
End Namespace
