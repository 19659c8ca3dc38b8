' Before settings are written to the device, this code checks each settings area for validation
' errors and for user edits, then decides which parts of the write to perform. AskEditedOrError
' fills one CCheckResult with an edited flag and an error flag for each area. Only the areas
' enabled by DoAuthSetting, DoAbbrSetting and DoAdminSetting are checked, and the per-area Check
' helpers read m_DeviceInfo and m_ParameterInfo. CheckWriteData turns those flags into one
' combined message through m_MessageBox, or sets its three ByRef write flags. GetTargetView finds
' the view for a function, and ClipBoardCopyAbbr puts address entries on the clipboard in several
' data formats.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Dialogs
Imports DRADEVIO.bt.psda.pluginAction.Mediator

Namespace GUI.Main
    Partial Public Class FDeviceView
        Inherits Form
        Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region "Declaration"

#End Region

#Region "CheckWrite"
        ''' <summary>
        ''' 編集・エラー状態の確認
        ''' </summary>
        ''' <param name="objCheckResult">CCheckResult</param>
        ''' <returns>Boolean</returns>
        Private Function AskEditedOrError(ByRef objCheckResult As CCheckResult) As Boolean

            ' When either shared info object is missing, nothing is checked and objCheckResult
            ' keeps the flag values it had on entry.
            If m_DeviceInfo Is Nothing OrElse m_ParameterInfo Is Nothing Then
                Return True
            End If

            ' Each group below runs only when its Do…Setting switch is on, so the flags of a
            ' skipped group stay as CCheckResult was created.
            With m_DeviceInfo
                '認証・部署
                If DoAuthSetting() Then
                    ' Every Check helper clears both of its flags first and reports an edit only
                    ' when there is no error, so an area is never both edited and in error
                    ' (CheckAdminApdate excepted).
                    Call CheckAuthSettingUpdate(.DeviceData.Authentication.AuthSetting, objCheckResult.Edited.Auth, objCheckResult.Errors.Auth)
                    Call CheckTrackUpdate(.DeviceData.Authentication.TrackCollection, objCheckResult.Edited.Track, objCheckResult.Errors.Track)
                    Call CheckUserUpdate(.DeviceData.Authentication.UserCollection, objCheckResult.Edited.User, objCheckResult.Errors.User)
                    ' The authentication server setting sits under AuthSetting.AuthMode, so it is
                    ' read through the same authentication object checked just above.
                    Call CheckAuthServerSettingUpdate(.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting, objCheckResult.Edited.AuthServer, objCheckResult.Errors.AuthServer)
                    ' The operation level is stored in the permanent admin settings but is
                    ' checked, and later written, as part of the authentication group.
                    Call CheckOperationLevelUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel, objCheckResult.Edited.OperationLevel, objCheckResult.Errors.OperationLevel)
                End If

                'アドレス帳
                If DoAbbrSetting() Then
                    ' Address book checks cover abbreviations, groups, program keys, program page
                    ' names and the scan subject, content and prefix/suffix lists.
                    Call CheckAbbrUpdate(.DeviceData.Address.AbbrCollection, objCheckResult.Edited.Abbr, objCheckResult.Errors.Abbr)
                    Call CheckGroupAbbrUpdate(.DeviceData.Address.GroupAbbrCollection, objCheckResult.Edited.Group, objCheckResult.Errors.Group)
                    Call CheckProgramKeyUpdate(.DeviceData.Address.ProgramKeyCollection, objCheckResult.Edited.Program, objCheckResult.Errors.Program)
                    Call CheckPageNameUpdate(.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList, objCheckResult.Edited.ProgramPageName, objCheckResult.Errors.ProgramPageName)
                    ' Subject errors come from the subject list alone. Edits are found by
                    ' comparing the DeviceData permanent setting with the DeviceDataB02 one, which
                    ' fills the parameter named objOriginalParmanentSetting.
                    Call CheckSubjectUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList,
                                            .DeviceData.DeviceAdminSetting.PermanentSetting,
                                            .DeviceDataB02.DeviceAdminSetting.PermanentSetting,
                                            objCheckResult.Edited.Subject, objCheckResult.Errors.Subject)
                    ' Content is checked the same way as subject: errors from the list, edits by
                    ' comparing the DeviceData and DeviceDataB02 permanent settings.
                    Call CheckContentUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList,
                                            .DeviceData.DeviceAdminSetting.PermanentSetting,
                                            .DeviceDataB02.DeviceAdminSetting.PermanentSetting,
                                            objCheckResult.Edited.Content, objCheckResult.Errors.Content)
                    ' Prefix and suffix lists share one pair of flags, so an error or edit in
                    ' either list marks both.
                    Call CheckPrefixSuffixUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList,
                                                 .DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList,
                                                 objCheckResult.Edited.PrefixSuffix, objCheckResult.Errors.PrefixSuffix)
                End If

                '管理者設定
                If DoAdminSetting() Then
                    ' Admin flags are not computed from device data here; they are copied from
                    ' m_ParameterInfo.
                    Call CheckAdminApdate(objCheckResult.Edited.Admin, objCheckResult.Errors.Admin)
                End If
            End With

        End Function

        ''' <summary>
        ''' CheckWriteData
        ''' </summary>
        ''' <param name="blnDoWriteAdmin">Boolean</param>
        ''' <param name="blnDoWriteAuth">Boolean</param>
        ''' <param name="blnDoWriteAbbr">Boolean</param>
        ''' <returns>Boolean</returns>
        Private Function CheckWriteData(ByRef blnDoWriteAdmin As Boolean, ByRef blnDoWriteAuth As Boolean, ByRef blnDoWriteAbbr As Boolean) As Boolean

            ' A fresh result object is filled by AskEditedOrError, so every flag read below comes
            ' from this one check.
            Dim objCheckResult As New CCheckResult
            ' Error texts build up in this one string; each later block adds ", " only when
            ' something is already there.
            Dim strError As String = ""

            ' 書込み開始確認
            Call AskEditedOrError(objCheckResult)

            '認証・部署
            If objCheckResult.Errors.Auth OrElse objCheckResult.Errors.OperationLevel Then
                ' The auth and operation-level errors share one message. As the first possible
                ' entry it needs no separator.
                strError &= CResource.GetResource("Message_CannotWriteByAuthDataError", "", "")
            End If
            ' For example, errors in Auth and Track give "Auth message, Track message". The
            ' closing Message_CannotWrite text is then added after it with no separator.
            If objCheckResult.Errors.AuthServer Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByAuthServerDataError", "", "")
            End If
            If objCheckResult.Errors.Track Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByTrackDataError", "", "")
            End If
            If objCheckResult.Errors.User Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByUserDataError", "", "")
            End If

            'アドレス帳
            If objCheckResult.Errors.Abbr Then
                ' Address book error messages follow the same comma-joined pattern as the
                ' authentication ones.
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByAddressDataError", "", "")
            End If
            If objCheckResult.Errors.Group Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByGroupDataError", "", "")
            End If
            If objCheckResult.Errors.Program Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByProgramDataError", "", "")
            End If

            'Scan
            If objCheckResult.Errors.Subject Then
                ' Subject and content errors each get their own message even though they are
                ' checked together with the address book.
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteBySubjectDataError", "", "")
            End If
            If objCheckResult.Errors.Content Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByContentDataError", "", "")
            End If

            ' One prefix message covers an error in either the prefix or the suffix list.
            If objCheckResult.Errors.PrefixSuffix Then
                If strError <> "" Then strError &= ", "
                strError &= CResource.GetResource("Message_CannotWriteByPrefixDataError", "", "")
            End If

            ' Any single error blocks the whole write, including groups that have no error, and
            ' the caller receives False.
            If strError <> "" Then
                strError &= CResource.GetResource("Message_CannotWrite", "", "")
                m_MessageBox.ShowDetailMsg(Me, strError)
                Return False
            End If

            'IP Filter Validator : Admin Setting is Error
            If DoAdminSetting Then
                ' This runs only when no other data error was found, so strError is empty here. An
                ' admin setting error and a failed IP filter check give the same message.
                If objCheckResult.Errors.Admin OrElse CAdmin.IpFilteringValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting) = False Then
                    ' strError is known to be empty here, so the message holds only the IP filter
                    ' text.
                    strError &= CResource.GetResource("Message_CannotWriteByIpFilterDataError", "", "")
                    m_MessageBox.ShowDetailMsg(Me, strError)
                    Return False
                End If
            End If

            'edited
            blnDoWriteAuth = objCheckResult.Edited.Auth OrElse objCheckResult.Edited.AuthServer OrElse objCheckResult.Edited.Track OrElse objCheckResult.Edited.User OrElse objCheckResult.Edited.OperationLevel
            ' A program page name edit counts toward the address book write, even though page name
            ' errors add no message above.
            blnDoWriteAbbr = objCheckResult.Edited.Abbr OrElse objCheckResult.Edited.Group OrElse objCheckResult.Edited.Program OrElse objCheckResult.Edited.Subject OrElse objCheckResult.Edited.Content OrElse objCheckResult.Edited.PrefixSuffix OrElse objCheckResult.Edited.ProgramPageName
            ' Admin edits come straight from m_ParameterInfo.AdminSettingOnEdited through
            ' CheckAdminApdate.
            blnDoWriteAdmin = objCheckResult.Edited.Admin

            ' Or works here because all three operands are Booleans already computed, so nothing
            ' is skipped.
            If blnDoWriteAuth Or blnDoWriteAbbr Or blnDoWriteAdmin Then
                ' At least one group is edited and no error was found, so the caller goes ahead
                ' with the write flags set above.
                Return True
            Else
                '更新項目なし
                strError &= CResource.GetResource("Message_NoEdited", "", "")
                ' With no error and no edit, only the no-edits message is shown and the write is
                ' not started.
                m_MessageBox.ShowDetailMsg(Me, strError)
                Return False
            End If

        End Function

