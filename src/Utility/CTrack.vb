' Validates, counts, copies and displays the track entries of a device's user-authentication
' settings, all through shared methods with no state of their own. Validator applies an input
' check, a password-rule check and a duplicate check in that order, and records the outcome on
' each entry's EditFlag; ImportDataValidator and AllValidator run it over a whole collection,
' passing each row's position so IsDuplicate can skip that row. DataCount and GetMaxCount work out
' how many entries the device still accepts from its capability and assigned-user figures. The
' remaining methods build list columns and combo items, copy entries between collections for
' import and paste, and normalise limit strings to "0".
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Box
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace Utility
    Public Class CTrack
        ''' <summary>
        ''' Subitem keys for the list view columns, passed to CListColumn; the on-screen column
        ''' order comes from the order of the Add calls in CreateListColumns, not from these
        ''' numbers.
        ''' </summary>
        Public Const SUBITEM_EDIT_MODE As Integer = 0
        Public Const SUBITEM_NAME As Integer = 1
        Public Const SUBITEM_PRINT_ENABLED As Integer = 2
        Public Const SUBITEM_ENABLED_COLOR_PRINT As Integer = 3
        Public Const SUBITEM_ENABLED_BW_PRINT As Integer = 4
        Public Const SUBITEM_ENABLED_BW_SEND As Integer = 5
        Public Const SUBITEM_TOTAL_LIMIT As Integer = 6
        Public Const SUBITEM_COLOR_LIMIT_MANAGE As Integer = 7
        Public Const SUBITEM_BW_LIMIT_MANAGE As Integer = 8
        Public Const SUBITEM_PASSWORD As Integer = 9
        Public Const SUBITEM_BOX_LIMIT_MANAGE As Integer = 10


        ''' <summary>
        ''' Validator
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <param name="objSecurity"></param>
        ''' <param name="objTrackInfo"></param>
        ''' <param name="intListIndex"></param>
        ''' <param name="objTrackCollection"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                         ByVal objSecurity As CSecurity, _
                                         ByRef objTrackInfo As CTrackInfo, _
                                         ByVal intListIndex As Integer, _
                                         ByVal objTrackCollection As CTrackInfoCollection, _
                                         ByRef strErrorResource As String) As Boolean

            ' Cleared first so a caller that reuses one variable across rows gets "" back when the
            ' row passes every check.
            strErrorResource = ""

            '入力値正当性チェック
            If Not (Validater.Execute(objAuthSetting, objTrackInfo.TrackSetting)) Then
                objTrackInfo.EditFlag = EEditFlag.eError
                ' The returned value is a resource key built from the validator's status, not
                ' display text.
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            'パスワード規約項目チェック
            If Not SecurityValidator(objTrackInfo, objSecurity) Then
                Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackPassword
                objTrackInfo.EditFlag = EEditFlag.eError
                strErrorResource = "Error_PasswordAgreement"
                Return False
            End If

            '重複チェック
            If IsDuplicate(objTrackInfo, intListIndex, objTrackCollection, objAuthSetting.TrackMode.TrackType) Then
                objTrackInfo.EditFlag = EEditFlag.eReplace
                ' The clashing field depends on the mode: password mode compares passwords and
                ' every other mode compares names. This mirrors the branch inside IsDuplicate.
                If objAuthSetting.TrackMode.TrackType = "Password" Then
                    Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackPassword
                    strErrorResource = "ValidateError_PasswordDuplicated"
                Else
                    Validater.ErrorItem_TRACK_SETTING = TRACK_SETTING.TrackName
                    strErrorResource = "ValidateError_TrackNameDuplicated"
                End If

                Return False
            End If

            ' On success EditFlag is left as it was; AllValidator sets the final add, update or
            ' none flag afterwards.
            Return True
        End Function

        ''' <summary>
        ''' 取り込み時のデータチェック
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <param name="objSecurity"></param>
        ''' <param name="objTrackCollection"></param>
        ''' <remarks></remarks>
        Public Shared Sub ImportDataValidator(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                               ByVal objSecurity As CSecurity, _
                                                ByVal objTrackCollection As CTrackInfoCollection)

            ' One variable is shared by every row, so after the loop it holds only the key from
            ' the last row validated. The Boolean results are discarded, and each row's outcome is
            ' read from its EditFlag instead.
            Dim strErrorResource As String = ""
            ' Counts every row, not just the validated ones, so the index passed to Validator
            ' matches the row's position and IsDuplicate skips the row itself.
            Dim intListIndex As Integer = 0


            For Each objTrkInfo As CTrackInfo In objTrackCollection
                ' Only rows flagged eAdd, meaning newly imported ones, are normalised and
                ' validated; rows with any other flag pass through unchanged.
                Select Case objTrkInfo.EditFlag
                    Case EEditFlag.eAdd
                        If Not IsNothing(objTrkInfo) Then
                            ' Limits that are switched off are forced to "0" before validation, so
                            ' stale values in disabled limits do not fail the input check.
                            InitLimitValue(objTrkInfo.TrackSetting)
                        End If
                        Call CTrack.Validator(objAuthSetting, objSecurity, objTrkInfo, intListIndex, objTrackCollection, strErrorResource)

                End Select

                intListIndex += 1
            Next

        End Sub

        ''' <summary>
        ''' 全データのValidator
        ''' </summary>
        ''' <param name="objAuthSetting"></param>
        ''' <param name="objSecurity"></param>
        ''' <param name="objTrackCollection"></param>
        ''' <param name="objOriginalTrackCollection"></param>
        ''' <remarks></remarks>
        Public Shared Sub AllValidator(ByVal objAuthSetting As DataObjectV511s.Device.UserAuth.CAuthSetting, _
                                       ByVal objSecurity As CSecurity, _
                                       ByVal objTrackCollection As CTrackInfoCollection, _
                                       ByVal objOriginalTrackCollection As CTrackInfoCollection)

            ' The error key is overwritten for each row and never returned; the results stay on
            ' each row's EditFlag.
            Dim strErrorResource As String = ""
            Dim intListIndex As Integer = 0

            With objTrackCollection
                ' Rows are matched to objOriginalTrackCollection by index, so both collections
                ' must keep the same order for the rows they share.
                For intListIndex = 0 To (.Count - 1)

                    If Not IsNothing(.Item(intListIndex)) Then
                        InitLimitValue(.Item(intListIndex).TrackSetting)
                    End If

                    ' Rows marked eDelete are neither validated nor re-flagged, though their
                    ' limits were still normalised above.
                    Select Case .Item(intListIndex).EditFlag
                        Case EEditFlag.eDelete
                        Case Else
                            ' A row that fails keeps the eError or eReplace flag Validator gave
                            ' it; only rows that pass are reclassified below.
                            If Validator(objAuthSetting, objSecurity, .Item(intListIndex), intListIndex, objTrackCollection, strErrorResource) Then
                                ' A row beyond the end of the original list is new. For example,
                                ' with 3 original rows and 5 current rows, indices 3 and 4 become
                                ' eAdd.
                                If intListIndex > objOriginalTrackCollection.Count - 1 Then
                                    .Item(intListIndex).EditFlag = EEditFlag.eAdd
                                Else
                                    ' Within the original range, a row equal to its counterpart at
                                    ' the same index becomes eNone, and any difference makes it
                                    ' eUpdate. This also clears an error flag left from an earlier
                                    ' pass once the row is fixed.
                                    If .Item(intListIndex).Equals(objOriginalTrackCollection(intListIndex)) Then
                                        .Item(intListIndex).EditFlag = EEditFlag.eNone
                                    Else
                                        .Item(intListIndex).EditFlag = EEditFlag.eUpdate
                                    End If
                                End If
                            End If
                    End Select
                Next intListIndex
            End With
        End Sub

        ''' <summary>
        ''' Check Card IDm or Name is Duplicate Or Not.
        ''' </summary>
        ''' <param name="objTrackInfo"></param>
        ''' <param name="intListIndex"></param>
        ''' <param name="objTrackDataCollection"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsDuplicate(ByVal objTrackInfo As CTrackInfo, _
                                           ByVal intListIndex As Integer, _
                                           ByVal objTrackDataCollection As CTrackInfoCollection, _
                                           ByVal strTrackType As String) As Boolean
            ' Scans the whole collection and stops at the first match. Passing -1 as intListIndex
            ' means no row is skipped, which GetPasteEnableData uses to compare outside items
            ' against every existing row.
            Dim blnResult As Boolean = False
            Dim IntCount As Integer

            With objTrackDataCollection
                For IntCount = 0 To .Count - 1

                    'KeyList.SelectedItemsと行が一致している場合は無視
                    If IntCount = intListIndex OrElse .Item(IntCount).IsDeleted Then
                        Continue For
                    End If

                    ' Only the exact string "Password" selects password comparison; any other
                    ' track type, including "None", compares names.
                    If strTrackType = "Password" Then
                        'トラックモードパスワード
                        'パスワードが空白ではない場合比較
                        If .Item(IntCount).TrackSetting.TrackPassword = "" Then
                            Continue For
                        ElseIf .Item(IntCount).TrackSetting.TrackPassword = objTrackInfo.TrackSetting.TrackPassword Then
                            blnResult = True
                            Exit For
                        End If
                    Else
                        'トラックモードユーザー名
                        'ユーザー名が空白ではない場合比較
                        If Not (.Item(IntCount).TrackSetting.TrackName = "") AndAlso _
                           .Item(IntCount).TrackSetting.TrackName = objTrackInfo.TrackSetting.TrackName Then
                            blnResult = True
                            Exit For
                        End If

                    End If

                Next IntCount

            End With

            Return blnResult

        End Function

        ''' <summary>
        ''' カウンタ算出
        ''' </summary>
        ''' <param name="objAuthentication">認証設定データ</param>
        ''' <param name="intMaxCount">有効上限数</param>
        ''' <param name="intEntryCount">登録数</param>
        ''' <param name="intEmptyCount">空き数</param>
        ''' <param name="intErrorCount"></param>
        ''' <remarks></remarks>
        Public Shared Sub DataCount(ByVal objAuthentication As CAuthentication, _
                                    ByRef intMaxCount As Integer, _
                                    ByRef intEntryCount As Integer, _
                                    ByRef intEmptyCount As Integer, _
                                    ByRef intErrorCount As Integer)


            ' The maximum is recalculated from the settings on each call; the other three outputs
            ' are reset and then rebuilt from the current collection.
            intMaxCount = GetMaxCount(objAuthentication)
            intEntryCount = 0
            intEmptyCount = 0
            intErrorCount = 0

            Dim objTrackInfo As CTrackInfo

            ' A row is counted once for IsEntry and once for IsError, independently. Rows with
            ' neither flag add nothing.
            For Each objTrackInfo In objAuthentication.TrackCollection
                With objTrackInfo
                    If .IsEntry Then
                        intEntryCount += 1
                    End If
                    If .IsError Then
                        intErrorCount += 1
                    End If
                End With
            Next

            ' Free slots are the maximum less both registered and error rows. For example, a
            ' maximum of 100 with 60 entries and 5 errors gives 35.
            intEmptyCount = intMaxCount - (intEntryCount + intErrorCount)

        End Sub

        ''' <summary>
        ''' 有効上限数を取得する
        ''' </summary>
        ''' <param name="objAuthentication">認証設定データ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetMaxCount(ByVal objAuthentication As CAuthentication) As Integer


            ' Starts at 0, so any branch that does not assign a count returns zero.
            Dim intMaxCount As Integer = 0
            Dim intMax As Integer
            Dim intAssign As Integer


            With objAuthentication.AuthSetting
                ' With both authentication and tracking off, no track entries are allowed.
                If .AuthMode.AuthType = "None" AndAlso _
                   .TrackMode.TrackType = "None" Then
                    ''2010.06.10 機能制限一覧で、機能制限OFFだった場合カードトラックカウントを0にするように変更
                    intMaxCount = 0
                ' Authentication is off but tracking is on, so no authenticated users share the
                ' capacity and the full MaxEntry is available.
                ElseIf .AuthMode.AuthType = "None" Then
                    ' 機能制限数をMaxCountとする
                    intMaxCount = CInt(objAuthentication.AuthCapability.MaxEntry)
                Else
                    ' Authentication is on but tracking is off, so no track entries are allowed.
                    If .TrackMode.TrackType = "None" Then
                        ''2010.06.10 機能制限一覧で、機能制限OFFだった場合カードトラックカウントを0にするように変更
                        intMaxCount = 0
                    Else
                        ' Both are on, so users already assigned to authentication take capacity.
                        ' For example, a MaxEntry of 1000 with 200 assigned users leaves 800. CInt
                        ' throws if either value is not numeric.
                        intAssign = CInt(.AuthMode.AssignedAuthUser)
                        intMax = CInt(objAuthentication.AuthCapability.MaxEntry)
                        intMaxCount = intMax - intAssign
                    End If
                    ' 最大登録数から認証ユーザー数を減じた数を返す
                End If
            End With
            Return intMaxCount

        End Function

        ''' <summary>
        ''' 引数のlistが変更されているかチェックする
        ''' </summary>
        ''' <param name="objTrackCollection">トラッククレクション</param>
        ''' <returns>True:変更有り  False:変更無し</returns>
        ''' <remarks>
        ''' </remarks>
        Public Shared Function IsEdited(ByVal objTrackCollection As CTrackInfoCollection) As Boolean
            ' Delegates to the collection, which decides what counts as edited.
            Return objTrackCollection.IsEdited
        End Function

        ''' <summary>
        ''' 編集中のリスト項目にエラーがあるか確認する
        ''' </summary>
        ''' <param name="objTrackCollection">トラッククレクション</param>
        ''' <returns>True:エラー有り  False:エラー無し</returns>
        ''' <remarks>
        ''' </remarks>
        Public Shared Function IsError(ByVal objTrackCollection As CTrackInfoCollection) As Boolean

            ' Delegates to the collection; the per-row flags set by Validator are what it has to
            ' inspect.
            Return objTrackCollection.IsError()

        End Function

        ''' <summary>
        ''' List-->List　データコピー処理
        ''' </summary>
        ''' <param name="objFromData">コピー元ListItems</param>
        ''' <param name="objToData">コピー先ListItems</param>
        ''' <returns>コピー件数</returns>
        ''' <remarks></remarks>
        Public Overloads Shared Function AuthTrack(ByVal objFromData As DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfoCollection, ByVal objToData As CTrackInfoCollection, ByVal blnDoEnableInit As Boolean) As Integer

            ' Converts entries from the older collection type into new CTrackInfo objects, so the
            ' source collection is not modified.
            Dim i As Integer
            Dim Count As Integer = 0
            Dim objTrkInfo As CTrackInfo

            '登録処理開始
            With objToData
                For i = 0 To objFromData.Count - 1
                    objTrkInfo = New CTrackInfo
                    ' Each converted entry is flagged eAdd so later validation and saving treat it
                    ' as new.
                    objTrkInfo.EditFlag = EEditFlag.eAdd

                    'Parameter.CTrackSettingへの値を反映させます。
                    Call DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.ConvertTrackSetting(objFromData(i).TrackSetting, objTrkInfo.TrackSetting)

                    ' When requested, black-and-white print, colour print and colour send are all
                    ' switched on, overriding whatever the conversion produced.
                    If blnDoEnableInit Then
                        With objTrkInfo.TrackSetting
                            .BwPrint.IsPrint = True
                            .ColorPrint.IsPrint = True
                            .ColorSend.IsSend = True
                        End With
                    End If

                    .Add(objTrkInfo)
                    Count += 1
                Next i

            End With

            ' Equals objFromData.Count, because every source row is added without filtering.
            Return Count

        End Function

        ''' <summary>
        ''' List-->List　データコピー処理
        ''' </summary>
        ''' <param name="objFromData">コピー元ListItems</param>
        ''' <param name="objToData">コピー先ListItems</param>
        ''' <returns>コピー件数</returns>
        ''' <remarks></remarks>
        Public Overloads Shared Function AuthTrack(ByVal objFromData As CTrackInfoCollection, ByVal objToData As CTrackInfoCollection, ByVal blnDoEnableInit As Boolean) As Integer

            ' Unlike the other overload, this one changes objFromData's own items in place and
            ' then hands those same items to objToData.Add.
            Dim i As Integer
            Dim Count As Integer = 0

            For i = 0 To objFromData.Count - 1
                objFromData(i).EditFlag = EEditFlag.eAdd

                ' The two branches are exclusive. Enabling the functions leaves the counters
                ' untouched, while the else branch zeroes the counters and keeps the permission
                ' flags as they are.
                If blnDoEnableInit Then
                    With objFromData(i).TrackSetting
                        .BwPrint.IsPrint = True
                        .ColorPrint.IsPrint = True
                        .ColorSend.IsSend = True
                    End With

                Else

                    ' Every counter in the copy, print, scan/fax, total and total-size lists is
                    ' set to "0", so an imported entry starts with no usage.
                    Dim objTrackCounter As CTrackCounter = objFromData(i).TrackCounter
                    Dim objTypeCounter As CTypeCounter

                    For Each objTypeCounter In objTrackCounter.CopyCounterList
                        objTypeCounter.Count = "0"
                    Next
                    For Each objTypeCounter In objTrackCounter.PrintCounterList
                        objTypeCounter.Count = "0"
                    Next
                    For Each objTypeCounter In objTrackCounter.ScanFaxCounterList
                        objTypeCounter.Count = "0"
                    Next
                    For Each objTypeCounter In objTrackCounter.TotalCounterList
                        objTypeCounter.Count = "0"
                    Next
                    For Each objTypeCounter In objTrackCounter.TotalSizeCounterList
                        objTypeCounter.Count = "0"
                    Next


                End If

                objToData.Add(objFromData(i))
                Count += 1

            Next i

            ' Equals objFromData.Count; nothing is skipped.
            Return Count

        End Function

        ''' <summary>
        ''' 登録可能数を取得する
        ''' </summary>
        ''' <param name="objAuthentication">認証設定</param>
        ''' <returns>登録可能数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetEmptyCount(ByVal objAuthentication As CAuthentication) As Integer
            Dim intEmptyCount As Integer = 0
            Dim intEntryCount As Integer = 0
            Dim intMaxCount As Integer = 0
            Dim intErrorCount As Integer = 0

            ' Calls DataCount and keeps only the free-slot figure, so the same maximum rules apply
            ' here. The other outputs are discarded.
            DataCount(objAuthentication, intMaxCount, intEntryCount, intEmptyCount, intErrorCount)

            Return intEmptyCount
        End Function


        ''' <summary>
        ''' Create the List Columns
        ''' </summary>
        ''' <param name="isTrackTypePassword">isTrackTypePassword</param>
        ''' <returns>CListColumnCollection</returns>
        ''' <remarks></remarks>
        Public Shared Function CreateListColumns(ByVal isTrackTypePassword As Boolean) As CListColumnCollection
            ' Initialize the CListColumnCollection object
            Dim objListColumnCollection As CListColumnCollection = New CListColumnCollection

            With objListColumnCollection
                ' The status column comes first in both modes. Password mode gives 10 columns and
                ' the other modes give 9.
                .Add(New CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, Windows.Forms.HorizontalAlignment.Left, True))

                'NONEの場合 Track情報としてカード番号、ユーザー名を表示
                'PASSWORDの場合 Track情報としてユーザー名、パスワードを表示し、
                '列の順番をパスワード→ユーザー名へ変更
                If isTrackTypePassword Then
                    .Add(New CListColumn(SUBITEM_PASSWORD, CResource.GetResource("ListColumn_TrackPassword"), 90, Windows.Forms.HorizontalAlignment.Left, True))
                    .Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TrackInfo"), 90, Windows.Forms.HorizontalAlignment.Left, True))
                Else
                    .Add(New CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TrackName"), 90, Windows.Forms.HorizontalAlignment.Left, True))
                End If

                'Track情報のカード番号とユーザー名の間に機能制限列が入る
                .Add(New CListColumn(SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionLimit"), -2, Windows.Forms.HorizontalAlignment.Left, True))
                .Add(New CListColumn(SUBITEM_ENABLED_COLOR_PRINT, CResource.GetResource("EnableColorPrint"), 90, Windows.Forms.HorizontalAlignment.Center))
                .Add(New CListColumn(SUBITEM_ENABLED_BW_PRINT, CResource.GetResource("EnableBwPrint"), 90, Windows.Forms.HorizontalAlignment.Center))
                .Add(New CListColumn(SUBITEM_ENABLED_BW_SEND, CResource.GetResource("EnableColorSend"), 90, Windows.Forms.HorizontalAlignment.Center))
                .Add(New CListColumn(SUBITEM_TOTAL_LIMIT, CResource.GetResource("ListColumn_TotalLimit"), 90, Windows.Forms.HorizontalAlignment.Right, True))
                .Add(New CListColumn(SUBITEM_COLOR_LIMIT_MANAGE, CResource.GetResource("ListColumn_ColorLimit"), 90, Windows.Forms.HorizontalAlignment.Right, True))
                .Add(New CListColumn(SUBITEM_BW_LIMIT_MANAGE, CResource.GetResource("ListColumn_BwLimit"), 90, Windows.Forms.HorizontalAlignment.Right, True))

            End With

            Return objListColumnCollection

        End Function

        ''' <summary>
        ''' プリント機能制限　リスト生成
        ''' </summary>
        ''' <returns>True:プリント可能 False:プリント不可</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPrintItemList() As ArrayList

            'リスト生成
            Dim objList As New ArrayList
            'リスト追加
            With objList
                ' The combo values are the strings "True", "False" and "tonersave", with localised
                ' labels. This list is the only one here that offers the "tonersave" option.
                .Add(New CComboBoxListItem("True", CResource.GetResource("Permission")))
                .Add(New CComboBoxListItem("False", CResource.GetResource("NonPermission")))
                .Add(New CComboBoxListItem("tonersave", CResource.GetResource("TonerOnly")))

            End With

            Return objList

        End Function

        ''' <summary>
        ''' プリント機能制限　リスト生成
        ''' </summary>
        ''' <returns>True:プリント可能 False:プリント不可</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPrintItemListK() As ArrayList

            'リスト生成
            Dim objList As New ArrayList
            'リスト追加
            With objList
                ' Same as GetPrintItemList without the "tonersave" choice, for callers that should
                ' offer only permit or deny.
                .Add(New CComboBoxListItem("True", CResource.GetResource("Permission")))
                .Add(New CComboBoxListItem("False", CResource.GetResource("NonPermission")))


            End With

            Return objList

        End Function


        ''' <summary>
        ''' 送信機能制限　リスト生成
        ''' </summary>
        ''' <returns>True:送信可能 False:送信不可</returns>
        ''' <remarks></remarks>
        Public Shared Function GetSendItemList() As ArrayList

            'リスト生成
            Dim objList As New ArrayList

            'リスト追加
            With objList
                ' Send permission offers only the two Boolean-valued choices.
                .Add(New CComboBoxListItem("True", CResource.GetResource("Permission")))
                .Add(New CComboBoxListItem("False", CResource.GetResource("NonPermission")))
            End With

            Return objList

        End Function


        ''' <summary>
        ''' Reset the List Columns
        ''' </summary>
        ''' <param name="objListColumnCollection">The CListColumnCollection object</param>
        ''' <param name="lstView">The target ListView control</param>
        ''' <remarks></remarks>
        Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListColumnCollection, ByVal lstView As Windows.Forms.ListView)
            ' ListView 初期化
            With lstView
                ' ListView.Clear removes all items as well as all columns, so the view must be
                ' refilled after this call.
                .Clear()

                '  ListViewへのカラム追加 
                Dim objListColumn As CListColumn
                ' Columns are added in the collection's order, which is the order
                ' CreateListColumns built.
                For Each objListColumn In objListColumnCollection
                    objListColumn.AddColumn(.Columns)
                Next

            End With

        End Sub

        ''' <summary>
        ''' TrackInfo Security Validator
        ''' </summary>
        ''' <param name="objTrackInfo"></param>
        ''' <param name="objSecurity"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function SecurityValidator(ByVal objTrackInfo As CTrackInfo, ByVal objSecurity As CSecurity) As Boolean

            ' The password rule applies only when the security level is high or password agreement
            ' is switched on. Otherwise any password, including an empty one, passes.
            If objSecurity.IsSerurityLevelHigh() OrElse objSecurity.IsPasswordAgreement Then
                If Not (PasswordAgreementOk(objTrackInfo.TrackSetting.TrackPassword)) Then
                    Return False
                End If
            End If
            Return True

        End Function

        ''' <summary>
        ''' Password Agreement Ok
        ''' </summary>
        ''' <param name="_Password"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function PasswordAgreementOk(ByVal _Password As String) As Boolean

            ' A missing password fails the rule.
            If _Password Is Nothing Then
                Return False
            End If

            '文字数が8文字未満の場合はFalse（満たないため）
            If _Password.Length < 8 Then
                Return False
            End If

            '文字の種類が1種類の場合はFalse（文字が異なっていないため）
            Dim firstChar As Char = _Password.Chars(0)
            If _Password.Equals(New String(firstChar, _Password.Length)) Then
                Return False
            End If

            ' Length and variety are the only two rules; character classes are not checked.
            Return True

        End Function

        ''' <summary>
        ''' ペースト(該当選択の項目)
        ''' </summary>
        ''' <param name="objClipDeviceManagementInfo">コピー元</param>
        ''' <param name="objMyDeviceManagementInfo">ペースト先</param>
        ''' <returns>ペースト件数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPasteEnableData(ByVal objClipDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal objClipTrackCollection As CTrackInfoCollection, ByVal objMyDeviceInfo As CDevice, ByVal objMyDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As CTrackInfoCollection


            ' Builds a new collection for the caller; the device's own TrackCollection is only
            ' read here, never changed.
            Dim objListItems As New CTrackInfoCollection
            Dim objTrackInfo As CTrackInfo
            Dim objTraInfo As CTrackInfo
            For Each objTraInfo In objClipTrackCollection
                '重複チェックに該当しない場合は、リストの先頭に追加
                If Not (IsDuplicate(objTraInfo, -1, objMyDeviceInfo.DeviceData.Authentication.TrackCollection, objMyDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType)) Then


                    ' Works on a copy, so the limit reset below does not change the clipboard
                    ' entry.
                    objTrackInfo = PasteItem(objTraInfo)

                    ' Switched-off limits on the pasted copy are reset to "0", the same
                    ' normalisation AllValidator and ImportDataValidator apply.
                    InitLimitValue(objTrackInfo.TrackSetting)

                    If Not IsNothing(objTrackInfo) Then
                        objListItems.Add(objTrackInfo)
                    End If
                End If
            Next objTraInfo
            Return objListItems

        End Function


        ''' <summary>
        ''' Copies the settings through TrackSetting.Copy, plus the counter's TrackID and TrackType,
        ''' the EditFlag and ExecuteCounterClear. All other counter fields keep the defaults of a
        ''' new CTrackInfo.
        ''' </summary>
        Private Shared Function PasteItem(ByVal objClipTrackInfo As CTrackInfo) As CTrackInfo
            'ペースト先に追加
            Dim objTrackInfo As New CTrackInfo

            With objTrackInfo
                .TrackSetting = objClipTrackInfo.TrackSetting.Copy
                .TrackCounter.TrackID = objClipTrackInfo.TrackCounter.TrackID
                .TrackCounter.TrackType = objClipTrackInfo.TrackCounter.TrackType
                .EditFlag = objClipTrackInfo.EditFlag
                .ExecuteCounterClear = objClipTrackInfo.ExecuteCounterClear
            End With

            Return objTrackInfo

        End Function

        ''' <summary>
        ''' Initialize the Limit Value
        ''' </summary>
        ''' <param name="objTrackSetting"></param>
        ''' <remarks></remarks>
        Private Shared Sub InitLimitValue(ByRef objTrackSetting As CTrackSetting)
            ' Only limits whose switch is off are overwritten; enabled limits keep their entered
            ' values for validation.
            With objTrackSetting
                'Trackは使用台数制限を設定していないため、初期値を設定し保持している
                If Not (.TotalPrint.IsLimitOn) Then .TotalPrint.Limit = "0"
                If Not (.ColorPrint.IsLimitOn) Then .ColorPrint.Limit = "0"
                If Not (.BwPrint.IsLimitOn) Then .BwPrint.Limit = "0"
                If Not (.BoxNumberLimit.IsLimitOn) Then .BoxNumberLimit.Limit = "0"
            End With
        End Sub

        ''' <summary>
        ''' 初期表示のTrackCollectionの中にlimitがnullの場合初期化するメソッド
        ''' </summary>
        ''' <param name="objTruck">各行のtrackコレクション</param>
        ''' <remarks></remarks>
        Public Shared Sub SettingDefaultCollection(ByVal objTruck As CTrackInfoCollection)
            ' Intended for the collection loaded for first display, so later steps can treat every
            ' limit as numeric.
            For Each objTrack As CTrackInfo In objTruck
                ' The first Nothing item ends the whole method, so any rows after it are not
                ' normalised.
                If IsNothing(objTrack) Then
                    Exit Sub
                End If

                With objTrack.TrackSetting
                    ' Any value that is not numeric, such as "" or "abc", becomes "0", while a
                    ' value like "150" is kept. Unlike InitLimitValue, this ignores whether the
                    ' limit is switched on.
                    If Not IsNumeric(.TotalPrint.Limit) Then .TotalPrint.Limit = "0"
                    If Not IsNumeric(.ColorPrint.Limit) Then .ColorPrint.Limit = "0"
                    If Not IsNumeric(.BwPrint.Limit) Then .BwPrint.Limit = "0"
                    If Not IsNumeric(.BoxNumberLimit.Limit) Then .BoxNumberLimit.Limit = "0"
                End With

            Next
        End Sub

        ''' <summary>
        '''Boxが利用するTrackの数を取得
        ''' </summary>
        ''' <param name="strTrackID">Track ID</param>
        ''' <param name="objUserBoxList">Box情報集合体</param>
        ''' <returns>Track数</returns>
        ''' <remarks></remarks>
        Public Shared Function GetTrackBoxCount(ByVal strTrackID As String, ByVal objUserBoxList As CUserBoxList) As Integer
            Dim intTrackBoxCount As Integer = 0
            Dim Info As CBoxInfo
            ' Counts boxes with the attribute "Group", "GroupAndPrivate" or "GroupAndPublic" whose
            ' TrackID equals strTrackID. Private-only or public-only boxes are never counted,
            ' whatever their TrackID.
            For Each Info In objUserBoxList
                With Info
                    ' The attribute tests use Or, so all three are evaluated; AndAlso then
                    ' requires the TrackID to match as well. For example, a "GroupAndPublic" box
                    ' with the same TrackID counts, while a "Group" box with another TrackID does
                    ' not.
                    If ((.ComInf.BoxAttribute.Attribute = "Group") _
                        Or (.ComInf.BoxAttribute.Attribute = "GroupAndPrivate") _
                        Or (.ComInf.BoxAttribute.Attribute = "GroupAndPublic")) _
                            AndAlso .TrackID = strTrackID Then
                        intTrackBoxCount += 1
                    End If
                End With
            Next Info

            ' Returns 0 when the list is empty or no box matches.
            Return intTrackBoxCount
        End Function


    End Class

End Namespace
