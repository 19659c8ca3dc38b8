Namespace MainControl
    Public Class CConvertUtil

#Region "CDeviceManagementInfo"

        ''' <summary>
        ''' The fields are copied one by one. source, its AdminInfo and its OpenApiInfo must not be
        ''' Nothing.
        ''' </summary>
        Public Shared Function ConvertDeviceManagementInfo(ByVal source As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) _
         As v4.BackupV511s.MfpData.DeviceManagement.CBackupDeviceManagementInfo
            ' A new backup object is filled field by field, and any of its members not assigned
            ' below keep whatever its constructor gives them. Its AdminInfo and OpenApiInfo are
            ' written into rather than replaced, so the constructor must create them, or the
            ' nested assignments below throw NullReferenceException.
            Dim target As New v4.BackupV511s.MfpData.DeviceManagement.CBackupDeviceManagementInfo
            target.AccessLimitOn = source.AccessLimitOn
            ' AccessPermissionList must not be Nothing here. The helper returns Nothing for it,
            ' and Copy would then be called on Nothing.
            target.AccessPermissionList = convertAccessPermessionList(source.AccessPermissionList).Copy
            ' Only Password is taken from AdminInfo, and the other members of the target's
            ' AdminInfo stay as constructed.
            target.AdminInfo.Password = source.AdminInfo.Password
            target.FWVersion = source.FWVersion
            target.GroupName = source.GroupName
            target.HostAddress = source.HostAddress
            target.IsLocalFileManagement = source.IsLocalFileManagement
            target.IsSelected1 = source.IsSelected1
            target.IsSelected2 = source.IsSelected2
            target.KeyIndex = source.KeyIndex
            ' A Nothing load config list stays Nothing in the backup.
            target.LoadConfigList = convertLoadConfigList(source.LoadConfigList)
            target.LocalFileName = source.LocalFileName
            target.MacAddress = source.MacAddress
            target.MarketArea = source.MarketArea
            target.ModelName = source.ModelName
            ' The OpenApiInfo values are copied member by member onto the target's own OpenApiInfo
            ' object instead of assigning the source object itself.
            target.OpenApiInfo.IsConnected = source.OpenApiInfo.IsConnected
            target.OpenApiInfo.KMNetHttpdOpenAPiSslUri = source.OpenApiInfo.KMNetHttpdOpenAPiSslUri
            target.OpenApiInfo.KMNetHttpdOpenAPiUri = source.OpenApiInfo.KMNetHttpdOpenAPiUri
            target.OpenApiInfo.OpenApiPassword = source.OpenApiInfo.OpenApiPassword
            target.OpenApiInfo.OpenApiUserName = source.OpenApiInfo.OpenApiUserName
            target.OpenApiInfo.Port = source.OpenApiInfo.Port
            target.OpenApiInfo.SaveOpenApiUserPassword = source.OpenApiInfo.SaveOpenApiUserPassword
            target.OpenApiInfo.SSLOn = source.OpenApiInfo.SSLOn
            target.OpenApiInfo.SslPort = source.OpenApiInfo.SslPort
            target.OpenApiInfo.Port = source.OpenApiInfo.Port
            target.RegisterName = source.RegisterName
            target.ShowOnList = source.ShowOnList
            target.Status = source.Status
            target.SysName = source.SysName
            target.SysObjectId = source.SysObjectId
            ' The source is only read here, and the caller gets the new object.
            Return target
        End Function

        ''' <summary>
        ''' Builds a new v4 collection holding a new CAccessPermission for each source entry, so the
        ''' result holds no reference to the source items. A Nothing source gives Nothing, which the
        ''' caller does not guard against.
        ''' </summary>
        Private Shared Function convertAccessPermessionList(ByVal sourceList As v2.Plugin.InterfaceDefine.DeviceManagement.CAccessPermissionCollection) _
         As v4.BackupV511s.MfpData.DeviceManagement.CAccessPermissionCollection
            If sourceList Is Nothing Then
                Return Nothing
            End If
            Dim targetList As New v4.BackupV511s.MfpData.DeviceManagement.CAccessPermissionCollection
            Dim targetItem As v4.BackupV511s.MfpData.DeviceManagement.CAccessPermission
            ' The order is kept, and an empty source gives an empty list.
            For i As Integer = 0 To sourceList.Count - 1
                targetItem = New v4.BackupV511s.MfpData.DeviceManagement.CAccessPermission
                ' Enums are mapped by member name, not by number. A source name that is missing in
                ' EFunction makes Enum.Parse throw ArgumentException.
                targetItem.FunctionKind = [Enum].Parse(GetType(v4.BackupV511s.MfpData.DeviceManagement.CEnumDefine.EFunction),
                 sourceList.Item(i).FunctionKind.ToString)
                targetItem.HavePermission = sourceList.Item(i).HavePermission
                targetList.Add(targetItem)
            Next
            Return targetList
        End Function

        ''' <summary>
        ''' Works like convertAccessPermessionList, but for load settings. Nothing in gives Nothing
        ''' out, and each entry is rebuilt as a new CLoadConfig in source order.
        ''' </summary>
        Private Shared Function convertLoadConfigList(ByVal sourceList As v2.Plugin.InterfaceDefine.DeviceManagement.CLoadConfigCollection) _
         As v4.BackupV511s.MfpData.DeviceManagement.CLoadConfigCollection
            If sourceList Is Nothing Then Return Nothing
            Dim targetList As New v4.BackupV511s.MfpData.DeviceManagement.CLoadConfigCollection
            Dim targetItem As v4.BackupV511s.MfpData.DeviceManagement.CLoadConfig
            For i As Integer = 0 To sourceList.Count - 1
                targetItem = New v4.BackupV511s.MfpData.DeviceManagement.CLoadConfig
                ' FunctionKind uses the same by-name mapping into EFunction, and an unknown name
                ' throws the same ArgumentException.
                targetItem.FunctionKind = [Enum].Parse(GetType(v4.BackupV511s.MfpData.DeviceManagement.CEnumDefine.EFunction),
                 sourceList.Item(i).FunctionKind.ToString)
                targetItem.CanOperate = sourceList.Item(i).CanOperate
                targetItem.DoLoad = sourceList.Item(i).DoLoad
                targetItem.DoWrite = sourceList.Item(i).DoWrite
                ' The date is assigned directly, with no conversion.
                targetItem.LastAccessDate = sourceList.Item(i).LastAccessDate
                ' LoadOption is mapped by name into ELoadOption in the same way.
                targetItem.LoadOption = [Enum].Parse(GetType(v4.BackupV511s.MfpData.DeviceManagement.CEnumDefine.ELoadOption),
                 sourceList.Item(i).LoadOption.ToString)
                targetList.Add(targetItem)
            Next
            Return targetList
        End Function

#End Region

    End Class
End Namespace
