' Handles the device view's menus for editing list items, exporting to files, clearing addresses,
' importing card data, restoring authentication settings and loading old device files. Most edit
' handlers resolve the active view with GetTargetView and the selected tree node with
' SelectedFunction, then hand both to a shared AbstractMfpView routine. The device object
' m_DeviceInfo holds the working DeviceData and also DeviceDataB01 and DeviceDataB02. Handlers
' that change data write to DeviceData, or to all three sets for a restore, then redraw the
' affected list views. After that they call m_ParameterInfo.UpdateTree so the function tree
' reflects the new data.
Imports System.Collections.Generic
Imports System.Windows.Forms

Imports VIEWDATA = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psda.pluginAction
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls.CListView.CGroupListView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.Main
    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form
        Implements PluginImpl.pluginAction

#Region " Class and Structure definitions "

#End Region
#Region " Member variable declarations "

#End Region
#Region " Property definitions "

#End Region
#Region " Constructor/Destructor "

#End Region
#Region " Private methods "
        Private Sub mnuListColumnSetting_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuListColumnSetting.Click
            ' Only the account and user nodes have column settings; for any other selected node
            ' the click does nothing.
            Select Case SelectedFunction()
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                    AbstractMfpView.TrackListColumnSetting(GetTargetView())
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                    AbstractMfpView.UserListColumnSetting(GetTargetView())
            End Select
        End Sub

        Public Sub refresh2Template(ByVal _DeviceInfo As VIEWDATA.CDevice)
            ' Passes the fixed view slot 62 of m_MfpView rather than the active view, so the
            ' template refresh does not depend on which tree node is selected.
            AbstractMfpView.RefreshtoTemplate(m_MfpView(62), _DeviceInfo)
        End Sub

        Private Sub mnuSettingLimitTrack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSettingLimitTrack.Click
            AbstractMfpView.CounterLimitSettingTrack(GetTargetView())
        End Sub

        Private Sub mnuSettingLimitUser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSettingLimitUser.Click
            AbstractMfpView.CounterLimitSettingUser(GetTargetView())
        End Sub

        Private Sub mnuClearCounterTrack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClearCounterTrack.Click
            AbstractMfpView.ClearCounterTrack(GetTargetView())
        End Sub

        Private Sub mnuClearCounterUser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClearCounterUser.Click
            AbstractMfpView.ClearCounterUser(GetTargetView())
        End Sub

        Private Sub mnuFileExportAddress_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileExportAddress.Click
            ' Exports the working DeviceData address book, not the B02 set, so unsaved edits are
            ' included in the file.
            CFileAccess.SaveTabTextAbbr(Me.m_DeviceInfo.DeviceData.Address, Me.m_ParameterInfo)
        End Sub

        Private Sub mnuFileExportTrack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileExportTrack.Click
            ' The track export also receives AuthSetting, which the user export does not.
            CFileAccess.SaveTabTextTrack(Me.m_DeviceInfo.DeviceData.Authentication.TrackCollection, Me.m_ParameterInfo, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting)
        End Sub

        Private Sub mnuFileExportUser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileExportUser.Click
            ' The user export takes a flag for whether the device authenticates against a server,
            ' computed from the current device at click time.
            CFileAccess.SaveTabTextUser(Me.m_DeviceInfo.DeviceData.Authentication.UserCollection, Me.m_ParameterInfo, Me.m_ParameterInfo.IsAuthTypeServer(Me.m_DeviceInfo))
        End Sub

        ''' <summary>
        ''' Add, modify, search, remove, copy, paste and set-default all follow one pattern: the
        ''' active view and selected node decide what the shared routine acts on.
        ''' </summary>
        Private Sub mnuEditAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditAdd.Click
            AbstractMfpView.OpenAdd(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditModify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditModify.Click
            AbstractMfpView.OpenEdit(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditSearch.Click
            AbstractMfpView.OpenFind(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditRemove.Click
            AbstractMfpView.RemoveItem(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditCopy.Click
            AbstractMfpView.CopyItem(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditPaste.Click
            AbstractMfpView.PasteItem(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuEditSetDefault_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuEditSetDefault.Click
            AbstractMfpView.SetDefaultItem(GetTargetView(), SelectedFunction())
        End Sub

        Private Sub mnuAddressSettingClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAddressSettingClear.Click
            ' Nothing is cleared unless the user answers Yes to the confirmation.
            Dim ret As DialogResult = m_MessageBox.ShowYesNoMsg("Message_DeleteAllAddress")
            If ret = DialogResult.Yes Then
                'マウスポインタをビジー状態にする
                Me.Cursor = Cursors.WaitCursor

                'アドレス情報をクリア
                CAddressSetting.AllClear(m_DeviceInfo.DeviceData.Address _
                                         , m_DeviceInfo.DeviceDataB02.Address)


                ' Each address view is redrawn only if it exists; a view that was never opened
                ' returns Nothing and is skipped. Speed dial is redrawn with False, unlike the
                ' True used after an old-file import.
                Dim mfpView As AbstractMfpView = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType)
                If mfpView IsNot Nothing Then AbstractMfpView.ListViewAbbr(mfpView, False)

                mfpView = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType)
                If mfpView IsNot Nothing Then AbstractMfpView.ListViewGroupAbbr(mfpView)

                mfpView = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType)
                If mfpView IsNot Nothing Then AbstractMfpView.ListViewProgramKey(mfpView)

                mfpView = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType)
                If mfpView IsNot Nothing Then AbstractMfpView.DataViewAddress(mfpView)

                ' Updates the tree after all views are redrawn so node state matches the cleared
                ' data.
                m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
                'マウスポインタを元に戻す
                Me.Cursor = Cursors.Default
            End If
        End Sub
        Public Function GetTemplate() As CTemplate
            ' Returns the result of the template's Copy method, not the plugin's Template object
            ' itself.
            Return m_CtrPh10Plugin.Template.Copy
        End Function

        ''' <summary>
        ''' 機能ツリーのメニュー、ボタンの活性化状態を設定する
        ''' </summary>
        Public Sub SetMenuEnabled() Implements PluginImpl.pluginAction.SetMenuEnabled
            ' Passes both the working DeviceData and DeviceDataB02 along with the selected node,
            ' so menu state can depend on either data set.
            CMenu.SetMenuEnabled(Me, SelectedFunction(), m_DeviceInfo.DeviceData, m_DeviceInfo.DeviceDataB02)
        End Sub

        Public Sub SetButtonsEnabled() Implements PluginImpl.pluginAction.SetButtonsEnabled
            ' Enables buttons for the active view according to the selected node.
            AbstractMfpView.ButtonsEnabled(GetTargetView(), SelectedFunction())
        End Sub


        Private Sub AuthValidator()

        End Sub
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            'ヘルプファイル表示
            CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
        End Sub

        Public Function IsTrackTypePassword() As Boolean
            ' Answers for the current m_DeviceInfo. mnuAuthRestore_Click calls it before and after
            ' a restore to detect a change in track type.
            Return m_ParameterInfo.IsTrackTypePassword(m_DeviceInfo)
        End Function
        Public Function IsMyDeviceType(ByVal strSysobjectID As String) As Boolean
            Dim keys As CDeviceKeyCollection
            ' Returns True at the first key whose SysObjectId equals the argument. An empty
            ' collection or no match returns False.
            keys = m_CtrPh10Plugin.GetTargetDeviceCollection
            For Each item As CDeviceKey In keys
                If item.SysObjectId = strSysobjectID Then
                    Return True
                End If
            Next
            Return False
        End Function
        Private Sub mnuFileClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileClose.Click
            Me.Close()
        End Sub
        Private Sub SetAuthSettingEditFlag(ByVal objDeviceInfo As VIEWDATA.CDevice)
            ' Works out one edit flag for the authentication settings from three checks in order:
            ' any edited server, a changed default server number, and a changed function limit.
            ' The last two compare against DeviceDataB02.
            Dim newEdit As VIEWDATA.Device.UserAuth.Parameter.CAuthenticationServerInfo
            Dim authSettingEditFlg As VIEWDATA.Device.Common.CEnumDefine.EEditFlag
            ' isAddEntry records that Modify has already been chosen, so later checks are skipped.
            ' The server loop keeps running after that to set IsEntryInfo on every server.
            Dim isAddEntry As Boolean = False
            With objDeviceInfo.DeviceData.Authentication.AuthSetting
                ' Starts from the current flag, so if no check fires the setting keeps whatever
                ' flag it already had.
                authSettingEditFlg = .EditFlag
                With .AuthMode.ServerSetting
                    '編集されたサーバーがあれば修正とする
                    For Each newEdit In .AuthenticationServerInfoList
                        With newEdit
                            ' Only the first edited server sets the flag; later edited servers
                            ' leave it unchanged.
                            If .IsEdited() AndAlso Not isAddEntry Then
                                authSettingEditFlg = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify
                                isAddEntry = True
                            End If
                            'エントリー情報の設定
                            Select Case .EditFlag
                                Case VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify, VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Add
                                    .IsEntryInfo = True
                                Case VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Delete
                                    .IsEntryInfo = False
                            End Select
                        End With
                    Next
                    'デフォルトサーバー・利用権限が B02 とことなれば 修正
                    If Not isAddEntry AndAlso .DefaultServerNumber() <> objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.DefaultServerNumber() Then
                        isAddEntry = True
                        authSettingEditFlg = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify
                    End If
                    ' Unlike the default-server check, this branch leaves isAddEntry unchanged,
                    ' because nothing after it reads that value.
                    If Not isAddEntry AndAlso Not .FunctionLimit.Equals(objDeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit) Then
                        authSettingEditFlg = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify
                    End If
                End With
                ' The flag computed above is written back to the AuthSetting only here, after all
                ' checks have run.
                .EditFlag = authSettingEditFlg
            End With


        End Sub
       
        Private Sub mnuFileImportFromICCardFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportFromICCardFile.Click


            Dim authtype As Integer
            ' The card type is read from DeviceDataB02, the device's last-read settings, not from
            ' the working data. Any type other than the two listed leaves authtype at 0.
            Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                Case "Felica"
                    authtype = 8
                Case "Mifare"
                    authtype = 4
            End Select


            ' The card-type string is stored on each matched user below. For any other card type
            ' it stays empty.
            Dim strAuthDataKey As String = ""

            Select Case m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                Case "Felica"
                    strAuthDataKey = "Felica"
                Case "Mifare"
                    strAuthDataKey = "Mifare"
            End Select
            Dim strAuthMethod As String = "CardAuth"


            'ICCard Import画面表示　返り値として元データと照合データを返す
            'この処理では 認証情報 ユーザー と紐付く カードデータ - ユーザー情報は ユーザー名で紐つけ。元の情報にあるカードデータは無視する（上書き                                 
            Dim dtbData As New System.Collections.Hashtable
            ' Only users flagged NORMAL, Modify or Disuse are offered to the wizard. The table is
            ' keyed by user name, so when two users share a name, the later user's card data is
            ' the one sent.
            For Each item As VIEWDATA.Device.UserAuth.CUserInfo In m_DeviceInfo.DeviceData.Authentication.UserCollection
                If item.AuthUserSetting.UserName Is Nothing Then Continue For
                If item.EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.NORMAL _
                    OrElse item.EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify _
                    OrElse item.EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Disuse _
                    Then
                    dtbData(item.AuthUserSetting.UserName) = item.UserAuthData.AuthData
                End If
            Next
            ' Builds a rows-by-two array: column 0 holds the user name and column 1 the card data,
            ' one row per table entry. An empty table gives an array with no rows.
            Dim tmparray(dtbData.Count - 1, 1) As String
            Dim ucnt As Integer = 0
            For Each username As String In dtbData.Keys
                tmparray(ucnt, 0) = username
                ' Convert.ToString turns Nothing card data into an empty string, so the wizard
                ' always receives strings.
                tmparray(ucnt, 1) = System.Convert.ToString(dtbData(username))
                ucnt += 1
            Next


            Dim cardimpwiz As New DRADEVIO.bt.psa.v3.Library.ICCardImportLib.CWizardControl(tmparray, authtype)
            ' Execute runs the import wizard. GetResultArray returns Nothing when no result is
            ' produced, and the handler then stops with no changes made.
            cardimpwiz.Execute()

            Dim rtnArray(,) As String  'カードインポート画面を表示　戻り値としてユーザー名とカードデータの二重配列が返る
            rtnArray = cardimpwiz.GetResultArray
            If rtnArray Is Nothing Then Return

            ' Maps user name to index in UserCollection, using the same three flags as the wizard
            ' input. Empty names are skipped here but not above, so an empty-named user can be
            ' sent to the wizard but never matched back. For duplicate names the later index wins.
            Dim dtbIndex As New System.Collections.Hashtable
            Dim tmpidx As Integer
            Dim str08 As String = ""
            Dim cntUpdate As Integer = 0

            For ri As Integer = 0 To m_DeviceInfo.DeviceData.Authentication.UserCollection.Count - 1
                If m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(ri).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.NORMAL _
                     OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(ri).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify _
                     OrElse m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(ri).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Disuse _
                     Then

                    Dim tmpName As String = m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(ri).AuthUserSetting.UserName
                    If tmpName IsNot Nothing AndAlso Not "".Equals(tmpName) Then
                        dtbIndex(tmpName) = ri
                    End If
                End If
            Next

            Dim data As String
            ' The result array is transposed compared with the input: each entry is a column, with
            ' the name in row 0 and the card data in row 1. For example, rtnArray(0, 2) = "alice"
            ' and rtnArray(1, 2) = the data are applied to the user indexed under "alice".
            For cidx As Integer = 0 To rtnArray.GetUpperBound(1)
                Dim name As String = rtnArray(0, cidx)
                data = rtnArray(1, cidx)

                ' Names the wizard returns with no matching user are ignored. A name returned
                ' twice is applied twice and counted twice.
                If dtbIndex.ContainsKey(name) Then
                    tmpidx = dtbIndex(name)
                    ' Each matched user gets the new card data, the card-type string and the
                    ' "CardAuth" method before validation, so the validator sees the updated
                    ' values.
                    m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).UserAuthData.AuthData = data
                    m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).UserAuthData.CardType = strAuthDataKey
                    m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).UserAuthData.DeviceAuthMethod = strAuthMethod

                    ' Validates the user against the security settings, the auth settings and the
                    ' full user and track collections, passing its own index. str08 is one
                    ' variable shared across the loop's calls.
                    Dim isValid As Boolean = CUser.Validator(m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx), m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, m_DeviceInfo.DeviceData.Authentication.AuthSetting, tmpidx, m_DeviceInfo.DeviceData.Authentication.UserCollection, m_DeviceInfo.DeviceData.Authentication.TrackCollection, CUser.IsVisibleTrackSetting(Me.m_DeviceInfo), str08, m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)
                    If isValid = False Then
                        ' A user that fails validation is flagged Error but keeps the imported
                        ' data, and it still counts toward cntUpdate.
                        m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Error
                    Else
                        ' NORMAL stays NORMAL so a new user is still sent as new, while Modify and
                        ' Disuse both become Modify.
                        If Not m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.NORMAL Then
                            m_DeviceInfo.DeviceData.Authentication.UserCollection.Item(tmpidx).EditFlag = VIEWDATA.Device.Common.CEnumDefine.EEditFlag.Modify
                        End If
                    End If
                    cntUpdate += 1
                End If
            Next


            If cntUpdate > 0 Then
                ' Redraws the user list and tree only if at least one name matched. Otherwise a
                ' not-matched error is shown and nothing is redrawn.
                AbstractMfpView.ListViewUser(GetTargetView())
                '変更データ反映
                m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
                m_MessageBox.ShowConfirmMessage("Message_ICCardFileImport_UpdateCount", cntUpdate)
            Else '照合データがない
                m_MessageBox.ShowErrorMsg("Message_ICCardFileImport_NotMatch", "")
                Exit Sub
            End If

        End Sub

        Private Sub mnuAuthRestore_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAuthRestore.Click
            Dim ret As Boolean
            ' CFileImport both runs the restore-file import and, on failure, reports why through
            ' its flags, which are read in the Else branch below.
            Dim filterImport As New FileIO.CFileImport(Me)
            Dim msgbox As CMessageBox

            Dim devResult As VIEWDATA.CDevice = Nothing
            Dim curDevice As VIEWDATA.CDevice

            ' The import works on a copy, so m_DeviceInfo stays unchanged unless
            ' AuthRestoreControl later succeeds.
            curDevice = m_DeviceInfo.Copy()

            ' On success devResult holds the restored device. Its B02 data is used as the values
            ' to apply.
            ret = filterImport.ExecuteImportAuthSetting(devResult, curDevice, m_DeviceManagementInfo, m_CtrPh10Plugin.HelpFolderPath)
            msgbox = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
            If ret Then
                'リストアデータに差し替え

                curDevice.DeviceData.Authentication = devResult.DeviceDataB02.Authentication
                curDevice.DeviceData.DeviceAdminSetting = devResult.DeviceDataB02.DeviceAdminSetting

                ' The track type is read before anything is restored. The list-column step
                ' compares it with the type read after the restore.
                Dim currentTypeIsText As Boolean = IsTrackTypePassword()
                'デバイスセキュリティ設定反映
                Dim control As New AuthRestore.AuthRestoreControl(Me.m_DeviceManagementInfo, curDevice, Me _
                                                                    , m_LogFolderPath, m_CtrPh10Plugin.DataFolderPath _
                                                                    , m_CtrPh10Plugin.CryptoKey, Me.m_CtrPh10Plugin.MessageBoxTitle _
                                                                    , Me.m_CtrPh10Plugin.HelpFolderPath, filterImport.bDeviceConflict, filterImport.CanUseAuthDevice)

                ' Execute returns False when the restore is not applied, and the device data is
                ' then left as it was.
                If control.Execute Then
                    ' Takes separate copies of the five restored parts first, then copies each
                    ' again per data set. This keeps DeviceData, B01 and B02 from sharing one
                    ' object.
                    Dim temp03 As VIEWDATA.Device.CAuthentication = control.ResultDevice.DeviceData.Authentication.Copy
                    Dim temp04 As VIEWDATA.Device.CDeviceBox = control.ResultDevice.DeviceData.DeviceBox.Copy
#Region "認証受入COMBO"
                    '認証受け入れCombo
                    Dim tempAuthDeviceSetting As VIEWDATA.Device.AdminSetting.Permanent.CAuthDeviceSetting = control.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy
#End Region
#Region "Client Copy"
                    Dim tempAddress As VIEWDATA.Device.CAddress = control.ResultDevice.DeviceData.Address.Copy
#End Region
#Region "Operation Level"
                    Dim tempOperationLevel As VIEWDATA.Device.AdminSetting.Permanent.COperationLevel = control.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
#End Region


                    'リストアデータを展開
                    With Me.m_DeviceInfo
#Region "認証データ更新"
                        ' Writes the same restored values into DeviceData, DeviceDataB01 and
                        ' DeviceDataB02, so after the restore there is no difference left to write
                        ' back for these parts.
                        .DeviceData.Authentication = temp03.Copy()
                        .DeviceDataB01.Authentication = temp03.Copy()
                        .DeviceDataB02.Authentication = temp03.Copy()
                        'BOXデータ更新

                        .DeviceData.DeviceBox = temp04.Copy()
                        .DeviceDataB01.DeviceBox = temp04.Copy()
                        .DeviceDataB02.DeviceBox = temp04.Copy()


#End Region
                        '########################################################################################
                        '### TMPに全てセット済み
                        '### 照合結果で変更になるのは
                        '###   認証サーバー、ダミー、クライアント相当、
                        '###   機器オプション搭載時の認証受入、認証機能設定タブのもの
                        '### これらのデータをテンプデバイスに上書きする
                        '########################################################################################


                        .DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = tempAuthDeviceSetting.Copy()
                        .DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = tempAuthDeviceSetting.Copy()
                        .DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = tempAuthDeviceSetting.Copy()

                        .DeviceData.Address = tempAddress.Copy()
                        .DeviceDataB01.Address = tempAddress.Copy()
                        .DeviceDataB02.Address = tempAddress.Copy()

                        .DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = tempOperationLevel.Copy
                        .DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = tempOperationLevel.Copy
                        .DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = tempOperationLevel.Copy

                        ' Licence reference settings are restored only when the control reports
                        ' that it may restore them; otherwise all three sets keep their own.
                        If control.ResultCanRestoreReferLicence Then
                            Dim ref03 As VIEWDATA.Device.AdminSetting.Permanent.CReferLicenceSetting = control.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy
                            .DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ref03.Copy()
                            .DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ref03.Copy()
                            .DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ref03.Copy()
                        End If

                        ' When the admin-setting function was loaded, the whole DeviceAdminSetting
                        ' is replaced. This overwrites the AuthDeviceSetting, OperationLevel and
                        ' licence values assigned just above. B01 and B02 are copied from the new
                        ' DeviceData so all three match.
                        If control.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.DeviceAdminSetting) Then
                            '.DeviceData.DeviceAdminSetting は Pmtのみ コピーしても B01,B02の情報をコピーしない
                            .DeviceData.DeviceAdminSetting = control.ResultDevice.DeviceData.DeviceAdminSetting.Copy
                            .DeviceDataB01.DeviceAdminSetting = .DeviceData.DeviceAdminSetting.Copy
                            .DeviceDataB02.DeviceAdminSetting = .DeviceData.DeviceAdminSetting.Copy
                        End If
                    End With

                    ' Replaces the form's management info with the control's result before
                    ' reporting the last access date, so the notification carries the restored
                    ' info.
                    m_DeviceManagementInfo = control.ResultManagementInfo.Copy()
                    '最終アクセス情報更新
                    m_CtrPh10Plugin.NotifyLastAccessDate(m_DeviceManagementInfo)

                    '-- List Header Change
                    Dim trackColumns As MainControl.CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                    Dim userColumns As MainControl.CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                    m_ParameterInfo.CreateListColumn(Me.m_DeviceInfo)
                    ' The saved track layout is put back only if the track type did not change;
                    ' after a change the rebuilt layout is kept. The user layout is always put
                    ' back.
                    If IsTrackTypePassword() = currentTypeIsText Then
                        '種別が変わっていないときはもとに戻す  TrackSet値は取り込まれるため
                        m_ParameterInfo.TrackListColumn = trackColumns
                    End If
                    m_ParameterInfo.UserListColumn = userColumns
                    ' Disables writing and refreshes both the device-info and authentication
                    ' roots, then expands the selected node.
                    m_ParameterInfo.SetEnabledWriteButton(False)
                    FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                    FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)
                    Me.treFunc.SelectedNode.ExpandAll()
                End If
            Else
                ' Failure causes are checked in a fixed order: user cancel shows nothing, then
                ' device conflict, option conflict and security mode. Any other failure gets the
                ' generic import error.
                If filterImport.UserCancel Then Exit Sub
                If filterImport.bDeviceConflict Then
                    '機器不一致
                    msgbox.ShowErrorMsg("Error_DeviceConflict", "")
                ElseIf filterImport.bOptionConflict Then
                    '機器オプション不一致
                    msgbox.ShowErrorMsg("Error_OptionConflict", "")
                ElseIf filterImport.OnSecurity Then 'OnSecurity 状態での復元は許可しない
                    msgbox.ShowErrorMsg("Error_SecurityModeUnmatch", "")
                Else
                    msgbox.ShowErrorMsg("Error_FailedImport", "")
                End If
            End If
        End Sub

        Private Sub mnuFileImportFromOldDeviceFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportFromOldDeviceFile.Click
            Dim lastCollectDate As String = ""
            Dim appDateTime As Date

            With m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
                ' The last-collect date comes from the B02 clock fields; a missing or empty year
                ' falls back to the current time. Otherwise year, month and day go through
                ' Convert.ToInt32, which throws on text that is not a number.
                If IsNothing(.Year) OrElse .Year.Length = 0 Then
                    appDateTime = DateAndTime.Now
                    lastCollectDate = appDateTime.ToString
                Else
                    appDateTime = New Date(Convert.ToInt32(.Year), Convert.ToInt32(.Month), Convert.ToInt32(.Day))
                    lastCollectDate = appDateTime.ToString
                End If
            End With

            Dim ret As String = ""
            Dim rowCnt As Integer

            ' CFileAccess gets this form, the parameter info and the date string. Each loader
            ' returns "" on success or a message key.
            Dim fAccess As New Controls.CFileAccess(Me, Me.m_ParameterInfo, lastCollectDate)
            Dim mfpView As AbstractMfpView
            mfpView = GetTargetView()
            ' Only the account and speed-dial nodes load anything. For any other node ret stays
            ' "", so the tree is still updated below.
            Select Case SelectedFunction()
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                    ret = fAccess.LoadTrackFromOldDeviceFile(Me.m_DeviceInfo)
                    ' On a load error the list is not redrawn and the message key falls through to
                    ' the reporting step.
                    If Not ret = "" Then Exit Select
                    AbstractMfpView.ListViewTrack(GetTargetView())
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                    ' The focused row is read before the reload so the same position can be
                    ' focused again afterwards. A value of -1 means there is nothing to restore.
                    rowCnt = AbstractMfpView.GetFocusRowAbbr(mfpView)
                    ' The loader gets the total and trailing empty-slot counts and the selected
                    ' row, so it can check the file fits and place entries from the selection.
                    ret = fAccess.LoadAbbrFromOldDeviceFile(AbstractMfpView.AllEmptyCountAbbr4Import(mfpView) _
                                                            , AbstractMfpView.LaterEmptyCountAbbr4Import(mfpView) _
                                                            , Me.m_DeviceInfo _
                                                            , AbstractMfpView.GetSelectRowAbbr(mfpView))
                    If ret <> "" Then Exit Select

                    ' Redraws speed dial with True, unlike the False used after clearing the
                    ' address book.
                    AbstractMfpView.ListViewAbbr(GetTargetView, True)
#Region "２重表示対応(表示箇所指定)"
                    If rowCnt > -1 Then
                        AbstractMfpView.SetFocusRowAbbr(mfpView, rowCnt)
                    End If
#End Region
            End Select

            ' An empty string updates the tree, "Message_CancelDataLoad" is ignored silently, and
            ' any other value is shown as an error message key.
            If ret = "" Then
                '変更データ反映
                m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False)
            ElseIf ret = "Message_CancelDataLoad" Then
            Else
                'エラー
                Dim msg As New CMessageBox(Me.m_CtrPh10Plugin.MessageBoxTitle)
                msg.ShowErrorMsg(ret, "")

                msg = Nothing
            End If


        End Sub


#End Region
#Region " Protected methods "

#End Region
#Region " Public methods "

#End Region
#Region " Event handler callback methods "

#End Region
#Region " Other event handler callback methods "

#End Region

#Region " Other methods "

#End Region



    End Class

End Namespace
