' Declares one part of a partial class that holds the constants and per-instance state for the
' device parameter screens: consecutive integer identifiers for the tree items, a marker for unset
' items, the help file name and a user box limit, plus private display strings, list column sets
' and status flags. No member here has logic or an initializer. Each String field therefore starts
' as Nothing, each Boolean as False, each Integer as 0, and each array or object reference as
' Nothing until some code assigns it. The three public menu arrays are declared without a size, so
' their length and element order depend entirely on whatever fills them.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common


Namespace GUI

    ''' <summary>
    ''' パラメータ情報クラス
    ''' </summary>
    Partial Public Class CParameterInfo

        '' Function定義番号(CFunctionActionのFunctionTypeに対応)　ツリーノードと一対一で対応

        Public Const TreeItem_DeviceInfo As Integer = 0
        ''' <summary>
        ''' The identifiers run from 0 to 63 with no gaps or repeats, so there are 64 items and each
        ''' value can serve directly as a zero-based index. A new item should take 64; reusing a
        ''' value would make two items indistinguishable.
        ''' </summary>
        Public Const TreeItem_SystemInfo As Integer = 1
        Public Const TreeItem_InOutputDevice_Setting As Integer = 2
        Public Const TreeItem_CounterInfo As Integer = 3
        Public Const TreeItem_AuthSetting As Integer = 4
        Public Const TreeItem_TrackSetting As Integer = 5
        Public Const TreeItem_UserSetting As Integer = 6
        Public Const TreeItem_AddressInfo As Integer = 7
        Public Const TreeItem_AddressSetting As Integer = 8
        Public Const TreeItem_GroupSetting As Integer = 9
        Public Const TreeItem_ProgramKeySetting As Integer = 10
        Public Const TreeItem_TitleSetting As Integer = 11
        Public Const TreeItem_TextSetting As Integer = 12
        Public Const TreeItem_PrefixSetting As Integer = 13
        Public Const TreeItem_BoxInfo As Integer = 14
        Public Const TreeItem_AdminSetting As Integer = 15
        Public Const TreeItem_OnLineSupport As Integer = 16
        Public Const TreeItem_Scan As Integer = 17
        ''' <summary>
        ''' The fax, security, power management and network entries here are the first items of
        ''' their groups, and their sub-items follow with the next numbers.
        ''' </summary>
        Public Const TreeItem_FaxRoot As Integer = 18
        Public Const TreeItem_FaxMultiLine As Integer = 19
        Public Const TreeItem_SecurityRoot As Integer = 20
        Public Const TreeItem_PowerManageRoot As Integer = 21
        ''' <summary>
        ''' Sleep (22), weekly (23) and operating day (24) follow the power management item (21)
        ''' with no gap.
        ''' </summary>
        Public Const TreeItem_SleepSetting As Integer = 22
        Public Const TreeItem_WeeklySetting As Integer = 23
        Public Const TreeItem_OperatingDaySetting As Integer = 24
        Public Const TreeItem_NetworkRoot As Integer = 25
        Public Const TreeItem_Dns As Integer = 26
        Public Const TreeItem_Raw As Integer = 27
        Public Const TreeItem_IpFilterRoot As Integer = 28
        ''' <summary>
        ''' Admission (29) and rejection (30) come directly after the IP filter item (28), so the
        ''' filter entries occupy 28 to 30.
        ''' </summary>
        Public Const TreeItem_IpFilterAdmission As Integer = 29
        Public Const TreeItem_IpFilterRejection As Integer = 30
        Public Const TreeItem_NetWare As Integer = 31
        Public Const TreeItem_Ipp As Integer = 32
        Public Const TreeItem_Ftp As Integer = 33
        Public Const TreeItem_Snmp As Integer = 34
        Public Const TreeItem_Smb As Integer = 35
        Public Const TreeItem_AppleTalk As Integer = 36
        Public Const TreeItem_Bonjour As Integer = 37
        Public Const TreeItem_Ldap As Integer = 38
        ''' <summary>
        ''' The five LDAP servers take consecutive values from 39 to 43, so server n maps to
        ''' TreeItem_LdapServer1 + n - 1; for example, server 3 gives 39 + 2 = 41.
        ''' </summary>
        Public Const TreeItem_LdapServer1 As Integer = 39
        Public Const TreeItem_LdapServer2 As Integer = 40
        Public Const TreeItem_LdapServer3 As Integer = 41
        Public Const TreeItem_LdapServer4 As Integer = 42
        Public Const TreeItem_LdapServer5 As Integer = 43
        ''' <summary>
        ''' SMTP is 44 and POP is 45. The separate SMTP setting item below is 51, which is a
        ''' different node.
        ''' </summary>
        Public Const TreeItem_EMailSmtp As Integer = 44
        Public Const TreeItem_EMailPop As Integer = 45
        Public Const TreeItem_TcpSocket As Integer = 46
        Public Const TreeItem_TimeCompensation As Integer = 47
        Public Const TreeItem_AuthModeServer As Integer = 48
        Public Const TreeItem_NetworkFaxSetting As Integer = 49
        Public Const TreeItem_SmimeSetting As Integer = 50
        ''' <summary>
        ''' Visual Basic ignores case in names, so this identifier differs from TreeItem_EMailSmtp
        ''' only by the Setting suffix. The two values (51 and 44) must not be swapped.
        ''' </summary>
        Public Const TreeItem_EmailSmtpSetting As Integer = 51
        Public Const TreeItem_ReferenceGroupSetting As Integer = 52
        Public Const TreeItem_IpV6AddressSetting As Integer = 53
        Public Const TreeItem_IpSecSetting As Integer = 54
        Public Const TreeItem_WebDavServerSetting As Integer = 55
        Public Const TreeItem_WebDavSetting As Integer = 56
        Public Const TreeItem_WebServiceSetting As Integer = 57
        Public Const TreeItem_PrintServiceSetting As Integer = 58
        Public Const TreeItem_ScanServiceSetting As Integer = 59
        ''' <summary>
        ''' This is the last value before the blank line, and numbering continues below at 61 with
        ''' no gap.
        ''' </summary>
        Public Const TreeItem_AuthDeviceInfo As Integer = 60

        ''' <summary>
        ''' Page name (61), prohibition (62) and box setting (63) close the range, so 63 is
        ''' currently the largest identifier.
        ''' </summary>
        Public Const TreeItem_PageNameSetting As Integer = 61
        Public Const TreeItem_ProhibitionSetting As Integer = 62
        Public Const TreeItem_BoxSetting As Integer = 63

        '' 項目未設定
        Public Const NO_SETTING As String = "NoSetting"            '項目未設定

        'メニューアイテム
        Public FunctionStringArray As String()
        ''' <summary>
        ''' Holds FunctionTreeNodeType values, while the constants above are plain Integer. Matching
        ''' an element against a constant relies on Visual Basic's enum-to-integer conversion.
        ''' </summary>
        Public FunctionValueArray As CCtrPh10PluginTypes.FunctionTreeNodeType()
        ''' <summary>
        ''' Like the two arrays above, this is Nothing until assigned, so indexing it before then
        ''' throws a NullReferenceException.
        ''' </summary>
        Public FunctionNodeArray As System.Windows.Forms.TreeNode()

        ''スクロールバー幅
        Private Const SCROLLBAR_WIDTH As Integer = 22

        ''デバイス管理
        Private myDeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo

        ''MessageBoxに表示するタイトルリソース名
        Private myMessageBoxTitle As String

        ''データフォルダパス
        Private myDataFolderPath As String

        ''ヘルプフォルダパス
        Private myHelpFolderPath As String
        ''' <summary>
        ''' The leading backslash lets the name be appended straight onto a folder path such as
        ''' myHelpFolderPath. A path that already ends with a backslash would then contain two in a
        ''' row.
        ''' </summary>
        Public Const HELP_FILE_NAME As String = "\AdminToolHelp.chm"

        ''選択されているメニュー項目
        Private mySelectedFunction As CCtrPh10PluginTypes.FunctionTreeNodeType

        ''デバイス詳細表示コントロール
        Private myAbstractMfpView As AbstractMfpView()


        ''デバイス情報表示フォーム
        Private myFDeviceView As Main.FDeviceView

        ''Loadボタン
        Private myLoadButton As System.Windows.Forms.Button
        ''Writeボタン
        Private myWriteButton As System.Windows.Forms.Button

        ''ノードが黄色(エラー警告)
        ''ノードが青色(編集済)


        ''入出力２　編集モード文字列
        ''入出力２　送信先モード文字列
        ''送信先グループ狭い/広い
        ''ターゲットモデル年式　新/旧　の配列
        ''検索キーワード(表示言語グループ）
        ''' <summary>ウェルユースサーバータイプリソース</summary>
        Private myWellUse As String

        '' 有効　無効
        Private myEnabledMessage As String                            '有効
        ''' <summary>
        ''' This is the disabled half of the enabled/disabled pair. Each half is a separate field,
        ''' so both must be assigned before either is displayed.
        ''' </summary>
        Private myDisabledMessage As String                          '無効

        '' ON OFF
        Private myOnMessage As String                                '->true / ビット出力に影響する
        ''' <summary>
        ''' This is the false counterpart of myOnMessage. Unlike the On string, it has no note about
        ''' bit output.
        ''' </summary>
        Private myOffMessage As String

        '' カラーP  B/W
        Private myBwPrint As String                                  'B/W Print
        ''' <summary>
        ''' The two print modes are held as separate strings, with B/W first and color second,
        ''' matching the usage limit strings further down.
        ''' </summary>
        Private myColorPrint As String                               'Color Print

        '' 利用可能　利用禁止　用紙使用量管理モード
        Private myEnableCopy As String                               'コピー
        ''' <summary>
        ''' One display string per function follows (copy, scan, fax send, box, print), used for the
        ''' available/prohibited wording.
        ''' </summary>
        Private myEnableScan As String                               'スキャン
        Private myEnableFaxSend As String                            'ファクス送信
        Private myEnableBox As String                                'ボックス
        Private myEnablePrint As String                              'プリント連想
        Private myEnablePrintSend As String                               ''プリントの文字列
        ''' <summary>
        ''' This holds color/grayscale text, unlike the enable strings above it, even though it sits
        ''' in the same group.
        ''' </summary>
        Private myColorSend As String                                ''カラー／グレースケールのテキスト

        '' 有効　無効　（フェイスアップ逆排紙用紙節約）
        Private myFunctionEnabled As String
        ''' <summary>
        ''' This pairs with myFunctionEnabled as the disabled wording for the face-up reverse output
        ''' and paper saving options.
        ''' </summary>
        Private myFunctionNonEnabled As String

        '' Toner Save
        Private myFunctionTonerSave As String

        '' 外部メモリ禁止
        Private myEnableScanToUSB As String
        '' アドレス直接入力
        Private myEnableAddressManualInput As String

        '' ボックスの属性の文字列
        Private myBoxAttributePublic As String                       '公開
        ''' <summary>
        ''' There are seven box attribute strings: three single attributes and four combinations,
        ''' with the bracketed second attribute written into the text itself.
        ''' </summary>
        Private myBoxAttributePrivate As String                      '個人
        Private myBoxAttributePrivateAndPublic As String             '個人[公開]
        Private myBoxAttributeAllAttribute As String                '全属性
        Private myBoxAttributeGroup As String                       'グループ
        Private myBoxAttributeGroupAndPublic As String               'グループ[公開]
        Private myBoxAttributeGroupAndPrivate As String               'グループ[個人]

        '' ボックスの種類の文字列
        Private myBoxTypeUser As String                              'ユーザー
        ''' <summary>
        ''' Together with myBoxTypeUser, the box types number three: user, relay and bulletin board.
        ''' </summary>
        Private myBoxTypeRelay As String                             '中継
        Private myBoxTypeBulletinBoard As String                     '掲示板

        '' Available　用紙使用量管理の各種モードの表示文字列
        Private myAllEnabled As String                               '全て可能
        ''' <summary>
        ''' These are the usage management mode strings. They sit between the all-allowed and
        ''' no-limit extremes: a total count limit or a single color mode.
        ''' </summary>
        Private myTotalLimit As String                               '合計枚数管理
        Private myBwLimit As String                                  'B/W Printのみ
        Private myColorLimit As String                               'Color Printのみ
        Private myNoLimitSetting As String                           '制限なし
        ''' <summary>
        ''' This instance field is separate from the NO_SETTING constant. It starts as Nothing
        ''' rather than holding the constant's text, so the two are not interchangeable.
        ''' </summary>
        Private myNoSetting As String

        '' 用紙使用量管理用　表示文字列
        Private myManageOn As String
        ''' <summary>
        ''' Off wording for usage management, kept apart from myOffMessage and myFunctionOff even
        ''' though the meaning is similar.
        ''' </summary>
        Private myManageOff As String

        '' 利用可能・禁止機能 
        Private myFunctionOn As String                                'On
        Private myFunctionOff As String                               'Off
        ''' <summary>
        ''' Auto gives this group three states (On, Off, Auto) instead of the two used by the other
        ''' On/Off pairs.
        ''' </summary>
        Private myFunctionAuto As String                              'オート
        Private myFunctionSetting As String                           '設定可能
        ''' <summary>
        ''' This completes the settable/not-settable pair, which is separate from the On/Off/Auto
        ''' states above.
        ''' </summary>
        Private myFunctionNoSetting As String                         '設定禁止

        '' 接続可能・禁止設定　（Setting_PrintService/UniversalPrint.vb）
        Private myConnectEnabled As String
        ''' <summary>
        ''' The connection-allowed and connection-denied strings are stored apart from the general
        ''' enabled/disabled pair.
        ''' </summary>
        Private myConnectDisabled As String

        ''PASSWORDの使用状態を示す標示
        Private myDoUseMessage As String
        ''' <summary>
        ''' This pairs with myDoUseMessage for the password-usage display, while
        ''' myEnablePassword/myDisablePassword below form a separate pair.
        ''' </summary>
        Private myDoNotUseMessage As String

        ''パスワード有効無効表示文字列
        Private myEnablePassword As String
        Private myDisablePassword As String

        ''ブック複数部Copy種別名称
        Private myBookCopyTypeNameBook As String
        ''' <summary>
        ''' The book copy type names come first (book, divide, front, front and rear), followed by
        ''' the two binding side names.
        ''' </summary>
        Private myBookCopyTypeNameDivide As String
        Private myBookCopyTypeNameFront As String
        Private myBookCopyTypeNameFrontRear As String
        ''' <summary>
        ''' These right/left binding names apply to book copy and are separate from the page shuffle
        ''' binding names below, even though the sides match.
        ''' </summary>
        Private myBookCopyBindNameRight As String
        Private myBookCopyBindNameLeft As String

        ''ページシャッフルCopyのとじ方種別名称
        Private myPageCopyBindNameRight As String
        Private myPageCopyBindNameLeft As String

        ''とじ方向種別名称
        Private myBindDirectionNameTop As String
        ''' <summary>
        ''' There are five binding directions, and the last two combine two sides into one value.
        ''' </summary>
        Private myBindDirectionNameRight As String
        Private myBindDirectionNameLeft As String
        Private myBindDirectionNameTopBottom As String
        Private myBindDirectionNameLeftRight As String

        ''原稿向き
        Private myDirectionNameTop As String
        ''' <summary>
        ''' Original orientation has four directions, with Bottom added compared with the binding
        ''' set.
        ''' </summary>
        Private myDirectionNameRight As String
        Private myDirectionNameLeft As String
        Private myDirectionNameBottom As String

        '' Case　１　Per Page
        Private myPerPage As String
        '' Case　１　全ページ
        Private myAllPage As String
        '' Case　１　ページ分離
        Private mySeparationPage As String
        '' Ｃａｓｅ　２　添付まとめる
        Private myAttachAll As String
        '' Ｃａｓｅ　２　添付まとめない
        Private myAttachOnebyOne As String
        '' 送信項目　片面・両面
        Private myBothSide As String                                 'Both Side
        ''' <summary>
        ''' This is the counterpart of myBothSide, while cover duplex has its own string below.
        ''' </summary>
        Private myOneSide As String                                  'One Side
        '' 表紙裏表紙の片面・両面設定
        Private myCoverDuplex As String

        '' 表紙　　裏表紙（前頁・後頁挿入）
        Private mySpecialOriginMixed As String
        '' 表紙　　裏表紙（設定なし)
        Private mySpecialOriginNone As String

        ''検索キーワード追加

        ''エラーリソース
        Private myErrorResource As String

        ''編集済リソース
        Private myEditedResource As String

        ''リストカラムID
        Private myTrackListColumn As CListView.CListColumnCollection
        ''' <summary>
        ''' Each list view gets its own CListColumnCollection field, and all of them stay Nothing
        ''' until they are built.
        ''' </summary>
        Private myUserListColumn As CListView.CListColumnCollection
        Private myAbbrListColumn As CListView.CListColumnCollection
        Private myGroupAbbrListColumn As CListView.CListColumnCollection
        Private myProgramKeyListColumn As CListView.CListColumnCollection
        Private myPrefixSuffixListColumn As CListView.CListColumnCollection
        Private mySubjectListColumn As CListView.CListColumnCollection
        Private myContentListColumn As CListView.CListColumnCollection
        Private myBoxListColumn As CListView.CListColumnCollection
        Private myDeviceBasicInfoColumn As CListView.CListColumnCollection
        ''' <summary>
        ''' The device information views use separate column sets for last access, status, options
        ''' and firmware versions.
        ''' </summary>
        Private myDeviceLastAccessInfoColumn As CListView.CListColumnCollection
        Private myDeviceStatusInfoColumn As CListView.CListColumnCollection
        Private myDeviceOptionInfoColumn As CListView.CListColumnCollection
        ''' <summary>
        ''' The firmware version columns are separate from the counter columns declared just below.
        ''' </summary>
        Private myDeviceFWVersionInfoColumn As CListView.CListColumnCollection
        ''カウント情報カラム
        Private myDeviceCounterInfoColumn As CListView.CListColumnCollection
        '' 指静脈認証カラム
        Private myFingerVeinColumn As CListView.CListColumnCollection
        ''ドメイン名カラム
        Private myDomainNameListColumn As CListView.CListColumnCollection
        ''PageNameカラム
        Private myPageNameListColumn As CListView.CListColumnCollection
        ''Prohibition項目
        Private myProhibitionListColumn As CListView.CListColumnCollection

        ''管理者設定エラーマネージャー
        Private myAdminErrorList As ErrorList.CErrorItemCollection

        ''曜日名称(１週間分の配列)

        ''自動運転設定　カラム
        Private myRunSettingColumn As CListView.CListColumnCollection

        ''''自動運転設定左ツリービュー部分に表示されるもの
        'PowerOn/OffTime
        Private myStartRunning As String

        '管理者情報が変更されたか（ハードエラーとは異なる）
        Private myAdminSettingEdited As Boolean
        '管理者情報内にﾊｰﾄﾞｴﾗｰがあるか
        Private myAdminSettingOnError As Boolean

        '運転設定の'WeekDays'日付欄に表示される年         
        Private myRunSettingDispYear As Integer
        '運転設定の'WeekDays'日付欄に表示される月           
        Private myRunSettingDispMonth As Integer

        ''Mail Setting表示
        Private myMailReceiveSmtp_SslTypeOff As String
        ''' <summary>
        ''' The SSL modes for the mail setting number three: off, SSL only, and both.
        ''' </summary>
        Private myMailReceiveSmtp_SslTypeSslOnly As String
        ''' <summary>
        ''' This is the third of the three SSL mode strings. Each one must be assigned before the
        ''' mail settings view can show every mode.
        ''' </summary>
        Private myMailReceiveSmtp_SslTypeSslBoth As String

        '承認しないメッセージ
        Private myDisapproval As String
        '承認するメッセージ
        Private myPermission As String

        '暗号化する
        Private myEncodeMessage As String
        '暗号化しない
        Private myNotEncodeMessage As String

        '制限する
        Private myLimitsMessage As String
        '制限しない
        Private myNotLimitsMessage As String

        '' Setting_NetWareに使用
        Private myModifiedNetware As Boolean
        ''' <summary>
        ''' This is the AppleTalk counterpart of myModifiedNetware. It stays False until set, like
        ''' every other Boolean here.
        ''' </summary>
        Private myModifiedAppleTalk As Boolean

        '拒否 Prohibition
        Private myProhibition As String

        ''最大ユーザボックス数
        Public Const USERBOX_LIMIT As Integer = 150

        ''IconImage

    End Class

End Namespace
