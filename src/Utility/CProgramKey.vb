' Shared helpers behind the program-key list: validation of one key or of an imported collection,
' counts, lookups and resets of keys linked to abbreviation and group numbers, default-value
' resets, and builders for combo-box choices and list-view columns. Validator sets the shared
' Validater's item and status before each Execute or reported error, and its later checks run only
' while no resource key has been set. Removal and deletion reset a key and then move its EditFlag
' to Delete or RestoreDelete, based on the flag it had before. Each Get...ItemList returns a new
' ArrayList that pairs a stored value with display text from CResource.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DataAddress = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

Namespace Utility

''' <summary>
''' プログラムキーユーティリティクラス
''' </summary>
''' <remarks></remarks>
Public Class CProgramKey

    'リストビューの列インデックス
    Public Const SUBITEM_EDIT_MODE As Integer = 0
    ''' <summary>
    ''' The indexes run from 0 to 4 with no gaps, and CreateListColumns adds the columns in exactly
    ''' this order. A changed value must keep that order intact, or a column's header and its data
    ''' position stop matching.
    ''' </summary>
    Public Const SUBITEM_NUMBER As Integer = 1
    Public Const SUBITEM_NAME As Integer = 2
    Public Const SUBITEM_SEND_MODE As Integer = 3
    Public Const SUBITEM_ADDRESS As Integer = 4

    ''' <summary>
    ''' プログラムキーのバリデータ
    ''' </summary>
    ''' <param name="objProgramKey">対象のプログラムキーを指定します。</param>
    ''' <param name="strErrorResource">エラーリソースを返します。</param>
    ''' <returns>
    ''' True  :エラーなし
    ''' Flase :エラーあり
    ''' </returns>
    ''' <remarks></remarks>
    Public Shared Function Validator(ByVal objProgramKey As DataAddress.CProgramKey, ByRef strErrorResource As String, ByVal strUseBoxID As String, ByVal blnDoSendTypeNoneCheck As Boolean, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean) As Boolean
        ' The checks run in a fixed order: required items through Validater, then the color-model
        ' scan check, then the send-mode check, then the S/MIME certificate expiry. The first two
        ' return at once on failure. The later two only set strErrorResource, and the certificate
        ' step is guarded so an earlier message is kept. Validater's ErrorItem_ABBR and
        ' ErrorStatus are shared state that several paths overwrite, and they stay set after the
        ' method returns.
        Dim objErrorListItem As ErrorListItem
        Dim cert As System.Security.Cryptography.X509Certificates.X509Certificate

        ' Clearing the ByRef output first means a value left in the caller's variable never leaks
        ' into this result. ImportDataValidator, for example, reuses one string for every key.
        ' Because of this, the If just below is always entered.
        strErrorResource = ""

        '必須項目チェック
        If strErrorResource = "" Then
            ' Validater is set up before Execute. The item becomes the abbreviation-number item
            ' and the status becomes Necessary, so Execute runs the required-item check against
            ' objProgramKey, with IsPrefixSuffix passed through unchanged.
            Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.AbbrNo
            Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.Necessary

            If Validater.Execute(objProgramKey, IsPrefixSuffix) = False Then
                '先頭のエラーコードを取得する
                objErrorListItem = DirectCast(Validater.ErrorLists(0), ErrorListItem)
                ' CValidateError.ToResource turns the error status and its format pattern into the
                ' message resource key that is handed back to the caller.
                strErrorResource = CValidateError.ToResource(objErrorListItem.ErrorStatus, objErrorListItem.ErrorFormatPatternValue)
            End If
            ' An empty key from ToResource counts as no error, so validation goes on to the later
            ' checks even though Execute returned False.
            If strErrorResource <> "" Then
                Return False
            End If
        End If

        ' The color-model check runs only when the caller asks for send-type checks.
        ' ImportDataValidator passes False, so imported keys skip both this check and the
        ' empty-send-mode check below.
        If blnDoSendTypeNoneCheck = True Then
            'スキャンもFaxもカラーも有効でない場合
            If objProgramKey.WhatIsMyTargetModel = CEnumDefine.TargetModelType.Color Then
                ' For a color target model, a disabled scan setting fails at once with
                ' Error_ModelTypeColor, whatever the send mode is. The Validater item and status
                ' are set to the send-mode item and FormatPattern, the same pair the later
                ' send-mode errors use.
                If objProgramKey.IsEnableScanSetting = False Then
                    Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                    ' Returning here skips the send-mode and certificate checks, so a color key
                    ' with scan disabled reports only this one error.
                    strErrorResource = "Error_ModelTypeColor"
                    Return False
                End If
            End If
        End If

        ' Only the Box and Empty send modes are handled here; every other mode passes straight to
        ' the certificate step. Every earlier failure has already returned, so strErrorResource is
        ' still empty when this Select is reached.
        Select Case objProgramKey.WhatIsMySendMode
            Case CEnumDefine.SendModeType.Box
                ' An empty strUseBoxID skips the box check entirely. Otherwise CBool converts the
                ' string, so it must be Boolean or numeric text such as "True" or "0". Any other
                ' text raises InvalidCastException, which this method does not catch.
                If strUseBoxID <> "" Then
                    ' CheckNeccesaryBox receives the address info and strErrorResource. The
                    ' certificate step below runs only if that string is still empty after this
                    ' call.
                    CValidateError.CheckNeccesaryBox(objProgramKey.SendConfiguration.AddressInfo, strErrorResource, CBool(strUseBoxID))
                End If
            Case CEnumDefine.SendModeType.Empty
                ' An empty send mode fails with Error_NoneSendMode only when the communication
                ' setting and the scan setting are both disabled; enabling either one is enough to
                ' pass. Without blnDoSendTypeNoneCheck, an empty send mode is accepted as is.
                If blnDoSendTypeNoneCheck = True Then
                    If objProgramKey.IsEnableCommunicationSetting = False And objProgramKey.IsEnableScanSetting = False Then
                        Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                        strErrorResource = "Error_NoneSendMode"
                    End If
                End If
        End Select

        '使用有効日時(.pem存在時のみ)
        If strErrorResource = "" Then
            ' Certificate expiry is checked only for Email keys whose SmimeData is the literal
            ' text "Exist". Every other send mode or SmimeData value skips this step.
            If objProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.Email Then
                With objProgramKey.SendConfiguration.AddressInfo
                    If .SmimeData = "Exist" Then
                        ' The certificate is built from SmimeSetting.CertData before the Try. A
                        ' failure to load it therefore leaves this method as an exception, not as
                        ' an error resource.
                        cert = New System.Security.Cryptography.X509Certificates.X509Certificate(.SmimeSetting.CertData)
                        Try
                            ' Both sides go through CDate. The expiry text comes from
                            ' X509Certificate.GetExpirationDateString in local time, and devDate
                            ' must also parse under the current culture, or InvalidCastException
                            ' is thrown. The comparison is strict: an expiry one day before
                            ' devDate fails with Error_SMime_File, while an expiry equal to
                            ' devDate passes.
                            If CDate(cert.GetExpirationDateString) < CDate(devDate) Then
                                Validater.ErrorItem_ABBR = Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                                Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                                strErrorResource = "Error_SMime_File"
                            End If
                        Finally
                            ' Finally only drops the reference, whether or not the comparison
                            ' threw. Any exception still propagates to the caller.
                            cert = Nothing
                        End Try
                    End If
                End With
            End If
        End If

        ' The Boolean result mirrors strErrorResource: it is True exactly when no check set a
        ' resource key, so callers can rely on either value.
        If strErrorResource = "" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' アドレス帳インポート後のデータのバリデータ
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <remarks></remarks>
    Public Shared Sub ImportDataValidator(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal sUseBoxID As String, ByVal devDate As String, ByVal IsPrefixSuffix As Boolean)
        ' Each registered key (IsEntry) is validated with the send-type checks turned off. A key
        ' that fails gets EditFlag Error. A key that passes keeps whatever flag it had, so an
        ' Error flag from an earlier run is not cleared here. Unregistered slots are never
        ' validated or touched.
        Dim objProgramKey As DataAddress.CProgramKey
        ' One string is reused for every call. Validator clears it at the start, so one key's
        ' message never carries over to the next. The messages themselves are thrown away here;
        ' only the EditFlag records a failure.
        Dim strErrorResource As String = ""

        For Each objProgramKey In objProgramKeyCollection
            With objProgramKey
                If .IsEntry = True Then
                    If Validator(objProgramKey, strErrorResource, sUseBoxID, False, devDate, IsPrefixSuffix) = False Then
                        ' Only the failure path writes the flag, so a passing key's EditFlag stays
                        ' as the caller left it.
                        .EditFlag = CEnumDefine.EEditFlag.Error
                    End If
                End If
            End With
        Next
    End Sub

    ''' <summary>
    ''' データ件数のカウント
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <param name="intEntryCount"></param>
    ''' <param name="intEmptyCount"></param>
    ''' <remarks></remarks>
    Public Shared Sub DataCount(ByVal objProgramKeyCollection As CProgramKeyCollection, ByRef intEntryCount As Integer, ByRef intEmptyCount As Integer, ByRef intErrorCount As Integer)
        ' The registered keys (IsEntry, as the list shows them: read from the device, added or
        ' edited) count as entries. Every other slot, including one in error or deleted, counts as
        ' empty. For example, 100 keys with 60 registered give 60 entries and 40 empty.
        Dim objProgramKey As DataAddress.CProgramKey

        ' All three outputs are reset first, so values already in the caller's variables are never
        ' added to.
        intEntryCount = 0
        intEmptyCount = 0
        intErrorCount = 0

        For Each objProgramKey In objProgramKeyCollection
            If objProgramKey.IsEntry Then
                intEntryCount += 1
            End If
            ' Errors are counted separately from entries. A key that is both registered and in
            ' error adds to intEntryCount and to intErrorCount, so the three totals need not add
            ' up to the collection's Count.
            If objProgramKey.IsError Then
                intErrorCount += 1
            End If
        Next

        ' The empty count is derived, not counted. An empty collection gives zero for all three
        ' outputs, and the subtraction can never go below zero, because entries are a subset of
        ' the collection.
        intEmptyCount = objProgramKeyCollection.Count - intEntryCount
    End Sub

    ''' <summary>
    ''' 送信モード選択リストを作成する
    ''' </summary>
    ''' <param name="strSendModeList"></param>
    ''' <remarks></remarks>
    Public Shared Sub CreateSendModeList(ByRef strSendModeList() As String, ByVal objParameterInfo As CParameterInfo, ByVal strSendGroup As String, ByVal objDeviceInfo As CDevice)
        'スキャン・ファックス
        AddSendModeList(strSendModeList, "Fax")
        ' Entries are appended, not replaced. A list that already holds items keeps them and gets
        ' these eight after them. Passing Nothing gives an array of exactly eight, with Fax at
        ' index 0.
        AddSendModeList(strSendModeList, "Email")
        AddSendModeList(strSendModeList, "Smb")
        AddSendModeList(strSendModeList, "Ftp")
        AddSendModeList(strSendModeList, "WebDav")

        ' The address-book modes Abbr and GroupAbbr follow the five direct destination modes, so
        ' their positions in the array are 5 and 6 when the list starts from Nothing.
        AddSendModeList(strSendModeList, "Abbr")
        AddSendModeList(strSendModeList, "GroupAbbr")
        ' The empty string is added as a real element, so the list ends with a blank choice at
        ' index 7 when it was built from Nothing.
        AddSendModeList(strSendModeList, "")
    End Sub

    ''' <summary>
    ''' 送信モード選択リストを追加
    ''' </summary>
    ''' <param name="strSendModeList"></param>
    ''' <param name="strSendMode"></param>
    ''' <remarks></remarks>
    Private Shared Sub AddSendModeList(ByRef strSendModeList() As String, ByVal strSendMode As String)
        Dim intIndex As Integer

        ' A Nothing array is created with a single slot holding the new mode. This is the only
        ' path that creates the array, so callers may pass an uninitialized variable.
        If strSendModeList Is Nothing Then
            ReDim strSendModeList(0)
            strSendModeList(0) = strSendMode
        Else
            ' UBound gives the last index, so adding one gives the next free slot. Example: an
            ' array with UBound 2 (three items) gives intIndex 3, and after the ReDim it holds
            ' four items with the new mode last.
            intIndex = UBound(strSendModeList) + 1

            ' ReDim Preserve copies the existing items into the larger array, so earlier modes
            ' keep their positions. Only the new last slot is written.
            ReDim Preserve strSendModeList(intIndex)
            strSendModeList(intIndex) = strSendMode
        End If
    End Sub

    ''' <summary>
    ''' プログラムキーが変更されているかどうかを返します。
    ''' </summary>
    ''' <param name="objProgramKeyCollection">ProgramKeyのコレクションを指定します。</param>
    ''' <returns>プログラムキーに編集フラグの立っている項目があればTrueを返します。</returns>
    ''' <remarks></remarks>
    Public Shared Function IsEdited(ByVal objProgramKeyCollection As CProgramKeyCollection) As Boolean
        ' The edited state comes entirely from the collection's own IsEdited; this wrapper adds no
        ' filtering or extra conditions.
        Return objProgramKeyCollection.IsEdited()
    End Function

    ''' <summary>
    ''' プログラムキーのエラーフラグが立っていればTrueを返す
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsError(ByVal objProgramKeyCollection As CProgramKeyCollection) As Boolean
        ' Like IsEdited, this passes the question straight to the collection, so the rule for what
        ' counts as an error lives in CProgramKeyCollection.
        Return objProgramKeyCollection.IsError()
    End Function

    ''' <summary>
    ''' ショートカットアドレス帳削除（個別削除）
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <param name="strAbbrNo"></param>
    ''' <remarks></remarks>
    Public Shared Sub RemoveAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strAbbrNo As String)
        Dim objProgramKey As DataAddress.CProgramKey
        Dim enumOldEditFlag As CEnumDefine.EEditFlag
        ' A non-numeric strAbbrNo makes the method do nothing. Otherwise every key that shortcuts
        ' to that number is reset, not just the first, because the loop never exits early.
        If IsNumeric(strAbbrNo) Then
            For Each objProgramKey In objProgramKeyCollection
                With objProgramKey
                    ' Only keys whose send mode is Abbr are considered. A GroupAbbr key whose
                    ' group contains the number is not reset here, even though IsFoundLinkAbbrData
                    ' counts such keys as links.
                    If .WhatIsMySendMode() = CEnumDefine.SendModeType.Abbr Then
                        ' Numbers are compared as integers after CInt, so "007" and "7" match. The
                        ' key's stored AbbrNo is converted without a guard, so a non-numeric value
                        ' on an Abbr key raises an exception out of this method.
                        If CInt(.SendConfiguration.AddressInfo.AbbrNo) = CInt(strAbbrNo) Then
                            ' The old flag is read before SetDefault(False), so the choice below
                            ' rests on the key's state before the reset, whatever SetDefault does
                            ' to EditFlag.
                            enumOldEditFlag = .EditFlag
                            .SetDefault(False)
                            ' A key flagged UnchangedEdit becomes Delete; any other prior flag,
                            ' including Add, Unchanged or Error, becomes RestoreDelete.
                            ' DeleteProgramKey follows a different rule, sending Error and
                            ' Restore_Error to Delete instead.
                            Select Case enumOldEditFlag
                                Case CEnumDefine.EEditFlag.UnchangedEdit
                                    .EditFlag = CEnumDefine.EEditFlag.Delete
                                Case Else
                                    .EditFlag = CEnumDefine.EEditFlag.RestoreDelete
                            End Select
                        End If
                    End If
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' ショートカットアドレス帳存在チェック
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <param name="strAbbrNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsFoundLinkAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strAbbrNo As String, ByVal objGroupAbbrCollection As CGroupAbbrCollection) As Boolean
        Dim objProgramKey As DataAddress.CProgramKey
        Dim objCheckGroupAbbr As DataAddress.CGroupAbbr
        Dim intIdx As Integer
        ' The method reports whether any key points at the abbreviation number. A key can point at
        ' it directly, through an Abbr send mode, or indirectly, through a GroupAbbr key whose
        ' group lists that number. blnReturnValue starts False, so a non-numeric number, an empty
        ' collection or a caught exception all answer False.
        Dim blnReturnValue As Boolean = False
        Try
            If IsNumeric(strAbbrNo) Then
                For Each objProgramKey In objProgramKeyCollection
                    With objProgramKey

                        If .WhatIsMySendMode = CEnumDefine.SendModeType.Abbr Then
                            ' A non-matching Abbr key is skipped with Continue For. A match sets
                            ' the result, and Exit For ends the scan at the first hit.
                            If CInt(.SendConfiguration.AddressInfo.AbbrNo) <> CInt(strAbbrNo) Then
                                Continue For
                            Else
                                blnReturnValue = True
                                Exit For
                            End If
                        ElseIf .WhatIsMySendMode = CEnumDefine.SendModeType.GroupAbbr Then
                            objCheckGroupAbbr = Nothing
                            ' The group is looked up by its number in objGroupAbbrCollection. If
                            ' no such group exists, the result is Nothing, and the loop simply
                            ' moves on to the next key.
                            objCheckGroupAbbr = CGroupAbbr.GetGroupAbbrFromNo(objGroupAbbrCollection, CInt(.SendConfiguration.AddressInfo.GroupAbbrNo))

                            If Not objCheckGroupAbbr Is Nothing Then
                                ' The group's member list is scanned from the end, which does not
                                ' change the answer. Exit Try leaves the inner loop and the outer
                                ' loop at once and lands on the Return with True.
                                For intIdx = objCheckGroupAbbr.AbbrNoList.Count - 1 To 0 Step -1
                                    If CInt(objCheckGroupAbbr.AbbrNoList.Item(intIdx)) = CInt(strAbbrNo) Then
                                        blnReturnValue = True
                                        Exit Try
                                    End If
                                Next
                            End If
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
        End Try
        ' Any exception inside the Try is swallowed, such as CInt on a non-numeric stored number.
        ' The method then answers with blnReturnValue as it stood, which is still False at that
        ' point because every match exits at once.
        Return blnReturnValue
    End Function

    ''' <summary>
    ''' ショートカットアドレス帳削除（個別削除）
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <param name="strGroupAbbrNo"></param>
    ''' <remarks></remarks>
    Public Shared Sub RemoveGroupAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strGroupAbbrNo As String)
        Dim objProgramKey As DataAddress.CProgramKey
        Dim enumOldEditFlag As CEnumDefine.EEditFlag
        ' The reset-and-flag rule matches RemoveAbbrData, applied to GroupAbbr keys whose
        ' GroupAbbrNo matches numerically. UnchangedEdit becomes Delete and any other flag becomes
        ' RestoreDelete. Abbr keys are left alone, even when their number belongs to the removed
        ' group.
        If IsNumeric(strGroupAbbrNo) Then
            For Each objProgramKey In objProgramKeyCollection
                With objProgramKey
                    If .WhatIsMySendMode() = CEnumDefine.SendModeType.GroupAbbr Then
                        If CInt(.SendConfiguration.AddressInfo.GroupAbbrNo) = CInt(strGroupAbbrNo) Then
                            ' Here too the flag is captured before SetDefault(False), so the
                            ' transition below depends on the key's state before the reset.
                            enumOldEditFlag = .EditFlag
                            .SetDefault(False)
                            Select Case enumOldEditFlag
                                Case CEnumDefine.EEditFlag.UnchangedEdit
                                    .EditFlag = CEnumDefine.EEditFlag.Delete
                                Case Else
                                    .EditFlag = CEnumDefine.EEditFlag.RestoreDelete
                            End Select
                        End If
                    End If
                End With
            Next
        End If
    End Sub

    ''' <summary>
    ''' ショートカットアドレス帳存在チェック
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <param name="strGroupAbbrNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsFoundLinkGroupAbbrData(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal strGroupAbbrNo As String) As Boolean
        Dim objProgramKey As DataAddress.CProgramKey
        Dim blnReturnValue As Boolean = False
        Try
            ' Unlike IsFoundLinkAbbrData, only direct GroupAbbr keys count; there is no nested
            ' membership to check. The first numeric match ends the loop. A non-numeric number, an
            ' empty collection or any exception leaves the answer False.
            If IsNumeric(strGroupAbbrNo) Then
                For Each objProgramKey In objProgramKeyCollection
                    With objProgramKey
                        If .WhatIsMySendMode = CEnumDefine.SendModeType.GroupAbbr Then
                            If CInt(.SendConfiguration.AddressInfo.GroupAbbrNo) = CInt(strGroupAbbrNo) Then
                                blnReturnValue = True
                                Exit For
                            End If
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
        End Try
        Return blnReturnValue
    End Function

    ''' <summary>
    ''' 読み込み解像度初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetResolutionItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        ' The choices depend only on the send group. Scan gets three resolutions and All gets
        ' four. Any other group gets an empty list, so a combo filled from it has nothing to
        ' select.
        Select Case objProgramKey.WhatIsMySendGroup
            Case CEnumDefine.SendGroupType.Scan
                '読み込み解像度 200x100, 200x200, 400x400
                With arlItemList
                    ' The stored values are resolution codes such as Dpi200x100, and the visible
                    ' text comes from the resource key beside each one. Dpi200x200 appears in both
                    ' the Scan list and the All list with the same resource.
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x100", CResource.GetResource("ScanType_Dpi_200_100_Mosel")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", CResource.GetResource("ScanType_Dpi_200_200_Mosel")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", CResource.GetResource("ScanType_Dpi_400_400_Mosel")))
                End With
            Case CEnumDefine.SendGroupType.All
                '読み込み解像度 150x150, 200x200, 300x300, 600x600
                With arlItemList
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi150x150", CResource.GetResource("ScanType_Dpi_150_150")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", CResource.GetResource("ScanType_Dpi_200_200_Mosel")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi300x300", CResource.GetResource("ScanType_Dpi_300_300_Mosel")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", CResource.GetResource("ScanType_Dpi_600_600_Mosel")))
                End With
        End Select

        Return arlItemList
    End Function

    ''' <summary>
    ''' ファイル形式初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetFileFormatItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        ' For the Scan group, the list narrows by send mode and model. An IpAddressFax or SipFax
        ' key gets only Tiff on a BW model, only Pdf on a Color model, and nothing on any other
        ' model. Ifax gets only Tiff, and other Scan modes get Pdf then Tiff. The All group gets
        ' four formats regardless of mode; other groups get an empty list.
        Select Case objProgramKey.WhatIsMySendGroup
            Case CEnumDefine.SendGroupType.Scan
                'ファイル形式 Tiff / Pdf
                With arlItemList
                    Select Case objProgramKey.WhatIsMySendMode
                        Case CEnumDefine.SendModeType.SipFax, CEnumDefine.SendModeType.IpAddressFax
                            Select Case objProgramKey.WhatIsMyTargetModel
                                Case CEnumDefine.TargetModelType.BW
                                    .Add(New v2.Library.Combo.CComboBoxListItem("Tiff", CResource.GetResource("FaxIfaxType_Tiff")))
                                Case CEnumDefine.TargetModelType.Color
                                    .Add(New v2.Library.Combo.CComboBoxListItem("Pdf", CResource.GetResource("ScanFaxType_Pdf")))
                            End Select
                        Case CEnumDefine.SendModeType.Ifax
                            .Add(New v2.Library.Combo.CComboBoxListItem("Tiff", CResource.GetResource("FaxIfaxType_Tiff")))
                        Case Else
                            .Add(New v2.Library.Combo.CComboBoxListItem("Pdf", CResource.GetResource("ScanFaxType_Pdf")))
                            .Add(New v2.Library.Combo.CComboBoxListItem("Tiff", CResource.GetResource("FaxIfaxType_Tiff")))
                    End Select
                End With
            Case CEnumDefine.SendGroupType.All
                'ファイル形式 Pdf / CompactPdf / Jpeg / Tiff
                With arlItemList
                    .Add(New v2.Library.Combo.CComboBoxListItem("Pdf", CResource.GetResource("ScanFaxType_Pdf")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("CompactPdf", CResource.GetResource("ScanType_CompactPdf")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Jpeg", CResource.GetResource("ScanType_Jpeg")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Tiff", CResource.GetResource("FaxIfaxType_Tiff")))
                End With
        End Select

        Return arlItemList
    End Function

    ''' <summary>
    ''' 原稿設定初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetOriginalImageItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            ' The All group gets eight original types. Every other group gets only the first four,
            ' in the same order, so an All-only value such as Map has no matching item on a Scan
            ' key.
            If objProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.All Then
                '原稿設定  Text, Text/Photo, Photo, Low Contast Original, Text/Printed Photo, Printed Photo, Map, Generation Copy
                .Add(New v2.Library.Combo.CComboBoxListItem("Text", CResource.GetResource("OriginalImage_Text")))
                .Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", CResource.GetResource("OriginalImage_TextPhoto")))
                .Add(New v2.Library.Combo.CComboBoxListItem("Photo", CResource.GetResource("OriginalImage_Photo")))
                .Add(New v2.Library.Combo.CComboBoxListItem("LowContrastOriginal", CResource.GetResource("OriginalImage_LowContrastOriginal")))
                .Add(New v2.Library.Combo.CComboBoxListItem("TextPrintedPhoto", CResource.GetResource("OriginalImage_TextPrintedPhoto")))
                .Add(New v2.Library.Combo.CComboBoxListItem("PrintedPhoto", CResource.GetResource("OriginalImage_PrintedPhoto")))
                .Add(New v2.Library.Combo.CComboBoxListItem("Map", CResource.GetResource("OriginalImage_Map")))
                .Add(New v2.Library.Combo.CComboBoxListItem("GenerationCopy", CResource.GetResource("OriginalImage_GenerationCopy")))
            Else
                .Add(New v2.Library.Combo.CComboBoxListItem("Text", CResource.GetResource("OriginalImage_Text")))
                .Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", CResource.GetResource("OriginalImage_TextPhoto")))
                .Add(New v2.Library.Combo.CComboBoxListItem("Photo", CResource.GetResource("OriginalImage_Photo")))
                .Add(New v2.Library.Combo.CComboBoxListItem("LowContrastOriginal", CResource.GetResource("OriginalImage_LowContrastOriginal")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' カラー設定初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetAutoColorItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList

            'カラー設定  Grayscale, Black
            .Add(New v2.Library.Combo.CComboBoxListItem("Grayscale", CResource.GetResource("Color_Grayscale")))

            'Sendグループの送り先だけ
            If objProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.All Then
                .Add(New v2.Library.Combo.CComboBoxListItem("Black", CResource.GetResource("Color_Black")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 濃度項目初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDensityItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '濃度設定
            .Add(New v2.Library.Combo.CComboBoxListItem("4", CResource.GetResource("Density_D4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("3", CResource.GetResource("Density_D3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("2", CResource.GetResource("Density_D2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("1", CResource.GetResource("Density_D1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("0", CResource.GetResource("Density_N")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-1", CResource.GetResource("Density_L1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-2", CResource.GetResource("Density_L2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-3", CResource.GetResource("Density_L3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-4", CResource.GetResource("Density_L4")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 地肌濃度初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetBackDensityItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '地肌濃度設定
            .Add(New v2.Library.Combo.CComboBoxListItem("-4", CResource.GetResource("BackDensity_D4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-3", CResource.GetResource("BackDensity_D3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-2", CResource.GetResource("BackDensity_D2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-1", CResource.GetResource("BackDensity_D1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("0", CResource.GetResource("BackDensity_N")))
            .Add(New v2.Library.Combo.CComboBoxListItem("1", CResource.GetResource("BackDensity_L1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("2", CResource.GetResource("BackDensity_L2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("3", CResource.GetResource("BackDensity_L3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("4", CResource.GetResource("BackDensity_L4")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' カラー地肌除去初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetColorGroundRemovalItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'カラー地肌除去設定
            .Add(New v2.Library.Combo.CComboBoxListItem("-4", CResource.GetResource("BackDensity_D4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-3", CResource.GetResource("BackDensity_D3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-2", CResource.GetResource("BackDensity_D2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-1", CResource.GetResource("BackDensity_D1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("0", CResource.GetResource("BackDensity_N")))
            .Add(New v2.Library.Combo.CComboBoxListItem("1", CResource.GetResource("BackDensity_L1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("2", CResource.GetResource("BackDensity_L2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("3", CResource.GetResource("BackDensity_L3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("4", CResource.GetResource("BackDensity_L4")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 明るさ初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetBrightnessItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList

            '明るさ設定
            .Add(New v2.Library.Combo.CComboBoxListItem("-9", CResource.GetResource("Brightness_M9")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-8", CResource.GetResource("Brightness_M8")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-7", CResource.GetResource("Brightness_M7")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-6", CResource.GetResource("Brightness_M6")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-5", CResource.GetResource("Brightness_M5")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-4", CResource.GetResource("Brightness_M4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-3", CResource.GetResource("Brightness_M3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-2", CResource.GetResource("Brightness_M2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-1", CResource.GetResource("Brightness_M1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("0", CResource.GetResource("Brightness_0")))
            .Add(New v2.Library.Combo.CComboBoxListItem("1", CResource.GetResource("Brightness_P1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("2", CResource.GetResource("Brightness_P2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("3", CResource.GetResource("Brightness_P3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("4", CResource.GetResource("Brightness_P4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("5", CResource.GetResource("Brightness_P5")))
            .Add(New v2.Library.Combo.CComboBoxListItem("6", CResource.GetResource("Brightness_P6")))
            .Add(New v2.Library.Combo.CComboBoxListItem("7", CResource.GetResource("Brightness_P7")))
            .Add(New v2.Library.Combo.CComboBoxListItem("8", CResource.GetResource("Brightness_P8")))
            .Add(New v2.Library.Combo.CComboBoxListItem("9", CResource.GetResource("Brightness_P9")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' シャープネス初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetSharpnessItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'シャープネス設定
            .Add(New v2.Library.Combo.CComboBoxListItem("-3", CResource.GetResource("Sharpness_P3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-2", CResource.GetResource("Sharpness_P2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("-1", CResource.GetResource("Sharpness_P1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("0", CResource.GetResource("Sharpness_0")))
            .Add(New v2.Library.Combo.CComboBoxListItem("1", CResource.GetResource("Sharpness_M1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("2", CResource.GetResource("Sharpness_M2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("3", CResource.GetResource("Sharpness_M3")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 暗号化レベル初期化（暗号化項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetEncipherLevelItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '暗号化レベル
            .Add(New v2.Library.Combo.CComboBoxListItem("Level1", CResource.GetResource("EncipherLevel_Level1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Level3", CResource.GetResource("EncipherLevel_Level3")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 暗号化変更許可レベル初期化（暗号化項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPermitChangeLevelItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '暗号化変更許可レベル
            .Add(New v2.Library.Combo.CComboBoxListItem("Type1", CResource.GetResource("PermitChangeLevel_Type1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Type2", CResource.GetResource("PermitChangeLevel_Type2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Type3", CResource.GetResource("PermitChangeLevel_Type3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Type5", CResource.GetResource("PermitChangeLevel_Type5")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 日付種類初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampComDateTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '日付種類
            .Add(New v2.Library.Combo.CComboBoxListItem("Date1", CResource.GetResource("DateStampComDateType1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Date4", CResource.GetResource("DateStampComDateType4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Date2", CResource.GetResource("DateStampComDateType2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Date5", CResource.GetResource("DateStampComDateType5")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Date3", CResource.GetResource("DateStampComDateType3")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 時刻種類初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampComTimeTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '時刻種類
            .Add(New v2.Library.Combo.CComboBoxListItem("Off", CResource.GetResource("DateStampComTimeTypeOff")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Time1", CResource.GetResource("DateStampComTimeType1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Time2", CResource.GetResource("DateStampComTimeType2")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スペシャル原稿初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetSpecialOriginItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            ' Both groups start with None at index 0. Scan then adds LongOrigin and All adds
            ' MixedOrigin. Any other group gets an empty list.
            If objProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.Scan Then
                .Add(New v2.Library.Combo.CComboBoxListItem("None", CResource.GetResource("Function_NoSetting")))
                .Add(New v2.Library.Combo.CComboBoxListItem("LongOrigin", CResource.GetResource("SpacialOrigin_LongOrigin")))
            ElseIf objProgramKey.WhatIsMySendGroup = CEnumDefine.SendGroupType.All Then
                .Add(New v2.Library.Combo.CComboBoxListItem("None", CResource.GetResource("Function_NoSetting")))
                .Add(New v2.Library.Combo.CComboBoxListItem("MixedOrigin", CResource.GetResource("SpacialOrigin_MixedOrigin")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 先頭ページのみ初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampOnly1stPageItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '先頭のみ
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("DateStampOnly1stPage_False")))
            .Add(New v2.Library.Combo.CComboBoxListItem(True.ToString, CResource.GetResource("DateStampOnly1stPage_True")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 日付スタンプ色初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampComColorTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ色
            .Add(New v2.Library.Combo.CComboBoxListItem("Black", CResource.GetResource("DateStampComColorBlack")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Red", CResource.GetResource("DateStampComColorRed")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Blue", CResource.GetResource("DateStampComColorBlue")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Green", CResource.GetResource("DateStampComColorGreen")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Yellow", CResource.GetResource("DateStampComColorYellow")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Cyan", CResource.GetResource("DateStampComColorCyan")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Magenta", CResource.GetResource("DateStampComColorMagenta")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 文字サイズ初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampCharacterSizeItemList() As ArrayList

        Dim arlItemList As New ArrayList

        With arlItemList
            '文字サイズ
            .Add(New v2.Library.Combo.CComboBoxListItem("Point8", CResource.GetResource("DateStampComCharacterSizePoint8")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point10", CResource.GetResource("DateStampComCharacterSizePoint10")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point12", CResource.GetResource("DateStampComCharacterSizePoint12")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point14", CResource.GetResource("DateStampComCharacterSizePoint14")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 文字種類項目初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '文字種
            If MarketArea.Equals("Japan") Then
                .Add(New v2.Library.Combo.CComboBoxListItem("Serif", CResource.GetResource("PageStampComCharacterTypeSerif_Japan")))
                .Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", CResource.GetResource("PageStampComCharacterTypeSunserif_Japan")))
            Else
                .Add(New v2.Library.Combo.CComboBoxListItem("Serif", CResource.GetResource("PageStampComCharacterTypeSerif_Abroad")))
                .Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ位置初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampPositionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ位置
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", CResource.GetResource("DateStampComPositionLeftTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", CResource.GetResource("DateStampComPositionCenterTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightTop", CResource.GetResource("DateStampComPositionRightTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", CResource.GetResource("DateStampComPositionLeftCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", CResource.GetResource("DateStampComPositionCenterCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", CResource.GetResource("DateStampComPositionRightCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", CResource.GetResource("DateStampComPositionLeftBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", CResource.GetResource("DateStampComPositionCenterBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", CResource.GetResource("DateStampComPositionRightBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 横方向項目初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampHorizontalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '横方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("DateStampComHorizontalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Left", CResource.GetResource("DateStampComHorizontalDirectionLeft")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Right", CResource.GetResource("DateStampComHorizontalDirectionRight")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 縦方向項目初期化（日付スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetDateStampVerticalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '縦方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("DateStampComVerticalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Top", CResource.GetResource("DateStampComVerticalDirectionTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Bottom", CResource.GetResource("DateStampComHorizontalDirectionBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 印字開始項目初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampStartPrintItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '印字開始
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("PageStampStartPage")))
            .Add(New v2.Library.Combo.CComboBoxListItem(True.ToString, CResource.GetResource("PageStampStartChapter")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ内容初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ内容
            .Add(New v2.Library.Combo.CComboBoxListItem("Page1", CResource.GetResource("PageStampComDatePage1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Page4", CResource.GetResource("PageStampComDatePage4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Page2", CResource.GetResource("PageStampComDatePage2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Page5", CResource.GetResource("PageStampComDatePage5")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Page3", CResource.GetResource("PageStampComDatePage3")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプカバー設定初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampCoverItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプカバー設定
            .Add(New v2.Library.Combo.CComboBoxListItem("On", CResource.GetResource("PageStampComStampCoverOn")))
            .Add(New v2.Library.Combo.CComboBoxListItem("FrontOff", CResource.GetResource("PageStampComStampCoverFrontOff")))
            .Add(New v2.Library.Combo.CComboBoxListItem("None", CResource.GetResource("PageStampComStampCoverNone")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプコピー設定初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampCopyInsertItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプコピー設定
            .Add(New v2.Library.Combo.CComboBoxListItem("On", CResource.GetResource("PageStampComStampCopyInsertOn")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Off", CResource.GetResource("PageStampComStampCopyInsertOff")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Skip", CResource.GetResource("PageStampComStampCopyInsertSkip")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ色初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampComColorTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ色
            .Add(New v2.Library.Combo.CComboBoxListItem("Black", CResource.GetResource("PageStampComColorBlack")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Red", CResource.GetResource("PageStampComColorRed")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Blue", CResource.GetResource("PageStampComColorBlue")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Green", CResource.GetResource("PageStampComColorGreen")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Yellow", CResource.GetResource("PageStampComColorYellow")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Cyan", CResource.GetResource("PageStampComColorCyan")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Magenta", CResource.GetResource("PageStampComColorMagenta")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプサイズ初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampCharacterSizeItemList() As ArrayList

        Dim arlItemList As New ArrayList

        With arlItemList
            '文字サイズ
            .Add(New v2.Library.Combo.CComboBoxListItem("Point8", CResource.GetResource("PageStampComCharacterSizePoint8")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point10", CResource.GetResource("PageStampComCharacterSizePoint10")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point12", CResource.GetResource("PageStampComCharacterSizePoint12")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Point14", CResource.GetResource("PageStampComCharacterSizePoint14")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ文字種初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampCharacterTypeItemList(ByVal MarketArea As String) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '文字種
            If MarketArea.Equals("Japan") Then
                .Add(New v2.Library.Combo.CComboBoxListItem("Serif", CResource.GetResource("PageStampComCharacterTypeSerif_Japan")))
                .Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", CResource.GetResource("PageStampComCharacterTypeSunserif_Japan")))
            Else
                .Add(New v2.Library.Combo.CComboBoxListItem("Serif", CResource.GetResource("PageStampComCharacterTypeSerif_Abroad")))
                .Add(New v2.Library.Combo.CComboBoxListItem("SunSerif", CResource.GetResource("PageStampComCharacterTypeSunserif_Abroad")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ位置初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampPositionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ位置
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", CResource.GetResource("PageStampComPositionLeftTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", CResource.GetResource("PageStampComPositionCenterTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightTop", CResource.GetResource("PageStampComPositionRightTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", CResource.GetResource("PageStampComPositionLeftCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", CResource.GetResource("PageStampComPositionCenterCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", CResource.GetResource("PageStampComPositionRightCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", CResource.GetResource("PageStampComPositionLeftBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", CResource.GetResource("PageStampComPositionCenterBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", CResource.GetResource("PageStampComPositionRightBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 横方向項目初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampHorizontalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '横方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("PageStampComHorizontalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Left", CResource.GetResource("PageStampComHorizontalDirectionLeft")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Right", CResource.GetResource("PageStampComHorizontalDirectionRight")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 縦方向項目初期化（ページスタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPageStampVerticalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '縦方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("PageStampComVerticalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Top", CResource.GetResource("PageStampComVerticalDirectionTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Bottom", CResource.GetResource("PageStampComHorizontalDirectionBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ種類初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ種類
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp1", CResource.GetResource("StampComStampTypeStamp1")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp2", CResource.GetResource("StampComStampTypeStamp2")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp3", CResource.GetResource("StampComStampTypeStamp3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp4", CResource.GetResource("StampComStampTypeStamp4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp5", CResource.GetResource("StampComStampTypeStamp5")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp6", CResource.GetResource("StampComStampTypeStamp6")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp7", CResource.GetResource("StampComStampTypeStamp7")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Stamp8", CResource.GetResource("StampComStampTypeStamp8")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ色初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampComColorTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ色
            .Add(New v2.Library.Combo.CComboBoxListItem("Black", CResource.GetResource("StampComColorBlack")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Red", CResource.GetResource("StampComColorRed")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Blue", CResource.GetResource("StampComColorBlue")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Green", CResource.GetResource("StampComColorGreen")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Yellow", CResource.GetResource("StampComColorYellow")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Cyan", CResource.GetResource("StampComColorCyan")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Magenta", CResource.GetResource("StampComColorMagenta")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 先頭ページのみ初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampOnly1stPageItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '先頭のみ
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("StampOnly1stPage_False")))
            .Add(New v2.Library.Combo.CComboBoxListItem(True.ToString, CResource.GetResource("StampOnly1stPage_True")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプサイズ初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampCharacterSizeItemList() As ArrayList

        Dim arlItemList As New ArrayList

        With arlItemList
            '文字サイズ
            .Add(New v2.Library.Combo.CComboBoxListItem("Large", CResource.GetResource("StampComCharacterSizeLarge")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Small", CResource.GetResource("StampComCharacterSizeSmall")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプ位置初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampPositionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'スタンプ位置
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftTop", CResource.GetResource("StampComPositionLeftTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterTop", CResource.GetResource("StampComPositionCenterTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightTop", CResource.GetResource("StampComPositionRightTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftCenter", CResource.GetResource("StampComPositionLeftCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterCenter", CResource.GetResource("StampComPositionCenterCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightCenter", CResource.GetResource("StampComPositionRightCenter")))
            .Add(New v2.Library.Combo.CComboBoxListItem("LeftBottom", CResource.GetResource("StampComPositionLeftBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CenterBottom", CResource.GetResource("StampComPositionCenterBottom")))
            .Add(New v2.Library.Combo.CComboBoxListItem("RightBottom", CResource.GetResource("StampComPositionRightBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 横方向項目初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampHorizontalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '横方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("StampComHorizontalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Left", CResource.GetResource("StampComHorizontalDirectionLeft")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Right", CResource.GetResource("StampComHorizontalDirectionRight")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 縦方向項目初期化（スタンプ項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampVerticalDirectionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '縦方向
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("StampComVerticalDirectionNone")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Top", CResource.GetResource("StampComVerticalDirectionTop")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Bottom", CResource.GetResource("StampComHorizontalDirectionBottom")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' スタンプの種類の選択初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetStampTypeSelectItemList(ByVal IsEntriedUserStamp As Boolean) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '固定スタンプ
            .Add(New v2.Library.Combo.CComboBoxListItem("FixedStamp", CResource.GetResource("StampTypeSelectFixedStamp")))
            'ユーザー設定スタンプ
            If IsEntriedUserStamp = True Then
                ' FixedStamp is always offered. UserStamp is added only when the caller reports a
                ' registered user stamp, which is the kind of flag ChkEntryUserStamp computes.
                .Add(New v2.Library.Combo.CComboBoxListItem("UserStamp", CResource.GetResource("StampTypeSelectUserStamp")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 登録済みのスタンプデータ一覧初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetRegistStampItemList(ByVal objFileListStamp As CFileListStamp) As ArrayList
        Dim arlItemList As New ArrayList
        Dim mintIndex As Integer
        Dim strTmp As String

        With arlItemList

            ' Only registered stamps appear. Entry is lower-cased and compared with
            ' CStr(CBool(True)) lower-cased, which is "true", so "True", "TRUE" and "true" all
            ' qualify and any other text is skipped. Items keep the order of RegistFileStampList.
            For mintIndex = 0 To objFileListStamp.RegistFileStampList.Count - 1
                '登録済みのスタンプ群
                If objFileListStamp.RegistFileStampList(mintIndex).Entry.ToLower.Equals(CStr(CBool(True)).ToLower) Then
                    ' The display text joins the ID and the name with " | ", while the stored
                    ' value is the DownloadFileID alone. Example: ID 3 named Draft shows as "3 |
                    ' Draft" and stores "3".
                    strTmp = objFileListStamp.RegistFileStampList(mintIndex).DownloadFileID + " | " + objFileListStamp.RegistFileStampList(mintIndex).Name
                    .Add(New v2.Library.Combo.CComboBoxListItem(objFileListStamp.RegistFileStampList(mintIndex).DownloadFileID, strTmp))
                End If
            Next
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 読み込み解像度初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetResolutionMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '読み込み解像度 200x200, 300x300, 400x400, 600x600, 200x100
            .Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x200", CResource.GetResource("ScanType_Dpi_200_200_Mosel")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Dpi300x300", CResource.GetResource("ScanType_Dpi_300_300_Mosel")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Dpi400x400", CResource.GetResource("ScanType_Dpi_400_400_Mosel")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Dpi600x600", CResource.GetResource("ScanType_Dpi_600_600_Mosel")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Dpi200x100", CResource.GetResource("ScanType_Dpi_200_100_Mosel")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 原稿設定初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetOriginalImageMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '原稿設定  Text, Text/Photo, Photo
            .Add(New v2.Library.Combo.CComboBoxListItem("Text", CResource.GetResource("OriginalImage_Text")))
            .Add(New v2.Library.Combo.CComboBoxListItem("TextPhoto", CResource.GetResource("OriginalImage_TextPhoto")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Photo", CResource.GetResource("OriginalImage_Photo")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' カラー設定初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetAutoColorMoselItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList

            'カラー設定  Auto, FullColor
            .Add(New v2.Library.Combo.CComboBoxListItem(True.ToString, CResource.GetResource("Function_Auto")))
            .Add(New v2.Library.Combo.CComboBoxListItem(False.ToString, CResource.GetResource("Color_FullColor")))

        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' カラー設定初期化（スキャン項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetAutoColorMonoItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList

            'カラー設定  Grayscale, Black
            .Add(New v2.Library.Combo.CComboBoxListItem("Grayscale", CResource.GetResource("Color_Grayscale")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Black", CResource.GetResource("Color_Black")))

        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' ファイル形式初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetFileFormatMoselItemList(ByVal objProgramKey As DataAddress.CProgramKey, ByVal isCompactXPS As Boolean) As ArrayList
        Dim arlItemList As New ArrayList
        'ファイル形式 Pdf / CompactPdf / Jpeg / Tiff / Xps
        With arlItemList


            ' Five formats are always present, with Xps last. isCompactXPS adds CompactXps as a
            ' sixth item at the end.
            .Add(New v2.Library.Combo.CComboBoxListItem("Pdf", CResource.GetResource("ScanFaxType_Pdf")))
            .Add(New v2.Library.Combo.CComboBoxListItem("CompactPdf", CResource.GetResource("ScanType_CompactPdf")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Jpeg", CResource.GetResource("ScanType_Jpeg")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Tiff", CResource.GetResource("FaxIfaxType_Tiff")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Xps", CResource.GetResource("ScanFaxType_Xps")))
            If isCompactXPS Then
                .Add(New v2.Library.Combo.CComboBoxListItem("CompactXps", CResource.GetResource("ScanFaxType_Compact_Xps")))
            End If
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' PDF結合方式
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPdfMergeTypeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '結合方式
            .Add(New v2.Library.Combo.CComboBoxListItem("Image", CResource.GetResource("PdfMergeType_Image")))
            .Add(New v2.Library.Combo.CComboBoxListItem("Character", CResource.GetResource("PdfMergeType_Character")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 用紙初期化（スキャン項目）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice, ByVal objProgramKey As DataAddress.CProgramKey) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            ' The All group gets the long paper list and the Scan group four sizes; any other
            ' group gets an empty list. objDeviceInfo is read only in the All branch, for the
            ' panel unit.
            Select Case objProgramKey.WhatIsMySendGroup
                Case CEnumDefine.SendGroupType.All
                    '用紙 A4, Letter, Legal, A3, B4, B5, A5, B6, A6, 8.5x14, 8.5x11, 5.5x8.5, 7.25x10.5
                    '     11x17, 8.5x13, 11x15, 8.25x13, 8x10, 4x6, Postcard(D), e, l, 3.5x5, Bookcard, Bookcard, 5x7, 13x18, 9x13 

                    .Add(New v2.Library.Combo.CComboBoxListItem("Letter_Legal", CResource.GetResource("SizeCode_Letter_Legal")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A4", CResource.GetResource("SizeCode_A4")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A5", CResource.GetResource("SizeCode_A5")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A6", CResource.GetResource("SizeCode_A6")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("B5", CResource.GetResource("SizeCode_B5")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("B6", CResource.GetResource("SizeCode_B6")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("B5(ISO)", CResource.GetResource("SizeCode_B5_ISO")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x11", CResource.GetResource("SizeCode_In8_1_2x11")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x14", CResource.GetResource("SizeCode_In8_1_2x14")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In5_1_2x8_1_2", CResource.GetResource("SizeCode_In5_1_2x8_1_2")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In7_1_4x10_1_2", CResource.GetResource("SizeCode_In7_1_4x10_1_2")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Item16K_3", CResource.GetResource("SizeCode_16K_3")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("kai16", CResource.GetResource("SizeCode_kai16")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("kai32", CResource.GetResource("SizeCode_kai32")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("GovernmentLetter", CResource.GetResource("SizeCode_GovermentLetter")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("GovernmentLegal", CResource.GetResource("SizeCode_GovermentLegal")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Folio", CResource.GetResource("SizeCode_Folio")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("SPFolio", CResource.GetResource("SizeCode_SPFolio")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("UKQuarto", CResource.GetResource("SizeCode_UKQuarto")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x13_1_2", CResource.GetResource("SizeCode_In8_1_2x13_1_2")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("Foolscap", CResource.GetResource("SizeCode_Foolscap")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_8x13_1_4", CResource.GetResource("SizeCode_In8_1_8x13_1_4")))
                    ' In4x6 is added only when the panel unit is exactly "Inch" or "Metric". The
                    ' two units use different display resources but the same stored value. Any
                    ' other unit leaves the size out, so the All list is one item shorter.
                    If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.Unit = "Inch" Then
                        .Add(New v2.Library.Combo.CComboBoxListItem("In4x6", CResource.GetResource("SizeCode_In4x6_Inch")))
                    ElseIf objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.Unit = "Metric" Then
                        .Add(New v2.Library.Combo.CComboBoxListItem("In4x6", CResource.GetResource("SizeCode_In4x6_mm")))
                    End If
                    .Add(New v2.Library.Combo.CComboBoxListItem("JapanesePostCard-D", CResource.GetResource("SizeCode_JapanesePostCard_D")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("eSize", CResource.GetResource("SizeCode_eSize")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("lSize", CResource.GetResource("SizeCode_lSize")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In3x5", CResource.GetResource("SizeCode_In3x5")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In225x325", CResource.GetResource("SizeCode_In225x325")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("JapanesePostCard", CResource.GetResource("SizeCode_JapanesePostCard")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("13x18cm", CResource.GetResource("SizeCode_13x18cm")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("9x13cm", CResource.GetResource("SizeCode_9x13cm")))

                Case CEnumDefine.SendGroupType.Scan
                    '用紙 Letter, Legal, A4, 8.5x13.5

                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x11", CResource.GetResource("SizeCode_In8_1_2x11")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x14", CResource.GetResource("SizeCode_In8_1_2x14")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A4", CResource.GetResource("SizeCode_A4")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("In8_1_2x13_1_2", CResource.GetResource("SizeCode_In8_1_2x13_1_2")))
            End Select
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' グリッド列項目作成
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function CreateListColumns() As CListView.CListColumnCollection
        Dim objListColumnCollection As New CListView.CListColumnCollection

        With objListColumnCollection
            ' Columns are added in SUBITEM order 0 to 4. The widths are 65, 40, 150 and 55, and
            ' the last column is given -2. Only the number column is centered, and every column
            ' passes True as its final argument.
            .Add(New CListView.CListColumn(SUBITEM_EDIT_MODE, CResource.GetResource("ListColumn_Status"), 65, HorizontalAlignment.Left, True))
            .Add(New CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No"), 40, HorizontalAlignment.Center, True))
            .Add(New CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_ProgramKeyName"), 150, HorizontalAlignment.Left, True))
            .Add(New CListView.CListColumn(SUBITEM_SEND_MODE, CResource.GetResource("ListColumn_SendMode"), 55, HorizontalAlignment.Left, True))
            .Add(New CListView.CListColumn(SUBITEM_ADDRESS, CResource.GetResource("ListColumn_Address"), -2, HorizontalAlignment.Left, True))

        End With

        Return objListColumnCollection
    End Function

    ''' <summary>
    ''' 列の表示を初期化
    ''' </summary>
    ''' <param name="objListColumnCollection">設定リスト</param>
    Public Shared Sub ResetListColumns(ByVal objListColumnCollection As CListView.CListColumnCollection, ByVal lstView As System.Windows.Forms.ListView)
        Dim objListColumn As CListView.CListColumn

        With lstView
            ' ListView.Clear removes all items as well as all columns, so rows have to be loaded
            ' again after this call. The columns are then rebuilt in collection order through each
            ' CListColumn's AddColumn.
            .Clear()

            For Each objListColumn In objListColumnCollection
                objListColumn.AddColumn(.Columns)
            Next
        End With
    End Sub

    ''' <summary>
    ''' デフォルト値読込
    ''' </summary>
    ''' <param name="objProgramKeyCollection"></param>
    ''' <remarks></remarks>
    Public Shared Sub SettingDefaultCollection(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal objMyDeviceInfo As CDevice)
        Dim objProgramKey As DataAddress.CProgramKey

        ' Keys for which IsExist is False get the full scan/fax defaults. Existing keys keep their
        ' settings but are normalized: automatic size detection is turned off, and blank or zero
        ' dimensions and zoom factors are filled in. The FTP and WebDAV port handling at the end
        ' applies to every key.
        For Each objProgramKey In objProgramKeyCollection
            With objProgramKey
                If .IsExist() = False Then
                    'スキャン・ファックス設定：デフォルト値
                    SetDefaultValue_ScanFax(objProgramKey, objMyDeviceInfo)
                Else
                    With .ScanConfiguration.OriginalSize
                        '原稿自動検知が有効であれば無効にし、検知不可なセットへ変更
                        If .IsAutoInfo = True Then
                            .IsAutoInfo = False
                            ' Turning detection off needs a concrete size code, so one is chosen
                            ' by market area: In8_1_2x11 for North America and A4 for every other
                            ' area, the same choice SetDefaultValue_ScanFax makes.
                            Select Case objMyDeviceInfo.WhatIsMyMarketArea
                                Case CEnumDefine.MarketAreaType.North_America
                                    .SizeCode = "In8_1_2x11"
                                Case Else
                                    .SizeCode = "A4"
                            End Select
                        End If
                    End With
                    With .ScanConfiguration.OriginalSize.Dimension
                        ' The empty-string test must come before the numeric test. Comparing ""
                        ' with 0 forces a numeric conversion of the text, which fails, but after
                        ' the first line the value is already "30". Example: "" and "0" both
                        ' become "30", while "45" stays. Any other non-numeric text still fails
                        ' the conversion.
                        If .X = "" Then .X = "30"
                        If .X = 0 Then .X = "30"
                        If .Y = "" Then .Y = "30"
                        If .Y = 0 Then .Y = "30"
                    End With
                    With .ScanConfiguration.Zoom.XYZoom
                        ' Zoom uses the same two-step guard with 1 as the fallback, so an empty or
                        ' zero factor becomes 1 on each axis.
                        If .X = "" Then .X = "1"
                        If .X = 0 Then .X = "1"
                        If .Y = "" Then .Y = "1"
                        If .Y = 0 Then .Y = "1"
                    End With
                End If

                'AddressInformation
                With .SendConfiguration.AddressInfo.FtpServerMode
                    ' A port stored as the text "0" is replaced by the protocol default: 21 for
                    ' FTP and 80 for WebDAV. CType(0, String) is "0", so a blank port is not
                    ' replaced.
                    If .PortNo = CType(0, String) Then .PortNo = CType(21, String)
                End With
                With .SendConfiguration.AddressInfo.WebDavMode
                    If .PortNo = CType(0, String) Then .PortNo = CType(80, String)
                End With
            End With
        Next
    End Sub

    ''' <summary>
    ''' デフォルト設定
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Sub SettingDefault(ByVal objProgramKey As DataAddress.CProgramKey, ByVal objMyDeviceInfo As CDevice)
        Dim strName As String
        Dim strSendGroup As String
        Dim strSendMode As String
        Dim strModel As String

        'プログラムキー名、送り先（グループ、種類）は初期設定しなおしても残す
        strName = objProgramKey.Name
        strSendGroup = objProgramKey.SendConfiguration.SendGroup
        strSendMode = objProgramKey.SendConfiguration.AddressInfo.SendMode
        ' The network-fax model is saved together with the name and the destination, and all four
        ' are written back right after SetDefault(False). Every other field keeps the value that
        ' reset gives it.
        strModel = objProgramKey.FaxConfiguration.NetworkFaxMode.Model

        With objProgramKey
            'デフォルト設定
            .SetDefault(False)
            'デフォルト設定を上書きしてしまう項目の復活
            .Name = strName
            With .SendConfiguration
                .SendGroup = strSendGroup
                .AddressInfo.SendMode = strSendMode
            End With
            ' SetDefaultValue_ScanFax and SetDefaultValue_Reffer are called after the restore, so
            ' they read the key with the saved name and destination already back in place.
            .FaxConfiguration.NetworkFaxMode.Model = strModel
        End With

        'スキャン・ファックス設定：デフォルト値
        SetDefaultValue_ScanFax(objProgramKey, objMyDeviceInfo)

        'リファー：デフォルト値
        SetDefaultValue_Reffer(objProgramKey)
    End Sub

    Public Shared Sub SetDefaultValue_Reffer(ByVal objProgramKey As DataAddress.CProgramKey)
        ' Only the ReferLicence part of the key is reset, through its own SetDefault; nothing else
        ' on the key changes here.
        objProgramKey.ReferLicence.SetDefault()
    End Sub


    ''' <summary>
    ''' デフォルト設定（スキャン・ファックス項目用）
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Sub SetDefaultValue_ScanFax(ByVal objProgramKey As DataAddress.CProgramKey, ByVal objMyDeviceInfo As CDevice)
        ' Defaults are built on a fresh CProgramKey and then copied into the target. So only the
        ' parts copied at the end change on objProgramKey: the whole ScanConfiguration always, and
        ' the color information only on the non-Color fax path.
        Dim objWork As New DataAddress.CProgramKey
        With objWork
            '原稿設定  Text
            .ScanConfiguration.OriginalImage.Type = "Text"


            '読み込み解像度 Scan-200x100, All-300x300
            Select Case objProgramKey.WhatIsMySendGroup
                ' The send group is read from the target key, not from objWork. Scan gets
                ' Dpi200x100 with Text and All gets Dpi300x300 with TextPhoto. Any other group
                ' keeps the Text set above and the resolution a new key starts with.
                Case CEnumDefine.SendGroupType.Scan
                    .ScanConfiguration.Resolution.Type = "Dpi200x100"
                    '原稿設定  Text
                    .ScanConfiguration.OriginalImage.Type = "Text"
                Case CEnumDefine.SendGroupType.All
                    .ScanConfiguration.Resolution.Type = "Dpi300x300"
                    '原稿設定  Text/Photo
                    .ScanConfiguration.OriginalImage.Type = "TextPhoto"
            End Select

            '縦横
            .ScanConfiguration.OriginalOrientation.Direction = "Left"
            '原稿検知
            .ScanConfiguration.OriginalSize.AutoInfo = CType(False, String)
            '原稿サイズ種類
            Select Case objMyDeviceInfo.WhatIsMyMarketArea
                Case CEnumDefine.MarketAreaType.North_America
                    ' The size code follows the device's market area: In8_1_2x11 for North America
                    ' and A4 for every other area. The same pair is used when
                    ' SettingDefaultCollection turns off automatic detection.
                    .ScanConfiguration.OriginalSize.SizeCode = "In8_1_2x11"
                Case Else
                    .ScanConfiguration.OriginalSize.SizeCode = "A4"
            End Select
            '原稿指定サイズ   X 30mm, Y 30mm
            .ScanConfiguration.OriginalSize.Dimension.X = "30"
            .ScanConfiguration.OriginalSize.Dimension.Y = "30"
            '周辺消去
            .ScanConfiguration.OriginalErase.IsFrameErase = True

            'ファイル形式
            Select Case objProgramKey.WhatIsMySendMode
                ' Every branch sets Pdf. The only difference on the fax path is that a non-Color
                ' model also gets Black with automatic color off. Example: an IpAddressFax key on
                ' a BW model ends with Pdf and Black, while on a Color model its color settings
                ' stay as they were.
                Case CEnumDefine.SendModeType.SipFax, CEnumDefine.SendModeType.IpAddressFax
                    Select Case objProgramKey.WhatIsMyTargetModel
                        Case CEnumDefine.TargetModelType.Color
                            .ScanConfiguration.FileFormat = "Pdf"
                        Case Else
                            .ScanConfiguration.FileFormat = "Pdf"

                            '色設定
                            .JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                            ' Black with automatic color off is prepared on objWork and then
                            ' copied into the target's JobCommonConfiguration.ColorInfo. This is
                            ' the only place where this method changes anything outside
                            ' ScanConfiguration.
                            .JobCommonConfiguration.ColorInfo.Mode = "Black"

                            '色設定（共通ジョブ初期化）
                            objProgramKey.JobCommonConfiguration.ColorInfo = .JobCommonConfiguration.ColorInfo.Copy
                    End Select
                Case Else
                    .ScanConfiguration.FileFormat = "Pdf"
            End Select

            ' A copy of objWork's ScanConfiguration replaces the target's, so every scan field,
            ' including ones not set above, takes the value a new key has.
            objProgramKey.ScanConfiguration = .ScanConfiguration.Copy

        End With
    End Sub

    ''' <summary>
    '''プログラムキーオブジェクトの削除
    ''' </summary>
    ''' <param name="objProgramKey"></param>
    ''' <remarks></remarks>
    Public Shared Sub DeleteProgramKey(ByVal objProgramKey As DataAddress.CProgramKey, ByVal objMyDeviceInfo As CDevice)
        With objProgramKey
            ' Unchanged and Add become RestoreDelete, while UnchangedEdit, Error and Restore_Error
            ' become Delete. Any other flag is left as it is, so calling this on a key already
            ' marked Delete or RestoreDelete does not change its flag.
            Select Case .EditFlag
                Case CEnumDefine.EEditFlag.Unchanged, CEnumDefine.EEditFlag.Add
                    .EditFlag = CEnumDefine.EEditFlag.RestoreDelete
                Case CEnumDefine.EEditFlag.UnchangedEdit
                    .EditFlag = CEnumDefine.EEditFlag.Delete
                Case CEnumDefine.EEditFlag.Error
                    .EditFlag = CEnumDefine.EEditFlag.Delete
                Case CEnumDefine.EEditFlag.Restore_Error
                    .EditFlag = CEnumDefine.EEditFlag.Delete
            End Select
            ' The name is cleared before SettingDefault because that method saves the name and
            ' restores it around its reset. Without this line, the deleted key would keep its old
            ' name.
            .Name = ""
            SettingDefault(objProgramKey, objMyDeviceInfo)
        End With

    End Sub

    ''' <summary>
    ''' 圧縮初期化（ファックス項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetCompressionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '圧縮
            .Add(New v2.Library.Combo.CComboBoxListItem("MMR", CResource.GetResource("Ifax_Resolution_Mmr")))
            .Add(New v2.Library.Combo.CComboBoxListItem("MR", CResource.GetResource("Ifax_Resolution_Mr")))
            .Add(New v2.Library.Combo.CComboBoxListItem("MH", CResource.GetResource("Ifax_Resolution_Mh")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 用紙初期化（ファックス項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetPaperSizeItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            'A3, B4, A4
            .Add(New v2.Library.Combo.CComboBoxListItem("A3", CResource.GetResource("Ifax_Paper_A3")))
            .Add(New v2.Library.Combo.CComboBoxListItem("B4", CResource.GetResource("Ifax_Paper_B4")))
            .Add(New v2.Library.Combo.CComboBoxListItem("A4", CResource.GetResource("Ifax_Paper_A4")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 用紙初期化（ファックス項目）
    ''' </summary>
    ''' <param name="objDeviceInfo"></param>
    ''' <remarks></remarks>
    Public Shared Function GetPaperSizeItemList(ByVal objDeviceInfo As CDevice) As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            ' For North America the stored codes stay A3, B4 and A4, while the texts change to
            ' Ledger, Legal and Letter. A saved value therefore means the same slot in every
            ' market, and only the label changes.
            Select Case objDeviceInfo.WhatIsMyMarketArea
                Case CEnumDefine.MarketAreaType.North_America
                    .Add(New v2.Library.Combo.CComboBoxListItem("A3", CResource.GetResource("Ifax_Paper_Ledger")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("B4", CResource.GetResource("Ifax_Paper_Legal")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A4", CResource.GetResource("Ifax_Paper_Letter")))
                Case Else
                    .Add(New v2.Library.Combo.CComboBoxListItem("A3", CResource.GetResource("Ifax_Paper_A3")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("B4", CResource.GetResource("Ifax_Paper_B4")))
                    .Add(New v2.Library.Combo.CComboBoxListItem("A4", CResource.GetResource("Ifax_Paper_A4")))
            End Select
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' 解像度初期化（ファックス項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetResolutionItemList() As ArrayList
        Dim arlItemList As New ArrayList

        With arlItemList
            '解像度
            .Add(New v2.Library.Combo.CComboBoxListItem("600_600", CResource.GetResource("Ifax_Compression_600_600")))
            .Add(New v2.Library.Combo.CComboBoxListItem("400_400", CResource.GetResource("Ifax_Compression_400_400")))
            .Add(New v2.Library.Combo.CComboBoxListItem("200_200", CResource.GetResource("Ifax_Compression_200_200")))
            .Add(New v2.Library.Combo.CComboBoxListItem("200_100", CResource.GetResource("Ifax_Compression_200_100")))
        End With

        Return arlItemList
    End Function

    ''' <summary>
    ''' サーチャブルPDF言語
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetSelectLanguageItemList(ByVal SearchablePdfLanguageList As CSearchablePdfLanguageCollection) As ArrayList
        Dim arlItemList As New ArrayList
        Dim ObjSearchablePdfLanguage As CSearchablePdfLanguage

        With arlItemList
            ' An empty language collection gives a single item with an empty value and empty text,
            ' so the combo still has one entry, and the method returns at once.
            If SearchablePdfLanguageList.Count < 1 Then
                .Add(New v2.Library.Combo.CComboBoxListItem("", ""))
                Return arlItemList
            End If
            '言語の選択項目
            For Each ObjSearchablePdfLanguage In SearchablePdfLanguageList
                Dim LanguageCode As String = ObjSearchablePdfLanguage.Language
                Select Case LanguageCode
                    Case "Ja"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Ja")))
                    Case "En"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_En")))
                    Case "Fr"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Fr")))
                    Case "It"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_It")))
                    Case "De"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_De")))
                    Case "Es"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Es")))
                    Case "Zh_Cn"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Zh_Cn")))
                    Case "Zh_Tw"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Zh_Tw")))
                    Case "Ko"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Ko")))
                    Case "Nl"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Nl")))
                    Case "Da"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Da")))
                    Case "No"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_No")))
                    Case "Sv"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Sv")))
                    Case "Fi"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Fi")))
                    Case "Pt"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Pt")))
                    Case "Tr"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Tr")))
                    Case "El"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_El")))
                    Case "Cs"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Cs")))
                    Case "Pl"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Pl")))
                    Case "Hu"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Hu")))
                    Case "Sk"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Sk")))
                    Case "Ru"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Ru")))
                    Case "Ca"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Ca")))
                    Case "Lt"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Lt")))
                    Case "Et"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Et")))
                    Case "Lv"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Lv")))
                    Case "Sl"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Sl")))
                    Case "Ro"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Ro")))
                    Case "Uk"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Uk")))
                    Case "Bg"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Bg")))
                    Case "Hr"
                        .Add(New v2.Library.Combo.CComboBoxListItem(ObjSearchablePdfLanguage.Language, CResource.GetResource("Language_Hr")))
                End Select
            Next
        End With
        Return arlItemList
    End Function

    ''' <summary>
    ''' 登録済みのスタンプがあるかどうかのチェック
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function ChkEntryUserStamp(ByVal objFileListStamp As CFileListStamp) As Boolean
        Dim blnReturn As Boolean = False
        Dim mintIndex As Integer

        ' Once blnReturn is True, the first test fails and the Else branch keeps it True. The
        ' result is therefore True if any stamp's Entry is not False, and False for an empty list
        ' or when every Entry is False. Example: entries False, True, False give True.
        For mintIndex = 0 To objFileListStamp.RegistFileStampList.Count - 1
            If blnReturn = False AndAlso objFileListStamp.RegistFileStampList(mintIndex).Entry = False Then
                blnReturn = False
            Else
                blnReturn = True
            End If
        Next
        Return blnReturn
    End Function

    ''' <summary>
    ''' ヘッダー/フッター（スタンプ）項目のユーザーテキストに値が一つでもあればTrue,なければFalse
    ''' </summary>
    ''' <param name="objHeaderFooterStamp">ヘッダー/フッターのオブジェクト</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    Public Shared Function ChkEntryHeaderFooterStamp(ByVal objHeaderFooterStamp As CHeaderFooterInf) As Boolean
        Dim blnReturn As Boolean = False
        Dim mintIndex As Integer

        ' The result turns True as soon as any item's Enable is exactly "On". The Else branch ORs
        ' with False and so never lowers the value. An empty list, or one with no "On" item, gives
        ' False.
        For mintIndex = 0 To objHeaderFooterStamp.HeaderFooterStampList.Count - 1
            If objHeaderFooterStamp.HeaderFooterStampList(mintIndex).Enable = "On" Then
                If blnReturn = False Then
                    '0件(False)ならTrue（１件目の判断）
                End If
                blnReturn = True
            Else
                blnReturn = blnReturn OrElse False
            End If
        Next
        Return blnReturn
    End Function

    ''' <summary>
    ''' 貼り付かない項目を除外する
    ''' </summary>
    ''' <param name="objClipProgramKeyCollection"></param>
    ''' <param name="objMyDeviceInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPasteEnableData(ByVal objClipProgramKeyCollection As CProgramKeyCollection, ByVal objMyDeviceInfo As CDevice, ByVal objParameterInfo As CParameterInfo) As CProgramKeyCollection
        Dim objNewCProgramKey As DataAddress.CProgramKey
        Dim objPasteProgramKeyCollection As New CProgramKeyCollection

        ' Clipboard keys are filtered by send mode against what the device supports. Ifax, SipFax,
        ' IpAddressFax and WebDav keys are kept only when objParameterInfo reports support for
        ' objMyDeviceInfo, and every other mode is always kept. The result is a new collection,
        ' and items are never added to or removed from the clipboard collection.
        For Each objClipData As DataAddress.CProgramKey In objClipProgramKeyCollection
            ' The variable is reset on each pass, so a key rejected by the support check is not
            ' added as a leftover from the previous iteration.
            objNewCProgramKey = Nothing

            With objMyDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

                Select Case objClipData.WhatIsMySendMode
                    Case CEnumDefine.SendModeType.Ifax
                        If objParameterInfo.IsSupportIfax(objMyDeviceInfo) = True Then
                            objNewCProgramKey = objClipData.Copy
                        End If
                    Case CEnumDefine.SendModeType.SipFax
                        If objParameterInfo.IsSupportSipFax(objMyDeviceInfo) = True Then
                            objNewCProgramKey = objClipData.Copy
                        End If
                    Case CEnumDefine.SendModeType.IpAddressFax
                        If objParameterInfo.IsSupportIPAddressFax(objMyDeviceInfo) = True Then
                            objNewCProgramKey = objClipData.Copy
                        End If
                    Case CEnumDefine.SendModeType.WebDav
                        If objParameterInfo.IsSupportWebDAV(objMyDeviceInfo) = True Then
                            objNewCProgramKey = objClipData.Copy
                        End If
                    Case Else
                        objNewCProgramKey = objClipData.Copy
                End Select

                ' Skipped keys add nothing, so the result can be shorter than the clipboard
                ' collection while keeping its order. Copy is called again on the already copied
                ' key before it is added.
                If objNewCProgramKey IsNot Nothing Then
                    objPasteProgramKeyCollection.Add(objNewCProgramKey.Copy)
                End If
            End With
        Next

        Return objPasteProgramKeyCollection
    End Function

    ''' <summary>
    ''' 送信グループ種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SendGroupType As Integer
        ''' <summary>
        ''' The explicit values 0, 1 and 2 fix the integers for All, Scan and Fax, so a stored
        ''' number maps back to the same member even if the order of the members changes.
        ''' </summary>
        All = 0
        Scan = 1
        Fax = 2
    End Enum

End Class
End Namespace
