' Builds a parameter object that holds device-management settings and the localized texts used to
' show them. The constructor stores its arguments and calls CreateParameter. It then loads every
' display string from Library.CResource into fixed-index arrays and single-value fields. It calls
' CreateListColumn with the device info, creates the admin error list, clears the admin edited and
' error flags, and points the calendar at the current month. The order matters: strings loaded
' after CreateListColumn are not yet set while it runs. The properties return the stored paths,
' title and list column collections, and the device view setter takes the view's load and write
' buttons and disables the write button.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.UniversalSend
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.ErrorList
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main

Namespace GUI
    Partial Public Class CParameterInfo

#Region "メンバ変数"

        ''' <summary>
        ''' An upper bound of TreeItem_BoxSetting - 1 gives exactly TreeItem_BoxSetting flags,
        ''' indexed 0 to TreeItem_BoxSetting - 1. All of them start as False because Boolean arrays
        ''' default to False.
        ''' </summary>
        Private myIsErrorNode(TreeItem_BoxSetting - 1) As Boolean
        ''' <summary>
        ''' Sized the same way as myIsErrorNode, so both flag arrays share one index range and one
        ''' index means the same node in each.
        ''' </summary>
        Private myIsEditedNode(TreeItem_BoxSetting - 1) As Boolean
        ''' <summary>
        ''' Upper bound 6 gives seven slots, and the constructor fills all of them from the
        ''' EditMode_* resources, from Add at 0 through Duplicate at 6.
        ''' </summary>
        Private myEditModeString(6) As String
        ''' <summary>
        ''' Holds TreeItem_BoxInfo entries. The constructor writes indices 0 through 13, so
        ''' TreeItem_BoxInfo must be at least 14, or the constructor throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private mySendModeString(TreeItem_BoxInfo - 1) As String
        ''' <summary>
        ''' Three slots, filled in the constructor as Scan at 0, Fax at 1 and DoNotCare at 2.
        ''' </summary>
        Private mySendGroupString(2) As String
        ''' <summary>
        ''' Two slots: index 0 is the monochrome device text and index 1 is the color device text.
        ''' </summary>
        Private myTargetModelString(1) As String
        ''' <summary>
        ''' Holds TreeItem_PowerManageRoot entries. The constructor writes indices 0 through 20, so
        ''' that constant must be at least 21 for construction to succeed.
        ''' </summary>
        Private mySearchKey(TreeItem_PowerManageRoot - 1) As String
        ''' <summary>
        ''' Six slots, filled 0 to 5 with the AuthServer_* texts. The index is the only link between
        ''' a server kind and its label.
        ''' </summary>
        Private myServerType(5) As String
        ''' <summary>
        ''' Starts as an empty string rather than Nothing, so FindKeyWord returns a String even
        ''' before anything assigns it.
        ''' </summary>
        Private myFindKeyWord As String = ""
        ''' <summary>
        ''' Seven slots in Sunday-first order: index 0 is WeekDay_Sun and index 6 is WeekDay_Sat, as
        ''' the constructor assigns them.
        ''' </summary>
        Private myWeekDayName(6) As String

        ''' <summary>
        ''' Shared by every CParameterInfo instance. Only a constructor that finds it Nothing
        ''' creates it, and later instances reuse the same list and whatever images were added to
        ''' it.
        ''' </summary>
        Public Shared IconImageLst As ImageList

        '文字列リソース格納変数
        '20090720 仕様検討中の為追加 10.26.1A対応

        Private myServerTypeNone As String

        ''' <summary>
        ''' These server-type text fields get no value in this constructor, so they stay Nothing
        ''' unless other code of the class assigns them.
        ''' </summary>
        Private myServerTypeActiveDirectory As String
        Private myServerTypeOpenLdap As String
        Private myServerTypeNetoWare As String
        Private myServerTypeNtlm As String
        Private myServerTypeNtlmv2 As String
        Private myServerTypeNds As String

#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo">機器情報定義クラス</param>
        ''' <param name="_MessageBoxTitle">メッセージボックスタイトル</param>
        ''' <param name="_DataFolderPath">データフォルダパス</param>
        ''' <param name="_HelpFolderPath">ヘルプフォルダパス</param>
        ''' <remarks>
        ''' </remarks>
        ''' <history>
        ''' </history>
        Public Sub New( _
         ByVal _DeviceManagementInfo As DeviceManagement.CDeviceManagementInfo _
        , ByVal _MessageBoxTitle As String _
        , ByVal _DataFolderPath As String _
        , ByVal _HelpFolderPath As String _
        , ByVal _DeviceInfo As CDevice _
        )
            ' The title and the two folder paths stored here are what the read-only properties
            ' MessageBoxTitle, DataFolderPath and HelpFolderPath return. Nothing else in this file
            ' changes them afterwards.
            myDeviceManagementInfo = _DeviceManagementInfo
            myMessageBoxTitle = _MessageBoxTitle
            myDataFolderPath = _DataFolderPath
            myHelpFolderPath = _HelpFolderPath

            ' CreateParameter runs before any resource text is loaded, so at this point every
            ' string array and text field of this constructor still holds Nothing.
            CreateParameter()

            '文字列リソース取得
            myEditModeString(0) = Library.CResource.GetResource("EditMode_Add", "", "")
            ' Each edit mode's array index is its lookup key. Callers that show a mode read
            ' myEditModeString at the matching position, so the order of these assignments must
            ' not change.
            myEditModeString(1) = Library.CResource.GetResource("EditMode_Delete", "", "")
            myEditModeString(2) = Library.CResource.GetResource("EditMode_Update", "", "")
            myEditModeString(3) = Library.CResource.GetResource("EditMode_Unregistered", "", "")
            myEditModeString(4) = Library.CResource.GetResource("EditMode_Registered", "", "")
            myEditModeString(5) = Library.CResource.GetResource("EditMode_Error", "", "")
            myEditModeString(6) = Library.CResource.GetResource("EditMode_Duplicate", "", "")

            ' Indices 0 to 13 cover the first fourteen send-mode slots. A new mode would need a
            ' new index here, and TreeItem_BoxInfo would have to be large enough to hold it.
            mySendModeString(0) = Library.CResource.GetResource("SendMode_None", "", "")
            mySendModeString(1) = Library.CResource.GetResource("SendMode_Email", "", "")
            mySendModeString(2) = Library.CResource.GetResource("SendMode_Smb", "", "")
            mySendModeString(3) = Library.CResource.GetResource("SendMode_Box", "", "")
            mySendModeString(4) = Library.CResource.GetResource("SendMode_Ifax", "", "")
            mySendModeString(5) = Library.CResource.GetResource("SendMode_Fax", "", "")
            mySendModeString(6) = Library.CResource.GetResource("SendMode_Abbr", "", "")
            mySendModeString(7) = Library.CResource.GetResource("SendMode_GroupAbbr", "", "")
            mySendModeString(8) = Library.CResource.GetResource("SendMode_UniversalSend", "", "")
            mySendModeString(9) = Library.CResource.GetResource("SendMode_Ftp", "", "")
            mySendModeString(10) = Library.CResource.GetResource("SendMode_NoRegistered", "", "")
            ' Index 11 continues the same scheme, and the resource key alone decides which text
            ' lands in the slot.
            mySendModeString(11) = Library.CResource.GetResource("SendMode_SipFax", "", "")      'ADD 2013/08/08 for V4 
            mySendModeString(12) = Library.CResource.GetResource("SendMode_IPAddressFax", "", "")      'ADD 2013/08/08 for V4 
            mySendModeString(13) = Library.CResource.GetResource("SendMode_WebDav", "", "")      'ADD 2013/08/20 for V4 

            ' The three send-group labels share one array, so a group value can be shown by
            ' indexing mySendGroupString directly.
            mySendGroupString(0) = Library.CResource.GetResource("SendGroup_Scan", "", "")
            mySendGroupString(1) = Library.CResource.GetResource("SendGroup_Fax", "", "")
            mySendGroupString(2) = Library.CResource.GetResource("SendGroup_DoNotCare", "", "")

            ' Index 0 is monochrome and index 1 is color, so a value of 0 or 1 selects the
            ' device-type label.
            myTargetModelString(0) = Library.CResource.GetResource("DeviceType_Monochrome", "", "")
            myTargetModelString(1) = Library.CResource.GetResource("DeviceType_Color", "", "")

            ' Fills the 21 search-key labels at indices 0 to 20. The position of each key is fixed
            ' by these assignments, for example index 9 is SearchKey_Ascii and index 20 is
            ' SearchKey_NoSetting.
            mySearchKey(0) = Library.CResource.GetResource("SearchKey_Aa", "", "")
            mySearchKey(1) = Library.CResource.GetResource("SearchKey_Ka", "", "")
            mySearchKey(2) = Library.CResource.GetResource("SearchKey_Sa", "", "")
            mySearchKey(3) = Library.CResource.GetResource("SearchKey_Ta", "", "")
            mySearchKey(4) = Library.CResource.GetResource("SearchKey_Na", "", "")
            mySearchKey(5) = Library.CResource.GetResource("SearchKey_Ha", "", "")
            mySearchKey(6) = Library.CResource.GetResource("SearchKey_Ma", "", "")
            mySearchKey(7) = Library.CResource.GetResource("SearchKey_Ya", "", "")
            mySearchKey(8) = Library.CResource.GetResource("SearchKey_RaWa", "", "")
            mySearchKey(9) = Library.CResource.GetResource("SearchKey_Ascii", "", "")
            mySearchKey(10) = Library.CResource.GetResource("SearchKey_Abc", "", "")
            mySearchKey(11) = Library.CResource.GetResource("SearchKey_Def", "", "")
            mySearchKey(12) = Library.CResource.GetResource("SearchKey_Ghi", "", "")
            mySearchKey(13) = Library.CResource.GetResource("SearchKey_Jkl", "", "")
            mySearchKey(14) = Library.CResource.GetResource("SearchKey_Mno", "", "")
            mySearchKey(15) = Library.CResource.GetResource("SearchKey_Prqs", "", "")
            mySearchKey(16) = Library.CResource.GetResource("SearchKey_Tuv", "", "")
            mySearchKey(17) = Library.CResource.GetResource("SearchKey_Wxyz", "", "")
            mySearchKey(18) = Library.CResource.GetResource("SearchKey_Other", "", "")
            mySearchKey(19) = Library.CResource.GetResource("SearchKey_JpOther", "", "")
            mySearchKey(20) = Library.CResource.GetResource("SearchKey_NoSetting", "", "")
            ' From here on, each text is kept in its own field declared in another part of this
            ' partial class, not in an array.
            myWellUse = Library.CResource.GetResource("WellUseON", "", "")
            myEnabledMessage = Library.CResource.GetResource("Enabled", "", "")
            myDisabledMessage = Library.CResource.GetResource("Disabled", "", "")
            myOnMessage = Library.CResource.GetResource("Enable", "", "")
            myOffMessage = Library.CResource.GetResource("Disable", "", "")
            myBwPrint = Library.CResource.GetResource("EnableBwPrint", "", "")
            myColorPrint = Library.CResource.GetResource("EnableColorPrint", "", "")
            myEnableCopy = Library.CResource.GetResource("EnableCopy", "", "")
            myEnableScan = Library.CResource.GetResource("EnableScan", "", "")
            myEnableFaxSend = Library.CResource.GetResource("EnableFaxSend", "", "")
            myEnableBox = Library.CResource.GetResource("EnableBox", "", "")
            myEnablePrint = Library.CResource.GetResource("EnablePrint", "", "")
            myEnablePrintSend = Library.CResource.GetResource("EnablePrintSend", "", "")
            myColorSend = Library.CResource.GetResource("EnableColorSend", "", "")
            myTotalLimit = Library.CResource.GetResource("TotalLimit", "", "")
            myBwLimit = Library.CResource.GetResource("BwLimit", "", "")
            myColorLimit = Library.CResource.GetResource("ColorLimit", "", "")
            myAllEnabled = Library.CResource.GetResource("All_Enabled", "", "")
            myEnableScanToUSB = Library.CResource.GetResource("EnableScanToUSB", "", "")
            myEnableAddressManualInput = Library.CResource.GetResource("EnableAddressManualInput", "", "")
            ' No_Limit_Setting and No_Setting further down are separate resource keys, so the two
            ' fields can hold different texts.
            myNoLimitSetting = Library.CResource.GetResource("No_Limit_Setting", "", "")
            myFunctionEnabled = Library.CResource.GetResource("FunctionEnabled", "", "")
            myFunctionNonEnabled = Library.CResource.GetResource("FunctionNonEnabled", "", "")
            myFunctionTonerSave = Library.CResource.GetResource("FunctionTonerSave", "", "")   'add 20101019 Toner Save is available when select a machine
            myNoSetting = Library.CResource.GetResource("No_Setting", "", "")
            myManageOn = Library.CResource.GetResource("ManageOn", "", "")
            myManageOff = Library.CResource.GetResource("ManageOff", "", "")
            myFunctionOn = Library.CResource.GetResource("Function_On", "", "")
            myFunctionOff = Library.CResource.GetResource("Function_Off", "", "")
            myFunctionAuto = Library.CResource.GetResource("Function_Auto", "", "")
            myFunctionSetting = Library.CResource.GetResource("Function_Setting", "", "")
            myFunctionNoSetting = Library.CResource.GetResource("Function_NoSetting", "", "")
            myProhibition = Library.CResource.GetResource("Prohibition", "", "")
            myConnectEnabled = Library.CResource.GetResource("ConnectEnabled", "", "")
            myConnectDisabled = Library.CResource.GetResource("ConnectDisabled", "", "")
            ' EditMode_Error and EditMode_Update were already loaded into myEditModeString(5) and
            ' myEditModeString(2). These two fields hold the same texts under direct names.
            myErrorResource = Library.CResource.GetResource("EditMode_Error", "", "")
            myEditedResource = Library.CResource.GetResource("EditMode_Update", "", "")

            ' The DoUse and DoNotUse texts form a pair of labels for a two-state setting.
            myDoUseMessage = Library.CResource.GetResource("DoUse", "", "")
            myDoNotUseMessage = Library.CResource.GetResource("DoNotUse", "", "")

            myEnablePassword = Library.CResource.GetResource("EnablePassword", "", "")
            myDisablePassword = Library.CResource.GetResource("DisablePassword", "", "")

            ' Seven box-attribute labels load into separate fields, one for each combination of
            ' public, private and group named in the resource keys.
            myBoxAttributePublic = Library.CResource.GetResource("BoxAttribute_Public", "", "")
            myBoxAttributePrivate = Library.CResource.GetResource("BoxAttribute_Private", "", "")
            myBoxAttributePrivateAndPublic = Library.CResource.GetResource("BoxAttribute_PrivateAndPublic", "", "")
            myBoxAttributeAllAttribute = Library.CResource.GetResource("BoxAttribute_AllAttribute", "", "")
            myBoxAttributeGroup = Library.CResource.GetResource("BoxAttribute_Group", "", "")
            myBoxAttributeGroupAndPublic = Library.CResource.GetResource("BoxAttribute_GroupAndPublic", "", "")
            myBoxAttributeGroupAndPrivate = Library.CResource.GetResource("BoxAttribute_GroupAndPrivate", "", "")

            ' The box-type labels are User, Relay and BulletinBoard.
            myBoxTypeUser = Library.CResource.GetResource("BoxType_User", "", "")
            myBoxTypeRelay = Library.CResource.GetResource("BoxType_Relay", "", "")
            myBoxTypeBulletinBoard = Library.CResource.GetResource("BoxType_BulletinBoard", "", "")

            ' The four book-copy type labels are book, divide, front cover and front plus rear
            ' cover.
            myBookCopyTypeNameBook = Library.CResource.GetResource("BookCopyType_Book", "", "")
            myBookCopyTypeNameDivide = Library.CResource.GetResource("BookCopyType_Divide", "", "")
            myBookCopyTypeNameFront = Library.CResource.GetResource("BookCopyType_FrontCover", "", "")
            myBookCopyTypeNameFrontRear = Library.CResource.GetResource("BookCopyType_FrontRearCover", "", "")

            ' The book-copy and page-copy binding sides load from separate resource keys, so each
            ' can carry its own wording.
            myBookCopyBindNameRight = Library.CResource.GetResource("BookCopyBind_Right", "", "")
            myBookCopyBindNameLeft = Library.CResource.GetResource("BookCopyBind_Left", "", "")
            myPageCopyBindNameRight = Library.CResource.GetResource("PageCopyBind_Right", "", "")
            myPageCopyBindNameLeft = Library.CResource.GetResource("PageCopyBind_Left", "", "")

            ' These binding-direction labels, Top, Right, Left, TopBottom and LeftRight, are
            ' distinct from the plain direction labels loaded next.
            myBindDirectionNameTop = Library.CResource.GetResource("Bind_Top", "", "")
            myBindDirectionNameRight = Library.CResource.GetResource("Bind_Right", "", "")
            myBindDirectionNameLeft = Library.CResource.GetResource("Bind_Left", "", "")
            myBindDirectionNameTopBottom = Library.CResource.GetResource("Bind_TopBottom", "", "")
            myBindDirectionNameLeftRight = Library.CResource.GetResource("Bind_LeftRight", "", "")

            ' The plain direction labels include Bottom, which has no single-side entry among the
            ' binding directions above.
            myDirectionNameTop = Library.CResource.GetResource("Direction_Top", "", "")
            myDirectionNameRight = Library.CResource.GetResource("Direction_Right", "", "")
            myDirectionNameLeft = Library.CResource.GetResource("Direction_Left", "", "")
            myDirectionNameBottom = Library.CResource.GetResource("Direction_Bottom", "", "")

            ' The output page modes are per page, all pages and separation page.
            myPerPage = Library.CResource.GetResource("OUTPUT_PAGE_MODE_PERPAGE", "", "")
            myAllPage = Library.CResource.GetResource("OUTPUT_PAGE_MODE_ALLPAGE", "", "")
            mySeparationPage = Library.CResource.GetResource("OUTPUT_PAGE_MODE_SEPARATIONPAGE", "", "")
            ' The attachment modes are all at once and one by one.
            myAttachAll = Library.CResource.GetResource("ATTACHMENT_MODE_ALL", "", "")
            myAttachOnebyOne = Library.CResource.GetResource("ATTACHMENT_MODE_ONEBYONE", "", "")
            ' The duplex labels are both sides and one side.
            myBothSide = Library.CResource.GetResource("Duplex_BothSide", "", "")
            myOneSide = Library.CResource.GetResource("Duplex_OneSide", "", "")
            '10.本体型用のCoverDuplex追加
            myCoverDuplex = Library.CResource.GetResource("ColumnName_CoverDuplex", "", "")
            '20091211 START 
            mySpecialOriginMixed = Library.CResource.GetResource("SpacialOrigin_MixedOrigin", "", "")
            ' The special-original labels are mixed and none. These are the last texts loaded
            ' before CreateListColumn runs.
            mySpecialOriginNone = Library.CResource.GetResource("SpacialOrigin_None", "", "")


            '20091211 END 
            CreateListColumn(_DeviceInfo)

            ' 管理者設定のエラー表示用リスト
            myAdminErrorList = New CErrorItemCollection()

            ' The weekday names and every text loaded below this point are assigned only after
            ' CreateListColumn has returned, so they are still Nothing during that call.
            myWeekDayName(0) = Library.CResource.GetResource("WeekDay_Sun", "", "")
            myWeekDayName(1) = Library.CResource.GetResource("WeekDay_Mon", "", "")
            myWeekDayName(2) = Library.CResource.GetResource("WeekDay_Tue", "", "")
            myWeekDayName(3) = Library.CResource.GetResource("WeekDay_Wed", "", "")
            myWeekDayName(4) = Library.CResource.GetResource("WeekDay_Thr", "", "")
            myWeekDayName(5) = Library.CResource.GetResource("WeekDay_Fri", "", "")
            myWeekDayName(6) = Library.CResource.GetResource("WeekDay_Sat", "", "")

            'カレンダー表示部分
            myStartRunning = Library.CResource.GetResource("StartRunning", "", "")

            ' 管理者設定の変更フラグの初期化
            myAdminSettingEdited = False

            ' 管理者設定のエラーフラグの初期化
            myAdminSettingOnError = False

            ' The calendar display starts at the year and month of the local current date, for
            ' example month 3 when it is run in March.
            myRunSettingDispYear = Date.Today.Year
            myRunSettingDispMonth = Date.Today.Month

            ' サーバ認証種別
            myServerType(0) = Library.CResource.GetResource("AuthServer_ActiveDirectory", "", "")
            ' Together with index 0 above, six assignments fill myServerType 0 to 5. The NDS
            ' variants sit at indices 2 and 5, split around the NTLM entries.
            myServerType(1) = Library.CResource.GetResource("AuthServer_Ldap", "", "")
            myServerType(2) = Library.CResource.GetResource("AuthServer_NdsOverIpx", "", "")
            myServerType(3) = Library.CResource.GetResource("AuthServer_Ntlm", "", "")
            myServerType(4) = Library.CResource.GetResource("AuthServer_Ntlmv2", "", "")
            myServerType(5) = Library.CResource.GetResource("AuthServer_NdsOverTcpip", "", "")


            ' メール受信SMTP SSL
            myMailReceiveSmtp_SslTypeOff = Library.CResource.GetResource("MailReceiveSmtp_SslTypeOff", "", "")
            ' The three SMTP SSL choices for mail reception are off, SSL only and SSL both.
            myMailReceiveSmtp_SslTypeSslOnly = Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslOnly", "", "")
            myMailReceiveSmtp_SslTypeSslBoth = Library.CResource.GetResource("MailReceiveSmtp_SslTypeSslBoth", "", "")


            ' These are paired opposite labels: disapproval and permission, encode and do not
            ' encode, limits and no limits.
            myDisapproval = Library.CResource.GetResource("Disapproval", "", "")
            myPermission = Library.CResource.GetResource("Permission", "", "")
            myEncodeMessage = Library.CResource.GetResource("EncodeMessage", "", "")
            myNotEncodeMessage = Library.CResource.GetResource("NotEncodeMessage", "", "")
            myLimitsMessage = Library.CResource.GetResource("LimitsMessage", "", "")
            myNotLimitsMessage = Library.CResource.GetResource("NotLimitsMessage", "", "")

            'Add By 20131209
            myModifiedNetware = False
            ' Both modified flags start as False, so a new instance reports no pending changes for
            ' these two settings.
            myModifiedAppleTalk = False


            ' The check means only the first instance to reach it builds the shared list. Its
            ' image size is 16 by 16 pixels, and images added later must fit that size.
            If IconImageLst Is Nothing Then
                IconImageLst = New ImageList
                IconImageLst.ImageSize = New Size(16, 16)
            End If

        End Sub

