' Reads data placed on the plugin's clipboard and either converts it to the V511s user collection
' or counts its entries, and applies the result of the authentication-mode wizard to the form's
' device state. Each clipboard reader fetches a CDragData through GetFromClipboard, checks its
' DataType, and then probes ContainsData with the VersionKey of each supported collection type in
' a fixed order, so the first key found decides how the payload is read. If no key matches, the
' V2Data property is cast as the last fallback. The readers swallow exceptions and fall back to an
' empty collection, Nothing or zero. The wizard handler writes each accepted part into DeviceData,
' DeviceDataB01 and DeviceDataB02 from the same source, then rebuilds list columns and refreshes
' the function tree.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region "メンバー変数"

    'プラグインのインスタンス
    'パラメータ情報

    '操作管理情報

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Builds a V511s user collection from whatever user format the clipboard holds. cdeRet starts
    ''' as a new empty collection, and every Exit Try lands on the final Return. So no clipboard
    ''' data, a non-User DataType, a failed cast or any other exception all return that empty
    ''' collection rather than Nothing.
    ''' </summary>
    Public Function ClipBoardPasteUser() As v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
        Dim cdeRet As New v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            With cdg
                ' The expression reads as (cdg Is Nothing) = True. With no clipboard data the
                ' method leaves with the empty collection.
                If cdg Is Nothing = True Then
                    Exit Try
                End If
                ' Only User transfers are accepted. Abbr or Track data that is present on the
                ' clipboard still yields an empty result.
                If .DataType <> v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.User Then
                    Exit Try
                End If

                ' An exact V511s match needs no conversion. The stored object is cast and Copy is
                ' called on it, so the caller gets the result of Copy rather than the stored
                ' object itself.
                If .ContainsData(cdeRet.VersionKey) = True Then
                    cdeRet = DirectCast(.GetData(cdeRet.VersionKey), v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection).Copy()
                    Exit Try
                End If

                '6.0から以降
                Dim cV60Version As New DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV60Version.VersionKey) = True Then
                    ' Every non-V511s format is handled the same way: the payload is cast to that
                    ' format's collection type, passed to the matching CreateCollection converter,
                    ' and the result is copied. Because each branch exits on a match, a payload
                    ' carrying several keys is read only through the first key in this sequence.
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V41toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV60Version.VersionKey), v4.DataObjectV41.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                '5.51〜5.61
                Dim cV54Version As New DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV54Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V401toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV54Version.VersionKey), v4.DataObjectV401.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                '5.10〜5.50
                Dim cV51Version As New DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV51Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V345toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV51Version.VersionKey), v4.DataObjectV345.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                '4.3〜5.0まで
                Dim cV50Version As New DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV50Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V34toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV50Version.VersionKey), v4.DataObjectV34.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                '4.0〜4.2すぎまで
                Dim cV40Version As New DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV40Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V322toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV40Version.VersionKey), v4.DataObjectV322.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                Dim cV52Version As New DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV52Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V40toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV52Version.VersionKey), v4.DataObjectV40.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                Dim cV33Version As New DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV33Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V32toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV33Version.VersionKey), v3.DataObjectV32.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                Dim cV32Version As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV32Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V31toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV32Version.VersionKey), v3.DataObjectV31.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                Dim cV31Version As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV31Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V30toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV31Version.VersionKey), v3.DataObjectV30.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                Dim cV2Version As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV2Version.VersionKey) = True Then
                    cdeRet = v4.DataConvertV511s.UnityToUnity.V23toV511s.UserAuth.CUser.CreateCollection(DirectCast(.GetData(cV2Version.VersionKey), v2.DataObjectV23.Device.UserAuth.CUserInfoCollection)).Copy()
                    Exit Try
                End If
                '2.0
                cdeRet = v4.DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CUser.CreateCollection(DirectCast(.V2Data, v2.DataObject.Device.UserAuth.CUserInfoCollection)).Copy()
                Exit Try
            End With
        Catch ex As Exception
        Finally

        End Try
        Return cdeRet
    End Function

    ''' <summary>
    ''' Returns the management info attached to the clipboard data without checking DataType, so it
    ''' answers for user, track or abbreviation transfers alike. It returns Nothing when the
    ''' clipboard is empty or reading it throws.
    ''' </summary>
    Public Function ClipBoardDeviceManagementInfo() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            If cdg Is Nothing Then
                Return Nothing
            Else
                Return cdg.DeviceManagementInfo
            End If
        Catch ex As Exception
            Return Nothing
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns the device type recorded with the clipboard data. When there is no clipboard data or
    ''' an exception occurs, it returns the numeric zero of the enum, and callers must treat that
    ''' value as "no data".
    ''' </summary>
    Public Function ClipBoardDeviceType() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDeviceType
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            If cdg Is Nothing Then
                Return 0
            Else
                Return cdg.DeviceType
            End If
        Catch ex As Exception
            Return 0
        Finally
        End Try
    End Function

    ''' <summary>
    ''' All clipboard readers fetch the data through this wrapper around the plugin's
    ''' GetFromClipboard. Each public method calls it once on its own, so separate calls read the
    ''' clipboard separately.
    ''' </summary>
    Private Function GetFromClipboard() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData
        Return m_CtrPh10Plugin.GetFromClipboard
    End Function

    ''' <summary>
    ''' Counts abbreviation entries on the clipboard. It returns 0 when there is no data, when
    ''' DataType is not Abbr, or when any step throws. For example, a Track transfer returns 0 no
    ''' matter how many entries it holds.
    ''' </summary>
    Public Function ClipBoardCountAbbr() As Integer
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            If cdg Is Nothing Then
                Return 0
            End If
            If cdg.DataType <> bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.Abbr Then
                Return 0
            End If
            Dim cv511sversion As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection
            If cdg.ContainsData(cv511sversion.VersionKey) = True Then
                ' The V511s branch reads DataCount from the GetData result as returned. The older
                ' branches below cast to their own collection type and use Count.
                Return cdg.GetData(cv511sversion.VersionKey).DataCount
            End If

            ' The abbreviation keys are probed in the same order as the user keys in
            ' ClipBoardPasteUser. The first match returns its count, and later keys are not
            ' examined.
            With cdg
                '6.0から以降
                Dim cV60Version As New DRADEVIO.bt.psa.v4.DataObjectV41.Device.Address.CAbbrCollection
                If .ContainsData(cV60Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV60Version.VersionKey), v4.DataObjectV41.Device.Address.CAbbrCollection).Count
                End If
                '5.51〜5.61
                Dim cV54Version As New DRADEVIO.bt.psa.v4.DataObjectV401.Device.Address.CAbbrCollection
                If .ContainsData(cV54Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV54Version.VersionKey), v4.DataObjectV401.Device.Address.CAbbrCollection).Count
                End If
                '5.10〜5.50
                Dim cV51Version As New DRADEVIO.bt.psa.v4.DataObjectV345.Device.Address.CAbbrCollection
                If .ContainsData(cV51Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV51Version.VersionKey), v4.DataObjectV345.Device.Address.CAbbrCollection).Count
                End If
                '4.3〜5.0まで
                Dim cV50Version As New DRADEVIO.bt.psa.v4.DataObjectV34.Device.Address.CAbbrCollection
                If .ContainsData(cV50Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV50Version.VersionKey), v4.DataObjectV34.Device.Address.CAbbrCollection).Count
                End If
                '4.0〜4.2すぎまで
                Dim cV40Version As New DRADEVIO.bt.psa.v4.DataObjectV322.Device.Address.CAbbrCollection
                If .ContainsData(cV40Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV40Version.VersionKey), v4.DataObjectV322.Device.Address.CAbbrCollection).Count
                End If
                Dim cV52Version As New DRADEVIO.bt.psa.v4.DataObjectV40.Device.Address.CAbbrCollection
                If .ContainsData(cV52Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV52Version.VersionKey), v4.DataObjectV40.Device.Address.CAbbrCollection).Count
                End If
                Dim cV33Version As New DRADEVIO.bt.psa.v3.DataObjectV32.Device.Address.CAbbrCollection
                If .ContainsData(cV33Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV33Version.VersionKey), v3.DataObjectV32.Device.Address.CAbbrCollection).Count
                End If
                Dim cV32Version As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address.CAbbrCollection
                If .ContainsData(cV32Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV32Version.VersionKey), v3.DataObjectV31.Device.Address.CAbbrCollection).Count
                End If
                Dim cV31Version As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.Address.CAbbrCollection
                If .ContainsData(cV31Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV31Version.VersionKey), v3.DataObjectV30.Device.Address.CAbbrCollection).Count
                End If
                Dim cV2Version As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.Address.CAbbrCollection
                If .ContainsData(cV2Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV2Version.VersionKey), v2.DataObjectV23.Device.Address.CAbbrCollection).Count
                End If
                '2.0
                Return DirectCast(.V2Data, v2.DataObject.Device.Address.CAbbrCollection).Count
            End With
        Catch ex As Exception
            Return 0
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Counts track entries on the clipboard. Only three shapes are recognised: V511s, V23 and the
    ''' V2Data fallback. Missing data, a non-Track DataType or an exception all give 0.
    ''' </summary>
    Public Function ClipBoardCountTrack() As Integer
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            If cdg Is Nothing Then
                Return 0
            End If
            If cdg.DataType <> bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.Track Then
                Return 0
            End If
            Dim cv511sversion As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection
            If cdg.ContainsData(cv511sversion.VersionKey) = True Then
                ' As in the other counters, the V511s form uses DataCount on the GetData result
                ' without a cast.
                Return cdg.GetData(cv511sversion.VersionKey).DataCount
            End If

            Dim cV2Version As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection

            With cdg
                ' A V23 track key is counted through its cast collection. Any other payload goes
                ' straight to the V2Data cast, and a mismatch there lands in the Catch and yields
                ' 0.
                If .ContainsData(cV2Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV2Version.VersionKey), v2.DataObjectV23.Device.UserAuth.CTrackInfoCollection).Count
                Else
                    '2.0
                    Return DirectCast(.V2Data, v2.DataObject.Device.UserAuth.CTrackInfoCollection).Count
                End If
            End With
        Catch ex As Exception
            Return 0
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Counts user entries on the clipboard. It probes the same keys in the same order as
    ''' ClipBoardPasteUser, so both methods pick the same payload from a given CDragData. It reads
    ''' Count directly instead of running the converters. It returns 0 on missing data, a non-User
    ''' DataType or an exception.
    ''' </summary>
    Public Function ClipBoardCountUser() As Integer
        Try
            Dim cdg As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Transfer.CDragData = GetFromClipboard()
            If cdg Is Nothing Then
                Return 0
            End If
            If cdg.DataType <> v2.Plugin.InterfaceDefine.Transfer.CDragData.ETransferDataType.User Then
                Return 0
            End If

            Dim cv511sversion As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
            If cdg.ContainsData(cv511sversion.VersionKey) = True Then
                Return cdg.GetData(cv511sversion.VersionKey).DataCount
            End If

            With cdg
                Dim cV60Version As New DRADEVIO.bt.psa.v4.DataObjectV41.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV60Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV60Version.VersionKey), v4.DataObjectV41.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV54Version As New DRADEVIO.bt.psa.v4.DataObjectV401.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV54Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV54Version.VersionKey), v4.DataObjectV401.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV51Version As New DRADEVIO.bt.psa.v4.DataObjectV345.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV51Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV51Version.VersionKey), v4.DataObjectV345.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV40Version As New DRADEVIO.bt.psa.v4.DataObjectV34.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV40Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV40Version.VersionKey), v4.DataObjectV34.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV322Version As New DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV322Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV322Version.VersionKey), v4.DataObjectV322.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV52Version As New DRADEVIO.bt.psa.v4.DataObjectV40.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV52Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV52Version.VersionKey), v4.DataObjectV40.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV33Version As New DRADEVIO.bt.psa.v3.DataObjectV32.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV33Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV33Version.VersionKey), v3.DataObjectV32.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV32Version As New DRADEVIO.bt.psa.v3.DataObjectV31.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV32Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV32Version.VersionKey), v3.DataObjectV31.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV31Version As New DRADEVIO.bt.psa.v3.DataObjectV30.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV31Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV31Version.VersionKey), v3.DataObjectV30.Device.UserAuth.CUserInfoCollection).Count
                End If
                Dim cV2Version As New DRADEVIO.bt.psa.v2.DataObjectV23.Device.UserAuth.CUserInfoCollection
                If .ContainsData(cV2Version.VersionKey) = True Then
                    Return DirectCast(.GetData(cV2Version.VersionKey), v2.DataObjectV23.Device.UserAuth.CUserInfoCollection).Count
                End If
                '2.0
                Return DirectCast(.V2Data, v2.DataObject.Device.UserAuth.CUserInfoCollection).Count
            End With
        Catch ex As Exception
            Return 0
        Finally
        End Try
    End Function

