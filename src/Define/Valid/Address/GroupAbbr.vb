' Validates a group-abbreviation object against its definition object field by field, using the
' inherited chkDefineItem. Checks run in a fixed order: the number, the name, the list size, then
' each list entry, and the first failure ends the run. Before returning False it records which
' item failed in Validater.ErrorItem_GROUP_ABBR, and for a list entry also its index in
' Validater.ErrorArrayPoint.
Namespace Define.Valid.Address
Public Class GroupAbbr
    Inherits Check.CommonCheck

    Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.Address.CGroupAbbr, ByVal objDefObject As Plugin.CtrPh10Plugin.Define.Objects.Address.CGroupAbbr) As Boolean

        With objCheckObject
            If Not chkDefineItem(.GroupAbbrNo, objDefObject.GroupAbbrNo) Then
                Validater.ErrorItem_GROUP_ABBR = Constant.Fixed.GROUP_ABBR.GroupAbbrNo
                Return False
            End If
            If Not chkDefineItem(.Name, objDefObject.Name) Then
                Validater.ErrorItem_GROUP_ABBR = Constant.Fixed.GROUP_ABBR.Name
                Return False
            End If
            ' A Nothing list is checked as if it had zero entries.
            If .AbbrNoList Is Nothing Then
                If Not chkDefineItem("0", objDefObject.AbbrNoList.ArraySize) Then
                    Validater.ErrorItem_GROUP_ABBR = Constant.Fixed.GROUP_ABBR.AbbrNoList_ArraySize
                    Return False
                End If
            Else
                If Not chkDefineItem(.AbbrNoList.Count.ToString, objDefObject.AbbrNoList.ArraySize) Then
                    Validater.ErrorItem_GROUP_ABBR = Constant.Fixed.GROUP_ABBR.AbbrNoList_ArraySize
                    Return False
                Else
                    ' Entries are checked only after the count has matched ArraySize.
                    For i As Integer = 0 To .AbbrNoList.Count - 1
                        If Not chkDefineItem(.AbbrNoList.Item(i), objDefObject.AbbrNoList.AbbrNo) Then
                            Validater.ErrorItem_GROUP_ABBR = Constant.Fixed.GROUP_ABBR.AbbrNoList_AbbrNo
                            Validater.ErrorArrayPoint = i
                            Return False
                        End If
                    Next
                End If
            End If
        End With

        Return True
    End Function

End Class
End Namespace
