' Imports tracks for a device from a file and returns a message key, with an empty string meaning
' at least one imported track was authenticated. A v2 import runs first through the parent form,
' and its request and result are wrapped in V40 objects. When that reports ERROR, the file's
' device data is found by version key, converted to V511s, flattened into one hashtable per track
' and rerun through the V40 controller. On success those hashtables become CTrackInfo objects that
' CTrack.AuthTrack matches against the device's tracks before CTrack.ImportDataValidator runs;
' every other status maps to a fixed message key.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports V4DataObject = DRADEVIO.bt.psa.v4.DataObjectV511s
Imports V2DataObject = DRADEVIO.bt.psa.v2.DataObject
Imports DataObjectV23 = DRADEVIO.bt.psa.v2.DataObjectV23
Imports DataObjectV30 = DRADEVIO.bt.psa.v3.DataObjectV30
Imports DataObjectV31 = DRADEVIO.bt.psa.v3.DataObjectV31
Imports DataObjectV32 = DRADEVIO.bt.psa.v3.DataObjectV32
Imports FileImportLib = DRADEVIO.bt.psa.v2.Library.FileImportLib
Imports FileImportLibV40 = DRADEVIO.bt.psa.v3.Library.FileImportLibV40

Namespace GUI.Main.Controls
    Partial Public Class CFileAccess

