Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DevPermanent = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace Auth
   ''' <summary>
   ''' A department as the department dialog hands it to Utility.CTrack.Validator on OK, and the
   ''' flags the department list leaves after an add, an edit and a delete.
   ''' </summary>
   Public Class TrackTests

      ''' <summary>
      ''' Only TrackMode is set on this setting, to "Name"; the security object is passed as
      ''' constructed.
      ''' </summary>
      Private ReadOnly myAuthSetting As New DevUserAuth.CAuthSetting
      Private ReadOnly mySecurity As New DevPermanent.CSecurity

      Public Sub New()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         ' Loads the department rules the validator checks against. It relies on the definitions
         ' loaded just before.
         Validater.InitAuth_TrackSetting()
         myAuthSetting.TrackMode.TrackType = "Name"
      End Sub

      Private Shared Function NewTrack(ByVal strId As String, ByVal strName As String) As DevUserAuth.CTrackInfo
         Dim objTrack As New DevUserAuth.CTrackInfo
         ' Built with eNone, so any other flag after a call was set by the code under test.
         objTrack.EditFlag = CEnumDefine.EEditFlag.eNone
         objTrack.TrackSetting.TrackID = strId
         objTrack.TrackSetting.TrackName = strName
         Return objTrack
      End Function

      <Fact>
      Public Sub ANameAnotherDepartmentHoldsIsRefusedAndANewOneWithoutIdIsTaken()
         Dim objTracks As New DevUserAuth.CTrackInfoCollection
         objTracks.Add(NewTrack("1", "Sales"))
         Dim strError As String = ""
         Dim objTrack As DevUserAuth.CTrackInfo = NewTrack("2", "Sales")
         ' The department with ID "2" reuses "Sales", already held by ID "1". The call returns
         ' False, puts the error key into strError and flags the department eReplace.
         Assert.False(Utility.CTrack.Validator(myAuthSetting, mySecurity, objTrack, 1, objTracks, strError))
         Assert.Equal("ValidateError_TrackNameDuplicated", strError)
         Assert.Equal(CEnumDefine.EEditFlag.eReplace, objTrack.EditFlag)

         objTrack = NewTrack("", "Support")
         ' A department with an empty ID is accepted when its name is unused.
         Assert.True(Utility.CTrack.Validator(myAuthSetting, mySecurity, objTrack, 1, objTracks, strError))
      End Sub

      <Fact>
      Public Sub AddedEditedAndDeletedDepartmentsCarryTheirFlags()
         Dim objRead As New DevUserAuth.CTrackInfoCollection
         objRead.Add(NewTrack("1", "Sales"))
         objRead.Add(NewTrack("2", "Support"))
         objRead.Add(NewTrack("3", "Legal"))
         ' The read list and the edited list both pass through SettingDefaultCollection, as a load
         ' would leave them, before any flag is set by hand.
         Utility.CTrack.SettingDefaultCollection(objRead)
         Dim objEdited As New DevUserAuth.CTrackInfoCollection
         objEdited.Add(NewTrack("1", "Sales"))
         objEdited.Add(NewTrack("2", "Service"))
         objEdited.Add(NewTrack("3", "Legal"))
         Utility.CTrack.SettingDefaultCollection(objEdited)
         ' Index 2 is "Legal", marked for deletion by hand.
         objEdited(2).EditFlag = CEnumDefine.EEditFlag.eDelete
         ' Added after the defaults are applied, so it keeps eNone until AllValidator compares it.
         objEdited.Add(NewTrack("4", "Design"))

         ' AllValidator sets each edited department's flag from the comparison with the read list.
         Utility.CTrack.AllValidator(myAuthSetting, mySecurity, objEdited, objRead)

         ' Expected flags: unchanged "Sales" keeps eNone, ID 2 renamed to "Service" gets eUpdate,
         ' the delete flag survives, and ID 4, absent from the read list, gets eAdd.
         Assert.Equal(CEnumDefine.EEditFlag.eNone, objEdited(0).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.eUpdate, objEdited(1).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.eDelete, objEdited(2).EditFlag)
         Assert.Equal(CEnumDefine.EEditFlag.eAdd, objEdited(3).EditFlag)
      End Sub

   End Class
End Namespace