#End Region

    Private Sub FDeviceView_Activated(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) Handles Me.Activated

    End Sub
    ''' <summary>
    ''' Runs three checks in this order on the given device data: CAuthSetting.Validator over the
    ''' auth setting and security setting, then CTrack.AllValidator, then CUser.AllValidator. The
    ''' track and user validators also receive the matching collections from
    ''' objDeviceInfo.DeviceDataB02, and the user validator gets whether track settings are visible
    ''' for objDeviceInfo. objDeviceData is passed ByRef.
    ''' </summary>
    Private Sub AuthValidatorAfterWizard(ByRef objDeviceData As v4.DataObjectV511s.Device.CDeviceData, _
                                         ByVal objDeviceInfo As v4.DataObjectV511s.CDevice)
        Dim errorMessageOut As String = ""
        Dim role() As String = Nothing
        Dim authSetting() As Constant.Fixed.AUTH_SETTING = Nothing

        With objDeviceData
            ' errorMessageOut, role and authSetting start empty or Nothing and are handed to the
            ' validator as its output arguments.
            CAuthSetting.Validator(.Authentication.AuthSetting, .DeviceAdminSetting.PermanentSetting.Security, errorMessageOut, role, authSetting)
            CTrack.AllValidator(.Authentication.AuthSetting, .DeviceAdminSetting.PermanentSetting.Security, .Authentication.TrackCollection, objDeviceInfo.DeviceDataB02.Authentication.TrackCollection)
            CUser.AllValidator(.Authentication.AuthSetting, .DeviceAdminSetting.PermanentSetting.Security, .Authentication.TrackCollection, CUser.IsVisibleTrackSetting(objDeviceInfo), .Authentication.UserCollection, objDeviceInfo.DeviceDataB02.Authentication.UserCollection, .DeviceAdminSetting.PermanentSetting.AuthDeviceSetting)
        End With
    End Sub

    ''' <summary>
    ''' Opens the authentication-mode change wizard with the current management info, device info,
    ''' plugin template, folders, crypto key and message-box title. On success it copies the
    ''' wizard's results into this form's state.
    ''' </summary>
    Private Sub mnuAuthModeChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAuthModeChange.Click


        Dim objWizard As GUI.Main.ChangeAuthMode.CWizardControl
        objWizard = New GUI.Main.ChangeAuthMode.CWizardControl(Me.m_DeviceManagementInfo, _
                                                               Me.m_DeviceInfo, _
                                                               Me.m_CtrPh10Plugin.Template, _
                                                               Me, _
                                                               Me.m_LogFolderPath, _
                                                               Me.m_CtrPh10Plugin.DataFolderPath, _
                                                               Me.m_CtrPh10Plugin.CryptoKey, _
                                                               Me.m_CtrPh10Plugin.MessageBoxTitle, _
                                                               m_CtrPh10Plugin.HelpFolderPath)

        'トラックをパスワードにするかどうかの判別用
        Dim cbln As Boolean = IsTrackTypePassword()

        ' Results are applied only when Execute returns True. Any other outcome leaves
        ' m_DeviceInfo, m_DeviceManagementInfo and the list columns untouched.
        If objWizard.Execute = True Then

            '戻り値採用
            m_DeviceInfo.AdminDeviceInfo = objWizard.ResultDevice.AdminDeviceInfo.Copy()

            ' The wizard's Authentication is copied into DeviceData first. DeviceDataB01 and
            ' DeviceDataB02 then each receive their own Copy of DeviceData's new value, so all
            ' three are set from the same source. Changing one assignment without the other two
            ' would let them diverge.
            m_DeviceInfo.DeviceData.Authentication = objWizard.ResultDevice.DeviceData.Authentication.Copy
            m_DeviceInfo.DeviceDataB01.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()
            m_DeviceInfo.DeviceDataB02.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy()

            ' DeviceBox follows the same pattern as Authentication: it is copied from the wizard
            ' into DeviceData, and B01 and B02 each copy it from DeviceData.
            m_DeviceInfo.DeviceData.DeviceBox = objWizard.ResultDevice.DeviceData.DeviceBox.Copy
            m_DeviceInfo.DeviceDataB01.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()
            m_DeviceInfo.DeviceDataB02.DeviceBox = m_DeviceInfo.DeviceData.DeviceBox.Copy()

            ' 動作レベルを設定後セット 
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel = objWizard.ResultDevice.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy
            ' OperationLevel is always taken from the wizard. When the DeviceSetting function is
            ' loaded, the block below replaces the whole DeviceAdminSetting, including this
            ' OperationLevel, with the wizard's copy. In that case these three assignments are
            ' overwritten by the same value.
            m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()
            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Copy()

            ' This test reads the wizard's ResultManagementInfo, not the form's current info,
            ' which is replaced only further down. When Address is not loaded, the form keeps its
            ' previous address data in all three device data objects.
            If objWizard.ResultManagementInfo.IsLoadFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.Address) = True Then
                m_DeviceInfo.DeviceData.Address = objWizard.ResultDevice.DeviceData.Address.Copy
                m_DeviceInfo.DeviceDataB01.Address = m_DeviceInfo.DeviceData.Address.Copy
                m_DeviceInfo.DeviceDataB02.Address = m_DeviceInfo.DeviceData.Address.Copy
            End If
            ' DeviceAdminSetting is replaced only when the new management info reports
            ' DeviceSetting as loaded. In that case B01 and B02 are copied from DeviceData as with
            ' the other parts.
            If objWizard.ResultManagementInfo.IsLoadFunction(v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.DeviceSetting) = True Then
                m_DeviceInfo.DeviceData.DeviceAdminSetting = objWizard.ResultDevice.DeviceData.DeviceAdminSetting.Copy
                m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
                m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
            End If

            '戻り値採用
            m_DeviceManagementInfo = objWizard.ResultManagementInfo.Copy

            'アクセス日時の更新
            Me.m_CtrPh10Plugin.NotifyLastAccessDate(Me.m_DeviceManagementInfo)

            '認証モード変更時、ユーザー情報にpwが含まれるか変化するため、リストカラム設定を再作成
            Dim trackColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
            ' The current track and user column collections are saved before CreateListColumn
            ' rebuilds the columns from the updated device info. This lets the earlier layouts be
            ' put back below.
            Dim userColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
            Me.m_ParameterInfo.CreateListColumn(Me.m_DeviceInfo)
            ' cbln was captured before the wizard ran. The saved track columns are restored only
            ' when the password-type result is unchanged. For example, a change from False to True
            ' keeps the rebuilt track columns, because their content differs.
            If IsTrackTypePassword() = cbln Then
                Me.m_ParameterInfo.TrackListColumn = trackColumn
            End If
            ' The saved user column collection is put back unconditionally after the rebuild.
            Me.m_ParameterInfo.UserListColumn = userColumn

            ' After the wizard's results are applied, the write button is disabled through the
            ' parameter info.
            Me.m_ParameterInfo.SetEnabledWriteButton(False)

            ' The device-info root is refreshed first and the authentication root second, so both
            ' subtrees reflect the new device data.
            FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
            FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)

            ' This relies on treFunc having a selected node after the refresh. It expands that
            ' node's whole subtree.
            treFunc.SelectedNode.ExpandAll()
        End If

    End Sub
End Class
End Namespace