#Region "Auth Check"
        ''' <summary>
        ''' Error takes precedence: the edit check runs only when CAuthSetting reports no error.
        ''' </summary>
        Private Sub CheckAuthSettingUpdate(ByVal objAuthSetting As v4.DataObjectV511s.Device.UserAuth.CAuthSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            ' Both flags were cleared above, so a clean, unedited setting leaves both False.
            If CAuthSetting.IsError(objAuthSetting) Then
                blnError = True
            ElseIf CAuthSetting.IsEdited(objAuthSetting) Then
                blnEdited = True
            End If

        End Sub
        ''' <summary>
        ''' Track check: the early Exit Sub gives the same error-before-edit priority as the ElseIf
        ''' form in other helpers.
        ''' </summary>
        Private Sub CheckTrackUpdate(ByVal objTrackCollection As v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            blnEdited = False
            blnError = False

            If CTrack.IsError(objTrackCollection) Then
                blnError = True
                Exit Sub
            End If
            If CTrack.IsEdited(objTrackCollection) Then
                blnEdited = True
            End If

        End Sub
        ''' <summary>
        ''' User check: error-before-edit priority again, using CUser on the user collection.
        ''' </summary>
        Private Sub CheckUserUpdate(ByVal objUserCollection As v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection, ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            blnEdited = False
            blnError = False

            If CUser.IsError(objUserCollection) Then
                blnError = True
                Exit Sub
            End If
            If CUser.IsEdited(objUserCollection) Then
                blnEdited = True
            End If

        End Sub
        ''' <summary>
        ''' Checks the authentication server parameters with the same error-before-edit rule.
        ''' </summary>
        Private Sub CheckAuthServerSettingUpdate(ByVal objServerSetting As v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting, ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False

            If CAuthServerSetting.IsError(objServerSetting) Then
                blnError = True
                Exit Sub
            End If
            If CAuthServerSetting.IsEdited(objServerSetting) Then
                blnEdited = True
            End If
        End Sub
#End Region

#Region "Address Check"
        ''' <summary>
        ''' Abbreviation check: an error stops the helper before edits are looked at.
        ''' </summary>
        Private Sub CheckAbbrUpdate(ByVal objAbbrCollection As v4.DataObjectV511s.Device.Address.CAbbrCollection,
                                    ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If CAbbr.IsError(objAbbrCollection) Then
                blnError = True
                Exit Sub
            End If
            If CAbbr.IsEdited(objAbbrCollection) Then
                blnEdited = True
            End If
        End Sub

        ''' <summary>
        ''' Group abbreviation check: an error stops the helper before edits are looked at.
        ''' </summary>
        Private Sub CheckGroupAbbrUpdate(ByVal objGroupAbbrCollection As v4.DataObjectV511s.Device.Address.CGroupAbbrCollection,
                                         ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            If CGroupAbbr.IsError(objGroupAbbrCollection) Then
                blnError = True
                Exit Sub
            End If
            If CGroupAbbr.IsEdited(objGroupAbbrCollection) Then
                blnEdited = True
            End If
        End Sub

        ''' <summary>
        ''' Program key check: edits are reported only when CProgramKey finds no error.
        ''' </summary>
        Private Sub CheckProgramKeyUpdate(ByVal objProgramKeyCollection As v4.DataObjectV511s.Device.Address.CProgramKeyCollection,
                                          ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            blnEdited = False
            blnError = False

            If CProgramKey.IsError(objProgramKeyCollection) Then
                blnError = True
            ElseIf CProgramKey.IsEdited(objProgramKeyCollection) Then
                blnEdited = True
            End If

        End Sub

        ''' <summary>
        ''' Page names are validated by CSubjectContent, the same helper type used for subject and
        ''' content, not by an address book helper.
        ''' </summary>
        Private Sub CheckPageNameUpdate(ByVal objPageNameSettingCollection As v4.DataObjectV511s.Device.Address.Parameter.CProgramPageNameList,
                   ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            blnEdited = False
            blnError = False

            If CSubjectContent.IsPageNameError(objPageNameSettingCollection) Then
                blnError = True
            ElseIf CSubjectContent.IsPageNameEdited(objPageNameSettingCollection) = True Then
                blnEdited = True
            End If

        End Sub

#End Region

#Region "Admin Check"
        ''' <summary>
        ''' Operation Level Check
        ''' </summary>
        Private Sub CheckOperationLevelUpdate(ByVal objOperationLevel As v4.DataObjectV511s.Device.AdminSetting.Permanent.COperationLevel,
                                              ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' Cleared first so a caller's leftover values never carry through.
            blnEdited = False
            blnError = False

            '  Operation Level Setting(認証・部署設定書込み時のみチェック）
            If CAuthProhibitionSetting.IsError(objOperationLevel) Then
                blnError = True
            ElseIf CAuthProhibitionSetting.IsEdited(objOperationLevel) Then
                blnEdited = True
            End If

        End Sub

        ''' <summary>
        ''' サブジェクトのチェック
        ''' </summary>
        ''' <param name="objSubjectSettingList">Subject</param>
        ''' <param name="blnEdited">Boolean</param>
        ''' <param name="blnError">Boolean</param>
        Private Sub CheckSubjectUpdate(ByVal objSubjectSettingList As v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection,
                                       ByVal objParmanentSetting As v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting,
                                       ByVal objOriginalParmanentSetting As v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting,
                                       ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' Clearing here means a subject that is neither in error nor edited reports both flags
            ' False.
            blnEdited = False
            blnError = False

            '  Subject Setting
            If CSubjectContent.IsSubjectError(objSubjectSettingList) Then
                blnError = True
            ElseIf CSubjectContent.IsSubjectEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then
                blnEdited = True
            End If

        End Sub

        ''' <summary>
        ''' コンテンツのチェック
        ''' </summary>
        ''' <param name="objContentSettingList">Content</param>
        ''' <param name="blnEdited">Boolean</param>
        ''' <param name="blnError">Boolean</param>
        Private Sub CheckContentUpdate(ByVal objContentSettingList As v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection,
                                       ByVal objParmanentSetting As v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting,
                                       ByVal objOriginalParmanentSetting As v4.DataObjectV511s.Device.AdminSetting.CDevicePermanentSetting,
                                       ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            ' Same clearing rule as the subject check, so earlier values never leak into the
            ' result.
            blnEdited = False
            blnError = False

            '  Content Setting
            If CSubjectContent.IsContentError(objContentSettingList) Then
                blnError = True
            ElseIf CSubjectContent.IsContentEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then
                blnEdited = True
            End If

        End Sub

        Private Sub CheckPrefixSuffixUpdate(ByVal objPrefixSettingCollection As v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection,
                                            ByVal objSuffixSettingCollection As v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection,
                                            ByRef blnEdited As Boolean, ByRef blnError As Boolean)
            blnEdited = False
            blnError = False
            ' Or evaluates both calls, so the prefix and suffix lists are each checked before the
            ' shared flag is set.
            If CPrefixSuffix.IsPrefixError(objPrefixSettingCollection) _
             Or CPrefixSuffix.IsSuffixError(objSuffixSettingCollection) Then
                blnError = True
            ElseIf CPrefixSuffix.IsPrefixEdited(objPrefixSettingCollection) _
             Or CPrefixSuffix.IsSuffixEdited(objSuffixSettingCollection) Then
                blnEdited = True
            End If

        End Sub

        ''' <summary>
        ''' Unlike the other helpers, both values are copied as they stand, so admin can be reported
        ''' as both edited and in error at once.
        ''' </summary>
        Private Sub CheckAdminApdate(ByRef blnEdited As Boolean, ByRef blnError As Boolean)

            With m_ParameterInfo
                blnEdited = .AdminSettingOnEdited
                blnError = .AdminSettingOnError
            End With
        End Sub
#End Region

#End Region

#Region "GetTargetView"
        Private Function GetTargetView() As AbstractMfpView
            ' Relies on FunctionValueArray and m_MfpView being in the same order. The index of
            ' SelectedFunction in the first picks the view in the second, so SelectedFunction must
            ' be present because IndexOf returns -1 otherwise.
            Return m_MfpView(Array.IndexOf(m_ParameterInfo.FunctionValueArray, SelectedFunction))
        End Function
        ''' <summary>
        ''' Same lookup as above, but for a given tree node type instead of the current selection.
        ''' </summary>
        Private Function GetTargetView(ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType) As AbstractMfpView
            Return m_MfpView(Array.IndexOf(m_ParameterInfo.FunctionValueArray, objFunctionTreeNodeType))
        End Function
#End Region

#Region "ClipBoardCopy"
        Public Sub ClipBoardCopyAbbr(ByVal objAbbrCopyCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection)
            ' The drag data carries the entries in several formats, so whatever reads the
            ' clipboard can take the one it supports.
            Dim objDragData As New v2.Plugin.InterfaceDefine.Transfer.CDragData
            With objDragData
                .DeviceType = v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDeviceType.MFP
                .DataType = v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.Abbr
                ' The native form and each conversion below are each given their own Copy call
                ' rather than the collection passed in.
                .PluginNativeData = objAbbrCopyCollection.Copy
                ' V2Data holds the V20 conversion; the same conversion is also added to the extra
                ' data list below.
                .V2Data = v4.DataConvertV511s.UnityToUnity.V511stoV20.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy)
                ' Conversions are added from V41 down to V20, one AddData call per format.
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV41.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV401.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV345.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV34.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV322.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV40.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV32.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV31.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV30.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV23.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                .AddData(v4.DataConvertV511s.UnityToUnity.V511stoV20.Address.CAbbr.CreateCollection(objAbbrCopyCollection.Copy))
                ' The last entry is the collection object itself, added without calling Copy.
                .AddData(objAbbrCopyCollection)
            End With
            ' The filled drag data is handed to AddToClipboard as one object.
            AddToClipboard(objDragData)
        End Sub
#End Region

    End Class
End Namespace
