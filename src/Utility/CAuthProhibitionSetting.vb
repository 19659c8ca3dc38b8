' Supplies the option lists for the lock setting combo boxes on the authentication prohibition
' screen and passes edit and error checks through to the operation-level object. Each list
' function builds and returns a new ArrayList, so a caller can bind or change one list without
' affecting another. Most lists pair the value strings "False" and "True" with the localized
' Permission and Prohibition labels. The sender address list uses three named modes instead. The
' class keeps no state between calls.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
Public Class CAuthProhibitionSetting

    ''' <summary>
    ''' 優先ジョブ変更ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetPriorityJobChangeLockItemList() As ArrayList
        ' A new list is built on every call. CStr on a Boolean gives the strings "False" and
        ' "True", so those are the values stored in each item.
        Dim arrItems As New ArrayList
        With arrItems
            ' Permission is listed first, so index 0 holds the "False" value and index 1 holds the
            ' "True" value in every two-item list here.
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' ジョブ削除ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDeleteJobLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' アドレス帳チェックロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAddressLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' 拡大縮小ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetMagnificationLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' 送信元メールアドレス変更ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetFromAddressLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            ' Unlike the Boolean lists, this one stores the mode names "Allow", "FixedAdminAddr"
            ' and "PriorityUserAddr" as values. Whatever reads the selection must compare against
            ' these exact strings.
            .Add(New CComboBoxListItem("Allow", CResource.GetResource("Enabled", "", "")))
            .Add(New CComboBoxListItem("FixedAdminAddr", CResource.GetResource("Prohibition_AdminAddress", "", "")))
            .Add(New CComboBoxListItem("PriorityUserAddr", CResource.GetResource("Prohibition_UserAddress", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' 原稿画像合成ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetOverlayLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    ''' 認証データ登録・変更ロック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetAuthDataRegisterLockItemList() As ArrayList
        Dim arrItems As New ArrayList
        With arrItems
            .Add(New CComboBoxListItem(CStr(False), CResource.GetResource("Permission", "", "")))
            .Add(New CComboBoxListItem(CStr(True), CResource.GetResource("Prohibition", "", "")))
        End With
        Return arrItems
    End Function
    ''' <summary>
    '''  編集されているかどうかを返します。
    ''' </summary>
    ''' <returns>True：編集された項目がある、False：編集された項目がない</returns>
    ''' <remarks></remarks>
    Public Shared Function IsEdited(ByVal objOperationLevel As COperationLevel) As Boolean
        ' Forwards to the operation-level object, so the result reflects only that object's own
        ' tracking of edits.
        Return objOperationLevel.IsEdited()
    End Function

    ''' <summary>
    ''' Reports whether the operation-level object currently holds an invalid value. The check is
    ''' delegated the same way as IsEdited.
    ''' </summary>
    Public Shared Function IsError(ByVal objOperationLevel As COperationLevel) As Boolean
        Return objOperationLevel.IsError()
    End Function

End Class
End Namespace
