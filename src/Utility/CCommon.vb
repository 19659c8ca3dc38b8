' Device-data-wide helpers that pass work to the per-area utility classes. One fills the default
' collections. One runs track and then user validation against reference collections taken from
' the device info. One compares fixed entries with newly created and defaulted objects and shows a
' message box on any mismatch.
Namespace Utility
Public Class CCommon

  ''' <summary>
  ''' Only the program keys also receive the device info; tracks, users and admin settings are
  ''' defaulted from their own data.
  ''' </summary>
  Public Shared Sub SettingDefaultCollection(ByRef objDeviceData As DataObjectV511s.Device.CDeviceData, _
                                                    ByVal objMyDeviceInfo As DataObjectV511s.CDevice)
    With objDeviceData
      CProgramKey.SettingDefaultCollection(.Address.ProgramKeyCollection, objMyDeviceInfo)
      CTrack.SettingDefaultCollection(.Authentication.TrackCollection)
      CUser.SettingDefaultCollection(.Authentication.UserCollection)
      CAdmin.SettingDefaultCollection(.DeviceAdminSetting)
    End With

  End Sub

  ''' <summary>
  ''' Tracks are validated before users. The user pass gets the same track collection, the security
  ''' setting and a visibility flag from CUser.IsVisibleTrackSetting. Both passes compare against
  ''' collections in objDeviceInfo.DeviceDataB02.
  ''' </summary>
  Public Shared Sub AllValidator(ByRef objDeviceData As DataObjectV511s.Device.CDeviceData, _
                                 ByVal objDeviceInfo As DataObjectV511s.CDevice)
    With objDeviceData
      CTrack.AllValidator(.Authentication.AuthSetting, _
                          .DeviceAdminSetting.PermanentSetting.Security, _
                          .Authentication.TrackCollection, _
                          objDeviceInfo.DeviceDataB02.Authentication.TrackCollection)
      CUser.AllValidator(.Authentication.AuthSetting, _
                        .DeviceAdminSetting.PermanentSetting.Security, _
                        .Authentication.TrackCollection, _
                        CUser.IsVisibleTrackSetting(objDeviceInfo), _
                        .Authentication.UserCollection, _
                        objDeviceInfo.DeviceDataB02.Authentication.UserCollection, _
                        .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)

    End With
  End Sub
  ''' <summary>
  ''' Expects entries at index 1999 in the abbreviation collection and at 99 in the group and
  ''' program key collections. The number and EditFlag are copied over first, so Equals compares
  ''' only the remaining fields, once after construction and again after SetDefault(False).
  ''' </summary>
  Public Shared Sub CheckDefaultData(ByVal objDeviceData As DataObjectV511s.Device.CDeviceData)
    Dim objAbbr As New DataObjectV511s.Device.Address.CAbbr()
    With objDeviceData.Address.AbbrCollection
      Dim idx As Integer = 1999
      objAbbr.AbbrNo = .Item(idx).AbbrNo
      objAbbr.EditFlag = .Item(idx).EditFlag
      If Not objAbbr.Equals(.Item(idx)) Then
        MsgBox("CAbbrのNewメソッドで違います")
      End If
      objAbbr.SetDefault(False)
      If Not objAbbr.Equals(.Item(idx)) Then
        MsgBox("CAbbrのSetDefaultメソッドで違います")
      End If
    End With

    Dim objGroupAbbr As New DataObjectV511s.Device.Address.CGroupAbbr
    With objDeviceData.Address.GroupAbbrCollection
      Dim idx As Integer = 99
      objGroupAbbr.GroupAbbrNo = .Item(idx).GroupAbbrNo
      objGroupAbbr.EditFlag = .Item(idx).EditFlag
      If Not objGroupAbbr.Equals(.Item(idx)) Then
        MsgBox("CGroupAbbrのNewメソッドで違います")
      End If
      objGroupAbbr.SetDefault(False)
      If Not objGroupAbbr.Equals(.Item(idx)) Then
        MsgBox("CGroupAbbrのSetDefaultメソッドで違います")
      End If
    End With
    Dim objProgramKey As New DataObjectV511s.Device.Address.CProgramKey
    With objDeviceData.Address.ProgramKeyCollection
      Dim idx As Integer = 99
      objProgramKey.KeyNo = .Item(idx).KeyNo
      objProgramKey.EditFlag = .Item(idx).EditFlag
      If Not objProgramKey.Equals(.Item(idx)) Then
        MsgBox("CProgramKeyのNewメソッドで違います")
      End If
      objProgramKey.SetDefault(False)
      If Not objProgramKey.Equals(.Item(idx)) Then
        MsgBox("CProgramKeyのSetDefaultメソッドで違います")
      End If
    End With
  End Sub
End Class

End Namespace
