' Validates an authentication counter record read from a device against the UI definition object
' that describes the allowed values. Fields are compared one at a time through chkDefineItem in a
' fixed order: AuthNo, UserType, then five counter lists. At the first rejection, the method
' stores which item failed in ErrorItem_AUTH_COUNTER. For a list element, it also stores the
' element index in ErrorArrayPoint. It then returns False. Callers read those values after a False
' result to report the failing item.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace Define.Valid.UserAuth
''' <summary>
''' Exposes only a Shared overload of Valid, so it is called as AuthCounter.Valid without creating
''' an instance.
''' </summary>
Public Class AuthCounter
    Inherits CommonCheck

    '------------------------------------------------------------------------------
    '@Brief    Do Valid method
    '@Param    (Input) objCheckObject    Datam object used in actual device
    '@Param    (Input) objDefObject      Object of setting data by UI
    '@Return   True    : succeeded in validation
    '          False   : failed in validation
    '------------------------------------------------------------------------------
    Overloads Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter, _
                                    ByVal objDefObject As Objects.Auth.CAuthCounter) As Boolean

        ' The order of the checks decides which error item is reported when several fields are
        ' wrong, because only the first failure is recorded before returning.
        With objCheckObject
            ' AuthNo and UserType are scalar fields compared directly with their definitions; each
            ' maps to its own AUTH_COUNTER item.
            If chkDefineItem(.AuthNo, objDefObject.AuthNo) = False Then
                ErrorItem_AUTH_COUNTER = AUTH_COUNTER.AuthNo
                Return (False)
            End If

            If chkDefineItem(.UserType, objDefObject.UserType) = False Then
                ErrorItem_AUTH_COUNTER = AUTH_COUNTER.UserType
                Return (False)
            End If

            ' A missing device list is treated as an empty one: the literal "0" is compared with
            ' the definition's ArraySize, so this passes only if the defined size accepts zero
            ' elements.
            If .TotalCounterList Is Nothing Then
                If chkDefineItem("0", objDefObject.TotalCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalCounterList_ArraySize
                    Return (False)
                End If
            Else
                ' The element count is converted to text to match the string form used for the
                ' empty case, for example a device list of 3 counters is checked as "3" against
                ' ArraySize.
                If chkDefineItem(.TotalCounterList.Count.ToString, objDefObject.TotalCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalCounterList_ArraySize
                    Return (False)
                End If

                ' Every element is checked against the single Counter definition, so one rule set
                ' applies to all positions; for an empty but non-null list the loop body does not
                ' run.
                For intCnt As Integer = 0 To .TotalCounterList.Count - 1
                    If chkDefineItem(.TotalCounterList(intCnt).CounterType, objDefObject.TotalCounterList.Counter.CounterType) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalCounterList_TotalCounter_CounterType
                        ' ErrorArrayPoint is assigned only for element failures; after a size or
                        ' scalar failure it keeps whatever value it held before, so it is
                        ' meaningful only alongside the element error items.
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                    ' Count is checked after CounterType, so when both are invalid in the same
                    ' element the CounterType item is the one reported.
                    If chkDefineItem(.TotalCounterList(intCnt).Count, objDefObject.TotalCounterList.Counter.Count) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalCounterList_TotalCounter_Count
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                Next
            End If

            ' Copy counters follow the same pattern as the total list: null treated as size zero,
            ' then the size check, then each element's CounterType and Count.
            If .CopyCounterList Is Nothing Then
                If chkDefineItem("0", objDefObject.CopyCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.CopyCounterList_ArraySize
                    Return (False)
                End If
            Else
                If chkDefineItem(.CopyCounterList.Count.ToString, objDefObject.CopyCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.CopyCounterList_ArraySize
                    Return (False)
                End If

                For intCnt As Integer = 0 To .CopyCounterList.Count - 1
                    If chkDefineItem(.CopyCounterList(intCnt).CounterType, objDefObject.CopyCounterList.Counter.CounterType) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.CopyCounterList_CopyCounter_CounterType
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                    If chkDefineItem(.CopyCounterList(intCnt).Count, objDefObject.CopyCounterList.Counter.Count) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.CopyCounterList_CopyCounter_Count
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                Next
            End If

            ' Print counters repeat the same null, size and per-element sequence, reporting the
            ' PrintCounterList items.
            If .PrintCounterList Is Nothing Then
                If chkDefineItem("0", objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.PrintCounterList_ArraySize
                    Return (False)
                End If
            Else
                If chkDefineItem(.PrintCounterList.Count.ToString, objDefObject.PrintCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.PrintCounterList_ArraySize
                    Return (False)
                End If

                For intCnt As Integer = 0 To .PrintCounterList.Count - 1
                    If chkDefineItem(.PrintCounterList(intCnt).CounterType, objDefObject.PrintCounterList.Counter.CounterType) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.PrintCounterList_PrintCounter_CounterType
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                    If chkDefineItem(.PrintCounterList(intCnt).Count, objDefObject.PrintCounterList.Counter.Count) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.PrintCounterList_PrintCounter_Count
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                Next
            End If

            ' Scan/fax counters repeat the same sequence, reporting the ScanFaxCounterList items.
            If .ScanFaxCounterList Is Nothing Then
                If chkDefineItem("0", objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.ScanFaxCounterList_ArraySize
                    Return (False)
                End If
            Else
                If chkDefineItem(.ScanFaxCounterList.Count.ToString, objDefObject.ScanFaxCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.ScanFaxCounterList_ArraySize
                    Return (False)
                End If

                For intCnt As Integer = 0 To .ScanFaxCounterList.Count - 1
                    If chkDefineItem(.ScanFaxCounterList(intCnt).CounterType, objDefObject.ScanFaxCounterList.Counter.CounterType) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.ScanFaxCounterList_ScanFaxCounter_CounterType
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                    If chkDefineItem(.ScanFaxCounterList(intCnt).Count, objDefObject.ScanFaxCounterList.Counter.Count) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.ScanFaxCounterList_ScanFaxCounter_Count
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                Next
            End If

            ' This list differs from the other four: its elements carry a SizeCode instead of a
            ' CounterType, and the element definition comes from SizeCounter rather than Counter.
            If .TotalSizeCounterList Is Nothing Then
                If chkDefineItem("0", objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalSizeCounterList_ArraySize
                    Return (False)
                End If
            Else
                If chkDefineItem(.TotalSizeCounterList.Count.ToString, objDefObject.TotalSizeCounterList.ArraySize) = False Then
                    ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalSizeCounterList_ArraySize
                    Return (False)
                End If

                For intCnt As Integer = 0 To .TotalSizeCounterList.Count - 1
                    If chkDefineItem(.TotalSizeCounterList(intCnt).SizeCode, objDefObject.TotalSizeCounterList.SizeCounter.SizeCode) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                    If chkDefineItem(.TotalSizeCounterList(intCnt).Count, objDefObject.TotalSizeCounterList.SizeCounter.Count) = False Then
                        ErrorItem_AUTH_COUNTER = AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count
                        ErrorArrayPoint = intCnt
                        Return (False)
                    End If
                Next
            End If

        End With

        ' Reached only when both scalar fields and every element of all five lists passed; neither
        ' error variable is reset on this path.
        Return (True)

    End Function
End Class
End Namespace