#End Region

#Region "プロパティ"
        ''' <summary>
        ''' アドミンエラーリスト
        ''' </summary>
        ''' <value>エラーリストコレクション</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property AdminErrorList() As CErrorItemCollection
            Get
                ' Returns the collection created in the constructor unless the setter has replaced
                ' it.
                Return myAdminErrorList
            End Get
            Set(ByVal value As CErrorItemCollection)
                ' Replaces the whole collection reference. Any code still holding the previous
                ' collection keeps that old instance and does not see the new one.
                myAdminErrorList = value
            End Set
        End Property
        ''' <summary>
        ''' メッセージボックスタイトル
        ''' </summary>
        ''' <value>メッセージボックスタイトル</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public ReadOnly Property MessageBoxTitle() As String
            Get
                ' Returns the title passed to the constructor. There is no setter, so it stays
                ' fixed for the life of the instance.
                Return myMessageBoxTitle
            End Get
        End Property

        ''' <summary>
        ''' データフォルダパス
        ''' </summary>
        ''' <value>データフォルダパス</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public ReadOnly Property DataFolderPath() As String
            Get
                ' Returns the data folder path exactly as it was given to the constructor.
                Return myDataFolderPath
            End Get
        End Property


        ''' <summary>
        ''' ヘルプフォルダパス
        ''' </summary>
        ''' <value>ヘルプフォルダパス</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public ReadOnly Property HelpFolderPath() As String
            Get
                ' Returns the help folder path exactly as it was given to the constructor.
                Return myHelpFolderPath
            End Get
        End Property

        ''' <summary>
        ''' 選択中の機能
        ''' </summary>
        ''' <value>選択中の機能</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public WriteOnly Property SelectedFunction() As CCtrPh10PluginTypes.FunctionTreeNodeType
            Set(ByVal _selectedFunctionValue As CCtrPh10PluginTypes.FunctionTreeNodeType)
                ' The setter only stores the value. Other code of this class reads
                ' mySelectedFunction, and callers cannot read it back through this property.
                mySelectedFunction = _selectedFunctionValue
            End Set
        End Property

        ''' <summary>
        ''' アクティブなMFPビュー(指定デバイス)
        ''' </summary>
        ''' <value>アクティブなMFPビュー</value>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public WriteOnly Property AbstractMfpView() As AbstractMfpView()
            Set(ByVal _mfpView As AbstractMfpView())
                ' Stores a reference to the caller's array, not a copy, so later changes the
                ' caller makes to its elements show through myAbstractMfpView.
                myAbstractMfpView = _mfpView
            End Set
        End Property

