' Clears the address data held in three collections (abbreviations, group abbreviations and
' program keys) back to defaults, and sets each cleared entry's edit flag by comparing it with a
' parallel original collection matched by position. AllClear calls one helper per collection; the
' three helpers apply the same rules, and their shared index counter ties each edited item to the
' original item at the same index. A separate routine converts the SMB host name to upper case in
' place. All members are shared and keep no state between calls.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

Namespace Utility
Public Class CAddressSetting

    ''' <summary>オールクリア</summary>
    ''' <param name="objAddress">オールクリア後Address</param>
    ''' <param name="objOriginalAddress">Address</param>
    ''' <remarks>オールクリア</remarks>
    Public Shared Sub AllClear(ByVal objAddress As CAddress, ByVal objOriginalAddress As CAddress)
        '各コレクションのオールクリア
        AllClearAbbr(objAddress.AbbrCollection, objOriginalAddress.AbbrCollection)
        AllClearGroupAbbr(objAddress.GroupAbbrCollection, objOriginalAddress.GroupAbbrCollection)
        AllClearProgramKey(objAddress.ProgramKeyCollection, objOriginalAddress.ProgramKeyCollection)
    End Sub
    ''' <summary>
    ''' Walks the edited collection by position and reads the original collection at the same index,
    ''' so the original must hold at least as many items. Items that are neither in error nor
    ''' registered are left unchanged.
    ''' </summary>
    Private Shared Sub AllClearAbbr(ByVal objAbbrCollection As CAbbrCollection, ByVal objAbbrOriginalCollection As CAbbrCollection)
        Dim iCount As Integer = 0
        Dim objAbbr As Address.CAbbr

        For Each objAbbr In objAbbrCollection
            With objAbbr
                'エラールールの場合
                If .IsError Then
                    .SetDefault(False)   'デフォルト設定
                    ' An item in error is always reset. If the original item at this index was
                    ' registered, clearing it is a change (Modify). If it was not, the cleared
                    ' item matches the original empty state (NoEdit).
                    If objAbbrOriginalCollection.Item(iCount).IsEntry Then
                        .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    Else
                        .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                    End If
                ElseIf .IsEntry Then
                    ' The Select below reads EditFlag as it stands after SetDefault has run.
                    .SetDefault(False)   'デフォルト設定
                    'デフォルト設定後のデータが編集元データ情報と一致している場合は編集フラグをNoEditに、一致していない場合は整合性を取る
                    Select Case .EditFlag
                        '元データがAddの場合
                        Case Common.CEnumDefine.EEditFlag.Add
                            ' An item added in this edit session returns to the unregistered state
                            ' it started from, so it counts as unedited. For example, Add becomes
                            ' NoEdit, while NoEdit or Modify both become Modify.
                            .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                        '元データがAdd以外の場合
                        Case Else
                            .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    End Select
                End If
            End With
            ' The counter advances for every item, including skipped ones, so it stays aligned
            ' with the original collection.
            iCount += 1
        Next
    End Sub
    ''' <summary>
    ''' Uses the same reset and flag rules as AllClearAbbr, applied to group abbreviations.
    ''' </summary>
    Private Shared Sub AllClearGroupAbbr(ByVal objGroupAbbrCollection As CGroupAbbrCollection, ByVal objGroupAbbrOriginalCollection As CGroupAbbrCollection)
        Dim iCount As Integer = 0
        Dim objGroupAbbr As Address.CGroupAbbr

        For Each objGroupAbbr In objGroupAbbrCollection
            With objGroupAbbr
                'エラールールの場合
                If .IsError Then
                    .SetDefault(False)   'デフォルト設定
                    If objGroupAbbrOriginalCollection.Item(iCount).IsEntry Then
                        .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    Else
                        .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                    End If
                ElseIf .IsEntry Then
                    .SetDefault(False)   'デフォルト設定
                    'デフォルト設定後のデータが編集元データ情報と一致している場合は編集フラグをNoEditに、一致していない場合は整合性を取る
                    Select Case .EditFlag
                        '元データがAddの場合
                        Case Common.CEnumDefine.EEditFlag.Add
                            .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                            '元データがAdd以外の場合
                        Case Else
                            .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    End Select
                End If
            End With
            iCount += 1
        Next
    End Sub
    ''' <summary>
    ''' Uses the same reset and flag rules as AllClearAbbr, applied to program keys.
    ''' </summary>
    Private Shared Sub AllClearProgramKey(ByVal objProgramKeyCollection As CProgramKeyCollection, ByVal objProgramKeyOriginalCollection As CProgramKeyCollection)
        Dim iCount As Integer = 0
        Dim objProgramKey As Address.CProgramKey

        For Each objProgramKey In objProgramKeyCollection
            With objProgramKey
                'エラールールの場合
                If .IsError Then
                    .SetDefault(False)   'デフォルト設定
                    If objProgramKeyOriginalCollection.Item(iCount).IsEntry Then
                        .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    Else
                        .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                    End If
                ElseIf .IsEntry Then
                    .SetDefault(False)   'デフォルト設定
                    'デフォルト設定後のデータが編集元データ情報と一致している場合は編集フラグをNoEditに、一致していない場合は整合性を取る
                    Select Case .EditFlag
                        '元データがAddの場合
                        Case Common.CEnumDefine.EEditFlag.Add
                            .EditFlag = Common.CEnumDefine.EEditFlag.NoEdit
                            '元データがAdd以外の場合
                        Case Else
                            .EditFlag = Common.CEnumDefine.EEditFlag.Modify
                    End Select
                End If
            End With
            iCount += 1
        Next
    End Sub


    ''' <summary>
    ''' Rewrites the SMB host in place with its upper-case form, as produced by
    ''' CStringUtil.ConvertToUpper.
    ''' </summary>
    Public Shared Sub UpdateSmbData(ByVal oAddressinfo As CAddressInfo)
        oAddressinfo.SmbMode.Host = CStringUtil.ConvertToUpper(oAddressinfo.SmbMode.Host)
    End Sub

End Class
End Namespace
