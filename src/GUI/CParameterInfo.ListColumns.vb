' Keeps the column collections for the class's list views, two admin-setting flags, and the start
' year and month for the run-setting display, and builds the data for the function tree.
' CreateParameter fills three arrays that share one index: FunctionValueArray holds the 64 node
' types, FunctionStringArray their localized names read by resource key, and FunctionNodeArray
' empty slots for the nodes. The last two are sized from the first, so it must be filled first.
' CreateParameter then loads up to 24 PNG icons into the shared IconImageLst. The public functions
' map edit flags and booklet or binding codes to display strings held in fields.
#Region "Imports"

Imports System.Resources
Imports System.Resources.ResourceManager
Imports System.Globalization.CultureInfo
Imports System.Drawing
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.PluginAppInterface.Application.Util
Imports DRADEVIO.bt.psa.v4.PluginAppInterface.CtrlBase.Base
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CListView

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Model.CModelAssy
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Model.CModelInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Model.CModelTypeInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceInfoManager.CResolutionInfo

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.CCtrPh10PluginTypes

#End Region

Namespace GUI
    Partial Public Class CParameterInfo

#Region "プロパティ定義"

        ''' <summary>
        ''' Prefix/Suffix の一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property PrefixSuffixListColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' No default is built here; the getter hands back the stored field as it stands.
                Return myPrefixSuffixListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                ' Any value is accepted, Nothing included, with no check. Nothing is refreshed
                ' when it changes, so a list that already used the previous collection is not
                ' touched by this setter.
                myPrefixSuffixListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' Subject の一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property SubjectListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return mySubjectListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                mySubjectListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' PageName の一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property PageNameListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myPageNameListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myPageNameListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' Prohibition の一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property ProhibitionListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myProhibitionListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myProhibitionListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 印影定型文一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property ContentListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myContentListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myContentListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' BOX一覧リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property BoxListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myBoxListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myBoxListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスBasic Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceBasicInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' The six Device*Column properties each keep their own field, so assigning one
                ' leaves the other five as they were.
                Return myDeviceBasicInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceBasicInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスLast Access Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceLastAccessInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceLastAccessInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceLastAccessInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスStatus Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceStatusInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceStatusInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceStatusInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスOption Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceOptionInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceOptionInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceOptionInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスFWVersion Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceFWVersionInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceFWVersionInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceFWVersionInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' デバイスCounter Info リスト設定
        ''' </summary>
        ''' <remarks></remarks>
        Public Property DeviceCounterInfoColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDeviceCounterInfoColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDeviceCounterInfoColumn = value
            End Set
        End Property

        ''' <summary>
        ''' ユーザー設定画面のRunSettingListColumn?
        ''' </summary>
        ''' <remarks></remarks>
        Public Property RunSettingColumn() As MainControl.CListView.CListColumnCollection
            Get
                ' Like the other column properties, this stores the collection without validating
                ' its columns or count.
                Return myRunSettingColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myRunSettingColumn = value
            End Set
        End Property

        ''' <summary>
        ''' Same plain get and set as the properties above, with no summary of its own; the domain
        ''' name list's columns are whatever was last assigned.
        ''' </summary>
        Public Property DomainNameListColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myDomainNameListColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myDomainNameListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' The finger vein columns also pass straight through to their field, with no check on
        ''' assignment.
        ''' </summary>
        Public Property FingerVeinColumn() As MainControl.CListView.CListColumnCollection
            Get
                Return myFingerVeinColumn
            End Get
            Set(ByVal value As MainControl.CListView.CListColumnCollection)
                myFingerVeinColumn = value
            End Set
        End Property

        ''' <summary>
        ''' This property has no setter, so callers can read the flag but only the class's own code
        ''' can change myAdminSettingOnError.
        ''' </summary>
        Public ReadOnly Property AdminSettingOnError() As Boolean
            Get
                Return myAdminSettingOnError
            End Get
        End Property

        ''' <summary>
        ''' The public name says OnEdited but it reads myAdminSettingEdited. Like the error flag it
        ''' is read-only, so outside code can observe the state but not clear it.
        ''' </summary>
        Public ReadOnly Property AdminSettingOnEdited() As Boolean
            Get
                Return myAdminSettingEdited
            End Get
        End Property

        ''' <summary>
        ''' RunSettingでユーザーのログがある場合に表示を開始する年月日
        ''' </summary>
        ''' <remarks></remarks>
        Public Property RunSettingDispYear() As Integer
            Get
                Return myRunSettingDispYear
            End Get
            Set(ByVal value As Integer)
                ' Any Integer is stored as given, with no range or calendar check, so a year of 0
                ' or a negative year goes through unchanged.
                myRunSettingDispYear = value
            End Set
        End Property

        ''' <summary>
        ''' RunSettingでユーザーのログがある場合に表示を開始する年月日
        ''' </summary>
        ''' <remarks></remarks>
        Public Property RunSettingDispMonth() As Integer
            Get
                Return myRunSettingDispMonth
            End Get
            Set(ByVal value As Integer)
                ' The month is not checked against 1 to 12, and a value such as 13 is kept as is.
                ' It is stored apart from the year, so the two can be assigned in either order.
                myRunSettingDispMonth = value
            End Set
        End Property

