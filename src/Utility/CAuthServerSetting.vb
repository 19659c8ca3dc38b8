' Supports the authentication server list screen: it decides whether the server settings are
' edited or in error, builds and reapplies the list view columns, and validates server entries.
' Validator first runs the shared Define.Validater on one entry and then calls IsDuplicate to
' reject a server name already used elsewhere in the list. AllValidator repeats this for every
' entry that IsEntry accepts. Failures are recorded in each entry's EditFlag, in the error
' resource key, and in the error item fields of the shared validator. Because that validator is
' shared, its error fields describe only the most recent failing check.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView

Namespace Utility
Public Class CAuthServerSetting
    ''' <summary>
    ''' These indexes give the sub-item position of each list column. CreateListColumns adds the
    ''' columns in this same order, so the values must stay in step with it.
    ''' </summary>
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_NAME As Integer = 2
    Public Const SUBITEM_SERVER_TYPE As Integer = 3

    ''' <summary>
    '''  サーバー設定の一覧内容が編集されているかどうか
    ''' </summary>
    ''' <returns>True：認証方式が編集されている場合,ファンクション制限が編集された場合, False　：いずれも編集されていない場合</returns>
    ''' <remarks></remarks>
    Public Shared Function IsEdited(ByVal objServerSetting As CServerSetting) As Boolean

        ' The settings count as edited if any of three things changed: the server list, the
        ' function limits, or the default server flag. The two nested checks run only when the
        ' server list itself is unchanged.
        If Not objServerSetting.AuthenticationServerInfoList.IsEdited() Then
            If objServerSetting.FunctionLimit.IsModified() Then
                Return True
            End If
            If objServerSetting.DefaultServerModifyFlag Then
                Return True
            End If
            Return False
        End If

        Return True
    End Function

    Public Shared Function IsError(ByVal objServerSetting As CServerSetting) As Boolean
        ' Only the server list and the function limits are checked for errors. The default server
        ' flag is not part of this check.
        If objServerSetting.AuthenticationServerInfoList.IsError() Then
            Return True
        End If

        If objServerSetting.FunctionLimit.IsError() Then
            Return True
        End If

        Return False
    End Function

    Public Shared Function CreateListColumns() As CListColumnCollection
        Dim objListColumns As New CListColumnCollection
        With objListColumns
            .Add(New CListColumn _
                    (SUBITEM_EDIT_MODE, _
                    CResource.GetResource("ListColumn_Status", "", ""), _
                    65, _
                    HorizontalAlignment.Left, _
                    True))

            .Add(New CListColumn _
                    (SUBITEM_NUMBER, _
                    CResource.GetResource("ListColumn_No", "", ""), _
                    40, _
                    HorizontalAlignment.Center, _
                    True))

            .Add(New CListColumn _
                    (SUBITEM_NAME, _
                    CResource.GetResource("ListColumn_DomainName", "", ""), _
                    100, _
                    HorizontalAlignment.Left, _
                    True))

            ' The last column is given a width of -2, while the other columns use fixed pixel
            ' widths.
            .Add(New CListColumn _
                    (SUBITEM_SERVER_TYPE, _
                    CResource.GetResource("ListColumn_ServerType", "", ""), _
                    -2, _
                    HorizontalAlignment.Left, _
                    True))
        End With

        Return objListColumns

    End Function

    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As ListView)
        With lstView
            ' ListView.Clear removes both the items and the columns. The view must therefore be
            ' filled again after this call, and the columns are rebuilt in collection order.
            .Clear()
            Dim objColumn As CListColumn
            For Each objColumn In objListColumnCollection
                objColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

    ''' <summary>
    ''' LDAP認証方式コンボボックスのアイテムを返す
    ''' </summary>
    ''' <returns>ArrayList</returns>
    ''' <remarks></remarks>
    Public Shared Function GetLdapAuthenticationItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple", "", "")))
            .Add(New CComboBoxListItem("Sasl", CResource.GetResource("AuthenticationMethod_Sasl", "", "")))
        End With
        Return arrItems
    End Function

    Public Shared Function Validator(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo, _
                                     ByVal intListIndex As Integer, _
                                     ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList, _
                                     ByRef strErrorResource As String) As Boolean

        ' The error key is cleared first, so a caller that reuses its variable never sees an error
        ' left over from an earlier call.
        strErrorResource = ""

        ' On failure, the shared validator's status and format pattern are turned into a resource
        ' key. The duplicate check is skipped in that case.
        If Not Define.Validater.Execute(objAuthenticationServerInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        If IsDuplicate(objAuthenticationServerInfo, intListIndex, objAuthenticationServerInfoList) Then
            ' Marks the entry and points the shared validator's error item at the ServerName
            ' field, so the screen can highlight that field.
            objAuthenticationServerInfo.EditFlag = CEnumDefine.EEditFlag.項目数不一致エラー
            strErrorResource = "ValidateError_ServerNameDuplicated"
            Define.Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO = Define.Constant.Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ServerName
            Return False
        End If

        If strErrorResource = "" Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 動的項目名称重複値チェック
    ''' 重複個所があった場合 objAuthenticationServerInfoListに不備情報がセットされる
    ''' </summary>
    ''' <param name="objAuthenticationServerInfoList"></param>
    ''' <remarks></remarks>
    Public Shared Sub AllValidator(ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList)
        Dim intIndex As Integer
        Dim strErrorResource As String = ""

        intIndex = 0
        With objAuthenticationServerInfoList
            For intIndex = 0 To .Count - 1
                If .Item(intIndex).IsEntry() Then
                    If Validator(.Item(intIndex), intIndex, objAuthenticationServerInfoList, strErrorResource) = False Then
                        ' Sets the item-number error flag on the entry, replacing the flag
                        ' Validator may have set for a duplicate. Entries that IsEntry rejects are
                        ' not validated and keep their current flag.
                        .Item(intIndex).EditFlag = CEnumDefine.EEditFlag.項番エラー  'Resetした時変更のマークを明示的にする
                    End If
                End If
            Next

        End With
    End Sub

    ''' <summary>
    ''' サーバー名が重複していたかどうかを返す
    ''' </summary>
    ''' <returns>bool 重複していた場合 true</returns>
    ''' <remarks>自身は除外する</remarks>
    Public Shared Function IsDuplicate(ByVal objAuthenticationServerInfo As CAuthenticationServerInfo, _
                                       ByVal intListIndex As Integer, _
                                       ByVal objAuthenticationServerInfoList As CAuthenticationServerInfoList) As Boolean
        Dim blnIsDuplicate As Boolean = False
        Dim intCurrentIndex As Integer

        With objAuthenticationServerInfoList
            For intCurrentIndex = 0 To .Count - 1
                With .Item(intCurrentIndex)
                    ' The entry's own position is skipped, and blank names never count as a match.
                    ' For example, with names "A", "", "A", checking index 0 ("A") passes over
                    ' index 1 and matches at index 2, giving True. A blank name always gives
                    ' False. An index outside the list, such as -1 for an entry not yet added,
                    ' skips nothing.
                    If intCurrentIndex <> intListIndex AndAlso .ServerName <> "" _
                        AndAlso .ServerName = objAuthenticationServerInfo.ServerName Then
                        blnIsDuplicate = True
                        Exit For
                    End If
                End With
            Next
        End With

        Return blnIsDuplicate
    End Function

End Class

End Namespace
