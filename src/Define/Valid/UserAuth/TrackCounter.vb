' Validates one user's track counter data from the device against a definition object, field by
' field, and stops at the first field that does not match. Every comparison goes through
' chkDefineItem, which returns False on a mismatch. On failure the method records the failing
' field in ErrorItem_TRACK_COUNTER, and for list entries also the entry index in ErrorArrayPoint,
' then returns False. The checks run in a fixed order: counter type and ID first, then the Total,
' Copy, Print, ScanFax and TotalSize lists, so the reported field is always the earliest failing
' one.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant

Namespace Define.Valid.UserAuth
''' <summary>
''' The class holds no fields; results go back through the Boolean return value and the shared error
''' fields ErrorItem_TRACK_COUNTER and ErrorArrayPoint.
''' </summary>
Public Class TrackCounter
    Inherits CommonCheck

    ''' <summary>
    ''' objCheckObject carries the values read from the device and objDefObject the allowed values
    ''' for each field. Each of the five lists is handled the same way: a missing list is checked as
    ''' length zero, otherwise its length is checked first and then the two fields of each entry.
    ''' </summary>
    Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter, _
                                 ByVal objDefObject As Define.Objects.Auth.CTrackCounter) As Boolean

        With objCheckObject
            'カウンター（種類）
            If chkDefineItem(.TrackType, objDefObject.TrackType) = False Then
                ' Header fields fail without writing ErrorArrayPoint; only the per-entry checks
                ' below set it.
                ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TrackType
                Return False
            End If

            'カウンター（ＩＤ）
            If chkDefineItem(.TrackID, objDefObject.TrackID) = False Then
                ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TrackID
                Return False
            End If

            'TotalCounterList
            If .TotalCounterList Is Nothing = True Then

                '定義に”0”が無ければx
                If chkDefineItem("0", objDefObject.TotalCounterList.ArraySize) = False Then
                    ' A missing list is treated as a list of length zero: the text "0" is checked
                    ' against the allowed ArraySize, so a definition that does not allow 0 rejects
                    ' a device object without this list.
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalCounterList_ArraySize
                    Return False
                End If

            Else

                'TotalCounterListの数をチェック
                If chkDefineItem(.TotalCounterList.Count.ToString, objDefObject.TotalCounterList.ArraySize) = False Then
                    ' The count is passed as text, the same form as the "0" used for a missing
                    ' list; for example, a list of 3 entries is checked as "3" against ArraySize.
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalCounterList_ArraySize
                    Return False
                End If

                'TotalCounterListのTotalCounter部分をチェック
                For cnt As Integer = 0 To .TotalCounterList.Count - 1

                    'TotalCounterListのTotalCounter.種類
                    If chkDefineItem(.TotalCounterList(cnt).CounterType, objDefObject.TotalCounterList.Counter.CounterType) = False Then
                        ' Every entry is checked against the single Counter definition of the
                        ' list, so all entries share the same allowed types and counts. The
                        ' recorded index is zero-based: if the third entry fails, ErrorArrayPoint
                        ' becomes 2.
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalCounterList_TotalCounter_CounterType
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                    'TotalCounterListのTotalCounter.数
                    If chkDefineItem(.TotalCounterList(cnt).Count, objDefObject.TotalCounterList.Counter.Count) = False Then
                        ' For each entry the type is checked before the count, so an entry wrong
                        ' in both fields is reported as a CounterType error.
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalCounterList_TotalCounter_Count
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                Next

            End If

            'CopyCounterList
            If .CopyCounterList Is Nothing = True Then

                '定義に”0”が無ければx
                If chkDefineItem("0", objDefObject.CopyCounterList.ArraySize) = False Then
                    ' The Copy, Print and ScanFax lists repeat the TotalCounterList checks, each
                    ' reporting its own set of error codes.
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.CopyCounterList_ArraySize
                    Return False
                End If

            Else

                'CopyCounterListの数をチェック
                If chkDefineItem(.CopyCounterList.Count.ToString, objDefObject.CopyCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.CopyCounterList_ArraySize
                    Return False
                End If

                'CopyCounterListのCopyCounter部分をチェック
                For cnt As Integer = 0 To .CopyCounterList.Count - 1

                    'CopyCounterListのCopyCounter.種類
                    If chkDefineItem(.CopyCounterList(cnt).CounterType, objDefObject.CopyCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.CopyCounterList_CopyCounter_CounterType
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                    'CopyCounterListのCopyCounter.数
                    If chkDefineItem(.CopyCounterList(cnt).Count, objDefObject.CopyCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.CopyCounterList_CopyCounter_Count
                        ErrorArrayPoint = cnt
                        Return False
                    End If
                Next

            End If

            'PrintCounterList
            If .PrintCounterList Is Nothing = True Then

                '定義に”0”が無ければx
                If chkDefineItem("0", objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.PrintCounterList_ArraySize
                    Return False
                End If

            Else
                'PrintCounterListの数をチェック
                If chkDefineItem(.PrintCounterList.Count.ToString, objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.PrintCounterList_ArraySize
                    Return False
                End If

                'PrintCounterListのPrintCounter部分をチェック
                For cnt As Integer = 0 To .PrintCounterList.Count - 1

                    'PrintCounterListのPrintCounter.種類
                    If chkDefineItem(.PrintCounterList(cnt).CounterType, objDefObject.PrintCounterList.Counter.CounterType) = False Then
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.PrintCounterList_PrintCounter_CounterType
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                    'PrintCounterListのPrintCounter.数
                    If chkDefineItem(.PrintCounterList(cnt).Count, objDefObject.PrintCounterList.Counter.Count) = False Then
                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.PrintCounterList_PrintCounter_Count
                        ErrorArrayPoint = cnt
                        Return False
                    End If
                Next

            End If

            'ScanFaxCounterList
            If .ScanFaxCounterList Is Nothing = True Then

                '定義に”0”が無ければx
                If chkDefineItem("0", objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                End If

            Else

                'ScanFaxCounterListの数をチェック
                If chkDefineItem(.ScanFaxCounterList.Count.ToString, objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.ScanFaxCounterList_ArraySize
                    Return False
                End If

                'ScanFaxCounterListのScanFaxCounter部分をチェック
                For cnt As Integer = 0 To .ScanFaxCounterList.Count - 1

                    'ScanFaxCounterListのScanFaxCounter.種類
                    If chkDefineItem(.ScanFaxCounterList(cnt).CounterType, _
                                     objDefObject.ScanFaxCounterList.Counter.CounterType) = False Then

                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.ScanFaxCounterList_ScanFaxCounter_CounterType
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                    'ScanFaxCounterListのScanFaxCounter.数
                    If chkDefineItem(.ScanFaxCounterList(cnt).Count, _
                                     objDefObject.ScanFaxCounterList.Counter.Count) = False Then

                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.ScanFaxCounterList_ScanFaxCounter_Count
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                Next

            End If

            'TotalSizeCounterList
            If .TotalSizeCounterList Is Nothing = True Then

                '定義に”0”が無ければx
                If chkDefineItem("0", objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ' TotalSizeCounterList entries carry a SizeCode instead of a CounterType, and
                    ' they are checked against the SizeCounter definition rather than Counter.
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                End If

            Else

                'TotalSizeCounterListの数をチェック
                If chkDefineItem(.TotalSizeCounterList.Count.ToString, objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ' As with the other lists, the length check runs before the entry loop, so a
                    ' list with both a wrong length and bad entries reports only the length error.
                    ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalSizeCounterList_ArraySize
                    Return False
                End If

                'TotalSizeCounterListのSizeCounter部分をチェック
                For cnt As Integer = 0 To .TotalSizeCounterList.Count - 1

                    'TotalSizeCounterListのSizeCounter.サイズコード
                    If chkDefineItem(.TotalSizeCounterList(cnt).SizeCode, _
                                     objDefObject.TotalSizeCounterList.SizeCounter.SizeCode) = False Then

                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                    'TotalSizeCounterListのSizeCounter.数
                    If chkDefineItem(.TotalSizeCounterList(cnt).Count, _
                                     objDefObject.TotalSizeCounterList.SizeCounter.Count) = False Then

                        ErrorItem_TRACK_COUNTER = Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count
                        ErrorArrayPoint = cnt
                        Return False
                    End If

                Next

            End If

        End With

        ' This method never resets the error fields, so their values only describe a failure when
        ' Valid has returned False.
        Return True

    End Function

End Class
End Namespace
