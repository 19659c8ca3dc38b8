' Works out whether each authentication and address-book branch of a settings tree has errors or
' unsaved edits, and restyles the matching tree nodes. It also answers which send modes and send
' groups a device supports. UpdateAuthTree and UpdateAddressTree each run a set of Check routines
' over the device data. Each routine asks a Utility helper whether its section is in error or
' edited, sets that node's label and font through SetNodeText, and raises a flag in myIsErrorNode
' or myIsEditedNode. The root node is then given the worst state found among its child flags, so
' the checks must run before the roll-up. The IsSupport functions read the device's
' SupportFunction data, and most of them turn any exception into False.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Text
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace GUI

    Partial Public Class CParameterInfo

        '/// <summary>
        '/// ファンクションのツリーノード
        '/// </summary>

        '/// <summary>
        '/// ファンクションのenumType配列(ツリー表示用)
        '/// </summary>

        '/// <summary>
        '/// ファンクションのnode配列(ツリー表示用)
        '/// </summary>

        'ノードの変更を追跡するために定義

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード ProgramKeySetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード TitleSetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード TextSetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード PrefixSetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード Authmode server index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード PageNameSetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// Parmanet Profile 編集画面 ノード ProhibitionSetting Index
        '/// </summary>
        '/// <remarks></remarks>

        '/// <summary>
        '/// ファンクションのenumTypeから配列のインデックスを取得する
        '/// </summary>
        '/// <remarks></remarks>
        Private Function NodeToIndex(ByVal enmFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType) As Integer

            ' Starts at -1 so a caller can tell that the type is absent from the array; if the
            ' same type appears twice, the loop stops at the first match.
            NodeToIndex = -1

            ' Linear scan over every element, including the last (UBound is inclusive). For
            ' example, if the type sits at position 3, the result is 3; if it is missing, the
            ' result stays -1.
            For intCount As Integer = 0 To UBound(FunctionValueArray)
                If FunctionValueArray(intCount) = enmFunctionTreeNodeType Then
                    NodeToIndex = intCount
                    Exit For
                End If
            Next
        End Function

        '        ''/// <summary>
        '        ''/// 認証設定機能のツリー情報を更新するため変更のあった機能をチェックしメンバー使用して返す
        '        ''/// </summary>
        '        ''/// <param name="objDevice">認証設定更新情報</param>
        '        ''/// <remarks></remarks>
        Private Sub UpdateAuthTree(ByVal objDevice As CDevice)
            ' Any exception raised while reading the device data skips the remaining checks and
            ' the root update without notice. Child nodes that were already processed keep the
            ' text they were just given.
            Try

                With objDevice
                    ' The root-level auth check only raises flags and does not call SetNodeText.
                    ' The root node's label is set once, by the roll-up below, after every child
                    ' flag is known.
                    CheckAuthSettingUpdate(.DeviceData.Authentication.AuthSetting)
                    CheckTrackUpdate(.DeviceData.Authentication.TrackCollection)
                    CheckUserUpdate(.DeviceData.Authentication.UserCollection)
                    ' The server setting is reached through AuthSetting.AuthMode, so a Nothing at
                    ' any step of that chain throws and lands in the Catch.
                    CheckAuthServerSettingUpdate(.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting)
                    ' The prohibition state is read from the admin permanent settings'
                    ' OperationLevel, yet it is shown under the authentication root and rolled
                    ' into it.
                    CheckProhibitionSettingUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel)
                End With

                ' The roll-up must follow the checks above, because it reads the flags they raise.
                ' Errors outrank edits: if one child is edited and another is in error, the root
                ' is shown as OnError.
                If IsAuthSettingError() = True Then
                    SetNodeText(NodeType.OnError, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)
                ElseIf IsAuthSettingEdited() = True Then
                    SetNodeText(NodeType.Edited, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)
                Else
                    SetNodeText(NodeType.Normal, CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)
                End If

            Catch ex As Exception

            End Try
        End Sub

        '        ''/// <summary>
        '        ''/// エラーの発生した認証項目があるかを返す。
        '        ''/// </summary>
        '        ''/// <returns>認証項目の１つでもエラーの発生する場合は True を返す。</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAuthSettingError() As Boolean

            ' Checks the root's own flag first, then four children, and returns on the first True.
            ' Together with IsAuthSettingEdited, this gives the auth root its combined state.
            If myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_AuthModeServer) = True Then
                Return True
            ElseIf myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType) = True Then
                Return True
            ElseIf myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_ProhibitionSetting) = True Then
                Return True
            End If

            ' Reached only when none of the five error flags is set.
            Return False

        End Function

        '        ''/// <summary>
        '        ''/// 更新のあった認証項目があるかを返す。
        '        ''/// </summary>
        '        ''/// <returns>認証項目の１つでも変更のある場合は True を返す。</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAuthSettingEdited() As Boolean

            ' Same five nodes, in the same order, as IsAuthSettingError. UpdateAuthTree consults
            ' this only when no error flag is set.
            If myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_AuthModeServer) = True Then
                Return True
            ElseIf myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType) = True Then
                Return True
            ElseIf myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_ProhibitionSetting) = True Then
                Return True
            End If

            Return False

        End Function

        '        ''/// <summary>
        '        ''/// 変更のあった認証情報をチェックする。
        '        ''/// </summary>
        '        ''/// <param name="objAuthSetting"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckAuthSettingUpdate(ByVal objAuthSetting As CAuthSetting)

            ' Error takes precedence: if the Utility helper reports an error, the edited flag is
            ' not raised, even when the data has also changed.
            If Utility.CAuthSetting.IsError(objAuthSetting) = True Then

                ' Only the root flag changes here; the root's text is written later by
                ' UpdateAuthTree.
                myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType) = True

            ElseIf Utility.CAuthSetting.IsEdited(objAuthSetting) = True Then

                myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType) = True

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったトラック情報をチェックする。
        '        ''/// </summary>
        '        ''/// <param name="objTrackCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckTrackUpdate(ByVal objTrackCollection As CTrackInfoCollection)

            ' The enum value itself is used as the index into the node, text and flag arrays, with
            ' no lookup through NodeToIndex. The enum values and the array positions must
            ' therefore match.
            Dim intItemIndex As Integer = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType

            ' Three outcomes: error gives the OnError style and the error flag; edited gives the
            ' Edited style and the edited flag; otherwise the node is reset to Normal. None of
            ' these branches clears a flag that is already set.
            If Utility.CTrack.IsError(objTrackCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CTrack.IsEdited(objTrackCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったユーザ情報をチェックする。
        '        ''/// </summary>
        '        ''/// <param name="objUserCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckUserUpdate(ByVal objUserCollection As CUserInfoCollection)

            ' Same error, edited, normal pattern as CheckTrackUpdate, applied to the user list
            ' node.
            Dim intItemIndex As Integer = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType

            If Utility.CUser.IsError(objUserCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CUser.IsEdited(objUserCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったUser Authentication Server情報をチェックする。
        '        ''/// </summary>
        '        ''/// <param name="objServerSetting"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckAuthServerSettingUpdate(ByVal objServerSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CServerSetting)
            ' TreeItem_AuthModeServer is an index constant, used both for the node's styling and
            ' for the flag arrays.
            Dim intItemIndex As Integer = TreeItem_AuthModeServer

            If Utility.CAuthServerSetting.IsError(objServerSetting) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CAuthServerSetting.IsEdited(objServerSetting) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったProhibitionSettingをチェックする。
        '        ''/// </summary>
        '        ''/// <remarks></remarks>
        Private Sub CheckProhibitionSettingUpdate(ByVal objOperationLevel As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.COperationLevel)
            ' Same error, edited, normal pattern, applied to the prohibition node. Its flags feed
            ' the authentication roll-up, not the address roll-up.
            Dim intItemIndex As Integer = TreeItem_ProhibitionSetting

            If Utility.CAuthProhibitionSetting.IsError(objOperationLevel) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CAuthProhibitionSetting.IsEdited(objOperationLevel) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If
        End Sub

        '        ''/// <summary>
        '        ''/// アドレス帳機能のツリー情報を更新するため変更のあった機能をチェックしメンバー使用して返す
        '        ''/// </summary>
        '        ''/// <param name="objDevice">アドレス帳設定更新情報</param>
        '        ''/// <remarks></remarks>
        Private Sub UpdateAddressTree(ByVal objDevice As CDevice)
            ' As in UpdateAuthTree, an exception here stops the remaining checks and leaves the
            ' address root node's text unchanged.
            Try

                With objDevice

                    ' The seven checks each style their own node and raise flags. The root's label
                    ' is decided only after all of them have run.
                    CheckAbbrUpdate(.DeviceData.Address.AbbrCollection)

                    CheckGroupAbbrUpdate(.DeviceData.Address.GroupAbbrCollection)

                    CheckProgramKeyUpdate(.DeviceData.Address.ProgramKeyCollection)

                    ' The page-name list is reached through ProgramPageNameInf under the Address
                    ' data.
                    CheckPageNameUpdate(.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList)

                    ' The subject check gets the subject list for its error test. It also gets two
                    ' permanent settings, one from DeviceData and one from DeviceDataB02, which
                    ' its edited test compares with each other.
                    CheckSubjectUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList, .DeviceData.DeviceAdminSetting.PermanentSetting, .DeviceDataB02.DeviceAdminSetting.PermanentSetting)

                    CheckContentUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList, .DeviceData.DeviceAdminSetting.PermanentSetting, .DeviceDataB02.DeviceAdminSetting.PermanentSetting)

                    ' Prefix and suffix lists are passed together because they share a single tree
                    ' node.
                    CheckPrefixSuffixUpdate(.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList, .DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList)

                End With

                ' Errors outrank edits here too. Unlike the auth roll-up, the address root's own
                ' flag is not part of the check, so only the seven child nodes decide the root's
                ' state.
                If IsAddressSettingError() = True Then
                    SetNodeText(NodeType.OnError, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType)
                ElseIf IsAddressSettingEdited() = True Then
                    SetNodeText(NodeType.Edited, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType)
                Else
                    SetNodeText(NodeType.Normal, CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType)
                End If

            Catch ex As Exception

            End Try
        End Sub

        '        ''/// <summary>
        '        ''/// エラーの発生するアドレス帳項目があるかを返す。
        '        ''/// </summary>
        '        ''/// <returns>アドレス帳項目の１つでもエラーの発生がある場合 True を返す。</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAddressSettingError() As Boolean

            ' Returns True on the first child that has the error flag, in the same order the
            ' checks ran in UpdateAddressTree.
            If myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType) = True Then
                Return True
            ElseIf myIsErrorNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_ProgramKeySetting) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_PageNameSetting) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_TitleSetting) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_TextSetting) = True Then
                Return True
            ElseIf myIsErrorNode(TreeItem_PrefixSetting) = True Then
                Return True
            End If

            Return False

        End Function

        '        ''/// <summary>
        '        ''/// 更新のあったアドレス帳項目があるかを返す。
        '        ''/// </summary>
        '        ''/// <returns>アドレス帳項目の１つでも変更がある場合 True を返す。</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAddressSettingEdited() As Boolean

            ' Same seven nodes as IsAddressSettingError. UpdateAddressTree consults this only when
            ' no error flag is set.
            If myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType) = True Then
                Return True
            ElseIf myIsEditedNode(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_ProgramKeySetting) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_PageNameSetting) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_TitleSetting) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_TextSetting) = True Then
                Return True
            ElseIf myIsEditedNode(TreeItem_PrefixSetting) = True Then
                Return True
            End If

            Return False

        End Function

        '        ''/// <summary>
        '        ''/// 管理者設定の項目にエラーが発生しているか
        '        ''/// </summary>
        '        ''/// <param name="enmEditFlag">EditFlag</param>
        '        ''/// <returns>True:エラーあり</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAdminSettingError(ByVal enmEditFlag As EEditFlag) As Boolean

            ' Treats both a field-level error and a load-format error as an error state; every
            ' other flag value counts as not in error.
            Select Case enmEditFlag
                Case EEditFlag.FieldError, _
                        EEditFlag.LoadFormatError

                    Return True

                Case Else

                    Return False

            End Select

        End Function

        '        ''/// <summary>
        '        ''/// 管理者設定の項目に変更があるか
        '        ''/// </summary>
        '        ''/// <param name="enmEditFlag">EditFlag</param>
        '        ''/// <returns>True:変更あり</returns>
        '        ''/// <remarks></remarks>
        Private Function IsAdminSettingEdited(ByVal enmEditFlag As EEditFlag) As Boolean

            ' Add, Delete and Change count as edited; any other flag value, the error values
            ' included, counts as unchanged.
            Select Case enmEditFlag
                Case EEditFlag.Add, _
                        EEditFlag.Delete, _
                        EEditFlag.Change

                    Return True

                Case Else

                    Return False

            End Select

        End Function

        '        ''/// <summary>
        '        ''/// 変更のあった短縮情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objAbbrCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckAbbrUpdate(ByVal objAbbrCollection As CAbbrCollection)

            ' The speed-dial node's index comes from its enum value. Error takes precedence over
            ' edited, and Normal is applied otherwise.
            Dim intItemIndex As Integer = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType

            If Utility.CAbbr.IsError(objAbbrCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CAbbr.IsEdited(objAbbrCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったグループ短縮情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objGroupAbbrCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckGroupAbbrUpdate(ByVal objGroupAbbrCollection As CGroupAbbrCollection)
            ' The group node's index comes from its enum value and follows the same three-way
            ' styling as the other Check routines.
            Dim intItemIndex As Integer = CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType

            If Utility.CGroupAbbr.IsError(objGroupAbbrCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CGroupAbbr.IsEdited(objGroupAbbrCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあった個人キー情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objProgramKeyCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckProgramKeyUpdate(ByVal objProgramKeyCollection As CProgramKeyCollection)

            ' Same error, edited, normal pattern, applied to the program-key node at
            ' TreeItem_ProgramKeySetting.
            Dim intItemIndex As Integer = TreeItem_ProgramKeySetting

            If Utility.CProgramKey.IsError(objProgramKeyCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CProgramKey.IsEdited(objProgramKeyCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあったPage名情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objProgramPageNameList"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckPageNameUpdate(ByVal objProgramPageNameList As CProgramPageNameList)

            ' The page-name tests live in Utility.CSubjectContent, not in a page-name helper of
            ' their own. Styling follows the same three-way pattern.
            Dim intItemIndex As Integer = TreeItem_PageNameSetting

            If Utility.CSubjectContent.IsPageNameError(objProgramPageNameList) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CSubjectContent.IsPageNameEdited(objProgramPageNameList) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあった件名情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objSubjectSettingList"></param>
        '        ''/// <param name="objParmanentSetting"></param>
        '        ''/// <param name="objOriginalParmanentSetting"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckSubjectUpdate(ByVal objSubjectSettingList As CSubjectSettingCollection, ByVal objParmanentSetting As CDevicePermanentSetting, ByVal objOriginalParmanentSetting As CDevicePermanentSetting)

            ' The error test looks only at the subject list. The edited test ignores that list and
            ' compares the two permanent settings instead.
            Dim intItemIndex As Integer = TreeItem_TitleSetting

            ' If the subject list is in error, that wins even when the two settings differ.
            If Utility.CSubjectContent.IsSubjectError(objSubjectSettingList) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CSubjectContent.IsSubjectEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあった本文情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objContentSettingList"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckContentUpdate(ByVal objContentSettingList As CContentSettingCollection, ByVal objParmanentSetting As CDevicePermanentSetting, ByVal objOriginalParmanentSetting As CDevicePermanentSetting)

            ' Mirrors CheckSubjectUpdate for the content node: the content list decides error, and
            ' a comparison of the two permanent settings decides edited.
            Dim intItemIndex As Integer = TreeItem_TextSetting

            If Utility.CSubjectContent.IsContentError(objContentSettingList) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CSubjectContent.IsContentEdited(objParmanentSetting, objOriginalParmanentSetting) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// 変更のあった接頭辞情報項目をチェックする
        '        ''/// </summary>
        '        ''/// <param name="objPrefixSettingCollection"></param>
        '        ''/// <param name="objSuffixSettingCollection"></param>
        '        ''/// <remarks></remarks>
        Private Sub CheckPrefixSuffixUpdate(ByVal objPrefixSettingCollection As CPrefixSettingCollection, ByVal objSuffixSettingCollection As CSuffixSettingCollection)

            ' Prefix and suffix share this one node.
            Dim intItemIndex As Integer = TreeItem_PrefixSetting

            ' The order of tests is: prefix error, suffix error, prefix edited, suffix edited.
            ' Either error beats either edit, so an edited prefix with a faulty suffix shows
            ' OnError.
            If Utility.CPrefixSuffix.IsPrefixError(objPrefixSettingCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CPrefixSuffix.IsSuffixError(objSuffixSettingCollection) = True Then

                SetNodeText(NodeType.OnError, intItemIndex)
                myIsErrorNode(intItemIndex) = True

            ElseIf Utility.CPrefixSuffix.IsPrefixEdited(objPrefixSettingCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            ElseIf Utility.CPrefixSuffix.IsSuffixEdited(objSuffixSettingCollection) = True Then

                SetNodeText(NodeType.Edited, intItemIndex)
                myIsEditedNode(intItemIndex) = True

            Else

                SetNodeText(NodeType.Normal, intItemIndex)

            End If

        End Sub

        '        ''/// <summary>
        '        ''/// ノードのテキストとフォントを設定する
        '        ''/// </summary>
        '        ''/// <param name="enmNodeType">ノードのタイプ(正常,変更,エラー)</param>
        '        ''/// <param name="intFunctionItem">配列のインデックス</param>
        '        ''/// <remarks></remarks>
        Private Sub SetNodeText(ByVal enmNodeType As NodeType, ByVal intFunctionItem As Integer)

            ' The label is built from the base text plus an optional state suffix, and the font
            ' style is chosen to match the state.
            Dim strBuilderText As New StringBuilder
            Dim objNodeFont As Font = Nothing

            ' A slot with no node is skipped quietly, so a Check routine can run even when that
            ' branch is not in the tree.
            If (FunctionNodeArray(intFunctionItem) Is Nothing) Then
                Return
            End If

            ' The label always restarts from the base text for this index, so repeated calls never
            ' pile up one state suffix on another.
            strBuilderText.Append(FunctionStringArray(intFunctionItem))

            With FunctionNodeArray(intFunctionItem)

                ' Normal uses the base text and a regular font, Edited adds a suffix and bold, and
                ' OnError adds a suffix and bold italic.
                Select Case enmNodeType

                    ' Only the font is reset here; the text stays the plain base string with no
                    ' suffix or padding.
                    Case NodeType.Normal
                        If Not .NodeFont Is Nothing Then
                            objNodeFont = New Font(.NodeFont.Name, _
                                                   .NodeFont.Size, FontStyle.Regular)
                        End If


                    ' The suffix is wrapped in parentheses around the resource string held in
                    ' myEditedResource.
                    Case NodeType.Edited
                        strBuilderText.Append("(")
                        strBuilderText.Append(myEditedResource)
                        strBuilderText.Append(")")
                        ' Appends as many spaces as the label already holds, which doubles its
                        ' length. For example, base "Abbr" plus "(Edited)" is 12 characters, so 12
                        ' spaces follow, giving 24. The extra width gives room for the wider bold
                        ' font.
                        strBuilderText.Append(Space(Len(strBuilderText.ToString)))

                        If Not .NodeFont Is Nothing Then
                            objNodeFont = New Font(.NodeFont.Name, _
                                                   .NodeFont.Size, FontStyle.Bold)
                        End If

                    ' Built like the Edited case, but with myErrorResource and a bold-italic font.
                    Case NodeType.OnError
                        strBuilderText.Append("(")
                        strBuilderText.Append(myErrorResource)
                        strBuilderText.Append(")")
                        ' Doubles the label length with spaces, as in the Edited case.
                        strBuilderText.Append(Space(Len(strBuilderText.ToString)))

                        If Not .NodeFont Is Nothing Then
                            objNodeFont = New Font(.NodeFont.Name, _
                                                   .NodeFont.Size, FontStyle.Bold Or FontStyle.Italic)
                        End If

                End Select

                ' A node whose NodeFont is Nothing keeps inheriting the tree's font and gets only
                ' its text changed. For a NodeType value not handled above, objNodeFont stays
                ' Nothing and an existing NodeFont is cleared.
                If Not .NodeFont Is Nothing Then
                    .NodeFont = objNodeFont
                End If

                ' The text is set after the font, so the new label is shown in the style chosen
                ' above.
                .Text = strBuilderText.ToString

            End With

        End Sub

        '        ''/// <summary>
        '        ''/// アプリケーションの動作モードが利用可能であるか取得する
        '        ''/// </summary>
        '        ''/// <param name="strSendGroup">Devided</param>
        '        ''/// <param name="strSendMode">Item</param>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <param name="objProgramKey">ProgramKey</param>
        '        ''/// <returns>True:有効</returns>
        '        ''/// <remarks></remarks>
        Public Function IsEnableSendMode(ByVal strSendGroup As String, _
                                         ByVal strSendMode As String, _
                                         ByVal objDeviceInfo As CDevice, _
                                         Optional ByVal objProgramKey As CProgramKey = Nothing) As Boolean

            ' The group is tested first: "DoNotCare" allows any mode. Every other group falls
            ' through to a check of the mode name.
            Select Case strSendGroup

                ' This returns before the mode is even looked at.
                Case "DoNotCare"
                    Return True

                Case Else
                    ' Each mode name goes to its own IsSupport function with the device. FTP, SMB
                    ' and fax also get the group, and the two address modes also get the optional
                    ' program key.
                    Select Case strSendMode
                        Case "Email"
                            Return Me.IsSupportEmail(objDeviceInfo)
                        Case "Ftp"
                            Return Me.IsSupportFtp(objDeviceInfo, strSendGroup)
                        Case "Smb"
                            Return Me.IsSupportSmb(objDeviceInfo, strSendGroup)
                        Case "Fax"

                            Return Me.IsSupportFax(objDeviceInfo, strSendGroup)

                        Case "Box"
                            Return Me.IsSupportBox(objDeviceInfo)
                        Case "Ifax"
                            Return Me.IsSupportIfax(objDeviceInfo)
                        Case "SipFax"
                            Return Me.IsSupportSipFax(objDeviceInfo)
                        Case "IPAddressFax"
                            Return Me.IsSupportIPAddressFax(objDeviceInfo)
                        Case "BoxFiery"
                            Return Me.IsSupportBoxFiery(objDeviceInfo)
                        Case "BoxBody"
                            Return Me.IsSupportBoxBody(objDeviceInfo)
                        ' "None" is always allowed, for any group other than "DoNotCare" too.
                        Case "None"
                            Return True
                        ' objProgramKey is read only by the Abbr and GroupAbbr cases. It defaults
                        ' to Nothing for callers that never ask about those modes.
                        Case "Abbr"
                            Return Me.IsSupportAbbr(objProgramKey, objDeviceInfo)
                        Case "GroupAbbr"
                            Return Me.IsSupportGroup(objProgramKey, objDeviceInfo)
                        Case "WebDav"
                            Return Me.IsSupportWebDAV(objDeviceInfo)
                    End Select

            End Select
            ' Reached by any mode name not listed above, so unknown modes are reported as
            ' unsupported.
            Return False
        End Function

        '        ''/// <summary>
        '        ''/// アプリケーションの送信グループが利用可能であるか取得する
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">Device情報</param>
        '        ''/// <param name="strSendGroup">Send Group</param>
        '        ''/// <returns>True:有効</returns>
        '        ''/// <remarks></remarks>
        Public Function IsEnableSendGroup(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            ' No exception handling here, so a device without the detail-info chain throws to the
            ' caller.
            Select Case strSendGroup
                Case "Scan"
                    Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan

                ' Fax counts as available if the device supports fax or if its system connection
                ' reports prefix/suffix support.
                Case "Fax"
                    Return objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax OrElse _
                        objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix

            End Select

        End Function

        '        ''/// <summary>
        '        ''/// Emailがサポートしているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportEmail(ByVal objDeviceInfo As CDevice) As Boolean

            ' Support for this mode depends only on reaching SupportFunction. If any link in that
            ' chain is Nothing, the exception makes the result False.
            Try
                With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                    ' No flag is read; getting this far means the device data is present.
                    Return True
                End With
            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// FTPがサポートしているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportFtp(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            Try
                ' The "Fax" group rules out FTP whatever the device supports; any other group
                ' follows the device's scan support.
                If strSendGroup = "Fax" Then
                    Return False
                Else
                    With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                        Return .IsSupportScan
                    End With
                End If
            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// WebDAVがサポートしているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportWebDAV(ByVal objDeviceInfo As CDevice) As Boolean

            Try

                With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

                    ' Needs both scan support and WebDAV enabled in the network settings. Because
                    ' And does not short-circuit, the WebDAV setting is read even when scanning is
                    ' unsupported, and a Nothing there returns False.
                    Return .IsSupportScan And objDeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WebDav.IsEnable

                End With

            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// SMBがサポートしているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportSmb(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            Try
                If strSendGroup = "Fax" Then
                    Return False
                Else
                    With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                        Return .IsSupportScan
                    End With
                End If
            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// FAXがサポートしているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportFax(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            Try

                ' Fax mode is considered only when the group is empty; VB string comparison also
                ' treats Nothing as equal to an empty string. Any named group returns False.
                If strSendGroup = "" Then
                    With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                        ' A device without fax support can still qualify through
                        ' IsSupportPrefixSuffix, whose answer is returned as it is.
                        If .IsSupportFax = False Then

                            Return Me.IsSupportPrefixSuffix(objDeviceInfo)

                        End If

                        ' A device with fax support qualifies directly, and the prefix/suffix
                        ' check is never made.
                        Return True

                    End With
                Else
                    Return False
                End If

            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// ユーザ認証、プロトコルでFAX情報を利用しているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:利用している</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportFax2nd(ByVal objDeviceInfo As CDevice, ByVal strSendGroup As String) As Boolean

            Try

                ' Uses the same empty-group guard as IsSupportFax, but returns the device's
                ' IsSupportFax2nd flag with no prefix/suffix fallback.
                If strSendGroup = "" Then

                    With objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                        Return .IsSupportFax2nd
                    End With
                Else

                    Return False

                End If

            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// ボックス制御に属しているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:属している</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportBox(ByVal objDeviceInfo As CDevice) As Boolean

            Try

                ' The device argument is never read, so every call returns True, even for Nothing.
                Return True

            Catch ex As Exception
                Return False
            End Try

        End Function

        '        ''/// <summary>
        '        ''/// ボディへの保存がサポートされているか
        '        ''/// </summary>
        '        ''/// <param name="objDeviceInfo">DeviceInfo</param>
        '        ''/// <returns>True:サポートされている</returns>
        '        ''/// <remarks></remarks>
        Public Function IsSupportBoxBody(ByVal objDeviceInfo As CDevice) As Boolean

            Try

                ' The device argument is never read, so every call returns False. The Catch cannot
                ' change the outcome.
                Return False

            Catch ex As Exception
                Return False
            End Try

        End Function

    End Class

End Namespace
