' Validates a list of refer-licence groups against its definition, first the list size and then
' each group's number, name and possible level. A missing list is checked as size "0". The
' per-group checks run only when the size check passes. Each group failure sets ErrorArrayPoint to
' the group's index before setErrorItem records a REFER_LICENCE constant. ErrorLists is cleared at
' the start, and True is returned only if it is still empty.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Namespace Define.Valid.DevicePermanentSetting
    Public Class ReferLicence : Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting, _
                                      ByVal objDefObject As Define.Objects.DevicePermanentSetting.CReferLicence) As Boolean

            ErrorLists.Clear()
            With objCheckObject
                ' A Nothing list is not an error by itself; it is checked as size "0", so whether
                ' it passes depends on the ArraySize definition.
                If .ReferLicenceGroupList Is Nothing Then
                    If chkDefineItem("0", objDefObject.ReferLicenceGroupList.ArraySize) = False Then
                        setErrorItem(REFER_LICENCE.ReferLicenceGroupList_ArraySize)
                    End If
                Else
                    ' Count is passed as text, the same form as the "0" above; a list of three
                    ' groups is checked as "3".
                    If chkDefineItem(.ReferLicenceGroupList.Count.ToString(), objDefObject.ReferLicenceGroupList.ArraySize) = False Then
                        setErrorItem(REFER_LICENCE.ReferLicenceGroupList_ArraySize)
                    Else
                        ' Groups are checked only after the size check passed, so a size mismatch
                        ' leaves every group unexamined. An empty list gives the range 0 To -1,
                        ' and the loop body never runs.
                        For i As Integer = 0 To (.ReferLicenceGroupList.Count - 1)
                            With .ReferLicenceGroupList.Item(i)
                                ' Every group is checked against the single ReferLicenceGroup
                                ' definition, so all groups share the same rules.
                                If chkDefineItem(.ReferGroupNo, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferGroupNo) = False Then
                                    ' ErrorArrayPoint is assigned only when a check fails, right
                                    ' before setErrorItem. For example, it holds 2 when the third
                                    ' group fails, and passing checks leave it unchanged.
                                    ErrorArrayPoint = i
                                    setErrorItem(REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupNo)
                                End If
                                If chkDefineItem(.ReferGroupName, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferGroupName) = False Then
                                    ErrorArrayPoint = i
                                    setErrorItem(REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferGroupName)
                                End If
                                If chkDefineItem(.ReferPossibleLevel, objDefObject.ReferLicenceGroupList.ReferLicenceGroup.ReferPossibleLevel) = False Then
                                    ErrorArrayPoint = i
                                    setErrorItem(REFER_LICENCE.ReferLicenceGroupList_ReferLicenceGroup_ReferPossibleLevel)
                                End If
                            End With
                        Next
                    End If
                End If

            End With

            ' A single failing field in any group is enough to make the whole list invalid.
            If ErrorLists.Count > 0 Then Return False

            Return True
        End Function
    End Class
End Namespace