#Region "デバイスビュー"

        ''' <summary>
        ''' The setter does more than store the view; it also binds the view's buttons to this
        ''' object.
        ''' </summary>
        Public Property FDeviceView() As FDeviceView
            Get
                Return myFDeviceView
            End Get
            Set(ByVal value As FDeviceView)
                ' The view is stored first. A Nothing value would then throw
                ' NullReferenceException on the next line, after the field has already been set.
                myFDeviceView = value
                ' The load and write buttons are taken from the view on every set, so assigning a
                ' different view redirects them to that view's controls.
                myLoadButton = value.btnLoad_AcsD
                myWriteButton = value.btnWrite_AcsD
                ' Disabling the write button last means each newly attached view starts with
                ' writing turned off until other code of the class enables it again.
                SetEnabledWriteButton(False)
            End Set
        End Property

#End Region

        Public Property FindKeyWord() As String
            Get
                ' Returns an empty string until a value is assigned.
                Return myFindKeyWord
            End Get
            Set(ByVal Value As String)
                ' Stores the value as given. A Nothing assigned here is returned as Nothing.
                myFindKeyWord = Value
            End Set
        End Property

        ''' <summary>
        ''' 追跡情報に対する、一覧表示ビューの列情報を取得する。
        ''' </summary>
        ''' <value>列情報リスト</value>
        ''' <returns>列情報リスト</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property TrackListColumn() As CListView.CListColumnCollection
            Get
                ' Returns the stored column collection for the tracking list.
                Return myTrackListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replaces the collection reference, and the previous collection is no longer
                ' reachable through this property.
                myTrackListColumn = value
            End Set
        End Property


        ''' <summary>
        ''' ユーザー情報に対する、一覧表示ビューの列情報を取得する。
        ''' </summary>
        ''' <value>列情報リスト</value>
        ''' <returns>列情報リスト</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property UserListColumn() As CListView.CListColumnCollection
            Get
                ' Returns the stored column collection for the user list view.
                Return myUserListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replaces the user list columns wholesale. The class does not merge the new
                ' columns with the old ones.
                myUserListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' 個別短縮情報に対する、一覧表示ビューの列情報を取得する。
        ''' </summary>
        ''' <value>列情報リスト</value>
        ''' <returns>列情報リスト</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property AbbrListColumn() As CListView.CListColumnCollection
            Get
                ' Returns the stored column collection for the individual abbreviation list.
                Return myAbbrListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replaces the reference for the individual abbreviation columns.
                myAbbrListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' グループ短縮情報に対する、一覧表示ビューの列情報を取得する。
        ''' </summary>
        ''' <value>列情報リスト</value>
        ''' <returns>列情報リスト</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property GroupAbbrListColumn() As CListView.CListColumnCollection
            Get
                ' Returns the stored column collection for the group abbreviation list.
                Return myGroupAbbrListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replaces the reference for the group abbreviation columns.
                myGroupAbbrListColumn = value
            End Set
        End Property

        ''' <summary>
        ''' プログラムキー情報に対する、一覧表示ビューの列情報を取得する。
        ''' </summary>
        ''' <value>列情報リスト</value>
        ''' <returns>列情報リスト</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Property ProgramKeyListColumn() As CListView.CListColumnCollection
            Get
                ' Returns the stored column collection for the program key list.
                Return myProgramKeyListColumn
            End Get
            Set(ByVal value As CListView.CListColumnCollection)
                ' Replaces the reference for the program key columns, and other holders of the old
                ' collection keep using it.
                myProgramKeyListColumn = value
            End Set
        End Property

#End Region

    End Class
End Namespace
