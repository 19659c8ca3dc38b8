' Checks a permanent scan setting object from the device data against a definition object of the
' same shape, field by field, using the chkDefineItem test inherited from CommonCheck. Valids runs
' every check and gathers each failure into ErrorLists through setErrorItem. Valid stops at the
' first failure and leaves a single item constant in ErrorItem_SCAN. Both work in the same order:
' the content, subject, prefix and suffix lists, then the TWAIN panel lock timeout, the e-mail
' send defaults and the compression settings. For failures inside a list, ErrorArrayPoint holds
' the index of the item. Only Valid also limits the UTF-8 byte size of content and subject title
' text, through chkUTF8MaxLength.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' Every inherited member used here is called from Shared methods with no instance, so the
    ''' error list, error item, array point and status are shared storage of the base class and keep
    ''' their values from one call to the next.
    ''' </summary>
    Public Class Scan
        Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck

#Region "メンバメソッド"
        '****************************************************************
        'Summary      : オブジェクトの共通バリデーション
        'DateTime     : 2012/04/23 
        'Arguments    : なし
        'Return Value : True - 成功
        '               False - 失敗
        '****************************************************************
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CScan _
                                    , ByVal objDefObject As Define.Objects.DevicePermanentSetting.CScan) As Boolean
            ' Clearing first means the list holds only this call's failures. Valid never touches
            ' ErrorLists, so the two methods report failures through different members.
            ErrorLists.Clear()  '共通エラーリストの初期化

            Dim checkScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan = objCheckObject

            '無限アレイのチェック 
            If (checkScan.ContentSettingList Is Nothing) Then
                ' A missing list is treated as a list of zero items: the literal "0" is compared
                ' in place of a count, so unless the definition's ArraySize accepts zero, the
                ' array size error is recorded.
                If Not chkDefineItem("0", objDefObject.ContentInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    setErrorItem(Constant.Fixed.Scan.ContentInfoList_ArraySize)
                End If
            Else
                ' The count is turned into text so it goes through the same chkDefineItem call as
                ' the string fields; for example, three items give "3", which is checked against
                ' ArraySize. On a mismatch the per-item checks are skipped, so the list adds only
                ' one error.
                If Not chkDefineItem(checkScan.ContentSettingList.Count.ToString _
                                   , objDefObject.ContentInfoList.ArraySize) Then
                    'アレイ数が一致しない場合
                    setErrorItem(Constant.Fixed.Scan.ContentInfoList_ArraySize)
                Else
                    ' Each item is checked against the one ContentInfo definition, so every entry
                    ' in the list follows the same rules. With zero items the loop runs from 0 to
                    ' -1, which does no iterations.
                    For i As Integer = 0 To checkScan.ContentSettingList.Count - 1
                        Dim checkStoker As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSetting _
                            = checkScan.ContentSettingList.Item(i)

                        If Not chkDefineItem(checkStoker.ContentNo _
                                   , objDefObject.ContentInfoList.ContentInfo.ContentNo) Then
                            ' The index is assigned before setErrorItem is called, so the failing
                            ' item's position is in ErrorArrayPoint when the error is recorded.
                            ' The three checks are independent, so one item can add up to three
                            ' errors.
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.ContentInfoList_ContentInfo_ContentNo)
                        End If

                        If Not chkDefineItem(checkStoker.Entry _
                                   , objDefObject.ContentInfoList.ContentInfo.Entry) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.ContentInfoList_ContentInfo_Entry)
                        End If

                        If Not chkDefineItem(checkStoker.Content _
                                   , objDefObject.ContentInfoList.ContentInfo.Content) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.ContentInfoList_ContentInfo_Content)
                        End If
                        checkStoker = Nothing
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.SubjectSettingList Is Nothing) Then
                ' The zero-count rule used for the content list applies to the subject list too.
                If Not chkDefineItem("0", objDefObject.SubjectInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    setErrorItem(Constant.Fixed.Scan.SubjectInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(checkScan.SubjectSettingList.Count.ToString _
                                   , objDefObject.SubjectInfoList.ArraySize) Then
                    'アレイ数が一致しない場合
                    setErrorItem(Constant.Fixed.Scan.SubjectInfoList_ArraySize)
                Else

                    ' Subject items are checked for number, entry and title against the single
                    ' SubjectInfo definition. Unlike in Valid, no byte length limit is applied to
                    ' the title here.
                    For i As Integer = 0 To checkScan.SubjectSettingList.Count - 1
                        Dim checkStoker As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSetting _
                            = checkScan.SubjectSettingList.Item(i)

                        If Not chkDefineItem(checkStoker.SubjectNo _
                                   , objDefObject.SubjectInfoList.SubjectInfo.SubjectNo) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_SubjectNo)
                        End If

                        If Not chkDefineItem(checkStoker.Entry _
                                   , objDefObject.SubjectInfoList.SubjectInfo.Entry) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_Entry)
                        End If

                        If Not chkDefineItem(checkStoker.SubjectTitle _
                                   , objDefObject.SubjectInfoList.SubjectInfo.SubjectTitle) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_SubjectTitle)
                        End If
                        checkStoker = Nothing
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.PrefixSettingList Is Nothing) Then
                If Not chkDefineItem("0", objDefObject.PrefixInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    setErrorItem(Constant.Fixed.Scan.PrefixInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(checkScan.PrefixSettingList.Count.ToString _
                                   , objDefObject.PrefixInfoList.ArraySize) Then
                    'アレイ数が一致しない場合
                    setErrorItem(Constant.Fixed.Scan.PrefixInfoList_ArraySize)
                Else
                    ' Prefix items have only two checked fields, index and text, and each is
                    ' compared with the single PrefixInfo definition. The suffix list below
                    ' follows the same pattern.
                    For i As Integer = 0 To checkScan.PrefixSettingList.Count - 1
                        Dim checkStoker As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSetting _
                            = checkScan.PrefixSettingList.Item(i)

                        If Not chkDefineItem(checkStoker.Index _
                                   , objDefObject.PrefixInfoList.PrefixInfo.Index) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.PrefixInfoList_PrefixInfo_Index)
                        End If

                        If Not chkDefineItem(checkStoker.Prefix _
                                   , objDefObject.PrefixInfoList.PrefixInfo.Prefix) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.PrefixInfoList_PrefixInfo_Prefix)
                        End If
                        checkStoker = Nothing
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.SuffixSettingList Is Nothing) Then
                If Not chkDefineItem("0", objDefObject.SuffixInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    setErrorItem(Constant.Fixed.Scan.SuffixInfoList_ArraySize)
                End If
            Else
                If Not chkDefineItem(checkScan.SuffixSettingList.Count.ToString _
                                   , objDefObject.SuffixInfoList.ArraySize) Then
                    'アレイ数が一致しない場合
                    setErrorItem(Constant.Fixed.Scan.SuffixInfoList_ArraySize)
                Else
                    For i As Integer = 0 To checkScan.SuffixSettingList.Count - 1
                        Dim checkStoker As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSetting _
                            = checkScan.SuffixSettingList.Item(i)

                        If Not chkDefineItem(checkStoker.Index _
                                   , objDefObject.SuffixInfoList.SuffixInfo.Index) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.SuffixInfoList_SuffixInfo_Index)
                        End If

                        If Not chkDefineItem(checkStoker.Suffix _
                                   , objDefObject.SuffixInfoList.SuffixInfo.Suffix) Then
                            ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.Scan.SuffixInfoList_SuffixInfo_Suffix)
                        End If
                        checkStoker = Nothing
                    Next
                End If
            End If
            ' The nested With blocks each reach one scalar field. These non-list checks do not
            ' assign ErrorArrayPoint, so it keeps whatever value an earlier list failure or an
            ' earlier call left in it.
            With checkScan.ScanFunction
                With .RealTwainDefault
                    If Not chkDefineItem(.PanelLockTimeOut _
                               , objDefObject.FunctionInfo.RealTwainDefault.PanelLockTimeOut) Then
                        setErrorItem(Constant.Fixed.Scan.Function_RealTwainDefault_PanelLockTimeOut)
                    End If
                End With
            End With

            ' Of the send detail defaults, only the e-mail subject number and content number are
            ' checked, and both are always tested, even if the first fails.
            With checkScan.ScanDefault
                With .SendDetailMode
                    With .Email
                        If Not chkDefineItem(.SubjectNo _
                                   , objDefObject.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                            setErrorItem(Constant.Fixed.Scan.ScanDefault_SendDetailMode_Email_SubjectNo)
                        End If

                        If Not chkDefineItem(.ContentNo _
                               , objDefObject.ScanDefault.SendDetailMode.Email.ContentNo) Then
                            setErrorItem(Constant.Fixed.Scan.ScanDefault_SendDetailMode_Email_ContentNo)
                        End If
                    End With
                End With
            End With

            If Not chkDefineItem(checkScan.CompressMono _
                       , objDefObject.CompressMono) Then
                setErrorItem(Constant.Fixed.Scan.CompressMono)
            End If

            If Not chkDefineItem(checkScan.CompressJpeg _
                       , objDefObject.CompressJpeg) Then
                setErrorItem(Constant.Fixed.Scan.CompressJpeg)
            End If

            ' CompactPdfQuality and, below it, the ScanToUsb Enable flag are checked only by this
            ' method. Valid ends after the JPEG compression check.
            If Not chkDefineItem(checkScan.CompactPdfQuality _
                       , objDefObject.CompactPdfQuality) Then
                'CompactPdfQualityの値が一致しない場合
                setErrorItem(Constant.Fixed.Scan.CompactPdfQuality)
            End If

            'ScanToUsb
            If Not chkDefineItem(checkScan.ScanToUsb.Enable _
                           , objDefObject.ScanToUsb.Enable) Then
                setErrorItem(Constant.Fixed.Scan.ScanToUsb)
            End If

            checkScan = Nothing

            ' The result depends only on whether any error was recorded, so after a False return a
            ' caller reads ErrorLists for the details.
            If ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If

        End Function


        '****************************************************************
        'Summary      : オブジェクトの共通バリデーション
        'DateTime     : 2012/04/23 
        'Arguments    : なし
        'Return Value : True - 成功
        '               False - 失敗
        '****************************************************************
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CScan _
                                    , ByVal objDefObject As Define.Objects.DevicePermanentSetting.CScan) As Boolean

            ' Unlike Valids, this method returns at the first failing check. It stores that item
            ' in ErrorItem_SCAN and, for list items, the index in ErrorArrayPoint, and no later
            ' check runs. It does not reset ErrorItem_SCAN or ErrorArrayPoint, so after a True
            ' return they still hold values from earlier calls.
            Dim checkScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan = objCheckObject


            '無限アレイのチェック 
            If (checkScan.ContentSettingList Is Nothing) Then
                ' A missing list passes only if the definition accepts zero items. Otherwise the
                ' array size item is reported and the method returns at once.
                If Not chkDefineItem("0", objDefObject.ContentInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ArraySize
                    Return False
                End If
            Else
                ' For example, a list of two items gives "2". If ArraySize does not accept that,
                ' the method returns before any item is examined.
                If Not chkDefineItem(checkScan.ContentSettingList.Count.ToString, objDefObject.ContentInfoList.ArraySize) Then
                    'アレイ数が一致しない場合 
                    ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ArraySize
                    Return False
                Else
                    For i As Integer = 0 To CInt(checkScan.ContentSettingList.Count - 1)
                        ' Within one item the checks run in the order number, entry, content. An
                        ' item that fails both its number and its content reports only the number.
                        If Not chkDefineItem(checkScan.ContentSettingList.Item(i).ContentNo, objDefObject.ContentInfoList.ContentInfo.ContentNo) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ContentInfo_ContentNo
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.ContentSettingList.Item(i).Entry, objDefObject.ContentInfoList.ContentInfo.Entry) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ContentInfo_Entry
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.ContentSettingList.Item(i).Content, objDefObject.ContentInfoList.ContentInfo.Content) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ContentInfo_Content
                            ErrorArrayPoint = i
                            Return False
                        End If
                        ' Content that passes the definition check must then fit in 384 bytes of
                        ' UTF-8. For example, 128 three-byte characters make exactly 384 bytes and
                        ' pass, while 129 make 387 bytes and fail. This failure reports the same
                        ' item constant as the definition check above; ErrorStatus is set inside
                        ' chkUTF8MaxLength.
                        If Not chkUTF8MaxLength(checkScan.ContentSettingList.Item(i).Content, 384) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ContentInfoList_ContentInfo_Content
                            ErrorArrayPoint = i
                            Return False
                        End If
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.SubjectSettingList Is Nothing) Then
                If Not chkDefineItem("0", objDefObject.SubjectInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(checkScan.SubjectSettingList.Count.ToString, objDefObject.SubjectInfoList.ArraySize) Then
                    'アレイ数が一致しない場合 
                    ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_ArraySize
                    Return False
                Else
                    For i As Integer = 0 To CInt(checkScan.SubjectSettingList.Count - 1)
                        If Not chkDefineItem(checkScan.SubjectSettingList.Item(i).SubjectNo, objDefObject.SubjectInfoList.SubjectInfo.SubjectNo) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_SubjectNo
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.SubjectSettingList.Item(i).Entry, objDefObject.SubjectInfoList.SubjectInfo.Entry) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_Entry
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.SubjectSettingList.Item(i).SubjectTitle, objDefObject.SubjectInfoList.SubjectInfo.SubjectTitle) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_SubjectTitle
                            ErrorArrayPoint = i
                            Return False
                        End If
                        ' Subject titles are limited to 96 UTF-8 bytes. Ninety-six ASCII
                        ' characters pass, but 33 three-byte characters make 99 bytes and fail,
                        ' even though the string length is only 33.
                        If Not chkUTF8MaxLength(checkScan.SubjectSettingList.Item(i).SubjectTitle, 96) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SubjectInfoList_SubjectInfo_SubjectTitle
                            ErrorArrayPoint = i
                            Return False
                        End If
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.PrefixSettingList Is Nothing) Then
                ' Prefix items get the index and text definition checks only, with no byte length
                ' limit in this method.
                If Not chkDefineItem("0", objDefObject.PrefixInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    ErrorItem_SCAN = Constant.Fixed.Scan.PrefixInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(checkScan.PrefixSettingList.Count.ToString, objDefObject.PrefixInfoList.ArraySize) Then
                    'アレイ数が一致しない場合 
                    ErrorItem_SCAN = Constant.Fixed.Scan.PrefixInfoList_ArraySize
                    Return False
                Else
                    For i As Integer = 0 To CInt(checkScan.PrefixSettingList.Count - 1)
                        If Not chkDefineItem(checkScan.PrefixSettingList.Item(i).Index, objDefObject.PrefixInfoList.PrefixInfo.Index) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.PrefixInfoList_PrefixInfo_Index
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.PrefixSettingList.Item(i).Prefix, objDefObject.PrefixInfoList.PrefixInfo.Prefix) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.PrefixInfoList_PrefixInfo_Prefix
                            ErrorArrayPoint = i
                            Return False
                        End If
                    Next
                End If
            End If

            '無限アレイのチェック 
            If (checkScan.SuffixSettingList Is Nothing) Then
                ' Suffix checks mirror the prefix checks: a missing list counts as zero items, and
                ' the index of each item is tested before its text.
                If Not chkDefineItem("0", objDefObject.SuffixInfoList.ArraySize) Then
                    '未設定時に0以外がé–“ä»¶å®šæœ‰ã‚Šã«è¨­å®šã•ã‚Œã¦ã„る場合
                    ErrorItem_SCAN = Constant.Fixed.Scan.SuffixInfoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(checkScan.SuffixSettingList.Count.ToString, objDefObject.SuffixInfoList.ArraySize) Then
                    'アレイ数が一致しない場合 
                    ErrorItem_SCAN = Constant.Fixed.Scan.SuffixInfoList_ArraySize
                    Return False
                Else
                    For i As Integer = 0 To CInt(checkScan.SuffixSettingList.Count - 1)
                        If Not chkDefineItem(checkScan.SuffixSettingList.Item(i).Index, objDefObject.SuffixInfoList.SuffixInfo.Index) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SuffixInfoList_SuffixInfo_Index
                            ErrorArrayPoint = i
                            Return False
                        End If
                        If Not chkDefineItem(checkScan.SuffixSettingList.Item(i).Suffix, objDefObject.SuffixInfoList.SuffixInfo.Suffix) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.SuffixInfoList_SuffixInfo_Suffix
                            ErrorArrayPoint = i
                            Return False
                        End If
                    Next
                End If
            End If

            ' From here on, a failure sets only ErrorItem_SCAN, not ErrorArrayPoint.
            With checkScan.ScanFunction
                With .RealTwainDefault
                    If Not chkDefineItem(.PanelLockTimeOut, objDefObject.FunctionInfo.RealTwainDefault.PanelLockTimeOut) Then
                        ErrorItem_SCAN = Constant.Fixed.Scan.Function_RealTwainDefault_PanelLockTimeOut
                        Return False
                    End If
                End With
            End With

            With checkScan.ScanDefault
                With .SendDetailMode
                    With .Email
                        ' The subject number is tested before the content number, so if both fail,
                        ' the subject number is the one reported.
                        If Not chkDefineItem(.SubjectNo, objDefObject.ScanDefault.SendDetailMode.Email.SubjectNo) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ScanDefault_SendDetailMode_Email_SubjectNo
                            Return False
                        End If
                        If Not chkDefineItem(.ContentNo, objDefObject.ScanDefault.SendDetailMode.Email.ContentNo) Then
                            ErrorItem_SCAN = Constant.Fixed.Scan.ScanDefault_SendDetailMode_Email_ContentNo
                            Return False
                        End If
                    End With
                End With
            End With

            If Not chkDefineItem(checkScan.CompressMono, objDefObject.CompressMono) Then
                ErrorItem_SCAN = Constant.Fixed.Scan.CompressMono
                Return False
            End If

            ' This is the last check in Valid; CompactPdfQuality and ScanToUsb, which Valids
            ' tests, are not examined.
            If Not chkDefineItem(checkScan.CompressJpeg, objDefObject.CompressJpeg) Then
                ErrorItem_SCAN = Constant.Fixed.Scan.CompressJpeg
                Return False
            End If
            checkScan = Nothing
            ' On success no error member is written, so the shared error values from any earlier
            ' failure stay as they were.
            Return True
        End Function

        ''' <summary>
        ''' Returns False when the UTF-8 encoding of the string is longer than intCapacity bytes,
        ''' and True otherwise. It compares bytes, not characters, because characters outside ASCII
        ''' take two to four bytes in UTF-8.
        ''' </summary>
        Private Shared Function chkUTF8MaxLength(ByVal strValue As String, ByVal intCapacity As Integer) As Boolean
            ' Nothing and an empty string pass without being encoded, so this check never rejects
            ' a missing value.
            If Not strValue Is Nothing AndAlso strValue.Length > 0 Then
                Dim Bytes() As Byte
                ' The encoding is looked up by the name "utf-8", which resolves to standard UTF-8.
                ' GetBytes writes no byte order mark, so the count is the text alone.
                Dim encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding("utf-8")
                Bytes = encoding.GetBytes(strValue)
                ' The limit is inclusive: a byte length equal to intCapacity passes.
                If Not Bytes Is Nothing AndAlso Bytes.Length > intCapacity Then
                    ' Among the shown code, ErrorStatus is set only here, and it is not cleared
                    ' when the check passes. So after a length failure it keeps the MaxLength
                    ' status until something else overwrites it.
                    ErrorStatus = Constant.Fixed.Err_Status.MaxLength
                    Return False
                End If
            End If
            ' Both the empty case and a byte count within the limit end here with success.
            Return True
        End Function
#End Region

    End Class
End Namespace
