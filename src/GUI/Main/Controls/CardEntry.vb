' Matches an IP address against the hosts of registered authentication servers, and applies track
' or user templates to collections of device entries. IsRegistedServer walks a server list and
' resolves each entered server's domain or address through DNS, choosing the name by server type.
' It reports the first server whose resolved addresses contain the given IP and returns that
' server's name through the ByRef argument. SelectTrack and SelectUser follow the same flow: they
' take the default template when the device view's template has auto-apply on, and otherwise let
' the user pick one in a modal list dialog. The chosen template is converted to the V511s type,
' and its print, send, function and limit settings are copied onto every item of the passed
' collection. When no template results, the collection is left untouched.
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.PluginInterface
Imports System.Threading.Thread
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CardAgent
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV345
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.SdkLibV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DeviceImportLib
Imports LDAPImportLibV40
Imports DRADEVIO.bt.psa.v4.FileImportLib
Imports DRADEVIO.bt.psa.v4.FileImportLibV32
Imports DRADEVIO.bt.psa.v4.FileImportLibV40
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV40

Namespace GUI.Main.Controls

    Partial Public Class CFileAccess

        ''' <summary>
        ''' Defaultサーバーのチェック
        ''' </summary>
        ''' <param name="oIpInfo">Ipアドレス情報</param>
        ''' <param name="oServerList">サーバーリスト情報</param>
        ''' <param name="sServerName">サーバー名</param>
        ''' <returns>チェック結果</returns>
        Private Function IsRegistedServer( _
           ByVal oIpInfo As System.Net.IPAddress, _
         ByVal oServerList As DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfoList, _
         ByRef sServerName As String) As Boolean
            ' An empty or missing list means no server can match, so the caller gets False and
            ' sServerName keeps whatever value it already had.
            If oServerList Is Nothing OrElse oServerList.Count = 0 Then
                Return False
            End If
            '
            Dim opHostEntry As System.Net.IPHostEntry = Nothing
            ' Holds the name of the server being checked so it can be handed back through
            ' sServerName once one of its addresses matches.
            Dim sName As String = ""
            '
            For i As Integer = 0 To oServerList.Count - 1
                ' Only servers flagged as entered are resolved; all others are skipped without any
                ' DNS lookup.
                If oServerList(i).IsEntry Then
                    sName = oServerList(i).ServerName
                    ' The host to resolve depends on the server type: the Active Directory domain,
                    ' the NTLM domain for both NTLM variants, or the LDAP server address.
                    Select Case oServerList(i).ServerType
                        Case "ActiveDirectory"
                            ' A name that cannot be resolved makes Dns.GetHostEntry throw, and the
                            ' exception leaves this method instead of moving on to the next
                            ' server.
                            opHostEntry = System.Net.Dns.GetHostEntry(oServerList(i).ActiveDirectoryInfo.ActiveDirectoryDomain)

                        Case "Ntlm", "Ntlmv2"
                            opHostEntry = System.Net.Dns.GetHostEntry(oServerList(i).NtlmInfo.NtlmDomain)

                        ' Both NDS variants and any unknown type have no host to resolve here, so
                        ' they can never match the IP.
                        Case "Nds"
                            Continue For

                        Case "NdsOverTcpIp"
                            Continue For

                        Case "Ldap"
                            opHostEntry = System.Net.Dns.GetHostEntry(oServerList(i).LdapServerInfo.ServerAddress)

                        Case Else
                            Continue For
                    End Select

                    If opHostEntry IsNot Nothing OrElse opHostEntry.AddressList.Length > 0 Then

                        ' Each resolved address is compared with IPAddress.Equals, so an IPv4 and
                        ' an IPv6 form of the same host count as different; the first hit ends the
                        ' whole search.
                        For y As Integer = 0 To opHostEntry.AddressList.Length - 1
                            If opHostEntry.AddressList(y).Equals(oIpInfo) Then
                                sServerName = sName
                                Return True
                            End If
                        Next
                    End If
                End If
            Next
            ' Reached when no entered server resolved to oIpInfo; sServerName is then left
            ' unchanged.
            Return False
        End Function
    End Class


    '----------------------------------------------------------
    '   CTemplateAccess Class
    '----------------------------------------------------------
    Public Class CTemplateAccess

        ''' <summary>
        ''' Applies one track template to every track in objTrackCollection, with the template
        ''' chosen either automatically or by the user.
        ''' </summary>
        Public Shared Sub SelectTrack( _
            ByVal objTrackCollection As DataObjectV511s.Device.UserAuth.CTrackInfoCollection, _
            ByVal objDeviceInfo As DataObjectV511s.CDevice, _
            ByVal objParameterInfo As CParameterInfo _
        )
            Dim objTrackSelect As GUI.Setting.Authentication.Track.Template.FList
            ' The device view's template decides whether the default track template is applied
            ' without asking the user.
            Dim objTemplate As CTemplate = objParameterInfo.FDeviceView.GetTemplate
            Dim objTrackInfoV40 As DataObjectV511s.Device.UserAuth.CTrackInfo = Nothing
            Dim objTrackInfoV45 As DataObjectV511s.Device.UserAuth.CTrackInfo
            Dim objTrackTemplateFList As GUI.Setting.Authentication.Track.Template.FList

            ' Template Setting
            If objTemplate.TrackTemplateAutoApply = True Then
                ' Auto-apply takes the entry at DefaultIndex of the track template list and
                ' converts its template into a V511s track info, passing Nothing as the second
                ' argument.
                objTrackInfoV40 = DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.ConvertItem( _
                    objTemplate.TrackTemplateList.Item( _
                        objTemplate.TrackTemplateList.DefaultIndex _
                    ).Template, _
                    Nothing _
                )
            Else
                ' Without auto-apply, the user picks a template in a modal list dialog; any result
                ' other than OK leaves objTrackInfoV40 as Nothing.
                objTrackSelect = New GUI.Setting.Authentication.Track.Template.FList(objParameterInfo, objDeviceInfo, False)
                With objTrackSelect
                    If .ShowDialog = DialogResult.OK Then
                        objTrackInfoV40 = DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CTrack.ConvertItem( _
                           .SelectedTemplate.Template, _
                           Nothing _
                       )
                    End If

                    ' The dialog is disposed whether or not a template was chosen, and only after
                    ' its selection has been read.
                    .Dispose()
                End With
                objTrackTemplateFList = Nothing
            End If

            ' No template means the dialog was not confirmed or the conversion gave nothing, so no
            ' track is changed.
            If objTrackInfoV40 Is Nothing Then
                Exit Sub
            End If

            ' Apply Track Template
            For Each objTrackInfoV45 In objTrackCollection

                ' Only the print and send permissions and the three print limits are copied; all
                ' other settings of each track keep their current values.
                With objTrackInfoV45
                    ' Track Setting
                    With .TrackSetting
                        ' ColorPrint and BwPrint are written twice, first for the permission flag
                        ' here and then for the limit below, both from the same template.
                        .ColorPrint.IsPrint = objTrackInfoV40.TrackSetting.ColorPrint.IsPrint
                        .BwPrint.IsPrint = objTrackInfoV40.TrackSetting.BwPrint.IsPrint
                        .ColorSend.IsSend = objTrackInfoV40.TrackSetting.ColorSend.IsSend

                        ' Limitation
                        With .TotalPrint
                            ' Flag and value are copied as a pair for each counter, so after the
                            ' loop every track's total, color and monochrome limits equal the
                            ' template's.
                            .IsLimitOn = objTrackInfoV40.TrackSetting.TotalPrint.IsLimitOn
                            .LimitValue = objTrackInfoV40.TrackSetting.TotalPrint.LimitValue
                        End With
                        With .ColorPrint
                            .IsLimitOn = objTrackInfoV40.TrackSetting.ColorPrint.IsLimitOn
                            .LimitValue = objTrackInfoV40.TrackSetting.ColorPrint.LimitValue
                        End With
                        With .BwPrint
                            .IsLimitOn = objTrackInfoV40.TrackSetting.BwPrint.IsLimitOn
                            .LimitValue = objTrackInfoV40.TrackSetting.BwPrint.LimitValue
                        End With

                    End With

                End With
            Next

        End Sub

        ''' <summary>
        ''' Same flow as SelectTrack, but for user entries: a user template is chosen automatically
        ''' or through a dialog, and its authenticated-user settings are copied onto every user in
        ''' objUserCollection.
        ''' </summary>
        Public Shared Sub SelectUser( _
            ByVal objUserCollection As DataObjectV511s.Device.UserAuth.CUserInfoCollection, _
            ByVal objDeviceInfo As DataObjectV511s.CDevice, _
            ByVal objParameterInfo As CParameterInfo _
        )
            Dim objUserSelect As GUI.Setting.Authentication.User.Template.FList
            Dim objTemplate As CTemplate = objParameterInfo.FDeviceView.GetTemplate
            Dim objUserInfoV40 As DataObjectV511s.Device.UserAuth.CUserInfo = Nothing
            Dim objUserInfoV45 As DataObjectV511s.Device.UserAuth.CUserInfo
            Dim objUserTemplateFList As GUI.Setting.Authentication.User.Template.FList

            ' Template Setting
            If objTemplate.UserTemplateAutoApply = True Then
                ' Auto-apply uses the template at the user template list's DefaultIndex, converted
                ' into a V511s user info.
                objUserInfoV40 = DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CUser.ConvertItem( _
                    objTemplate.UserTemplateList.Item( _
                        objTemplate.UserTemplateList.DefaultIndex _
                    ).Template, _
                    Nothing _
                )
            Else
                objUserSelect = New GUI.Setting.Authentication.User.Template.FList(objParameterInfo, objDeviceInfo, False)
                With objUserSelect
                    ' Only an OK result yields a template; cancelling leaves objUserInfoV40 as
                    ' Nothing.
                    If .ShowDialog = DialogResult.OK Then
                        objUserInfoV40 = DataConvertV511s.UnityToUnity.V20toV511s.UserAuth.CUser.ConvertItem( _
                           .SelectedTemplate.Template, _
                           Nothing _
                       )
                    End If

                    ' Disposed whether or not a template was chosen, once its selection has been
                    ' read.
                    .Dispose()
                End With
                objUserTemplateFList = Nothing
            End If

            ' With no template, the users are returned unchanged.
            If objUserInfoV40 Is Nothing Then
                Exit Sub
            End If

            ' Apply User Template
            For Each objUserInfoV45 In objUserCollection

                ' For each user, the print and send flags, the function flags listed below and the
                ' three print limits are overwritten from the template; other user fields stay as
                ' they were.
                With objUserInfoV45
                    ' Authenticated UserSetting
                    With .AuthUserSetting
                        .ColorPrint.IsPrint = objUserInfoV40.AuthUserSetting.ColorPrint.IsPrint
                        .BwPrint.IsPrint = objUserInfoV40.AuthUserSetting.BwPrint.IsPrint
                        .ColorSend.IsSend = objUserInfoV40.AuthUserSetting.ColorSend.IsSend

                        ' Available Function
                        With .FunctionLimit
                            ' Each function permission is copied one by one, so only the flags
                            ' listed here reach the users.
                            .IsEnableCopy = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableCopy
                            .IsEnableScan = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableScan
                            .IsEnableFaxSend = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableFaxSend
                            .IsEnableBox = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableBox
                            .IsEnablePrint = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnablePrint
                            .IsEnablePrintSend = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnablePrintSend
                            .IsEnableAddressManualInput = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableAddressManualInput
                            '----► ScanToUsb対応(追加)--------------------------------------------------
                            .IsEnableScanToUsb = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableScanToUsb
                            '----------------------------------------------------◄ ScanToUsb対応(追加)----
                            '----> モバイル対応(追加)------------------------------------------------
                            .IsEnableMobilePrint = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableMobilePrint
                            '----------------------------------------------------< モバイル対応(追加)----
                            .IsEnableWebBrowser = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableWebBrowser
                            .IsEnableUsbRead = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableUsbRead
                            '----► v4.0対応--------------------------------------------------
                            .IsEnableAuthDevice = objUserInfoV40.AuthUserSetting.FunctionLimit.IsEnableAuthDevice
                            '----------------------------------------------------◄ v4.0対応----
                        End With

                        ' Limitation
                        With .TotalPrint
                            ' Limit flag and value are copied together for total, color and
                            ' monochrome printing.
                            .IsLimitOn = objUserInfoV40.AuthUserSetting.TotalPrint.IsLimitOn
                            .LimitValue = objUserInfoV40.AuthUserSetting.TotalPrint.LimitValue
                        End With
                        With .ColorPrint
                            .IsLimitOn = objUserInfoV40.AuthUserSetting.ColorPrint.IsLimitOn
                            .LimitValue = objUserInfoV40.AuthUserSetting.ColorPrint.LimitValue
                        End With
                        With .BwPrint
                            .IsLimitOn = objUserInfoV40.AuthUserSetting.BwPrint.IsLimitOn
                            .LimitValue = objUserInfoV40.AuthUserSetting.BwPrint.LimitValue
                        End With

                    End With

                End With
            Next

        End Sub
    End Class

End Namespace