#End Region ' プロパティ定義

#Region "Privateメソッド"

        ''' <summary>
        ''' パラメータデータを生成する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub CreateParameter()

            ' FunctionTypeをセットする
            FunctionValueArray = New FunctionTreeNodeType() { _
                     FunctionTreeNodeType.DeviceInfoRootType _
                    , FunctionTreeNodeType.DeviceSystemType _
                    , FunctionTreeNodeType.DeviceInOutputType _
                    , FunctionTreeNodeType.DeviceCounterType _
                    , FunctionTreeNodeType.AuthRootType _
                    , FunctionTreeNodeType.AuthAccountType _
                    , FunctionTreeNodeType.AuthUserType _
                    , FunctionTreeNodeType.AddressRootType _
                    , FunctionTreeNodeType.AddressSpeedDialType _
                    , FunctionTreeNodeType.AddressGroupType _
                    , FunctionTreeNodeType.AddressProgramType _
                    , FunctionTreeNodeType.AddressTitleType _
                    , FunctionTreeNodeType.AddressTextType _
                    , FunctionTreeNodeType.AddressPrefixSuffixType _
                    , FunctionTreeNodeType.BoxRootType _
                    , FunctionTreeNodeType.AdminRootType _
                    , FunctionTreeNodeType.AdminOnLineSupportType _
                    , FunctionTreeNodeType.AdminScanType _
                    , FunctionTreeNodeType.AdminFaxRootType _
                    , FunctionTreeNodeType.AdminFaxMultiLineType _
                    , FunctionTreeNodeType.AdminSecurityRootType _
                    , FunctionTreeNodeType.AdminPowerManageRootType _
                    , FunctionTreeNodeType.AdminSleepSettingType _
                    , FunctionTreeNodeType.AdminWeeklySettingType _
                    , FunctionTreeNodeType.AdminOperatingDaySettingType _
                    , FunctionTreeNodeType.AdminNetworkRootType _
                    , FunctionTreeNodeType.AdminDnsType _
                    , FunctionTreeNodeType.AdminRawType _
                    , FunctionTreeNodeType.AdminIpFilterRootType _
                    , FunctionTreeNodeType.AdminIpFilterAdmissionType _
                    , FunctionTreeNodeType.AdminIpFilterRejectionType _
                    , FunctionTreeNodeType.AdminNetWareType _
                    , FunctionTreeNodeType.AdminIppType _
                    , FunctionTreeNodeType.AdminFtpType _
                    , FunctionTreeNodeType.AdminSnmpType _
                    , FunctionTreeNodeType.AdminSmbType _
                    , FunctionTreeNodeType.AdminAppleTalkType _
                    , FunctionTreeNodeType.AdminBonjourType _
                    , FunctionTreeNodeType.AdminLdapType _
                    , FunctionTreeNodeType.AdminLdapServer1Type _
                    , FunctionTreeNodeType.AdminLdapServer2Type _
                    , FunctionTreeNodeType.AdminLdapServer3Type _
                    , FunctionTreeNodeType.AdminLdapServer4Type _
                    , FunctionTreeNodeType.AdminLdapServer5Type _
                    , FunctionTreeNodeType.AdminEMailSmtpType _
                    , FunctionTreeNodeType.AdminEMailPopType _
                    , FunctionTreeNodeType.AdminTcpSocketType _
                    , FunctionTreeNodeType.AdminTimeCompensationType _
                    , FunctionTreeNodeType.AuthModeServerType _
                    , FunctionTreeNodeType.AdminNetworkFaxSettingType _
                    , FunctionTreeNodeType.AdminSmimeSettingType _
                    , FunctionTreeNodeType.AdminEmailSmtpSettingType _
                    , FunctionTreeNodeType.AdminReferenceGroupSettingType _
                    , FunctionTreeNodeType.AdminIpV6AddressSettingType _
                    , FunctionTreeNodeType.AdminIpSecSettingType _
                    , FunctionTreeNodeType.AdminWebDavServerSettingType _
                    , FunctionTreeNodeType.AdminWebDavSettingType _
                    , FunctionTreeNodeType.AdminWebServiceSettingType _
                    , FunctionTreeNodeType.AdminPrintServiceSettingType _
                    , FunctionTreeNodeType.AdminScanServiceSettingType _
                    , FunctionTreeNodeType.AuthDeviceInfoType _
                    , FunctionTreeNodeType.AddressPageName _
                    , FunctionTreeNodeType.AuthProhibitionSetting _
                    , FunctionTreeNodeType.AdminBoxSettingType _
                    }


            ' ツリーの名称をセットする
            ReDim FunctionStringArray(UBound(FunctionValueArray))

            ' Each name goes into the slot chosen by its TreeItem_ constant, not by the order of
            ' these statements. FunctionStringArray(i) names FunctionValueArray(i) only when the
            ' constant equals that node type's position; the trailing numbers give those
            ' positions, e.g. 0 for DeviceInfoRootType, the first entry.
            FunctionStringArray(TreeItem_DeviceInfo) = _
                Library.CResource.GetResource("TreeItem_DeviceInfo", "", "")          ' 0:デバイス情報ノード
            FunctionStringArray(TreeItem_SystemInfo) = _
                Library.CResource.GetResource("TreeItem_SystemInfo", "", "")          ' 1:システム情報ノード
            ' The numbering jumps from 1 to 3 because slot 2, DeviceInOutputType, is filled
            ' further down with a literal index.
            FunctionStringArray(TreeItem_CounterInfo) = _
                Library.CResource.GetResource("TreeItem_CounterInfo", "", "")    ' 3:カウンタ情報ノード
            FunctionStringArray(TreeItem_AuthSetting) = _
                Library.CResource.GetResource("TreeItem_AuthSetting", "", "")    ' 4:認証設定ノード 
            ' Slot 5 in FunctionValueArray is AuthAccountType, the sixth entry counted from 0.
            ' Here it gets the text read under the key TreeItem_TrackSetting.
            FunctionStringArray(TreeItem_TrackSetting) = _
                Library.CResource.GetResource("TreeItem_TrackSetting", "", "")   ' 5:アカウントノード 
            FunctionStringArray(TreeItem_UserSetting) = _
                Library.CResource.GetResource("TreeItem_UserSetting", "", "")    ' 6:ユーザー情報ノード
            FunctionStringArray(TreeItem_AddressInfo) = _
                Library.CResource.GetResource("TreeItem_AddressInfo", "", "")    ' 7:アドレス情報ノード
            ' Slot 8 is AddressSpeedDialType, the ninth entry, so the personal address book node
            ' takes this name.
            FunctionStringArray(TreeItem_AddressSetting) = _
                Library.CResource.GetResource("TreeItem_AddressSetting", "", "") ' 8:アドレス帳　個人ノード
            FunctionStringArray(TreeItem_GroupSetting) = _
                Library.CResource.GetResource("TreeItem_GroupSetting", "", "") ' 9:アドレス帳　Group
            FunctionStringArray(TreeItem_ProgramKeySetting) = _
                 Library.CResource.GetResource("TreeItem_ProgramKeySetting", "", "") ' 10:アドレス帳　Program Key
            ' AddressPageName sits at index 61 of FunctionValueArray, near the end, even though
            ' its name is set among the address entries. Only the index constant decides where the
            ' text lands.
            FunctionStringArray(TreeItem_PageNameSetting) = _
                 Library.CResource.GetResource("TreeItem_PageNameSetting", "", "") ' ページ名
            ' AuthProhibitionSetting is entry 62, right after AddressPageName, so this name also
            ' lands near the end of the array.
            FunctionStringArray(TreeItem_ProhibitionSetting) = _
                 Library.CResource.GetResource("TreeItem_ProhibitionSetting", "", "") ' 印章定型文
            ' Titles, texts and prefix/suffix are entries 11, 12 and 13 of FunctionValueArray,
            ' between AddressProgramType at 10 and BoxRootType at 14.
            FunctionStringArray(TreeItem_TitleSetting) = _
                 Library.CResource.GetResource("TreeItem_TitleSetting", "", "") ' 送り状
            FunctionStringArray(TreeItem_TextSetting) = _
                 Library.CResource.GetResource("TreeItem_TextSetting", "", "") ' 定形文章
            FunctionStringArray(TreeItem_PrefixSetting) = _
                 Library.CResource.GetResource("TreeItem_PrefixSetting", "", "") ' PreFix/suffix
            ' BoxRootType is entry 14. The box setting node, AdminBoxSettingType, is a separate
            ' slot at 63.
            FunctionStringArray(TreeItem_BoxInfo) = _
                Library.CResource.GetResource("TreeItem_BoxInfo", "", "")        ' Boxノード
            FunctionStringArray(TreeItem_AdminSetting) = _
                Library.CResource.GetResource("TreeItem_AdminSetting", "", "")    ' 管理者設定ノード
            FunctionStringArray(TreeItem_OnLineSupport) = _
                Library.CResource.GetResource("TreeItem_OnLineSupport", "", "")    ' オンライン管理ノード
            FunctionStringArray(TreeItem_Scan) = _
                Library.CResource.GetResource("TreeItem_Scan", "", "")    ' スキャンノード
            FunctionStringArray(TreeItem_FaxRoot) = _
                Library.CResource.GetResource("TreeItem_FaxRoot", "", "")  ' Faxノード
            FunctionStringArray(TreeItem_FaxMultiLine) = _
                Library.CResource.GetResource("TreeItem_FaxMultiLine", "", "")  ' Fax回線１FAX
            FunctionStringArray(TreeItem_SecurityRoot) = _
                Library.CResource.GetResource("TreeItem_SecurityRoot", "", "")       ' セキュリティノード
            FunctionStringArray(TreeItem_PowerManageRoot) = _
                Library.CResource.GetResource("TreeItem_PowerManageRoot", "", "")          ' 電源管理ノード
            ' A literal index is used here. 22 is the position of AdminSleepSettingType in
            ' FunctionValueArray, its 23rd entry counted from 0, so this slot names the sleep
            ' setting node.
            FunctionStringArray(22) = _
                Library.CResource.GetResource("TreeItem_SleepSetting", "", "")  ' スリープ設定
            ' The weekly and operating day settings follow at 23 and 24, directly after the sleep
            ' setting at 22.
            FunctionStringArray(TreeItem_WeeklySetting) = _
                Library.CResource.GetResource("TreeItem_WeeklySetting", "", "")  ' 週間電源設定
            FunctionStringArray(TreeItem_OperatingDaySetting) = _
                Library.CResource.GetResource("TreeItem_OperatingDaySetting", "", "")  ' 電源ON設定
            FunctionStringArray(TreeItem_NetworkRoot) = _
                Library.CResource.GetResource("TreeItem_NetworkRoot", "", "")
            FunctionStringArray(TreeItem_Dns) = _
                Library.CResource.GetResource("TreeItem_Dns", "", "")
            FunctionStringArray(TreeItem_Raw) = _
                Library.CResource.GetResource("TreeItem_Raw", "", "")
            FunctionStringArray(TreeItem_IpFilterRoot) = _
                Library.CResource.GetResource("TreeItem_IpFilterRoot", "", "")
            FunctionStringArray(TreeItem_IpFilterAdmission) = _
                Library.CResource.GetResource("TreeItem_IpFilterAdmission", "", "")
            FunctionStringArray(TreeItem_IpFilterRejection) = _
                Library.CResource.GetResource("TreeItem_IpFilterRejection", "", "")
            FunctionStringArray(TreeItem_NetWare) = _
                Library.CResource.GetResource("TreeItem_NetWare", "", "")
            FunctionStringArray(TreeItem_Ipp) = _
                Library.CResource.GetResource("TreeItem_Ipp", "", "")
            FunctionStringArray(TreeItem_Ftp) = _
                Library.CResource.GetResource("TreeItem_Ftp", "", "")
            FunctionStringArray(TreeItem_Snmp) = _
                Library.CResource.GetResource("TreeItem_Snmp", "", "")
            FunctionStringArray(TreeItem_Smb) = _
                Library.CResource.GetResource("TreeItem_Smb", "", "")
            FunctionStringArray(TreeItem_AppleTalk) = _
                Library.CResource.GetResource("TreeItem_AppleTalk", "", "")
            FunctionStringArray(TreeItem_Bonjour) = _
                Library.CResource.GetResource("TreeItem_Bonjour", "", "")
            FunctionStringArray(TreeItem_Ldap) = _
                Library.CResource.GetResource("TreeItem_Ldap", "", "")
            ' AdminLdapType is entry 38, so the five LDAP server nodes take slots 39 to 43 in
            ' order.
            FunctionStringArray(TreeItem_LdapServer1) = _
                Library.CResource.GetResource("TreeItem_LdapServer1", "", "")
            FunctionStringArray(TreeItem_LdapServer2) = _
                Library.CResource.GetResource("TreeItem_LdapServer2", "", "")
            FunctionStringArray(TreeItem_LdapServer3) = _
                Library.CResource.GetResource("TreeItem_LdapServer3", "", "")
            FunctionStringArray(TreeItem_LdapServer4) = _
                Library.CResource.GetResource("TreeItem_LdapServer4", "", "")
            FunctionStringArray(TreeItem_LdapServer5) = _
                Library.CResource.GetResource("TreeItem_LdapServer5", "", "")
            FunctionStringArray(TreeItem_EMailSmtp) = _
                Library.CResource.GetResource("TreeItem_EMailSmtp", "", "")
            FunctionStringArray(TreeItem_EMailPop) = _
                Library.CResource.GetResource("TreeItem_EMailPop", "", "")
            FunctionStringArray(TreeItem_TcpSocket) = _
                Library.CResource.GetResource("TreeItem_TcpSocket", "", "")
            FunctionStringArray(TreeItem_TimeCompensation) = _
                Library.CResource.GetResource("TreeItem_TimeCompensation", "", "")
            ' AuthModeServerType is entry 48, placed among the admin network entries rather than
            ' next to the other Auth types.
            FunctionStringArray(TreeItem_AuthModeServer) = _
                Library.CResource.GetResource("TreeItem_AuthModeServer", "", "")
            FunctionStringArray(TreeItem_NetworkFaxSetting) = _
                Library.CResource.GetResource("TreeItem_NetworkFaxSetting", "", "")        ' ネットワークFaxノード
            FunctionStringArray(TreeItem_SmimeSetting) = _
                Library.CResource.GetResource("TreeItem_SmimeSetting", "", "")        ' SMIME設定
            FunctionStringArray(TreeItem_EmailSmtpSetting) = _
                Library.CResource.GetResource("TreeItem_EmailSmtpSetting", "", "")        ' Email/SMTP設定
            FunctionStringArray(TreeItem_ReferenceGroupSetting) = _
                Library.CResource.GetResource("TreeItem_ReferenceGroupSetting", "", "")        ' 参照グループ設定
            FunctionStringArray(TreeItem_IpV6AddressSetting) = _
                Library.CResource.GetResource("TreeItem_IpV6AddressSetting", "", "")        ' IPv6アドレス１
            FunctionStringArray(TreeItem_IpSecSetting) = _
                Library.CResource.GetResource("TreeItem_IpSecSetting", "", "")
            FunctionStringArray(TreeItem_WebDavServerSetting) = _
                Library.CResource.GetResource("TreeItem_WebDavServerSetting", "", "")        ' WebDavサーバー設定
            FunctionStringArray(TreeItem_WebDavSetting) = _
                Library.CResource.GetResource("TreeItem_WebDavSetting", "", "")
            FunctionStringArray(TreeItem_WebServiceSetting) = _
                Library.CResource.GetResource("TreeItem_WebServiceSetting", "", "")        ' WebService設定
            FunctionStringArray(TreeItem_PrintServiceSetting) = _
                Library.CResource.GetResource("TreeItem_PrintServiceSetting", "", "")        ' プリント設定
            FunctionStringArray(TreeItem_ScanServiceSetting) = _
                Library.CResource.GetResource("TreeItem_ScanServiceSetting", "", "")        ' スキャン設定
            ' The literal 2 is the position of DeviceInOutputType, the third entry, between
            ' DeviceSystemType at 1 and DeviceCounterType at 3.
            FunctionStringArray(2) = _
                Library.CResource.GetResource("TreeItem_InOutputDevice_Setting", "", "")       ' オプション装置
            ' AuthDeviceInfoType is entry 60, after the five service setting nodes at 55 to 59.
            FunctionStringArray(TreeItem_AuthDeviceInfo) = _
                Library.CResource.GetResource("TreeItem_AuthDeviceInfo", "", "")       ' ADFN装置
            ' The resource key is TreeItem_Box_Setting, which does not follow the constant's name;
            ' the lookup uses the key as written. AdminBoxSettingType is entry 63, the last, which
            ' is why UBound gives 63 and each parallel array has 64 slots.
            FunctionStringArray(TreeItem_BoxSetting) = _
                Library.CResource.GetResource("TreeItem_Box_Setting", "", "")

            ' ReDim without Preserve makes 64 slots that all start as Nothing, and drops any nodes
            ' from an earlier run. The nodes themselves are not created here.
            ReDim FunctionNodeArray(UBound(FunctionValueArray))

            ' TreeNodeのImageで使うアイコンを設定する
            Dim strImgFile As String = ""
            ' The PictureBox is never shown; it serves only to load each PNG file into an Image.
            Dim imgBase As New PictureBox

            ' An existing list is reused as it is, keeping its size and any images it already
            ' holds, so a new list and its 48 by 48 size are set only on the first run.
            If IconImageLst Is Nothing = True Then
                IconImageLst = New ImageList
                ' ImageList scales every image it stores to this size, so icon files of other
                ' dimensions are stretched or shrunk to 48 by 48.
                IconImageLst.ImageSize = New Size(48, 48)
            End If

            ' One failing file ends the whole loop. Icons loaded before it stay in the list, later
            ' ones are not tried, and the error is swallowed, so icon loading never makes
            ' CreateParameter fail.
            Try
                ' Images are appended, so their positions shift when a file is missing but their
                ' keys do not. Example: without ID3.png, ID4.png lands at index 2 yet is still
                ' found under key "4".
                For i As Integer = 1 To 24
                    ' For i = 7 the file is Define\CtrPh10Plugin\Icon\ID7.png under the data folder.
                    strImgFile = IO.Path.Combine(myDataFolderPath, "Define", "CtrPh10Plugin", "Icon", "ID" & i.ToString & ".png")

                    ' A missing file is skipped silently, with no placeholder image and no
                    ' message.
                    If IO.File.Exists(strImgFile) = True Then
                        ' Each Load replaces the PictureBox's Image with the next file's picture,
                        ' after the previous one has been added to the list.
                        imgBase.Load(strImgFile)
                        ' The key is the icon number as text, "1" to "24", matching the number in
                        ' the file name.
                        IconImageLst.Images.Add(i.ToString, imgBase.Image)
                    End If
                Next

            Catch ex As Exception
                ' 初期化中なのでnothingを返す
            Finally
                ' Only the local reference is cleared, on success and on failure alike.
                imgBase = Nothing
            End Try

        End Sub