#Region "IMPORT"

        ''' <summary>
        ''' Import Data from File
        ''' </summary>
        ''' <param name="objDeviceInfo">device Info</param>
        ''' <returns>error Message</returns>
        ''' <remarks></remarks>
        Public Function LoadTrackFromFile(ByRef objDeviceInfo As V4DataObject.CDevice) As String
            ' Receives the tracks rebuilt from the import result; it is created fresh only after
            ' both import stages have run, so it never holds tracks from an earlier call.
            Dim objImportedDeviceInfo As V4DataObject.CDevice
            ' Request for the first, v2 import pass; every setting must be in place before the
            ' import executes, because the same request is later wrapped by objRequestV40.
            Dim fileRequest As New FileImportLib.Data.CRequest
            Dim fileResult As FileImportLib.Data.CResult
            Dim objFileImportControllerV40 As FileImportLibV40.CFileImportController

            ' The V40 request and result start as wrappers around the v2 request and result; the
            ' request gains per-track hashtables only in the ERROR branch, and the result is
            ' replaced whenever the V40 controller runs.
            Dim objRequestV40 As New FileImportLibV40.Data.CRequest
            Dim objResultV40 As New FileImportLibV40.Data.CResult

            ' Returned as-is; it stays empty unless a status below sets a message key, so an empty
            ' return is the success signal for the caller.
            Dim srtMessageText As String = ""

            ' Created up front but executed only in the ERROR branch, and only when the version
            ' key is present.
            objFileImportControllerV40 = New FileImportLibV40.CFileImportController()

            ' The boolean argument is True only when the device's market area is exactly "Japan";
            ' any other value passes False.
            setCommonSetting(fileRequest.CommonSetting, (objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan"))

            With fileRequest.ImportLimitSetting
                ' ONLY_EMPTY together with LimitMaxRowCount caps the import at the number of empty
                ' track slots that CTrack.GetEmptyCount counts in the device's authentication
                ' data.
                .Limit = FileImportLib.Constant.Fixed.ELimit.ONLY_EMPTY
                .LimitMaxRowCount = CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
            End With

            fileRequest.ImportItem = FileImportLib.Constant.Fixed.EImportItem.Track

            With fileRequest.TrackRequestItems
                ' The key list sent with the request holds either passwords or names of the
                ' device's existing tracks, chosen by whether the parameter info treats this
                ' device's tracks as password-typed.
                .TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)
                If .TrackTypePassword = True Then
                    For Each objTrackInfo As _
                             V4DataObject.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                        ' Empty passwords and tracks marked DELETED are left out. For track A with
                        ' password "x", B with an empty password and C with password "y" but
                        ' flagged DELETED, the key list becomes just "x".
                        If Not objTrackInfo.TrackSetting.TrackPassword = "" And Not objTrackInfo.EditFlag = V4DataObject.Device.Common.CEnumDefine.EEditFlag.DELETED Then
                            .KeyList.Add(objTrackInfo.TrackSetting.TrackPassword)
                        End If
                    Next
                Else
                    For Each objTrackInfo As _
                            V4DataObject.Device.UserAuth.CTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                        ' Same filter as the password branch, applied to names: blank names and
                        ' DELETED tracks never reach the key list.
                        If Not objTrackInfo.TrackSetting.TrackName = "" And Not objTrackInfo.EditFlag = V4DataObject.Device.Common.CEnumDefine.EEditFlag.DELETED Then
                            .KeyList.Add(objTrackInfo.TrackSetting.TrackName)
                        End If
                    Next
                End If
            End With

            ' The device's own key is the version key; it is tested again after the ERROR branch,
            ' where a missing or empty key skips the V40 controller and forces FORMAT_ERROR.
            fileRequest.VersionKey = objDeviceInfo.Key()

            ' The parent form runs the v2 import; its result is the only source of device data for
            ' the version branches below.
            fileResult = myParentForm.FileImportExecute(fileRequest)

            ' Both wrappers must be set before the status switch, because objResultV40.Status, not
            ' fileResult, decides which path is taken.
            objRequestV40.SetV3DataObject(fileRequest)
            objResultV40.SetV3DataObject(fileResult)

            ' These empty device objects are used only for their Key() values, which identify the
            ' format version fileResult holds; their data is overwritten only in the branch that
            ' matches.
            Dim objV20DeviceData As New DataObjectV23.CDevice
            Dim objV40DeviceData_m41 As New DataObjectV41.CDevice
            Dim objV4DeviceData As New V4DataObject.CDevice
            Dim objV401DeviceData As New DataObjectV401.CDevice

            Dim objV345DeviceData As New DataObjectV345.CDevice
            Dim objV34DeviceData As New DataObjectV34.CDevice
            Dim objV322DeviceData As New DataObjectV322.CDevice
            Dim objV40DeviceData As New DataObjectV40.CDevice

            Dim objV32DeviceData As New DataObjectV32.CDevice
            Dim objV31DeviceData As New DataObjectV31.CDevice
            Dim objV30DeviceData As New DataObjectV30.CDevice

            ' Only ERROR and SUCCESS are acted on here; any other status, such as a cancel, falls
            ' through unchanged to the message mapping below.
            Select Case objResultV40.Status
                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR
                    'Version4　
                    If fileResult.ContainsDevice(objDeviceInfo.Key()) Then
                        ' The branches are tried in order and the first key fileResult contains
                        ' wins. A file already in the device's own format is copied without
                        ' conversion.
                        objV4DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objDeviceInfo.Key()), V4DataObject.CDevice).DeviceDataB02.Copy
                        ' Each track is flattened into a hashtable keyed by ETrackKey, the shape
                        ' the V40 request carries. The CTrackInfo object itself is stored under
                        ' DataSave so that a binary import can reuse it whole later.
                        For Each objTrackInfo As V4DataObject.Device.UserAuth.CTrackInfo In objV4DeviceData.DeviceDataB02.Authentication.TrackCollection
                            Dim objTrackInfoHash As New Hashtable()
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, objTrackInfo.TrackSetting.TrackName)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, objTrackInfo.TrackSetting.TrackPassword)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackInfo, objTrackInfo.TrackSetting.TrackInfo)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, objTrackInfo.EditFlag)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.DataSave, objTrackInfo)

                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackInfoHash)
                        Next

                        ' The string track type becomes the V40 enum, with "AccountPassword"
                        ' mapping to AuthenticationAccount. A value matching none of the four
                        ' cases leaves TrackType as it was, with no error raised.
                        Select Case objV4DeviceData.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType
                            Case "None"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.None
                            Case "OnWithUserAuthentication"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.OnWithUserAuthentication
                            Case "AccountPassword"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.AuthenticationAccount
                            Case "Password"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Password
                        End Select
                    ElseIf fileResult.ContainsDevice(objV40DeviceData_m41.Key()) Then
                        'Version4  no change
                        objV40DeviceData_m41.DeviceDataB02 = CType(fileResult.GetDevice(objV40DeviceData_m41.Key()), DataObjectV41.CDevice).DeviceDataB02.Copy

                        ' Older formats are first converted to V511s device data so that
                        ' MakeTrackHash, which takes a V511s device, can build the per-track
                        ' hashtables and track type.
                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V41toV511s.CConvertDevice.DataDataToV511s(objV40DeviceData_m41.DeviceDataB02)

                        ' MakeTrackHash returns its own CDeviceData, so its hashtables are
                        ' appended one by one to the request's collection rather than replacing
                        ' it.
                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        ' In the converted branches the track type comes from MakeTrackHash's
                        ' result instead of the string switch used for the device's own format.
                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV401DeviceData.Key()) Then
                        'Version401
                        objV401DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV401DeviceData.Key()), DataObjectV401.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V401toV511s.CConvertDevice.DataDataToV511s(objV401DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV345DeviceData.Key()) Then
                        'Version3.45
                        objV345DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV345DeviceData.Key()), DataObjectV345.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V345toV511s.CConvertDevice.DataDataToV511s(objV345DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)
                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV34DeviceData.Key()) Then
                        'Version3.4
                        objV34DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV34DeviceData.Key()), DataObjectV34.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V34toV511s.CConvertDevice.DataDataToV511s(objV34DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next
                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV322DeviceData.Key()) Then
                        'Version3.22
                        objV322DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV322DeviceData.Key()), DataObjectV322.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V322toV511s.CConvertDevice.DataDataToV511s(objV322DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV40DeviceData.Key()) Then
                        'Version4.0
                        objV40DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV40DeviceData.Key()), DataObjectV40.CDevice).DeviceDataB02.Copy

                        ' V4.0 is tried only after the V3.22 key; since the first contained key
                        ' decides the conversion, reordering these branches changes which
                        ' converter runs when more than one key matches.
                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V40toV511s.CConvertDevice.DataDataToV511s(objV40DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV32DeviceData.Key()) Then
                        'Version3.2
                        objV32DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV32DeviceData.Key()), DataObjectV32.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V32toV511s.CConvertDevice.DataDataToV511s(objV32DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)
                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV31DeviceData.Key()) Then
                        'Version3.1
                        objV31DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV31DeviceData.Key()), DataObjectV31.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V31toV511s.CConvertDevice.DataDataToV511s(objV31DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV30DeviceData.Key()) Then
                        'Version3.0
                        objV30DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV30DeviceData.Key()), DataObjectV30.CDevice).DeviceDataB02.Copy

                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V30toV511s.CConvertDevice.DataDataToV511s(objV30DeviceData.DeviceDataB02)

                        Dim objDeviceDataHASH As FileImportLibV40.Data.Info.Parameter.CDeviceData = MakeTrackHash(objV4DeviceData)

                        For Each objTrackHash As Hashtable In objDeviceDataHASH.TrackCollection
                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackHash)
                        Next

                        objRequestV40.ImportData.DeviceData.TrackType = objDeviceDataHASH.TrackType
                    ElseIf fileResult.ContainsDevice(objV20DeviceData.Key()) Then
                        'Version2.0
                        objV20DeviceData.DeviceDataB02 = CType(fileResult.GetDevice(objV20DeviceData.Key()), DataObjectV23.CDevice).DeviceDataB02.Copy

                        ' V2.3 data is converted straight to V511s but, unlike the other converted
                        ' branches, its hashtables and track type are built by hand as in the
                        ' device's own format branch.
                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V23toV511s.CConvertDevice.DataDataToV511s(objV20DeviceData.DeviceDataB02)

                        For Each objTrackInfo As V4DataObject.Device.UserAuth.CTrackInfo In objV4DeviceData.DeviceDataB02.Authentication.TrackCollection
                            Dim objTrackInfoHash As New Hashtable()
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, objTrackInfo.TrackSetting.TrackName)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, objTrackInfo.TrackSetting.TrackPassword)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackInfo, objTrackInfo.TrackSetting.TrackInfo)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, objTrackInfo.EditFlag)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.DataSave, objTrackInfo)

                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackInfoHash)
                        Next

                        Select Case objV4DeviceData.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType
                            Case "None"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.None
                            Case "OnWithUserAuthentication"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.OnWithUserAuthentication
                            Case "AccountPassword"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.AuthenticationAccount
                            Case "Password"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Password
                        End Select
                    ElseIf fileResult.ContainsDevice(fileResult.DataObject.Key()) Then
                        ' Last resort: the key of fileResult's own DataObject, read as a v2
                        ' device. If this also misses, the request gets no tracks and no track
                        ' type here, yet the V40 controller still runs.
                        objV4DeviceData.DeviceDataB02 = DataConvertV511s.UnityToUnity.V20toV511s.CConvertDevice.DataDataToV511s(CType(fileResult.GetDevice(fileResult.DataObject.Key()), V2DataObject.CDevice).DeviceDataB02).Copy

                        For Each objTrackInfo As V4DataObject.Device.UserAuth.CTrackInfo In objV4DeviceData.DeviceDataB02.Authentication.TrackCollection
                            Dim objTrackInfoHash As New Hashtable()
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName, objTrackInfo.TrackSetting.TrackName)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword, objTrackInfo.TrackSetting.TrackPassword)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.TrackInfo, objTrackInfo.TrackSetting.TrackInfo)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.EditFlg, objTrackInfo.EditFlag)
                            objTrackInfoHash.Add(FileImportLibV40.Constant.Fixed.ETrackKey.DataSave, objTrackInfo)

                            objRequestV40.ImportData.DeviceData.TrackCollection.Add(objTrackInfoHash)
                        Next

                        Select Case objV4DeviceData.DeviceDataB02.Authentication.AuthSetting.TrackMode.TrackType
                            Case "None"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.None
                            Case "OnWithUserAuthentication"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.OnWithUserAuthentication
                            Case "AccountPassword"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.AuthenticationAccount
                            Case "Password"
                                objRequestV40.ImportData.DeviceData.TrackType = FileImportLibV40.Constant.Fixed.ETrackType.Password
                        End Select
                    End If

                    ' The key tested is the one taken from objDeviceInfo before the v2 import, not
                    ' anything read from the file.
                    If fileRequest.VersionKey Is Nothing OrElse "".Equals(fileRequest.VersionKey) Then
                        objResultV40.Status = FileImportLibV40.Constant.Fixed.EStatus.FORMAT_ERROR
                    Else
                        ' The controller's result replaces the wrapper entirely, so its status and
                        ' DeviceData drive everything after this point.
                        objResultV40 = objFileImportControllerV40.Execute(objRequestV40)
                    End If

                ' When the first pass already succeeded, objResultV40 keeps the status and
                ' DeviceData it got from SetV3DataObject and the V40 controller is not run.
                Case FileImportLibV40.Constant.Fixed.EStatus.SUCCESS
                    DataConvertV511s.UnityToUnity.V20toV511s.CConvertDevice.DataDataToV511s(fileResult.DataObject.DeviceData).Copy()
            End Select

            objImportedDeviceInfo = New V4DataObject.CDevice

            ' Only SUCCESS builds tracks; every other case only chooses the message key.
            Select Case objResultV40.Status
                '成功
                Case FileImportLibV40.Constant.Fixed.EStatus.SUCCESS

                    ' Every track hashtable in the result yields exactly one track in the imported
                    ' collection.
                    For Each objTrackHash As Hashtable In objResultV40.DeviceData.TrackCollection
                        Dim objTrackInfoTemp As New V4DataObject.Device.UserAuth.CTrackInfo

                        ' For non-binary files only the name, password and info strings go into a
                        ' new CTrackInfo; other fields keep a new object's defaults, and the edit
                        ' flag stored in the hashtable is not used.
                        If Not IsLoadedBinFile(objResultV40.FileClass) Then
                            objTrackInfoTemp.TrackSetting.TrackName = CStr(objTrackHash(FileImportLibV40.Constant.Fixed.ETrackKey.TrackName))
                            objTrackInfoTemp.TrackSetting.TrackPassword = CStr(objTrackHash(FileImportLibV40.Constant.Fixed.ETrackKey.TrackPassword))
                            objTrackInfoTemp.TrackSetting.TrackInfo = CStr(objTrackHash(FileImportLibV40.Constant.Fixed.ETrackKey.TrackInfo))
                            objImportedDeviceInfo.DeviceData.Authentication.TrackCollection.Add(objTrackInfoTemp)
                        Else
                            ' For binary files the CTrackInfo stored under DataSave is reused
                            ' whole. Its TrackID is blanked first, and since that object is the
                            ' one held in the hashtable, the change is made on the stored object
                            ' itself.
                            CType(objTrackHash(FileImportLibV40.Constant.Fixed.ETrackKey.DataSave), V4DataObject.Device.UserAuth.CTrackInfo).TrackSetting.TrackID = ""
                            objImportedDeviceInfo.DeviceData.Authentication.TrackCollection.Add(CType(objTrackHash(FileImportLibV40.Constant.Fixed.ETrackKey.DataSave), V4DataObject.Device.UserAuth.CTrackInfo))
                        End If
                    Next

                    ' SelectTrack receives the imported collection, the device and the parameter
                    ' info for non-binary files only; binary imports skip it.
                    If Not IsLoadedBinFile(objResultV40.FileClass) Then
                        ' #Bin Taば以外で
                        CTemplateAccess.SelectTrack(objImportedDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo, myParameterInfo)
                    End If

                    '読込ファイルの確認処理 Version40
                    Dim intAuthTrackCount As Integer = CTrack.AuthTrack(objImportedDeviceInfo.DeviceData.Authentication.TrackCollection, objDeviceInfo.DeviceData.Authentication.TrackCollection, False)

                    ' Success is decided by the count AuthTrack returned just before, computed
                    ' from the imported tracks against the device's tracks with False as its last
                    ' argument. The validator then runs on the device's own collection and
                    ' security settings, after AuthTrack has been given that collection.
                    CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting _
                                              , objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security _
                                              , objDeviceInfo.DeviceData.Authentication.TrackCollection)

                    ' A SUCCESS status alone is not enough: when AuthTrack returns 0, the caller
                    ' still gets Message_FailedDataLoad.
                    If intAuthTrackCount > 0 Then
                        srtMessageText = ""
                    Else
                        srtMessageText = "Message_FailedDataLoad"
                    End If

                    'キャンセル
                Case FileImportLibV40.Constant.Fixed.EStatus.CANCEL_ERROR
                    ' The remaining statuses map one-to-one to message keys; the return value is a
                    ' key, not display text.
                    srtMessageText = "Message_CancelDataLoad"
                    'データ読込に失敗しました
                Case FileImportLibV40.Constant.Fixed.EStatus.ERROR
                    ' ERROR can only arrive here from the V40 controller itself, because a
                    ' first-pass ERROR is either rerun through the controller or turned into
                    ' FORMAT_ERROR.
                    srtMessageText = "Message_FailedDataLoad"
                    'データ件数エラー
                    '空のファイルです
                Case FileImportLibV40.Constant.Fixed.EStatus.NODATA_ERROR
                    srtMessageText = "Message_FailedFileEmpty"
                    'フォーマットエラー
                Case FileImportLibV40.Constant.Fixed.EStatus.FORMAT_ERROR
                    ' Also reached without running the V40 controller when the first pass reported
                    ' ERROR and the device key was missing or empty.
                    srtMessageText = "Message_FailedFileFormat"
                    '「読込むデータがありません。」
                Case FileImportLibV40.Constant.Fixed.EStatus.DATA_NONE_ERROR
                    srtMessageText = "Message_FailedFileDataNothing"
                    'このファイルはデータ読込に使用できません
                Case FileImportLibV40.Constant.Fixed.EStatus.FILE_ERROR
                    srtMessageText = "Message_FailedFileSelect"
                    'データ読込に失敗しました
                Case FileImportLibV40.Constant.Fixed.EStatus.USING_ERROR
                    srtMessageText = "Message_FailedFileUsing"
                    'ファイルが不正です (不一致)
                    'パスワード不正の場合 ただしファイルのフォーマット書式には3つともパスワードあるため以下の場合を想定
                    'アップデートして古いリビジョンのプラグインにて 本リビジョンのファイルを取り込んだ場合
                    '本リビジョンのプラグインにて 他のデバイスのファイルを取り込んだ場合
                Case FileImportLibV40.Constant.Fixed.EStatus.PASSWORD_ERROR
                    srtMessageText = "Message_FailedFileUnmatchPassword"

                    '旧リビジョンのファイルを選択した場合 ただし3005より前の
                Case FileImportLibV40.Constant.Fixed.EStatus.UNSUPPORTED_VERSION_ERROR
                    srtMessageText = "Message_FailedFileUnsuportedFormat"

            End Select

            ' Any status without a case above returns the empty string, the same value as a
            ' successful load.
            Return srtMessageText
        End Function

#End Region

    End Class
End Namespace
