' Reads Abbr address entries or track entries from another device into the CDevice being edited,
' through a DeviceImportLib CDeviceImportController. Each public function fills the controller's
' Request, calls Execute, then reads Result.Status and merges the imported collection into
' objDeviceInfo. The form and parameter info kept by the constructor feed setCommonSetting, and
' decide which send modes and options the request carries. Each function returns an empty string
' when rows were added, "Message_FailedDataLoad" on an unexpected error or zero added rows, and
' "Message_CancelDataLoad" when the import returns no data.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.Main.Controls
Public Class CDeviceAccess
    ''' <summary>
    ''' Owner form handed to every import dialog through setCommonSetting.
    ''' </summary>
    Private myParentForm As Form
    ''' <summary>
    ''' Supplies the message box title, the help folder and the per-device support checks used to
    ''' build each request.
    ''' </summary>
    Private myParameterInfo As CParameterInfo

    '***************************************************************************
    '** ファンクション名  : New
    '** ファンクション名  : コンストラクタ
    '**-------------------------------------------------------------------------
    '** 戻り値    : なし
    '** 引数      : Windowハンドル
    '**-------------------------------------------------------------------------
    '** 機能　　  : 初期化処理
    '***************************************************************************
    Sub New(ByVal _ParentForm As Form, ByVal _ParameterInfo As CParameterInfo)
        myParentForm = _ParentForm
        myParameterInfo = _ParameterInfo
    End Sub

    '***************************************************************************
    '** ファンクション名  : setCommonSetting
    '** ファンクション名  : 共通設定
    '**-------------------------------------------------------------------------
    '** 戻り値    : なし
    '** 引数      : DeviceImportLib.Data.Info.Parameter.CCommonSetting, Boolean
    '**-------------------------------------------------------------------------
    '** 機能　　  : 初期化処理
    '***************************************************************************
    Private Sub setCommonSetting(ByVal objCommonSetting As DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Data.Info.Parameter.CCommonSetting, ByVal blnZenkaku As Boolean)
        With objCommonSetting
            .ParentForm = myParentForm
            .MessageBoxTitle = myParameterInfo.MessageBoxTitle
            ' The file name is joined with a backslash, so a folder of "C:\Help" gives
            ' "C:\Help\AdminToolHelp.chm".
            .HelpPath = myParameterInfo.HelpFolderPath & "\AdminToolHelp.chm" 'ヘルプファイルパス
            .IsJapan = blnZenkaku
        End With
    End Sub

    '***************************************************************************
    '** ファンクション名  : LoadAbbrFromOldDevice
    '** ファンクション名  : 短縮データのロード
    '**-------------------------------------------------------------------------
    '** 戻り値    : 異常:エラーコード、正常:空文字
    '** 引数      : Integer Integer CDevice Integer
    '***************************************************************************
    Public Function LoadAbbrFromOldDevice(ByVal intListStartRowCount As Integer, _
                                          ByVal intListSelectRowCount As Integer, _
                                          ByRef objDeviceInfo As CDevice, _
                                          ByVal intSelectRow As Integer) As String

        Dim intListSelect As Integer
        Dim addedRowCount As Integer

        Dim objDeviceImportController As New DRADEVIO.bt.psa.v2.Library.DeviceImportLib.CDeviceImportController
        Dim strErrCode As String = ""

        With objDeviceImportController.Request
            ' The Japan flag here comes from comparing the MarketArea string with "Japan", while
            ' the send mode flag further down uses WhatIsMyMarketArea instead.
            setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
            With .ImportLimitSetting
                ' Limits the import by list position, so the caller's start row and selected row
                ' counts go with it.
                .Limit = DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.ELimit.LimitListStartRowCount
                .ListStartRowCount = intListStartRowCount
                .ListSelectRowCount = intListSelectRowCount
            End With


            .ImportItem = DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EImportItem.Abbr

            With .AbbrRequestItems.SendModeOptions
                .Email = myParameterInfo.IsSupportEmail(objDeviceInfo)
                .IFax = myParameterInfo.IsSupportIfax(objDeviceInfo)
                ' Each send mode is switched on only when the target device supports it, so
                ' unsupported Abbr types are not requested.
                .Fax = myParameterInfo.IsSupportFax(objDeviceInfo, "")

                'FAX対応機種でかつ、2nd対応機種であれば、丸める
                If .Fax = True Then
                    ' FAX2Support is asked for only when plain fax is supported, and stays False
                    ' otherwise.
                    .FAX2Support = myParameterInfo.IsSupportFax2nd(objDeviceInfo, "")
                Else
                    .FAX2Support = False
                End If

                .FTP = myParameterInfo.IsSupportFtp(objDeviceInfo, "")
                .SMB = myParameterInfo.IsSupportSmb(objDeviceInfo, "")
                'Scan abbreviation
                ' IsSupportScanがないので、falseを設定しておく。
                .Scanner = False

                If objDeviceInfo.WhatIsMyMarketArea() = CEnumDefine.MarketAreaType.mJapan Then
                    .IsJapan = True
                Else
                    .IsJapan = False
                End If

            End With
            ' AutoChange is always turned off for this import.
            .AbbrRequestItems.AutoChange = False
        End With

        ' Result is read right after this call, so the import has finished by the time Execute
        ' returns.
        objDeviceImportController.Execute()

        Select Case objDeviceImportController.Result.Status
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.NoError
                ' Turns the import's list selection into the row passed to AddressAbbr: Empty
                ' gives 0, Selected gives intSelectRow, and any other value leaves the default 0.
                Select Case objDeviceImportController.Result.LimitListSelect
                    Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.ELimitListSelect.Empty
                        intListSelect = 0
                    Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.ELimitListSelect.Selected
                        intListSelect = intSelectRow
                End Select

                '短縮登録を行う
                addedRowCount = Utility.CAbbr.AddressAbbr(objDeviceImportController.Result.DataObject.DeviceData.Address.AbbrCollection, objDeviceInfo.DeviceData.Address.AbbrCollection, intListSelect, myParameterInfo.IsSupportPrefixSuffix(objDeviceInfo))
                ' A successful import that adds no rows is still reported as a failed load.
                If addedRowCount > 0 Then
                    strErrCode = ""
                Else
                    strErrCode = "Message_FailedDataLoad"
                End If
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.ErrorUnexpected
                strErrCode = "Message_FailedDataLoad"
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.NoData
                strErrCode = "Message_CancelDataLoad"
        End Select

        ' A status not listed above leaves the empty string, which the caller reads as success.
        Return strErrCode
    End Function

    '***************************************************************************
    '** ファンクション名  : LoadTrackFromOldDevice
    '** ファンクション名  : トラック情報のロード
    '**-------------------------------------------------------------------------
    '** 戻り値    : 異常:エラーコード、正常:空文字
    '** 引数      : CDevice
    '***************************************************************************
    Public Function LoadTrackFromOldDevice(ByRef objDeviceInfo As CDevice) As String

        Dim addedRowCount As Integer
        Dim objTrackInfo As CTrackInfo
        Dim objNewCollection As CTrackInfoCollection

        Dim strErrCode As String = ""

        Dim objDeviceImportController As New DRADEVIO.bt.psa.v2.Library.DeviceImportLib.CDeviceImportController
        With objDeviceImportController.Request
            setCommonSetting(.CommonSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea = "Japan")
            With .ImportLimitSetting
                ' Caps the import at the number of free track slots, so it cannot bring in more
                ' tracks than the device can still hold.
                .Limit = DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.ELimit.LimitListMaxRowCount
                .LimitMaxRowCount = CTrack.GetEmptyCount(objDeviceInfo.DeviceData.Authentication)
            End With
            .ImportItem = DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EImportItem.Track

            With .TrackRequestItems

                'Support check for the Track type password
                .TrackTypePassword = myParameterInfo.IsTrackTypePassword(objDeviceInfo)

                ' Sends the names of tracks already on the device, skipping unnamed and deleted
                ' entries.
                For Each objTrackInfo In objDeviceInfo.DeviceData.Authentication.TrackCollection
                    ' And evaluates both checks, so IsDeleted is called even when the name is
                    ' empty.
                    If objTrackInfo.TrackSetting.TrackName <> "" And objTrackInfo.IsDeleted() = False Then
                        .KeyList.Add(objTrackInfo.TrackSetting.TrackName)
                    End If
                Next

            End With
        End With


        objDeviceImportController.Execute()


        Select Case objDeviceImportController.Result.Status
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.NoError
                ' The imported collection is a v2 data object, so it is converted to a V511s
                ' CTrackInfoCollection before merging.
                objNewCollection = DRADEVIO.bt.psa.v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.CreateCollection(objDeviceImportController.Result.DataObject.DeviceData.Authentication.TrackCollection)
                ' Merges the converted tracks into the device's collection with the flag set to
                ' True, and returns the number of tracks added.
                addedRowCount = CTrack.AuthTrack(objNewCollection, objDeviceInfo.DeviceData.Authentication.TrackCollection, True) '引数にtrueを指定

                ' Checks the whole merged collection against the auth and security settings, and
                ' this runs even when no tracks were added.
                CTrack.ImportDataValidator(objDeviceInfo.DeviceData.Authentication.AuthSetting, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objDeviceInfo.DeviceData.Authentication.TrackCollection)  '暗黙関数によるフォーマットのチェック

                ' As with Abbr entries, zero added tracks counts as a failed load.
                If addedRowCount > 0 Then
                    strErrCode = ""

                Else
                    strErrCode = "Message_FailedDataLoad"
                End If
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.ErrorUnexpected
                strErrCode = "Message_FailedDataLoad"
            Case DRADEVIO.bt.psa.v2.Library.DeviceImportLib.Constant.Fixed.EStatus.NoData
                strErrCode = "Message_CancelDataLoad"
        End Select

        ' Any status not handled above returns the empty string.
        Return strErrCode
    End Function

End Class
End Namespace