#End Region ' Privateメソッド

#Region "Publicメソッド"

        ''' <summary>
        ''' 運用モードの文字列を返す
        ''' </summary>
        ''' <param name="objEditFlag">運用モード</param>
        ''' <returns>運用モードの文字列</returns>
        Public Function GetStatusMessage(ByVal objEditFlag As EEditFlag) As String

            ' Each flag reads the slot of myEditModeString with the label of its meaning (ADDED 0
            ' add, DELETED 1 delete, MODIFIED and CURRENT 2 update, SELECTED 5, CREATED 6), so the
            ' array needs at least 7 entries; slots 3 and 4 are never read here.
            Select Case objEditFlag

                Case EEditFlag.ADDED
                    Return myEditModeString(0)

                ' MODIFIED and CURRENT share slot 2, so the returned text cannot tell the two
                ' states apart.
                Case EEditFlag.MODIFIED
                    Return myEditModeString(2)

                Case EEditFlag.CURRENT

                    Return myEditModeString(2)

                ' INIT gets an empty string, the same result as any flag not listed, so an initial
                ' state shows no status text.
                Case EEditFlag.INIT

                    Return ""

                Case EEditFlag.DELETED

                    Return myEditModeString(1)

                ' Slots 5 and 6 are only read for SELECTED and CREATED.
                Case EEditFlag.SELECTED

                    Return myEditModeString(5)

                Case EEditFlag.CREATED

                    Return myEditModeString(6)

                ' Any other value, including an integer cast to EEditFlag that matches no member,
                ' returns an empty string instead of raising an error.
                Case Else

                    Return ""

            End Select

        End Function

        ''' <summary>
        ''' 製本タイプの種類の文字列を返す
        ''' </summary>
        ''' <param name="strType">製本タイプの種類</param>
        ''' <returns>製本タイプの種類の文字列</returns>
        Public Function GetBookCopyTypeName(ByVal strType As String) As String
            ' Visual Basic compares Nothing as equal to an empty string, so a Nothing code falls
            ' to Case Else and returns an empty string.
            Select Case strType
                Case "Book"
                    Return myBookCopyTypeNameBook
                Case "Divide"
                    Return myBookCopyTypeNameDivide
                ' Select Case compares whole strings, so "FrontCover" does not catch
                ' "FrontRearCover", and the order of these cases makes no difference.
                Case "FrontCover"
                    Return myBookCopyTypeNameFront
                Case "FrontRearCover"
                    Return myBookCopyTypeNameFrontRear
                Case Else
                    ' An unknown code returns an empty string. A caller cannot tell this from a
                    ' known code whose field happens to hold empty text.
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' 製本タイプの種類の文字列を返す
        ''' </summary>
        ''' <param name="strBind">製本タイプの種類</param>
        ''' <returns>製本タイプの種類の文字列</returns>
        Public Function GetBookCopyBindName(ByVal strBind As String) As String
            ' This takes the same two codes as GetPageCopyBindName but returns the booklet fields,
            ' so "RightBind" can give different text from each function.
            Select Case strBind
                Case "RightBind"
                    Return myBookCopyBindNameRight
                Case "LeftBind"
                    Return myBookCopyBindNameLeft
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' ページのとじしろタイプの種類の文字列を返す
        ''' </summary>
        ''' <param name="strBind">とじしろタイプの種類</param>
        ''' <returns>とじしろタイプの種類の文字列</returns>
        Public Function GetPageCopyBindName(ByVal strBind As String) As String
            ' The cases are in the reverse order of GetBookCopyBindName, which has no effect,
            ' since each code matches exactly one case.
            Select Case strBind
                Case "LeftBind"
                    Return myPageCopyBindNameLeft
                Case "RightBind"
                    Return myPageCopyBindNameRight
                Case Else
                    ' Unknown, empty or Nothing input returns an empty string, as in the other
                    ' lookups.
                    Return ""
            End Select
        End Function

#End Region ' Publicメソッド

    End Class
End Namespace
