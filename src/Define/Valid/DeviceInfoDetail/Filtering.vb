Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' フィルタリング有効チェッククラス
    ''' </summary>
    Public Class Filtering
        Inherits CommonCheck

        ''' <summary>
        ''' 指定されたファイルフォーマットオブジェクトに設定された値が定義に適合するかをチェックします。<br/>
        ''' </summary>
        ''' <param name="objCheckObject">ファイルフォーマットオブジェクト「Device.AdminSetting.Network.CIPFiltering」</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CIPFiltering, ByVal objDefObject As Objects.DeviceInfoDetail.CFiltering) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            ' Admission and Rejection are checked the same way, and both add to the one list
            ' cleared above. The result is False if either section fails.
            With objCheckObject
                ' Admission ranges are validated first, then Rejection ranges with the same steps.
                ' Each failed check calls setErrorItem with a FILTERING item specific to the
                ' section and field. Validation keeps going after a failure, so one call reports
                ' every failure it finds.
                With .Admission
                    '有効
                    If chkDefineItem(.Enable, objDefObject.Admission.Enable) = False Then
                        ' Enable and ArraySize errors are recorded without assigning
                        ' ErrorArrayPoint, unlike the per-range errors below, which set it to the
                        ' range index first.
                        setErrorItem(Constant.Fixed.FILTERING.Admission_Enable)
                    End If

                    ' A missing list is treated as zero ranges, so "0" must be allowed by the
                    ' defined ArraySize.
                    If .AddressRangeList Is Nothing = True Then
                        ' The count goes to chkDefineItem as text, the same form as count.ToString
                        ' below, so a missing list and an empty list are judged identically.
                        If chkDefineItem("0", objDefObject.Admission.AddressRangeList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_ArraySize)
                        End If
                    Else
                        '範囲設定数
                        Dim count As Integer = .AddressRangeList.Count
                        ' Individual ranges are inspected only when the count fits the definition.
                        ' A count mismatch gives one ArraySize error and no per-range errors.
                        If chkDefineItem(count.ToString, objDefObject.Admission.AddressRangeList.ArraySize) = False Then
                            ' A failed count ends this section here. For example, a list of three
                            ' ranges whose count the definition rejects yields one ArraySize
                            ' error, and none of its addresses are examined even if they are
                            ' malformed.
                            setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_ArraySize)
                        Else
                            ' Every check below runs on its own, so one range can record several
                            ' errors.
                            For i = 0 To .AddressRangeList.Count - 1
                                ' StartAddress and EndAddress are used with Replace and Split
                                ' below without a Nothing test, so every range object is expected
                                ' to carry both strings.
                                Dim objCheck As DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange = .AddressRangeList(i)
                                '開始アドレス
                                If chkDefineItem(objCheck.StartAddress, objDefObject.Admission.AddressRangeList.AddressRange.StartAddress) = False Then
                                    ' The index i goes into ErrorArrayPoint before each
                                    ' setErrorItem call for this range.
                                    Validater.ErrorArrayPoint = i
                                    ' This compares the value with its definition only. The
                                    ' pattern and order checks further down still run, so the same
                                    ' field of one range can appear more than once in ErrorLists.
                                    setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                                End If
                                '終了アドレス
                                If chkDefineItem(objCheck.EndAddress, objDefObject.Admission.AddressRangeList.AddressRange.EndAddress) = False Then
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                                End If

                                '開始、終了アドレスの書式チェック
                                If Trim(objCheck.StartAddress.Replace(".", "").Replace("0", "")) = "" AndAlso objCheck.EndAddress = "255.255.255.255" Then
                                    Validater.ErrorArrayPoint = i
                                    ' ErrorStatus is set to FormatPattern only for these format
                                    ' errors. The definition mismatches above and the order error
                                    ' below assign no ErrorStatus before setErrorItem.
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                                End If
                                ' Anchored by chkPattern, this allows only digits and dots, at
                                ' least one character. It does not count octets or their size, so
                                ' "1..2" passes here.
                                If chkPattern(objCheck.StartAddress, "[0-9.]+[0-9.]*") = False Then
                                    Validater.ErrorArrayPoint = i
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_StartAddress)
                                End If
                                ' The end address gets the same digits-and-dots test
                                ' independently, so a range with both addresses malformed records
                                ' two FormatPattern errors.
                                If chkPattern(objCheck.EndAddress, "[0-9.]+[0-9.]*") = False Then
                                    Validater.ErrorArrayPoint = i
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                                End If

                                ' The order comparison runs only when both addresses split into
                                ' exactly four parts and every part is numeric. An empty part such
                                ' as in "1..2.3" skips it.
                                Dim cutStart() As String = objCheck.StartAddress.Split(CChar("."))
                                ' Split keeps empty parts. "192.168.1." gives four parts with the
                                ' last one "", and "1.2.3.4.5" gives five parts; both skip the
                                ' order comparison.
                                Dim cutEnd() As String = objCheck.EndAddress.Split(CChar("."))

                                If cutStart.Length = 4 And cutEnd.Length = 4 Then
                                    Dim ipFlag As Boolean = True
                                    ' The loop exits at the first part that is not numeric in
                                    ' either address, and an empty part fails IsNumeric.
                                    For j = 0 To cutStart.Length - 1
                                        If Not IsNumeric(cutStart(j)) OrElse Not IsNumeric(cutEnd(j)) Then
                                            ipFlag = False
                                            Exit For
                                        End If
                                    Next

                                    If ipFlag Then
                                        ' The flag starts False, so it becomes True only when the
                                        ' loop finds the start below the end in some octet, or
                                        ' reaches the last octet with all octets equal.
                                        Dim ipBigFlag As Boolean = False
                                        For j = 0 To cutStart.Length - 1
                                            If CInt(cutStart(j)) < CInt(cutEnd(j)) Then
                                                ipBigFlag = True
                                                Exit For
                                            ElseIf CInt(cutStart(j)) > CInt(cutEnd(j)) Then
                                                ipBigFlag = False
                                                Exit For
                                            ElseIf j = cutStart.Length - 1 Then
                                                ' Reached only when all four octets are equal.
                                                ipBigFlag = True
                                            End If
                                        Next
                                        If ipBigFlag = False Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Constant.Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    End If
                End With

                ' Same checks as Admission, using the Rejection definitions and error items.
                With .Rejection
                    '有効
                    If chkDefineItem(.Enable, objDefObject.Rejection.Enable) = False Then
                        ' Rejection failures are recorded under the Rejection_ items of FILTERING,
                        ' so they stay distinguishable from Admission entries in the shared
                        ' ErrorLists.
                        setErrorItem(Constant.Fixed.FILTERING.Rejection_Enable)
                    End If
                    If .AddressRangeList Is Nothing = True Then
                        ' As with Admission, a missing Rejection list is judged as a count of "0"
                        ' against the Rejection ArraySize definition.
                        If chkDefineItem("0", objDefObject.Rejection.AddressRangeList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_ArraySize)
                        End If
                    Else
                        '範囲設定数
                        Dim count As Integer = .AddressRangeList.Count
                        ' Here too a count failure ends the Rejection checks with a single
                        ' ArraySize error and no per-range errors.
                        If chkDefineItem(count.ToString, objDefObject.Rejection.AddressRangeList.ArraySize) = False Then
                            setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_ArraySize)
                        Else
                            ' i restarts at 0, so ErrorArrayPoint values for Rejection errors
                            ' index the Rejection list, not a position counted across both
                            ' sections.
                            For i = 0 To .AddressRangeList.Count - 1
                                Dim objCheck As DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange = .AddressRangeList(i)
                                '開始アドレス
                                If chkDefineItem(objCheck.StartAddress, objDefObject.Rejection.AddressRangeList.AddressRange.StartAddress) = False Then
                                    ' Definition mismatches for Rejection ranges set only
                                    ' ErrorArrayPoint, as in Admission.
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_StartAddress)
                                End If
                                '終了アドレス
                                If chkDefineItem(objCheck.EndAddress, objDefObject.Rejection.AddressRangeList.AddressRange.EndAddress) = False Then
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                                End If
                                '開始、終了アドレスの書式チェック
                                If chkPattern(objCheck.StartAddress, "[0-9.]+[0-9.]*") = False Then
                                    Validater.ErrorArrayPoint = i
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_StartAddress)
                                End If
                                If chkPattern(objCheck.EndAddress, "[0-9.]+[0-9.]*") = False Then
                                    Validater.ErrorArrayPoint = i
                                    Validater.ErrorStatus = ERR_STATUS.FormatPattern
                                    setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                                End If

                                ' The order check below repeats the Admission logic: each address
                                ' must split into four numeric parts, and then octets are compared
                                ' from the first.
                                Dim cutStart() As String = objCheck.StartAddress.Split(CChar("."))
                                Dim cutEnd() As String = objCheck.EndAddress.Split(CChar("."))

                                ' And evaluates both lengths. The result is the same as AndAlso,
                                ' since neither side has effects.
                                If cutStart.Length = 4 And cutEnd.Length = 4 Then
                                    Dim ipFlag As Boolean = True
                                    For j = 0 To cutStart.Length - 1
                                        If Not IsNumeric(cutStart(j)) OrElse Not IsNumeric(cutEnd(j)) Then
                                            ipFlag = False
                                            Exit For
                                        End If
                                    Next

                                    If ipFlag Then
                                        Dim ipBigFlag As Boolean = False
                                        For j = 0 To cutStart.Length - 1
                                            If CInt(cutStart(j)) < CInt(cutEnd(j)) Then
                                                ipBigFlag = True
                                                Exit For
                                            ElseIf CInt(cutStart(j)) > CInt(cutEnd(j)) Then
                                                ipBigFlag = False
                                                Exit For
                                            ElseIf j = cutStart.Length - 1 Then
                                                ipBigFlag = True
                                            End If
                                        Next
                                        ' Only an inverted range reaches this error, because equal
                                        ' start and end set the flag True at the last octet.
                                        If ipBigFlag = False Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Constant.Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    End If
                End With
            End With


            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                ' False if any item in either section recorded an error.
                Return False
            Else
                ' True means neither section recorded any error. The ErrorLists entries stay in
                ' place after return until the next call clears them at its start.
                Return True
            End If
        End Function

        ''' <summary>
        ''' 指定された文字列に、指定された正規表現パターンが適合するかをチェックします。<br/>
        ''' </summary>
        ''' <param name="tgtVal">対象の文字列</param>
        ''' <param name="tgtPattern">チェックする正規表現パターン</param>
        ''' <returns>文字列が正規表現パターンに適合すればTrue。そうでなければFalse</returns>
        Private Shared Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean

            '正規表現インスタンス
            Dim objReg As System.Text.RegularExpressions.Match
            'チェック結果
            Dim chk As Boolean = False

            ' ^ and $ make the whole string match rather than a substring. tgtVal must not be
            ' Nothing, because Regex.Match rejects a null input.
            objReg = System.Text.RegularExpressions.Regex.Match(tgtVal, "^" & tgtPattern & "$")

            'パターンに適合するか
            chk = objReg.Success

            '結果を返す
            Return chk
        End Function
    End Class

End Namespace
