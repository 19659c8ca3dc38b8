' Reads, builds and writes encrypted device-setting files through BackupV511s.CBackupDataFactory,
' which wraps a DataObjectV511s.CDevice in a CCommonBackupContainer. SaveLocalFile does one of two
' things: it saves an existing file again under a new key, or it saves a default device built by
' createNewDeviceData. GetDeviceData, LoadLocalFile and ImportLocalFile return the device of the
' first MFP entry in a loaded container. WriteToLocalFile normalises the edit flags, numbering and
' boxes in DeviceData, copies it into DeviceDataB01 and DeviceDataB02, and saves. ExportToFile and
' WriteToCacheFile save reduced or cache variants. Every method is Shared and no state is kept
' between calls.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main

Namespace MainControl
    ''' <summary>
    ''' ・className        ローカルファイル処理制御
    ''' ・classSummary    ローカルファイル処理制御
    ''' </summary>
    ''' <history>
    ''' <13.03.22> 命名規則
    ''' </history>
    Public Class CLocalFileConctol
        ''' <summary>
        ''' ローカルファイルの保存
        ''' </summary>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' <16.02.23> No.001[追加]
        ''' </history>
        Public Shared Function SaveLocalFile _
        (ByVal loadFilename As String _
            , ByVal loadCryptoKey As String _
            , ByVal saveFileName As String _
            , ByVal saveCryptoKey As String _
            , ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
            , ByVal helpFolderPath As String _
            ) As Boolean

            ' The method has two paths. An empty loadFilename builds a default device and saves
            ' it. Any other value decrypts that file with loadCryptoKey and, when the header
            ' format is accepted, saves the same container again under saveFileName with
            ' saveCryptoKey. ret only becomes True through a SaveWithCryptoTo result. A False
            ' therefore means a failed save, a Nothing container or a rejected format version.
            Dim ret As Boolean = False
            ' Holds the container from either path until it is handed to SaveWithCryptoTo; it is
            ' not returned to the caller.
            Dim ccbc As BackupV511s.CCommonBackupContainer = Nothing

            ' Equals is called on the argument itself, so loadFilename must not be Nothing. Only
            ' the exact empty string selects the new-file path, and any other text is taken as the
            ' path of an existing encrypted file.
            If loadFilename.Equals("") Then
                '読込みファイル未指定
                ' デフォルト値入力
                Dim cdev As DataObjectV511s.CDevice = createNewDeviceData(_DeviceManagementInfo, helpFolderPath)

                ' パスワードありで保存
                ccbc = BackupV511s.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), cdev)
                ' The default device from createNewDeviceData keeps its settings in DeviceDataB02.
                ' Its container is built from the converted management info and written under
                ' saveCryptoKey, so on this path the result depends only on SaveWithCryptoTo.
                ret = BackupV511s.CBackupDataFactory.SaveWithCryptoTo(ccbc, saveFileName, saveCryptoKey)
            Else
                ' 読込みファイル指定あり

                ' バージョンチェック
                ccbc = BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)
                ' A Nothing from LoadFromFileWithCrypto gives False before FileHeader is read.
                ' After that, only the exact string "4.0" passes. For example, a header of "3.0"
                ' or "4.0.1" returns False and writes nothing. A container that passes is written
                ' back without changes, so only the key and the path of the data change.
                If ccbc Is Nothing Then
                    ' nothing
                    ret = False
                ElseIf ccbc.FileHeader.FileFormatVersion.Equals("4.0") Then
                    ' パスワードありで保存
                    ret = BackupV511s.CBackupDataFactory.SaveWithCryptoTo(ccbc, saveFileName, saveCryptoKey)
                Else
                    ' エラー
                    ret = False
                End If
            End If

            Return ret
        End Function

        ''' <summary>
        ''' ローカルファイルの内容をDeviceに読込む
        ''' </summary>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' </history>
        Public Shared Function GetDeviceData _
        (ByVal loadFilename As String, _
         ByVal loadCryptoKey As String _
         ) As DataObjectV511s.CDevice

            ' Decrypts the file and returns a copy of the device stored in the first MFP entry.
            ' Each guard below returns Nothing for one way the container can lack that device: no
            ' container, no list, an empty list, a Nothing first entry, or a first entry without
            ' IntegratedMfpData.
            Dim ccbc As BackupV511s.CCommonBackupContainer = Nothing
            ccbc = BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(loadFilename, loadCryptoKey)
            If ccbc Is Nothing Then
                Return Nothing
            End If
            If ccbc.MfpDataList Is Nothing Then
                Return Nothing
            End If
            ' An empty MfpDataList stops here, before MfpDataList(0) would raise an out-of-range
            ' error.
            If ccbc.MfpDataList.Count = 0 Then
                Return Nothing
            End If
            ' Only the first entry is ever read; any later entries in the container are ignored.
            If ccbc.MfpDataList(0) Is Nothing Then
                Return Nothing
            End If
            If ccbc.MfpDataList(0).IntegratedMfpData Is Nothing Then
                Return Nothing
            End If

            ' Copy() separates the result from the loaded container, so the caller gets a device
            ' of its own rather than the container's object.
            Dim dev As DataObjectV511s.CDevice = ccbc.MfpDataList(0).IntegratedMfpData.Device.Copy()
            Return dev
        End Function

        ''' <summary>
        ''' ローカルファイルの読込み
        ''' </summary>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' </history>
        Public Shared Function LoadLocalFile _
        (ByVal _DataFolderPath As String _
            , ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
            , ByVal cryptoKey As String _
            ) As DataObjectV511s.CDevice


            ' Reads the file named by the management info's LocalFileName inside _DataFolderPath.
            ' This is the same path that WriteToLocalFile writes to. The method returns the device
            ' of the first MFP entry.
            Dim ccbc As BackupV511s.CCommonBackupContainer = Nothing

            ' The path is a plain string concatenation, so _DataFolderPath must already end with a
            ' directory separator. For example, "C:\data\" plus "dev.dat" gives "C:\data\dev.dat",
            ' while "C:\data" would give "C:\datadev.dat".
            ccbc = BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(_DataFolderPath + _DeviceManagementInfo.LocalFileName, cryptoKey)
            ' Only a Nothing container is caught here. The list and its first entry are not
            ' checked the way GetDeviceData checks them.
            If ccbc Is Nothing Then
                Return Nothing
            End If

            ' The device returned is the container's own object, not a Copy() as in GetDeviceData.
            Return ccbc.MfpDataList(0).IntegratedMfpData.Device
        End Function

        ''' <summary>
        ''' 新規の設定ファイルを作成する
        ''' </summary>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' <16.02.23> No.001[追加]
        ''' </history>
        Private Shared Function createNewDeviceData _
        (ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
         ByVal _HelpFolderPath As String _
         ) As DataObjectV511s.CDevice
            ' Builds a fresh device from defaults for a file that has no source. Identity values
            ' come from the management info. Everything else is a fixed number, a fixed name or an
            ' empty numbered slot. All settings are written into DeviceDataB02; DeviceData and
            ' DeviceDataB01 are not touched. The two selectors declared next decide which input
            ' dialog runs and which authentication and network-fax values are written at the end.
            Dim dev As New DataObjectV511s.CDevice()
            ' Chooses the network-fax branch of the final Select Case: SipFax, IPAddressFax or
            ' NoSetting.
            Dim targetAuthMethod As FLocalFileSettingMs2.SipFaxType
            ' Chooses four things: the DeviceAuthMethod written into AuthDeviceSetting, whether
            ' TrackType becomes "AccountPassword" or "OnWithUserAuthentication", the card or
            ' biometric values, and which of the two extra input dialogs is shown.
            Dim deviceauth As FLocalFileSettingMs2.DeviceAuthMethodType

            '初期化
            targetAuthMethod = FLocalFileSettingMs2.SipFaxType.NoSetting
            ' Both selectors start at NoSetting. Traced with these values, the later blocks write
            ' DeviceAuthMethod "None", CardType "Felica", TrackType "AccountPassword",
            ' IsSupportSipAdapter False and network-fax TypeInfo "None".
            deviceauth = FLocalFileSettingMs2.DeviceAuthMethodType.NoSetting
            ' These are defaults for the card-specific inputs. Only the dialogs below replace
            ' them, and they reach the device only in the MifarePid or LegicPid case of the
            ' authentication Select Case. The key number starts at "1", the block number at "0",
            ' and the other fields at "".
            Dim mifarekey1 As String = ""
            Dim mifarekey2 As String = ""
            Dim mikeynoe As String = "1"
            Dim blockNoe As String = "0"
            Dim idStamp As String = ""
            Dim pidLenght As String = ""

            Dim dlg As FLocalFileSettingMifarePID
            ' The dialog is shown modally, and its four fields are read once ShowDialog returns,
            ' whatever dialog result it closed with.
            If deviceauth = FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeMifarePid Then
                dlg = New FLocalFileSettingMifarePID(_HelpFolderPath)
                dlg.ShowDialog()

                '画面から戻ってきた際に各認証データの入力値を取得する
                '"CardTypeFelica"などのCASE処理は行わない (いずれも入力は不要なので)
                mifarekey1 = dlg.MifareKey1
                ' The values are kept in locals so they can be written into
                ' CardAuthAttributeSetting.MifarePid in the authentication Select Case further
                ' down.
                mifarekey2 = dlg.MifareKey2
                mikeynoe = dlg.KeyNo
                blockNoe = dlg.BlockNo
                dlg = Nothing
            End If

            Dim flp As FLocalFileSettingLegicPID
            ' Same pattern for the other PID dialog, which supplies the ID stamp and PID length
            ' used in the LegicPid case.
            If deviceauth = FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeLegicPid Then
                flp = New FLocalFileSettingLegicPID(_HelpFolderPath)
                flp.ShowDialog()

                '画面から戻ってきた際に各認証データの入力値を取得する
                '"CardTypeFelica"などのCASE処理は行わない (いずれも入力は不要なので)
                idStamp = flp.IdStamp
                ' The field name is spelled pidLenght here, and it is kept that way where it is
                ' written into LegicPid.PidLength.
                pidLenght = flp.PidLength
                flp = Nothing
            End If


            With dev
                '１．装置情報：
                '　差し替え対象の情報
                .HostAddress = _DeviceManagementInfo.HostAddress 'Host Address
                ' Host address, MAC address, system name and firmware version are copied onto the
                ' CDevice itself rather than into DeviceDataB02, so they describe the target
                ' device and not its settings.
                .MacAddress = _DeviceManagementInfo.MacAddress 'MAC Address
                .SysName = _DeviceManagementInfo.SysName 'System Name
                .FWVersion = _DeviceManagementInfo.FWVersion 'firmware version

                '　常に作成対象の情報
                With .DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo
                    ' Market area is the one identity value that also goes into DeviceDataB02,
                    ' under the general device information.
                    .MarketArea = _DeviceManagementInfo.MarketArea 'market
                End With
                ' The object ID and the model name come from the management info like the identity
                ' fields above. ExportToFile later overwrites these same device fields from its
                ' own management info.
                .SysObjectId = _DeviceManagementInfo.SysObjectId  'objectID
                .ModelName = _DeviceManagementInfo.ModelName '機種名
                .DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.Unit = "Metric"
                '　サポート機能
                With .DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo
                    ' The support flags are strings made from Boolean.TrueString and
                    ' Boolean.FalseString, giving "True" and "False". Copy, fax, print and scan
                    ' are on, and the second fax line is off.
                    With .SupportFunction
                        .CopyInfo = Boolean.TrueString
                        .Fax = Boolean.TrueString
                        .Fax2 = Boolean.FalseString
                        .Print = Boolean.TrueString
                        .Scan = Boolean.TrueString
                    End With
                    With .LoadingOption
                        ' The HDD is reported as installed, again as the string "True" rather than
                        ' a Boolean.
                        .Hdd.Installed = Boolean.TrueString
                    End With
                End With


                '２．認証情報：
                '　許可ユーザー数を800
                .DeviceDataB02.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "800"
                '　最大数を1000
                .DeviceDataB02.Authentication.AuthCapability.MaxEntry = "1000"
                '３．アドレス帳情報：
                '　アドレス帳数2000
                .DeviceDataB02.Address.AbbrConfiguration.MaxValue = "2000"
                '　グループ帳数100
                .DeviceDataB02.Address.GroupAbbrConfiguration.MaxValue = "100"
                '　プログラムキー数400
                .DeviceDataB02.Address.ProgramKeyConfiguration.MaxValue = "400"

                '４．管理者共通設定：
                '　-Scan：-
                '　　DefaultSendDetailMode：
                '　　　Email：
                '　　　「メールデフォルト内容NO.」を1
                '　　　「メールデフォルト件名NO.」を1
                With .DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan
                    With .ScanDefault
                        With .SendDetailMode
                            With .Email
                                .ContentNo = "1"
                                .SubjectNo = "1"
                            End With
                        End With
                    End With
                End With

                '５．アドレス帳データ：
                With .DeviceDataB02.Address
                    'アドレス帳情報：2000件
                    For i As Integer = 1 To 2000
                        ' Creates 2000 empty address entries, matching the MaxValue of 2000 set
                        ' above. "D3" sets a minimum width of three digits: 1 becomes "001", 99
                        ' becomes "099", and 2000 stays "2000". Each entry is flagged AddDelete, a
                        ' flag WriteToLocalFile leaves as it is. A Copy() of the built object is
                        ' added rather than the object itself.
                        Dim cadd As New DataObjectV511s.Device.Address.CAbbr()
                        cadd.AbbrNo = i.ToString("D3")
                        cadd.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        .AbbrCollection.Add(cadd.Copy())
                    Next
                    'グループアドレス帳情報：100件
                    For i As Integer = 1 To 100
                        ' 100 group entries, numbered "001" to "100", matching the group MaxValue,
                        ' with the same AddDelete flag and copy-on-add as the address entries.
                        Dim cgadd As New DataObjectV511s.Device.Address.CGroupAbbr()
                        cgadd.GroupAbbrNo = i.ToString("D3")
                        cgadd.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        .GroupAbbrCollection.Add(cgadd.Copy())
                    Next
                    'プログラムキー情報:8ページ(1-400)
                    For i As Integer = 1 To 400
                        ' 400 program-key entries, numbered "001" to "400", matching the
                        ' program-key MaxValue and built like the address entries.
                        Dim cp As New DataObjectV511s.Device.Address.CProgramKey()
                        cp.KeyNo = i.ToString("D3")
                        cp.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        .ProgramKeyCollection.Add(cp.Copy())
                    Next
                    'プログラムページ名情報
                    ' ページ数：34ページ
                    ' １ページあたりのキー数：12
                    With .ProgramPageNameInf
                        .ProgramKeyPerPage = "12"
                        'ページ名リスト
                        For i As Integer = 1 To 34
                            ' Creates 34 page-name entries with unpadded Index "1" to "34" and
                            ' names "PAGE1" to "PAGE34". Unlike the slots above they are flagged
                            ' Update and marked IsEntry True. WriteToLocalFile only rewrites None,
                            ' Add and Delete page names, so these pass through its first save as
                            ' they are.
                            Dim cp As New DataObjectV511s.Device.Address.Parameter.CProgramPageName()
                            cp.Index = i.ToString()
                            cp.Name = "PAGE" + i.ToString()
                            cp.IsEntry = True
                            cp.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                            .ProgramPageNameList.Add(cp.Copy())
                        Next
                    End With

                    'デバイス機能制御:使用可能
                    dev.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.FunctionCode = String.Format("{0:D64}", 0)
                End With

                '６．認証データ：
                With .DeviceDataB02.Authentication
                    '　認証機能情報：
                    '　　認証方式:デバイス認証
                    .AuthSetting.AuthMode.AuthType = "Device"
                    '　　機器認証方法
                    If deviceauth = FLocalFileSettingMs2.DeviceAuthMethodType.NoSetting Then
                        ' 未設定
                        .AuthSetting.TrackMode.TrackType = "AccountPassword"
                    Else
                        ' Any authentication selector other than NoSetting switches tracking to
                        ' user-linked mode. The user-auth type itself was fixed to "Device" just
                        ' before, whatever the selector.
                        With .AuthSetting.TrackMode
                            .TrackType = "OnWithUserAuthentication"
                        End With
                    End If
                    'サーバー認証情報
                    With .AuthSetting.AuthMode.ServerSetting
                        ' DefaultServer points at Index "1", the first of the 20 server slots
                        ' created below.
                        .DefaultServer = "1"
                        '認証実行情報
                        'IDごとの権限
                        '  'No1～20の設定を行う
                        For i As Integer = 1 To 20
                            ' Twenty empty server slots (AddDelete) with Index "1" to "20" and no
                            ' other values. WriteToLocalFile leaves AddDelete slots as they are.
                            Dim sas As New DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo()
                            sas.Index = i.ToString()
                            sas.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                            .AuthenticationServerInfoList.Add(sas)
                        Next
                    End With
                End With

                '８．原稿読込み設定：
                '　　ユーザー定義コンテンツ情報単位(メール)
                '　　　　-ContentSetting：
                '　　　　　Index1～10の設定を行う
                '　  ユーザー定義件名
                '　　　　-ContentSetting：
                '　　　　　Index1～10の設定を行う
                With .DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan
                    ' Ten content settings and ten subject settings, numbered "1" to "10". They
                    ' cover the ContentNo and SubjectNo "1" chosen above as the e-mail defaults.
                    ' No EditFlag is set on them here.
                    For i As Integer = 1 To 10
                        Dim csp As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSetting()
                        csp.ContentNo = i.ToString
                        .ContentSettingList.Add(csp)
                    Next
                    'Indexが1～10の設定を行う
                    For i As Integer = 1 To 10
                        Dim chp As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSetting()
                        chp.SubjectNo = i.ToString
                        .SubjectSettingList.Add(chp)
                    Next
                    ' Eight prefix settings and, in the next loop, eight suffix settings, Index
                    ' "1" to "8", each added without an edit flag.
                    For i As Integer = 1 To 8
                        '　　　　　　    -PrefixSetting：
                        '　　　　　　    -prefix
                        Dim cepp As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSetting()
                        cepp.Index = i.ToString
                        .PrefixSettingList.Add(cepp)
                    Next
                    'Indexが1～8の設定を行う(その他機能)
                    For i As Integer = 1 To 8
                        Dim crp As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSetting()
                        crp.Index = i.ToString
                        .SuffixSettingList.Add(crp)
                    Next
                    '　RealTwainSetting:
                    With .ScanFunction
                        ' The panel lock timeout for the scan function is stored as the string
                        ' "120".
                        With .RealTwainDefault
                            '   PanelLockTimeOut:120
                            .PanelLockTimeOut = "120"
                        End With
                    End With
                End With

                'FAX-->復活
                With .DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax
                    ' Sets the main fax circuit: receive count "2", redial count "3", redial
                    ' interval "3" and monitor volume "16". Only NumberOfReceive is repeated, also
                    ' as "2", under MultiLinesSetting.
                    With .CircuitParameter
                        .NumberOfReceive = "2"
                        .NumberOfReDial = "3"
                        .IntervalOfReDial = "3"
                        With .CircuitMonitorSound
                            .Volume = "16"
                        End With

                    End With

                    With .MultiLinesSetting
                        With .CircuitParameter
                            .NumberOfReceive = "2"
                        End With
                    End With
                End With

                '  　　　　　　-TcpipGeneral：
                '　　　　　　　　-Dns：
                '      -HostName:　KMBTLOCAL
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.HostName = "KMBTLOCAL"
                '  　　　　　　-FtpClient：
                '    -Proxy：
                '       -ServerAddress:　0.0.0.0
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.FtpClient.Proxy.ServerAddress = "0.0.0.0"
                '  　　　　　　-WebDav：
                '    -IsEnable:　TRUE
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebDav.IsEnable = True
                '    -Proxy：
                '       -ServerAddress:　0.0.0.0
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebDav.Proxy.ServerAddress = "0.0.0.0"
                '  　　　　　　-WebServiceSetup：
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.WebService
                    'WebService:	WebService
                    '    -FriendlyName:　KMBTLOCAL
                    .WebService.FriendlyName = "KMBTLOCAL"
                    '   PrintService:	FALSE
                    .PrintService.IsEnable = False
                    '   ScanService:	FALSE
                    .ScanService.IsEnable = False
                End With
                '  　　　　　-AppleTalk：
                '       -PrinterName: KMBTLOCAL
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.AppleTalk.PrinterName = "KMBTLOCAL"
                '  　　　　　-Ntp：
                '       -ServerAddress:0.0.0.0
                .DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp.ServerAddress = "0.0.0.0"

                '  　　-Power：
                '    -LowPower：
                '       -Value:　15
                '    -SleepMode：
                '       -Value:　30

                '省電力設定-LowPowerMode-Mode
                With .DeviceDataB02.DeviceAdminSetting.PermanentSetting.Power
                    ' Power values are strings: "15" for low power and "30" for sleep mode.
                    .LowPower.Value = "15"
                    .SleepMode.Value = "30"
                End With

                '   -FtpClient：
                '      -PortNo:　21
                '      -TimeOut:　60
                '      -Proxy:
                '        -PortNo:　21
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.FtpClient
                    ' The FTP client and its proxy both use port "21", and the client timeout is
                    ' "60".
                    .Proxy.PortNo = "21"
                    .PortNo = "21"
                    .TimeOut = "60"
                End With
                '  -WindowsNetwork：
                '     -Host:　KMHOST
                '     -WorkGroup:　WORKGROUP
                '     -SmbPrinter(01):　KMCOM
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.WindowsNetwork
                    ' Fixed host and workgroup names are set. One SMB printer entry with Index "1"
                    ' is built and then added to the print-function printer list.
                    .Host = "KMHOST"
                    .WorkGroup = "WORKGROUP"
                    Dim smbPrint As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CSmbPrinter()
                    With smbPrint
                        .Index = "1"
                        .Name = "KMCOM"
                    End With
                    .PrintFunction.SmbPrinterList.Add(smbPrint)
                End With
                '  　　　　　　-AppleTalk：
                '   -Zone:　KMZone
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.AppleTalk
                    With .Zone
                        ' The AppleTalk zone and the Bonjour name are fixed strings, alongside the
                        ' AppleTalk printer name set earlier.
                        .Desired = "KMZone"
                    End With
                End With
                '   -Bonjour：
                '     -BonjourName:　KMBon
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.Bonjour
                    .BonjourName = "KMBon"
                End With

                '   -MailSend：
                '     -ServerAddress:　0.0.0.0
                '     -PortNo:　25
                '     -TimeOut:　60
                '     -ServerLimit：
                '       -LimitSize:　0
                '     -Authentication：
                '       -Type:　Off
                '       -PopBeforeSmtpSetting:　5
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailSend
                    .ServerAddress = "0.0.0.0"
                    .PortNo = "25"
                    .SslTslPortNo = "465"
                    .TimeOut = "60"
                    With .ServerLimit
                        .LimitSize = "0"
                    End With
                    With .Authentication
                        .Type = "Off"
                        .PopBeforeSmtpSetting = "5"
                    End With
                End With
                '-MailReceive：
                '   -ServerAddress:　0.0.0.0
                '   -PortNo:　110
                '   -SslPortNo:　995
                '   -TimeOut:　30

                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.MailReceive
                    .ServerAddress = "0.0.0.0"
                    .PortNo = "110"
                    .SslTslPortNo = "995"
                    .TimeOut = "30"
                End With
                '  -TcpSocket：
                '     -PortNo:　59158
                '     -SslPortNo: 59159
                '     -ascii: 59160
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.TcpSocket
                    ' The three TCP socket ports are consecutive: plain "59158", SSL "59159" and
                    ' ASCII mode "59160".
                    .PortNo = "59158"
                    .SslPortNo = "59159"
                    .AsciiModePortNo = "59160"
                End With
                '  -Ntp：
                '     -PollingTime:　60
                '     -PortNo:　123
                With .DeviceDataB02.DeviceAdminSetting.NetworkSetting.Ntp
                    .PollingTime = "60"
                    .PortNo = "123"
                End With

                '   -OperationLevel：
                '　　　　　　　　　　　-FromAddressLock2:    PriorityUserAddr
                With .DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel
                    ' FromAddressLock2 is fixed to "PriorityUserAddr" in the operation-level
                    ' settings.
                    .FromAddressLock2 = "PriorityUserAddr"
                End With

                '   -WeeklyTimer:
                '　 -Week：
                '　　　　　　　-Week:   Sun~Sat
                With .DeviceDataB02.DeviceAdminSetting
                    With .PermanentSetting
                        With .WeeklyTimer
                            ' The loop index i runs from 0 to 6, and Select Case turns it into a
                            ' day label, Sunday first. The list therefore receives seven entries
                            ' in the order Sun, Mon, Tue, Wed, Thu, Fri, Sat, with no other field
                            ' set.
                            For i As Integer = 0 To 6
                                Dim wt As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CWeeklyTimerSetting()
                                With wt
                                    Select Case i
                                        Case 0
                                            .Week = "Sun"
                                        Case 1
                                            .Week = "Mon"
                                        Case 2
                                            .Week = "Tue"
                                        Case 3
                                            .Week = "Wed"
                                        Case 4
                                            .Week = "Thu"
                                        Case 5
                                            .Week = "Fri"
                                        Case 6
                                            .Week = "Sat"
                                    End Select
                                End With
                                .WeeklyTimerSettingList.Add(wt)
                            Next
                        End With
                    End With
                    '       -NetworkSetting：
                    '       -TcpipGeneral:
                    '　　　　　-Address：
                    '            -AutoConfig(01~04）
                    '                -Index（01～）: 01
                    '                -Name： DHCP
                    '　　　　　　-Dns:
                    '        -DnsSearchDomain(01~08)：
                    '        -DNSServer(01 ~ 08)：
                    '            -IpAddress（0.0.0.0）:0.0.0.0
                    With .NetworkSetting
                        With .TcpipGeneral
                            With .Address
                                ' Four auto-configuration entries, with Index "1" to "4" from i +
                                ' 1, named in this fixed order: DHCP, BOOTP, ARP/PING and AUTOIP.
                                For i As Integer = 0 To 3
                                    Dim ac As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CAutoConfig()
                                    With ac
                                        .Index = (i + 1).ToString
                                        Select Case i
                                            Case 0
                                                .Name = "DHCP"
                                            Case 1
                                                .Name = "BOOTP"
                                            Case 2
                                                .Name = "ARP/PING"
                                            Case 3
                                                .Name = "AUTOIP"
                                        End Select
                                    End With
                                    .AutoConfigList.Add(ac)
                                Next
                            End With
                            With .Dns
                                ' Adds eight empty search domains and eight DNS servers.
                                ' DNSServerList(i) refers to the entry just added only because the
                                ' list starts empty on a new device; a list that already held
                                ' entries would shift the index.
                                For i As Integer = 0 To 7
                                    Dim ds As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsSearchDomain()
                                    .DnsSearchDomainList.Add(ds)
                                Next
                                For i As Integer = 0 To 7
                                    Dim ds As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CDnsServer()
                                    .DNSServerList.Add(ds)
                                    .DNSServerList(i).IpAddress = "0.0.0.0"
                                Next
                            End With
                        End With

                        'RawPort
                        With .RawPort
                            ' Six raw ports with Index "1" to "6". The first is "9100", and the
                            ' other five run from "9112" to "9116".
                            For i As Integer = 0 To 5
                                Dim pse As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CPortSetting()
                                With pse
                                    .Index = (i + 1).ToString()
                                    Select Case i
                                        Case 0
                                            .PortNo = "9100"
                                        Case 1
                                            .PortNo = "9112"
                                        Case 2
                                            .PortNo = "9113"
                                        Case 3
                                            .PortNo = "9114"
                                        Case 4
                                            .PortNo = "9115"
                                        Case 5
                                            .PortNo = "9116"
                                    End Select
                                End With
                                .PortSettingList.Add(pse)
                            Next

                        End With

                        ' ・1～5までの設定を行う。
                        ' ・Admssion
                        '   -IpfilteringList (1~5)
                        '    　--Index: 01~05
                        '    　--StartAddress: 0.0.0.0
                        '    　--EndAddress:0.0.0.0
                        ' ・Rejection
                        '   -IpfilteringList (1~5)
                        '    　--Index: 01~05
                        '    　--StartAndress: 0.0.0.0
                        '    　--EndAddress:0.0.0.0
                        With .IPFiltering
                            For i As Integer = 0 To 4
                                Dim pse As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange()
                                With pse
                                    .Index = (i + 1).ToString()
                                End With
                                .Admission.AddressRangeList.Add(pse)
                                .Admission.AddressRangeList(i).StartAddress = "0.0.0.0"
                                .Admission.AddressRangeList(i).EndAddress = "0.0.0.0"
                            Next

                            For i As Integer = 0 To 4
                                Dim pse As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CFilteringAddressRange()
                                With pse
                                    .Index = (i + 1).ToString()
                                End With
                                .Rejection.AddressRangeList.Add(pse)
                                .Rejection.AddressRangeList(i).StartAddress = "0.0.0.0"
                                .Rejection.AddressRangeList(i).EndAddress = "0.0.0.0"
                            Next
                        End With
                        '   -WindowsNetwork
                        'WINSServer(01~02）
                        '   -WinsServerList
                        '      -Index: 01-02
                        '      -IpAddress: 0.0.0.0
                        '      -Priority:
                        '        --Primary
                        '        --Secondary
                        With .WindowsNetwork.Wins
                            For i As Integer = 0 To 1
                                Dim wse As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CWinsServer()
                                With wse
                                    .Index = (i + 1).ToString()
                                End With

                                .WinsServerList.Add(wse)
                                .WinsServerList(i).IpAddress = "0.0.0.0"
                            Next

                            .WinsServerList(0).Priority = "Primary"
                            .WinsServerList(1).Priority = "Secondary"
                        End With
                        ' -Ldap:-
                        '   LdapServer(1~5)
                        '  -ServerList：
                        '　-Index: 01-05
                        '     -ServerAddress: - 0.0.0.0：
                        '      -PortNo:389
                        '      -TimeOut:60
                        '      -AuthenticationUser
                        '     -Index:
                        '     -MaxResult: 100
                        With .Ldap
                            ' Each of the five LDAP servers gets its own AuthenticationUser,
                            ' always with Index "1". Each also gets plain port 389, SSL port 636,
                            ' MaxResult 100, TimeOut 60 and anonymous authentication.
                            For i As Integer = 0 To 4
                                Dim ls As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer()
                                Dim au As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CAuthenticationUser()
                                With au
                                    .Index = "1"
                                End With
                                With ls
                                    .Index = (i + 1).ToString()
                                    .AuthenticationUserList.Add(au)
                                End With

                                ' ServerList(i) is the server just added because the list starts
                                ' empty. Every field set after the Add lands on that same object.
                                .ServerList.Add(ls)
                                .ServerList(i).ServerAddress = "0.0.0.0"
                                .ServerList(i).PortNo = "389"
                                .ServerList(i).SslPortNo = "636"
                                .ServerList(i).MaxResult = "100"
                                .ServerList(i).TimeOut = "60"
                                .ServerList(i).AuthenticationMethod = "Anonymous"
                            Next
                        End With
                        '   -NetWare：
                        '   -PServer：
                        '      -Index: 01~01
                        ' 　  -NPrinter：
                        '       -Index: 01~01
                        With .NetWare
                            ' Each loop from 0 to 0 runs once, giving one print server and one
                            ' printer, both with Index "1".
                            For i As Integer = 0 To 0
                                Dim ps As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CPServer()
                                With ps
                                    .Index = (i + 1).ToString()
                                End With
                                .PServerList.Add(ps)
                            Next

                            For i As Integer = 0 To 0
                                Dim np As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CNPrinter()
                                With np
                                    .Index = (i + 1).ToString()

                                End With
                                .NPrinterList.Add(np)
                            Next
                        End With
                        '   -Ipp：     Index: 1~6
                        '       -PrinterUri：
                        With .Ipp
                            ' Six printer URIs that carry only an Index, "1" to "6". The next loop
                            ' then adds six operations whose Type follows i in the order PrintJob,
                            ' ValidateJob, CancelJob, GetJobAttributes, GetJobs,
                            ' GetPrinterAttributes.
                            For i As Integer = 0 To 5
                                Dim uri As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CPrinterUri()
                                With uri
                                    .Index = (i + 1).ToString()
                                End With
                                .PrinterUriList.Add(uri)
                            Next
                            'OperationList
                            ' Index(1~6)
                            For i As Integer = 0 To 5
                                Dim op As New DataObjectV511s.Device.AdminSetting.Network.Parameter.COperation()
                                With op
                                    .Index = (i + 1).ToString()
                                    Select Case i
                                        Case 0
                                            .Type = "PrintJob"
                                        Case 1
                                            .Type = "ValidateJob"
                                        Case 2
                                            .Type = "CancelJob"
                                        Case 3
                                            .Type = "GetJobAttributes"
                                        Case 4
                                            .Type = "GetJobs"
                                        Case 5
                                            .Type = "GetPrinterAttributes"
                                    End Select
                                End With
                                .OperationList.Add(op)
                            Next
                        End With

                        With .Snmp
                            ' SNMP listens on UDP port "161". Two communities follow, Index "1"
                            ' read-write and Index "2" read-only, each with its own community
                            ' name.
                            .UdpPortNo = "161"
                            'Community：
                            ' Indexは１～２の設定を行う
                            '　Name: private
                            '　AccessRight: Read Write
                            '　Name: public
                            '　AccessRight: Read Only
                            For i As Integer = 0 To 1
                                Dim cm As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CCommunity()
                                With cm
                                    .Index = (i + 1).ToString()
                                    Select Case i
                                        Case 0
                                            .AccessRight = "ReadWrite"
                                            .CommunityName = "private"
                                        Case 1
                                            .AccessRight = "ReadOnly"
                                            .CommunityName = "public"
                                    End Select
                                End With
                                .CommunityList.Add(cm)
                            Next


                            'UserList：
                            'Indexは１～３の設定を行う
                            '     Name： restrict
                            '    AccessType: Read Write
                            '     Name： initial
                            '    AccessType: Read Only
                            '     Name： public
                            '     AccessType: Device Discovery
                            For i As Integer = 0 To 2
                                ' Three SNMP users, Index "1" to "3", with access types ReadWrite,
                                ' ReadOnly and Discovery in that order, each under its own user
                                ' name.
                                Dim usr As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CSnmpUser()
                                With usr
                                    .Index = (i + 1).ToString()
                                    Select Case i
                                        Case 0
                                            .AccessType = "ReadWrite"
                                            .UserName = "restrict"
                                        Case 1
                                            .AccessType = "ReadOnly"
                                            .UserName = "initial"
                                        Case 2
                                            .AccessType = "Discovery"
                                            .UserName = "public"
                                    End Select
                                End With
                                .UserList.Add(usr)
                            Next
                        End With

                        'Smime設定
                        With .Smime
                            .IsCondition = True
                        End With
                        With .MailReceiveSmtp
                            ' Incoming SMTP is enabled with authentication "Off". Ten empty
                            ' authentication-setting slots are added with unpadded Index "1" to
                            ' "10".
                            .IsEnable = True
                            With .MailReceiveSmtpAuthentication
                                .AuthenticationType = "Off"
                                For dmi As Integer = 1 To 10
                                    'SMTP(Client)
                                    Dim sasi As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting()
                                    With sasi
                                        .Index = dmi.ToString
                                    End With
                                    .SmtpAuthSettingList.Add(sasi)
                                Next
                            End With
                            'DomainFilter:
                            With .DomainFilter
                                'AdmissionDomain(01~50)
                                With .AdmissionDomain
                                    ' 50 admission-domain slots, with 50 rejection-domain slots in
                                    ' the next block, each numbered "1" to "50" without padding
                                    ' and otherwise empty.
                                    For dmi As Integer = 1 To 50
                                        Dim dmin As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo()
                                        With dmin
                                            .Index = dmi.ToString
                                        End With
                                        .DomainInfoList.Add(dmin)
                                    Next
                                End With
                                'RejectionDomain(01~50)
                                With .RejectionDomain
                                    For dmi As Integer = 1 To 50
                                        Dim dmin As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo()
                                        With dmin
                                            .Index = dmi.ToString
                                        End With
                                        .DomainInfoList.Add(dmin)
                                    Next
                                End With
                            End With
                        End With
                        '  IPsec(Protocol Setting)
                        '     'Ike Setting: index: 01 ~ 04
                        '     'IpsecSA: index: 01 ~ 08
                        '     ' Cooresponding Part Address
                        '     'PFSlist: 01 ~ 10
                        'Protocol Setting設定なしの場合、isEnable:falseに設定する
                        With .TcpipGeneral.Ipsec
                            ' IPsec is disabled, but its lists are still filled: 4 IKE entries, 8
                            ' SA entries and 10 PFS entries, each numbered from "1" and otherwise
                            ' empty.
                            .IsEnable = False
                            '     'Ike Setting: index: 01 ~ 04
                            With .Ike
                                For i As Integer = 1 To 4
                                    '       -Ike Setting:
                                    '       -IkeInfoList：
                                    Dim ifo As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo()
                                    With ifo
                                        ' Index（1~4）: 01~
                                        .Index = i.ToString()
                                    End With
                                    .IkeInfoList.Add(ifo)
                                Next

                            End With
                            'IpsecSAinfolist: 01 ~ 08
                            With .IpsecSa
                                For i As Integer = 1 To 8
                                    Dim ifo As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo()
                                    With ifo
                                        ' Index（1~08）: 01~
                                        .Index = i.ToString()
                                    End With
                                    .IpsecSaInfoList.Add(ifo)
                                Next
                            End With
                            ' Cooresponding Part Address
                            'PFSlist: 01 ~ 10
                            With .CorrespondencePartAddress
                                For i As Integer = 1 To 10
                                    Dim pfs As New DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo()
                                    With pfs
                                        .Index = i.ToString()
                                    End With
                                    .PfsInfoList.Add(pfs)
                                Next
                            End With
                        End With
                    End With

                End With
                'ReferLicenseList：01 ~ 20
                With .DeviceDataB02
                    With .DeviceAdminSetting.PermanentSetting
                        ' Twenty licence groups, Index and ReferGroupNo "1" to "20", at level "0".
                        For i As Integer = 1 To 20
                            Dim lg As New DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup()
                            With lg
                                .Index = i.ToString
                                .ReferGroupNo = i.ToString
                                .ReferPossibleLevel = "0"
                            End With
                            .ReferLicenceSetting.ReferLicenceGroupList.Add(lg)
                        Next
                    End With

                    'AuthDeviceSetting - 認証連携環境設定
                    With .DeviceAdminSetting
                        ' IsPrinterJobStoreMode starts False, and only the two biometric cases
                        ' below turn it True.
                        With .PermanentSetting.AuthDeviceSetting
                            .IsPrinterJobStoreMode = False
                            ' Every case writes DeviceAuthMethod and sets SecurityLevel to "3".
                            ' The card cases also set CardActionSetting to "CardOnly" and give a
                            ' CardType string. CardAuth and CardTypeFelica produce identical
                            ' settings. A value that matches no case leaves these fields as the
                            ' new device holds them.
                            Select Case deviceauth
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.NoSetting
                                    .DeviceAuthMethod = "None"
                                    .CardAuthSetting.CardType = "Felica"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                ' The two biometric cases differ only in BiometricAuthDeviceType.
                                ' Both also turn on the alarm sound, set one-to-many matching and
                                ' keep CardType at "Felica".
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.BiometricAuth101
                                    .DeviceAuthMethod = "BiometricAuth"
                                    .CardAuthSetting.CardType = "Felica"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                    .BiometricAuthSetting.IsAlarmSound = True
                                    .BiometricAuthSetting.BioActionSetting = "OneOnMulti"
                                    .IsPrinterJobStoreMode = True
                                    .BiometricAuthSetting.BiometricAuthDeviceType = "Au101"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.BiometricAuth102
                                    .DeviceAuthMethod = "BiometricAuth"
                                    .CardAuthSetting.CardType = "Felica"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                    .BiometricAuthSetting.IsAlarmSound = True
                                    .BiometricAuthSetting.BioActionSetting = "OneOnMulti"
                                    .IsPrinterJobStoreMode = True
                                    .BiometricAuthSetting.BiometricAuthDeviceType = "Au102"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardAuth
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "Felica"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeFelica
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "Felica"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeMifare
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "Mifare"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeHID
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "Hid"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeHIDiClass
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "HidIClass"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeFcfGeneral
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "FcfGeneral"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeFcfCampus
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "FcfCampus"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeSsfc
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "Ssfc"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                ' MifarePid and LegicPid are the only cases that write the values
                                ' collected from the dialogs at the start. In every other case
                                ' those locals are left unused.
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeMifarePid
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "MifarePid"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                    '追加入力欄のデータ
                                    .CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1 = mifarekey1
                                    .CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2 = mifarekey2
                                    .CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo = blockNoe
                                    .CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo = mikeynoe
                                Case FLocalFileSettingMs2.DeviceAuthMethodType.CardTypeLegicPid
                                    .DeviceAuthMethod = "CardAuth"
                                    .CardAuthSetting.CardType = "LegicPid"
                                    .CardAuthSetting.CardActionSetting = "CardOnly"
                                    .BiometricAuthSetting.SecurityLevel = "3"
                                    '追加入力欄のデータ
                                    .CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp = idStamp
                                    .CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength = pidLenght
                            End Select
                        End With

                        ' For network fax, SipFax marks SIP adapter support and sets TypeInfo
                        ' "SipFax". IPAddressFax sets only TypeInfo and leaves IsSupportSipAdapter
                        ' as the new device has it. NoSetting clears SIP support and sets TypeInfo
                        ' "None".
                        Select Case targetAuthMethod
                            Case FLocalFileSettingMs2.SipFaxType.SipFax
                                '    SupportSipAdapter
                                .DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = True
                                '       -NetworkFaxPermanentInf：
                                '   -NetworkFaxSetting：
                                '     -TypeInfo:  SipFax
                                .PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "SipFax"
                            Case FLocalFileSettingMs2.SipFaxType.IPAddressFax
                                '       -NetworkFaxPermanentInf：
                                '   -NetworkFaxSetting：
                                '     -TypeInfo:  IPAddressFax
                                .PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "IPAddressFax"
                            Case FLocalFileSettingMs2.SipFaxType.NoSetting
                                '　  SupportSipAdapter
                                .DeviceDetailInfo.SupportFunction.IsSupportSipAdapter = False
                                '並びに、NetworkFaxPermanentInf-->NetworkFaxSetting-->TypeInfo:    None
                                .PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo = "None"
                        End Select

                        'IFax機能なし
                        .DeviceDetailInfo.SupportFunction.IsSupportIfax = False
                    End With
                End With

            End With

            ' The device is returned without being saved; SaveLocalFile builds the container and
            ' writes the file.
            Return dev
        End Function


        ''' <summary>
        ''' Returns one more than the largest numeric BoxID in the list, as a string. For example,
        ''' IDs "3", "10" and "7" give "11", and an empty list gives "1". Gaps are not reused, so
        ''' after "1" and "5" the next ID is "6". Every BoxID must parse as an Int32 or
        ''' Convert.ToInt32 throws a FormatException. A Nothing BoxID counts as 0.
        ''' </summary>
        Private Shared Function getEmptyBoxId(ByVal list As DataObjectV511s.Device.Box.CUserBoxList) As String
            Dim max As Integer = 0
            For i As Integer = 0 To list.Count - 1
                If Convert.ToInt32(list(i).BoxID) > max Then
                    max = Convert.ToInt32(list(i).BoxID)
                End If
            Next
            ' Callers add the new box to the list before they ask again, so repeated calls give
            ' consecutive numbers.
            Return (max + 1).ToString()
        End Function
        ''' <summary>
        ''' ローカルファイル保存処理
        ''' </summary>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' </history>
        Public Shared Function WriteToLocalFile _
        (ByVal _Device As DataObjectV511s.CDevice _
            , ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
            , ByVal _DataFolderPath As String _
            , ByVal cryptoKey As String _
            , ByVal _UserBoxAutoCreate As Boolean _
            ) As Boolean
            'テンポラリ
            Dim device As DataObjectV511s.CDevice = _Device

            'OB800追加対応 ファイル保存前処理 Start
            Utility.CAdmin.UpdateSmbData(_Device.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork)
            '宛先データ クリア処理
            '調整の為ファイル保存時は必ず書き込み対象にする
            '向き先データの誤削除を防ぐ為 操作毎に行っていた処理を全てファイル保存時にまとめた

            For m As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1
                ' WriteToLocalFile prepares DeviceData and then saves it. Each entry's EditFlag
                ' drives the work. None and Add become Update. Delete becomes a blank AddDelete
                ' placeholder keeping only its number, except for users and tracks, which are
                ' removed. AddDelete entries are left as they are. Box destinations without a
                ' BoxID get a new public box while the flags are still None or Add. Users and
                ' tracks are then renumbered from 1. The passed device object itself is changed
                ' throughout.
                Dim ab As DataObjectV511s.Device.Address.CAbbr = _Device.DeviceData.Address.AbbrCollection(m)
                Select Case ab.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        If ab.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            ' A box-mode destination whose BoxID is Nothing or empty gets a new
                            ' public box named after the destination's box name. The new ID is
                            ' written back into the destination, so the entry and the box refer to
                            ' the same number.
                            If ab.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse ab.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim ubi As New DataObjectV511s.Device.Box.CBoxInfo()
                                ubi.ComInf.BoxName = ab.SendConfiguration.AddressInfo.BoxMode.Name
                                ubi.CreateInf.UserName = "Public"
                                ' getEmptyBoxId also sees boxes created earlier in this pass,
                                ' because each new box is added to UserBoxList straight after. For
                                ' example, with existing boxes 1 and 4, two such destinations
                                ' receive 5 and 6.
                                ubi.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                ubi.ComInf.BoxAttribute.Attribute = "Public"
                                ab.SendConfiguration.AddressInfo.BoxMode.BoxID = ubi.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(ubi)

                            End If
                        End If
                End Select
                _Device.DeviceData.Address.AbbrCollection(m) = ab
            Next

            ' Program keys get the same box treatment. Both box passes must run before the flag
            ' passes below: they only look at None and Add entries, and those later loops turn
            ' such entries into Update.
            For n As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1
                Dim pk As DataObjectV511s.Device.Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection(n)
                Select Case pk.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        If pk.SendConfiguration.AddressInfo.SendMode = "Box" Then
                            If pk.SendConfiguration.AddressInfo.BoxMode.BoxID Is Nothing OrElse pk.SendConfiguration.AddressInfo.BoxMode.BoxID.Equals("") Then
                                Dim ubi As New DataObjectV511s.Device.Box.CBoxInfo()
                                ubi.ComInf.BoxName = pk.SendConfiguration.AddressInfo.BoxMode.Name
                                ubi.CreateInf.UserName = "Public"
                                ubi.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                ubi.ComInf.BoxAttribute.Attribute = "Public"
                                pk.SendConfiguration.AddressInfo.BoxMode.BoxID = ubi.BoxID
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(ubi)
                            End If
                        End If
                End Select
                _Device.DeviceData.Address.ProgramKeyCollection(n) = pk
            Next

            ' For address entries, None and Add become Update and their send address goes through
            ' CAddressSetting.UpdateSmbData. Delete is replaced by a new CAbbr holding only AbbrNo
            ' and AddDelete, so every other field of the deleted entry is dropped. For example,
            ' entry "005" flagged Delete is saved as an empty "005" slot and the collection keeps
            ' its length.
            For o As Integer = 0 To _Device.DeviceData.Address.AbbrCollection.Count - 1
                Dim ab As DataObjectV511s.Device.Address.CAbbr = _Device.DeviceData.Address.AbbrCollection(o)
                Select Case ab.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        ab.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update

                        ' SMB書き込み 
                        Utility.CAddressSetting.UpdateSmbData(ab.SendConfiguration.AddressInfo)
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        Dim ab2 As New DataObjectV511s.Device.Address.CAbbr()
                        ab2.AbbrNo = ab.AbbrNo
                        ab2.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        ab = ab2
                End Select
                _Device.DeviceData.Address.AbbrCollection(o) = ab
            Next

            ' Groups follow the same rule without the SMB step; a deleted group keeps only its
            ' GroupAbbrNo.
            For q As Integer = 0 To _Device.DeviceData.Address.GroupAbbrCollection.Count - 1
                Dim gab As DataObjectV511s.Device.Address.CGroupAbbr = _Device.DeviceData.Address.GroupAbbrCollection(q)
                Select Case gab.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        gab.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        Dim gab2 As New DataObjectV511s.Device.Address.CGroupAbbr()
                        gab2.GroupAbbrNo = gab.GroupAbbrNo
                        gab2.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        gab = gab2
                End Select
                _Device.DeviceData.Address.GroupAbbrCollection(q) = gab
            Next

            ' Program keys follow the address-entry rule, including the SMB update; a deleted key
            ' keeps only its KeyNo.
            For s As Integer = 0 To _Device.DeviceData.Address.ProgramKeyCollection.Count - 1
                Dim pk As DataObjectV511s.Device.Address.CProgramKey = _Device.DeviceData.Address.ProgramKeyCollection(s)
                Select Case pk.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        pk.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update

                        ' SMB書き込み 
                        Utility.CAddressSetting.UpdateSmbData(pk.SendConfiguration.AddressInfo)
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        Dim p2 As New DataObjectV511s.Device.Address.CProgramKey()
                        p2.KeyNo = pk.KeyNo
                        p2.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        pk = p2
                End Select
                _Device.DeviceData.Address.ProgramKeyCollection(s) = pk
            Next

            ' Page names follow the same rule. A deleted page keeps only its Index and the
            ' AddDelete flag, and its Name and IsEntry are whatever a new CProgramPageName holds.
            For u As Integer = 0 To _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Count - 1
                Dim cpi As DataObjectV511s.Device.Address.Parameter.CProgramPageName = _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(u)
                Select Case cpi.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                        cpi.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        Dim c As New DataObjectV511s.Device.Address.Parameter.CProgramPageName()
                        c.Index = cpi.Index
                        c.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        cpi = c
                End Select
                _Device.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(u) = cpi
            Next

            '原稿読込み設定：
            '   ユーザー定義件名
            With _Device.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
                ' The four scan lists are changed in place instead of being replaced, so For Each
                ' is usable: no item is added or removed during the loop. Deleted items are
                ' emptied with ClearData and flagged AddDelete. Subjects also get Entry set to the
                ' string "False" before ClearData runs.
                For Each cs As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSetting In .SubjectSettingList
                    Select Case cs.EditFlag
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                            cs.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                            cs.Entry = Boolean.FalseString
                            cs.ClearData()
                            cs.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                    End Select
                Next
                ' Content, prefix and suffix settings follow the same in-place rule, without the
                ' Entry field.
                For Each conSet As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSetting In .ContentSettingList
                    Select Case conSet.EditFlag
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                            conSet.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                            conSet.ClearData()
                            conSet.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                    End Select
                Next
                For Each pfs As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSetting In .PrefixSettingList
                    Select Case pfs.EditFlag
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                            pfs.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                            pfs.ClearData()
                            pfs.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                    End Select
                Next
                For Each sss As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSetting In .SuffixSettingList
                    Select Case sss.EditFlag
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                            sss.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                            sss.ClearData()
                            sss.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                    End Select
                Next
            End With


            '認証情報書き込み前に実行('PrinterJobはこの時点でStoreにする)
            Utility.CAuthSetting.UpdateSmbData(_Device.DeviceData.Authentication.AuthSetting)


            '認証機能情報：
            'サーバー認証情報
            '　IDごとの権限(Add/Update/AddDeleteフラグ)：
            '　　　Index1～20の設定を行う AuthtenticationServerInfoList(IsEntryInfo = TRUE)
            _Device.DeviceData.Authentication.AuthSetting.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
            '削除対象のユーザー削除
            For i As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                ' Users flagged Delete are removed outright instead of being turned into
                ' placeholders. The loop runs from the last index down so that RemoveAt never
                ' moves an item not yet visited. For example, removing index 1 of three moves the
                ' old index 2 to 1, which has already been checked.
                Dim usr As DataObjectV511s.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(i)
                Select Case usr.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        _Device.DeviceData.Authentication.UserCollection.RemoveAt(i)
                    Case Else
                End Select
            Next
            ' Both AuthNo fields are renumbered from 1 by list position, closing the gaps left by
            ' removals. Users at positions 0, 1 and 2 get "1", "2" and "3" whatever numbers they
            ' had before. Box creation below reads these new numbers.
            For i As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1
                _Device.DeviceData.Authentication.UserCollection.Item(i).AuthUserSetting.AuthNo = (i + 1).ToString()
                _Device.DeviceData.Authentication.UserCollection.Item(i).AuthCounter.AuthNo = (i + 1).ToString()
            Next

            'ユーザーBox自動作成
            If (_UserBoxAutoCreate) Then
                '内蔵認証が使用されていた場合、追加ユーザーのBOXを自動作成
                If _Device.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer() = False Then
                    ' Boxes are only created when the caller asks for them and the auth type is
                    ' not server-based, and only for users still flagged Add. This must run before
                    ' the next loop turns Add into Update, or no user would qualify. Each box is
                    ' private, owned by the user's name, named with the user's new AuthNo and
                    ' numbered by getEmptyBoxId.
                    For i As Integer = 0 To _Device.DeviceData.Authentication.UserCollection.Count - 1

                        Dim cui As DataObjectV511s.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(i)

                        Select Case cui.EditFlag
                            Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add
                                Dim ubi As New DataObjectV511s.Device.Box.CBoxInfo()
                                ubi.ComInf.BoxName = cui.AuthUserSetting.AuthNo
                                ubi.BoxID = getEmptyBoxId(_Device.DeviceData.DeviceBox.UserBoxList)
                                ubi.CreateInf.UserName = cui.AuthUserSetting.UserName
                                ubi.ComInf.BoxAttribute.Attribute = "Private"
                                _Device.DeviceData.DeviceBox.UserBoxList.Add(ubi)
                        End Select
                    Next
                End If
            End If

            ' Every remaining user flagged None, Add or Update becomes Update. If the device uses
            ' biometric or card authentication and the user has non-empty AuthData, the user's
            ' auth data is stamped with that method, the device-level device type or card type and
            ' the user's new AuthNo. The matching field in AuthUserSetting is then set to "Exist".
            For i As Integer = _Device.DeviceData.Authentication.UserCollection.Count - 1 To 0 Step -1
                Dim usr As DataObjectV511s.Device.UserAuth.CUserInfo = _Device.DeviceData.Authentication.UserCollection.Item(i)
                Select Case usr.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add _
                        , DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update

                        usr.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update

                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric() Then
                            ' "Is Nothing = False" tests for a value that is not Nothing, and
                            ' AndAlso keeps Length from being read when AuthData is Nothing.
                            If usr.UserAuthData.AuthData Is Nothing = False _
                            AndAlso usr.UserAuthData.AuthData.Length > 0 Then
                                usr.UserAuthData.DeviceAuthMethod = "BiometricAuth"
                                usr.UserAuthData.BiometricAuthDeviceType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType
                                usr.UserAuthData.AuthNo = usr.AuthUserSetting.AuthNo
                                usr.AuthUserSetting.BiometricAuthData = "Exist"
                            End If
                        End If
                        ' The card check is separate from the biometric check, so if both
                        ' IsBiometric and IsCard return True, the card values are written last and
                        ' DeviceAuthMethod ends as "CardAuth".
                        If _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCard() Then
                            If usr.UserAuthData.AuthData Is Nothing = False _
                            AndAlso usr.UserAuthData.AuthData.Length > 0 Then
                                usr.UserAuthData.DeviceAuthMethod = "CardAuth"
                                usr.UserAuthData.CardType = _Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                                usr.UserAuthData.AuthNo = usr.AuthUserSetting.AuthNo
                                usr.AuthUserSetting.CardAuthData = "Exist"
                            End If
                        End If
                    Case Else
                End Select
                _Device.DeviceData.Authentication.UserCollection.Item(i) = usr
            Next
            ' Tracks flagged Delete are removed, walking backwards for the same reason as with
            ' users.
            For i As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim usr As DataObjectV511s.Device.UserAuth.CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(i)
                Select Case usr.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        _Device.DeviceData.Authentication.TrackCollection.RemoveAt(i)
                    Case Else
                End Select
            Next
            ' Remaining tracks flagged None, Add or Update become Update, and any other flag is
            ' kept.
            For i As Integer = _Device.DeviceData.Authentication.TrackCollection.Count - 1 To 0 Step -1
                Dim usr As DataObjectV511s.Device.UserAuth.CTrackInfo = _Device.DeviceData.Authentication.TrackCollection.Item(i)
                Select Case usr.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add _
                        , DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update

                        usr.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                    Case Else
                End Select
                _Device.DeviceData.Authentication.TrackCollection.Item(i) = usr
            Next
            ' TrackID is renumbered from 1 in both TrackSetting and TrackCounter after removal.
            ' For example, tracks left at positions 0 and 1 get "1" and "2".
            For i As Integer = 0 To _Device.DeviceData.Authentication.TrackCollection.Count - 1
                _Device.DeviceData.Authentication.TrackCollection.Item(i).TrackSetting.TrackID = (i + 1).ToString()
                _Device.DeviceData.Authentication.TrackCollection.Item(i).TrackCounter.TrackID = (i + 1).ToString()
            Next

            ' Server slots are never removed. None, Add and Update become Update with IsEntryInfo
            ' True. Delete becomes a new slot with the same Index, IsEntryInfo False and
            ' AddDelete. The 20 AddDelete slots of a new device pass through untouched.
            For i As Integer = 0 To _Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Count - 1
                Dim a As DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo = _Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(i)
                Select Case a.EditFlag
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.None, DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Add, _
                         DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        a.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Update
                        a.IsEntryInfo = True
                    Case DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.Delete
                        Dim a2 As New DataObjectV511s.Device.UserAuth.Parameter.CAuthenticationServerInfo()
                        a2.Index = a.Index
                        a2.IsEntryInfo = False
                        a2.EditFlag = DataObjectV511s.Device.Common.CEnumDefine.EEditFlag.AddDelete
                        a = a2
                End Select
                _Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.AuthenticationServerInfoList.Item(i) = a
            Next

            'OB800追加対応 ファイル保存前処理 End

            _Device.DeviceDataB01 = _Device.DeviceData.Copy
            ' Both backup parts are filled from DeviceData only after every change above, so
            ' DeviceDataB01 and DeviceDataB02 both hold the normalised settings.
            _Device.DeviceDataB02 = _Device.DeviceData.Copy

            ' device refers to the same object that was passed in as _Device, so the container
            ' holds every change made above.
            Dim ccbc As BackupV511s.CCommonBackupContainer = BackupV511s.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), device)
            ' Same folder-plus-name path that LoadLocalFile reads, so _DataFolderPath needs its
            ' trailing separator here too.
            Dim fileName As String = String.Concat(_DataFolderPath, _DeviceManagementInfo.LocalFileName)
            Dim ret As Boolean = BackupV511s.CBackupDataFactory.SaveWithCryptoTo(ccbc, fileName, cryptoKey)
            ccbc = Nothing
            _Device = Nothing
            ' ccbc and _Device were cleared just before, so a collection is forced for each
            ' generation from 0 to GC.MaxGeneration. The caller's own reference to the device is
            ' unaffected, and so is ret.
            For i As Integer = 0 To System.GC.MaxGeneration
                GC.Collect(i)
            Next
            Return ret
        End Function


        ''' <summary>
        ''' Export File 保存機能
        ''' </summary>
        Public Shared Function ExportToFile _
        (ByVal _Device As DataObjectV511s.CDevice _
            , ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
            , ByVal _FileName As String _
            , ByVal cryptoKey As String _
            ) As Boolean

            ' Works on a Copy() of the device. The identity fields of that copy are overwritten
            ' from the management info. DeviceData and DeviceDataB01 are then set to Nothing on
            ' the copy, leaving DeviceDataB02 as the only settings part in the exported file. No
            ' edit-flag or numbering work is done first, unlike WriteToLocalFile.
            Dim dev As DataObjectV511s.CDevice = _Device.Copy()
            dev.SysObjectId = _DeviceManagementInfo.SysObjectId
            dev.SysName = _DeviceManagementInfo.SysName
            dev.HostAddress = _DeviceManagementInfo.HostAddress
            dev.MacAddress = _DeviceManagementInfo.MacAddress
            dev.ModelName = _DeviceManagementInfo.ModelName
            dev.FWVersion = _DeviceManagementInfo.FWVersion
            ' This clears FWVersion on the caller's management info object after the value was
            ' copied into dev. The change remains after this call returns, and the container
            ' header below is built from the cleared value.
            _DeviceManagementInfo.FWVersion = ""

            dev.DeviceData = Nothing
            dev.DeviceDataB01 = Nothing
            Dim ccbc As BackupV511s.CCommonBackupContainer = BackupV511s.CBackupDataFactory.CreateBackupContainer(CConvertUtil.ConvertDeviceManagementInfo(_DeviceManagementInfo), dev)
            Dim fileName As String = _FileName
            ' The file name is used exactly as given, with no folder prefix added.
            Dim ret As Boolean = BackupV511s.CBackupDataFactory.SaveWithCryptoTo(ccbc, fileName, cryptoKey)
            Return ret
        End Function

        ''' <summary>
        ''' Like GetDeviceData, but any exception from loading or from reading the first entry is
        ''' caught and turned into Nothing. A first entry without IntegratedMfpData therefore also
        ''' ends as Nothing. The device returned is the container's own object, not a copy.
        ''' </summary>
        Public Shared Function ImportLocalFile _
            (ByVal _FileName As String _
            , ByVal cryptoKey As String _
            ) As DataObjectV511s.CDevice

            Dim ccbc As BackupV511s.CCommonBackupContainer = Nothing

            Try
                ccbc = BackupV511s.CBackupDataFactory.LoadFromFileWithCrypto(_FileName, cryptoKey)
                If ccbc Is Nothing Then
                    Return Nothing
                End If
                If ccbc.MfpDataList Is Nothing Then
                    Return Nothing
                End If
                If ccbc.MfpDataList.Count = 0 Then
                    Return Nothing
                End If
                Dim dev As DataObjectV511s.CDevice = ccbc.MfpDataList(0).IntegratedMfpData.Device
                Return dev
            Catch ex As Exception
            End Try

            ' Reached only through the Catch, since every path inside the Try returns.
            Return Nothing
        End Function

        ''' <summary>
        ''' キャッシュファイルの書き込み処理
        ''' </summary>
        ''' <param name="deviceManagementInfo">対象装置情報</param>
        ''' <param name="device">対象デバイス</param>
        ''' <param name="cacheFileName">キャッシュファイルパス</param>
        ''' <param name="cryptoKey">キャッシュファイル暗号キー</param>
        ''' <returns>キャッシュファイルの書き込みに成功したか否か</returns>
        ''' <history>
        ''' <15.02.13> V1-12 PSA4
        ''' </history>
        Public Shared Function WriteToCacheFile _
        (ByVal deviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo _
         , ByVal device As DataObjectV511s.CDevice _
         , ByVal cacheFileName As String _
         , ByVal cryptoKey As String _
         ) As Boolean

            ' Saves the two parts DeviceData and DeviceDataB01 before the cache container is
            ' built, and puts copies of them back afterwards. Whatever CreateCacheContainer or the
            ' save does to these two parts, the device leaves with the values it had on entry;
            ' DeviceDataB02 is not saved or restored. Both parts must be non-Nothing because Copy
            ' is called on them.
            Dim b1 As DataObjectV511s.Device.CDeviceData = device.DeviceData.Copy
            Dim b2 As DataObjectV511s.Device.CDeviceData = device.DeviceDataB01.Copy
            Dim ccbc As BackupV511s.CCommonBackupContainer = BackupV511s.CBackupDataFactory.CreateCacheContainer(CConvertUtil.ConvertDeviceManagementInfo(deviceManagementInfo), device)


            Dim ret As Boolean
            ' A Nothing container gives False without writing a file, but the restore below still
            ' runs.
            If ccbc Is Nothing Then
                ret = False
            Else
                ret = BackupV511s.CBackupDataFactory.SaveWithCryptoTo(ccbc, cacheFileName, cryptoKey)
            End If

            ' The restore runs on both paths, and it assigns further copies of the saved parts
            ' rather than the saved objects themselves.
            device.DeviceData = b1.Copy
            device.DeviceDataB01 = b2.Copy

            Return ret
        End Function

    End Class 'end of CLocalFileConctol
End Namespace
