' Builds and runs the function tree for one device's settings form. The properties and myInit
' supply the device, its management info and the plugin. CreateParameter then builds the shared
' m_ParameterInfo, and FormRefrash disposes the cached views, resizes the view cache and rebuilds
' the tree from whichever function groups are set to load. Each node stores, at one item index,
' its text from FunctionStringArray, its Tag from FunctionValueArray and its own entry in
' FunctionNodeArray. Selecting a node maps its Tag back to that index to create or reuse the view
' in m_MfpView. The load and write buttons confirm through a dialog before starting background
' work, and closing is held back while that work runs.
Imports DRADEVIO.bt.psa.v4.BA.Utility.CommonTool
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.BA.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Connection
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.BA.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.Main
   ''' <summary>
   ''' メイン機能
   ''' </summary>
   ''' <remarks></remarks>
   Partial Public Class FDeviceView
      Inherits System.Windows.Forms.Form
      Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region " メンバー変数 "
      '設定機能ＤＬＬの機能へのリンク
      '設定ファイルのパラメータ情報（XMLファイル）
      '設定ファイルのパラメータ情報（XMLファイル）
      '表示ビューデータ
      'ログフォルダパス
      ''メッセージボックス
      ''Close通知
      ''中断用

#End Region

#Region " プロパティー "
      ''' <summary>
      ''' 対象機能設定の設定
      ''' </summary>
      ''' <value></value>
      ''' <remarks></remarks>
      Public WriteOnly Property TargetDevice() As CDevice
         Set(ByVal value As CDevice)
            ' Write-only; the tree builders, CreateParameter and the close checks read this device
            ' data, so it must be set before CreateParameter or FormRefrash run.
            m_DeviceInfo = value
         End Set
      End Property
      ''' <summary>
      ''' 対象機種設定管理情報
      ''' </summary>
      ''' <value></value>
      ''' <remarks></remarks>
      Public Property TargetDeviceManagementInfo() As CDeviceManagementInfo
         Get
            ' The getter returns the result of Copy() instead of the held field, while the setter
            ' below stores the given reference as is.
            Return m_DeviceManagementInfo.Copy()
         End Get
         Set(ByVal Value As CDeviceManagementInfo)
            ' Everything in this form reads this field: title building, load flags, tree node text
            ' and the close message. The load dialog can replace it later.
            m_DeviceManagementInfo = Value
         End Set
      End Property
      ''' <summary>
      ''' ログフォルダパス
      ''' </summary>
      ''' <value></value>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Public Property LogFolderPath() As String
         Get
            Return m_LogFolderPath
         End Get
         Set(ByVal value As String)
            ' Only stored here; nothing in this part of the class reads it back.
            m_LogFolderPath = value
         End Set
      End Property
#End Region

#Region "Private Function"
      ''' <summary>
      ''' 初期化
      ''' </summary>
      ''' <remarks></remarks>
      Private Sub myInit(ByVal _CtrPh10Plugin As CCtrPh10Plugin)
         ' Stored first because CreateParameter and InitFunctionTree read the plugin's title, data
         ' and help folder paths, and call NotifyLastAccessDate on it.
         m_CtrPh10Plugin = _CtrPh10Plugin

         m_MessageBox = New CMessageBox(_CtrPh10Plugin.MessageBoxTitle)

         ' Applies the fixed form size and wires the tooltip and help provider to the plugin's
         ' help folder.
         CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_760_550, Nothing, Nothing, Nothing, Me.ToolTip1, Me.HelpProvider1, m_CtrPh10Plugin.HelpFolderPath, True, False, False)
         CFormUtility.SetResourceMenuV4(Me, Me.mnuMain) ''V4 メニューバーの処理
      End Sub

      ''' <summary>
      ''' Needs myInit to have run and both TargetDevice and TargetDeviceManagementInfo to be set,
      ''' because the parameter object is built from all of them.
      ''' </summary>
      Private Sub CreateParameter()
         m_ParameterInfo = New CParameterInfo(m_DeviceManagementInfo, m_CtrPh10Plugin.MessageBoxTitle, _
                                              m_CtrPh10Plugin.DataFolderPath, m_CtrPh10Plugin.HelpFolderPath, m_DeviceInfo)
         With m_ParameterInfo
            ' Gives the parameter object a back-reference to this form.
            .FDeviceView = Me
         End With

         ' Runs after m_ParameterInfo exists, since the title call that follows reads its function
         ' strings only when an index above -1 is passed.
         Call Me.initDefines()

         '設定日付の初期表示
         Me.DispFormTitle(-1)

         ' Validation runs only when the admin group is flagged to load. It walks the whole admin
         ' setting with the AdminAll node type.
         If Me.DoAdminSetting() Then
            CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
         End If
      End Sub

      ''' <summary>
      ''' フォームタイトル表示
      ''' </summary>
      ''' <remarks></remarks>
      Private Sub DispFormTitle(ByVal intViewIndex As Integer)
         ' The title is built as loaded-group labels joined by "/", then " - group:register:host",
         ' then optionally " - selected function".
         Dim strTitle As String = ""       '保存日時

         With m_DeviceManagementInfo
            Dim LoadConfig As CLoadConfig
            Dim intCount As Integer

            strTitle = ""
            ' Labels follow the order of LoadConfigList. For example, if the admin and auth
            ' entries have DoLoad True and the abbreviation entry does not, the title starts
            ' "AdminLabel/AuthLabel". Function kinds other than these three add nothing.
            For intCount = 0 To .LoadConfigList.Count - 1 Step 1
               LoadConfig = .LoadConfigList.Item(intCount)

               Select Case LoadConfig.FunctionKind
                  Case EFunction.eAbbreviation
                     If LoadConfig.DoLoad = True Then
                        If strTitle <> "" Then
                           strTitle += "/"
                        End If
                        strTitle += CResource.GetResource("Message_LastAccess_AddressSetting", "", "")
                     End If
                  Case EFunction.eAdmin
                     If LoadConfig.DoLoad = True Then
                        If strTitle <> "" Then
                           strTitle += "/"
                        End If
                        strTitle += CResource.GetResource("Message_LastAccess_AdminSetting", "", "")
                     End If
                  Case EFunction.eAuth
                     If LoadConfig.DoLoad = True Then
                        If strTitle <> "" Then
                           strTitle += "/"
                        End If
                        strTitle += CResource.GetResource("Message_LastAccess_AuthSetting", "", "")
                     End If
               End Select
            Next
            ' This suffix is always appended, so when no group loads, the title begins with " - ".
            strTitle += " - " + .GroupName + ":" + .RegisterName + ":" + .HostAddress
         End With

         ' -1 means no view is selected. Any other value is the same item index used for
         ' FunctionStringArray, FunctionValueArray and m_MfpView.
         If intViewIndex > -1 Then
            strTitle += " - " & m_ParameterInfo.FunctionStringArray(intViewIndex)
         End If

         ' AfterSelect calls this with the current view index, so the title changes each time the
         ' selection changes.
         Me.Text = strTitle

      End Sub

#End Region

#Region " 画面初期化 "
      ''' <summary>
      ''' 初期表示
      ''' </summary>
      ''' <param name="sender"></param>
      ''' <param name="e"></param>
      ''' <remarks></remarks>
      Private Sub FDeviceView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      End Sub
#End Region

#Region " 機能ツリーの作成 "
      ''' <summary>
      ''' フォームリフレッシュ
      ''' </summary>
      ''' <param name="objSelectedFunction"></param>
      ''' <remarks></remarks>
      Public Sub FormRefrash(ByVal objSelectedFunction As CCtrPh10PluginTypes.FunctionTreeNodeType)

         ' Cached views from the previous tree are disposed before the cache is rebuilt.
         If m_MfpView Is Nothing = False Then
            For Each objView As AbstractMfpView In m_MfpView
               If objView Is Nothing = False Then
                  objView.Dispose()
                  objView = Nothing
               End If
            Next
         End If
         ' ReDim without Preserve gives a fresh array of Nothing entries, one slot per function
         ' string. With 10 strings, for example, the slots are 0 to 9. This must happen before
         ' InitFunctionTree, which writes fixed slots into the new array.
         ReDim m_MfpView(m_ParameterInfo.FunctionStringArray.Length - 1)

         'ツリーの初期化
         Call InitFunctionTree(objSelectedFunction)

      End Sub

      ''' <summary>
      ''' 機能ツリーの初期化
      ''' </summary>
      ''' <remarks>機能ツリーを作成する</remarks>
      Private Sub InitFunctionTree(ByVal objSelectedFunction As CCtrPh10PluginTypes.FunctionTreeNodeType)

         'ツリーのクリア
         With Me.treFunc
            ' Clearing the nodes drops the old tree. Every node is then added again through
            ' SetNodeParameter, which overwrites its FunctionNodeArray entry.
            .Nodes.Clear()
            ' Keeps the selected node highlighted while focus sits in the docked view.
            .HideSelection = False
         End With

         '設定項目配列の初期化
         If m_ParameterInfo Is Nothing = False AndAlso m_ParameterInfo.FunctionNodeArray Is Nothing = False Then
            Dim objNode As TreeNode
            For Each objNode In m_ParameterInfo.FunctionNodeArray
               objNode = Nothing
            Next
         End If

         ' The device information group is always added first. The admin, auth and address groups
         ' follow, each only when its load flag allows.
         Dim nodeDeviceInfo As System.Windows.Forms.TreeNode = CreateNode_DeviceInformation(Me.treFunc)

         '管理情報の作成
         Dim nodeAdmin As System.Windows.Forms.TreeNode
         ' The order of these checks fixes the order of the root nodes: device, admin, auth,
         ' address.
         If Me.DoAdminSetting() = True Then
            nodeAdmin = CreateNode_AdminInformation(Me.treFunc)
         End If
         '利用者認証の作成
         Dim nodeAuth As System.Windows.Forms.TreeNode
         ' DoAuthSetting also requires an installed HDD, so the auth group can be missing even
         ' when its load flag is set.
         If Me.DoAuthSetting() = True Then
            nodeAuth = CreateNode_AuthInformation(Me.treFunc)
         End If

         '短縮宛先の作成
         Dim nodeAbbr As System.Windows.Forms.TreeNode
         ' The address group depends only on its load flag.
         If Me.DoAbbrSetting = True Then
            nodeAbbr = CreateNode_AbbrInformation(Me.treFunc)
         End If

         '最終アクセス日時を通知する
         Call m_CtrPh10Plugin.NotifyLastAccessDate(m_DeviceManagementInfo)

         '指定された機能のノードを選択する
         Me.treFunc.SelectedNode = SelectedNode(objSelectedFunction)
         ' The SelectedNode assignment above raises AfterSelect, which shows the matching view. If
         ' the requested function has no node, because its group or its device option is absent,
         ' SearchNode returns Nothing.
         Me.treFunc.Focus()

      End Sub

      ''' <summary>
      ''' 機種情報の作成
      ''' </summary>
      ''' <remarks></remarks>
      Private Function CreateNode_DeviceInformation(ByRef objTreeView As TreeView) As TreeNode
         ' Root nodes go straight into treFunc rather than the passed tree view.
         Dim node As TreeNode

         ' This is the only node that uses the explicit-text overload: its label is the function
         ' string followed by the register name in parentheses.
         node = AddNode(Me.treFunc, _
                            m_ParameterInfo.FunctionStringArray(CParameterInfo.TreeItem_DeviceInfo) & _
                            "(" & m_DeviceManagementInfo.RegisterName & ")", CParameterInfo.TreeItem_DeviceInfo, 0)
         With node
            Dim nodeConfirm As System.Windows.Forms.TreeNode = Nothing
            ' The three child nodes share image index 1 and take their text from
            ' FunctionStringArray.
            nodeConfirm = AddNode(node, CParameterInfo.TreeItem_SystemInfo, 1)
            nodeConfirm = AddNode(node, CParameterInfo.TreeItem_InOutputDevice_Setting, 1)
            nodeConfirm = AddNode(node, CParameterInfo.TreeItem_CounterInfo, 1)
         End With

         ' Returns the root node; the child nodes are reached through its Nodes collection.
         Return node
      End Function

      ''' <summary>
      ''' 管理情報の作成
      ''' </summary>
      ''' <remarks></remarks>
      Private Function CreateNode_AdminInformation(ByRef objTreeView As TreeView) As TreeNode
         ' The level variables are reused: each AddNode result is kept only to act as the parent
         ' of the following deeper calls.
         Dim nodeLevel_0 As TreeNode
         Dim nodeLevel_1 As TreeNode
         Dim nodeLevel_2 As TreeNode

         ' The admin root is created with image 3. Every admin entry below hangs from it or from
         ' one of its children.
         nodeLevel_0 = AddNode(Me.treFunc, CParameterInfo.TreeItem_AdminSetting, 3)

         With nodeLevel_0
            ' Online support is added with no device condition; the entries that follow depend on
            ' device detail flags.
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_OnLineSupport, 39)
            'SCAN
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan = True Then
               'INSTALLED OPTION HDD
               If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                  ' Scan appears only when the device supports scan and reports an installed HDD;
                  ' both checks must pass.
                  nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_Scan, 6)
               End If
            End If

            'FAX
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix = False Then
               ' Fax appears only when fax is supported and the system connection does not use
               ' prefix/suffix.
               nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_FaxRoot, 7)
               If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd = True Then
                  ' The multi-line child is added under the fax node only when a second fax line
                  ' is supported.
                  nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_FaxMultiLine, 41)
               End If
            End If

            'HOLD＆一時保存('10/6/22 ADD)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' Added only when IsInstalled reports an HDD.
               nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_NetworkFaxSetting, 52)
            End If

            '印刷('10/6/22 ADD)
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_SecurityRoot, 9)


            'ファンクション利用権限('12/09/11 ADD)
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_PowerManageRoot, 12)

            'プライバシーモード連動機能('12/10/03 ADD)
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_SleepSetting, 13)
            ' These three entries are children of the power management node added just above.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_WeeklySetting, 14)
            ' Last of the three power-management children; the network root comes next at the same
            ' level as power management.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_OperatingDaySetting, 15)

            'ネットワーク設定
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_NetworkRoot, 16)
            ' The following network settings hang under the network root; several of them depend
            ' on the HDD.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Dns, 42)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_IpV6AddressSetting, 56)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_IpSecSetting, 57)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Raw, 43)

            ' The IP filter node gets admission and rejection children. Their views are created in
            ' advance at the end of this method.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_IpFilterRoot, 50)
            Dim nodeLevel_3 As TreeNode
            ' Admission and rejection both sit one level deeper, under the IP filter node.
            nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_IpFilterAdmission, 44)
            ' Rejection is added after admission, so it follows it in the tree.
            nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_IpFilterRejection, 45)

            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_NetWare, 19)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Ipp, 20)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' FTP is added only with an installed HDD.
               nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Ftp, 21)
            End If
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Snmp, 22)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' SMB is added only with an installed HDD.
               nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Smb, 23)
            End If
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_AppleTalk, 24)

            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Bonjour, 46)
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' The LDAP node and its five server children are added only with an installed HDD.
               nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_Ldap, 47)
               'SNMPv3のその他NODE
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_LdapServer1, 25)
               ' All five server entries share image 25. Each still has its own item index, so
               ' each gets its own Tag and view slot.
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_LdapServer2, 25)
               ' Third server entry; same image, its own item index.
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_LdapServer3, 25)
               ' Fourth server entry; same image, its own item index.
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_LdapServer4, 25)
               ' Fifth and last server entry under the LDAP node.
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_LdapServer5, 25)
            End If

            ' The entries from here to the WebDAV server check are added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_EMailSmtp, 48)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_EMailPop, 49)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_TcpSocket, 17)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_TimeCompensation, 5)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_SmimeSetting, 53)
            ' Added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_EmailSmtpSetting, 54)

            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' The WebDAV server entry needs an installed HDD.
               nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_WebDavServerSetting, 63)
            End If

            ' The WebDAV setting entry is added with no device condition.
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_WebDavSetting, 58)

            '-- スマートコネクト対応
            nodeLevel_2 = AddNode(nodeLevel_1, CParameterInfo.TreeItem_WebServiceSetting, 60)
            ' Print service sits under the web service node with no condition; scan service also
            ' needs an installed HDD.
            nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_PrintServiceSetting, 61)

            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
               ' Added under the web service node only when IsInstalled reports an HDD.
               nodeLevel_3 = AddNode(nodeLevel_2, CParameterInfo.TreeItem_ScanServiceSetting, 62)
            End If

            'ＨＤＤがインストールだったら
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(Boolean.TrueString.ToUpper()) = True Then
               ' These two checks read the Installed string rather than IsInstalled. Both sides
               ' are uppercased, so "true", "True" and "TRUE" all match.
               nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_ReferenceGroupSetting, 55)
            End If
            'ＨＤＤがインストールだったら
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper().Equals(Boolean.TrueString.ToUpper()) = True Then
               ' Same string test as above; adds the box entry directly under the admin root.
               nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_BoxSetting, 67)
            End If

         End With

         'Ipフィルター設定の設定画面を作成する
         m_MfpView(29) = AbstractMfpView.CreateView(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, Me.m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
         ' These views are created right after the tree, in fixed slots of the freshly ReDim'ed
         ' cache. When a selection later maps to a filled slot, AfterSelect calls ReView instead
         ' of creating a view.
         m_MfpView(30) = AbstractMfpView.CreateView(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, Me.m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)

         ' Only the root node is returned; InitFunctionTree keeps this result in nodeAdmin.
         Return nodeLevel_0

      End Function

      ''' <summary>
      ''' 利用者認証の作成
      ''' </summary>
      ''' <remarks></remarks>
      Private Function CreateNode_AuthInformation(ByRef objTreeView As TreeView) As TreeNode

         ' Each entry under the auth root is chosen by a parameter-info check against the device's
         ' authentication or admin settings.
         Dim nodeLevel_0 As TreeNode
         Dim nodeLevel_1 As TreeNode

         ' The auth root is always present once this method runs.
         nodeLevel_0 = AddNode(Me.treFunc, CParameterInfo.TreeItem_AuthSetting, 28)
         ' The track entry depends on DoTrackSetting for the current auth setting.
         If m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
            '部課設定
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_TrackSetting, 29)
         End If
         ' The user entry depends on DoUserSetting for the same auth setting.
         If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
            'ユーザー設定
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_UserSetting, 30)
         End If

         'Server設定
         If m_ParameterInfo.DoAuthServerSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting) Then
            ' The server entry depends on DoAuthServerSetting.
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_AuthModeServer, 51)
         End If

         '認証デバイス情報
         If m_ParameterInfo.ShowAuthDeviceInfo(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) Then
            ' The decision reads the permanent auth-device setting rather than the auth setting.
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_AuthDeviceInfo, 66)
         End If

         '利用制限設定の設定画面を作成する
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_ProhibitionSetting, 65)
         ' The prohibition node is always added just above, and its view is created in advance in
         ' slot 62 of the cache.
         m_MfpView(62) = AbstractMfpView.CreateView(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, Me.m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)

         ' Only the root node is returned; InitFunctionTree keeps this result in nodeAuth.
         Return nodeLevel_0

      End Function

      ''' <summary>
      ''' 短縮宛先の作成
      ''' </summary>
      ''' <remarks></remarks>
      Private Function CreateNode_AbbrInformation(ByRef objTreeView As TreeView) As TreeNode

         Dim nodeLevel_0 As TreeNode
         Dim nodeLevel_1 As TreeNode

         ' The address group has six fixed children in this order, plus an optional prefix child.
         nodeLevel_0 = AddNode(Me.treFunc, CParameterInfo.TreeItem_AddressInfo, 31)
         ' First fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_AddressSetting, 32)
         ' Second fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_GroupSetting, 33)
         ' Third fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_ProgramKeySetting, 34)
         ' Fourth fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_PageNameSetting, 64)
         ' Fifth fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_TitleSetting, 35)
         ' Sixth and last fixed child of the address group.
         nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_TextSetting, 36)
         If m_ParameterInfo.IsSupportPrefixSuffix(m_DeviceInfo) Then
            ' The prefix entry is added only when IsSupportPrefixSuffix accepts this device.
            nodeLevel_1 = AddNode(nodeLevel_0, CParameterInfo.TreeItem_PrefixSetting, 37)
         End If

         ' Only the root node is returned; InitFunctionTree keeps this result in nodeAbbr.
         Return nodeLevel_0

      End Function

      ''' <summary>
      ''' BOXの作成
      ''' </summary>
      ''' <remarks></remarks>
      Private Function CreateNode_BoxInformation(ByRef objTreeView As TreeView) As TreeNode
         Dim nodeMMI As System.Windows.Forms.TreeNode

         ' A single root node with no children.
         nodeMMI = AddNode(Me.treFunc, CParameterInfo.TreeItem_BoxInfo, 38)

         Return nodeMMI

      End Function


      ''' <summary>
      ''' ツリーにノードを追加する
      ''' </summary>
      ''' <param name="objTreeView"></param>
      ''' <param name="strText"></param>
      ''' <param name="intItem"></param>
      ''' <param name="intImageIndex"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function AddNode(ByVal objTreeView As System.Windows.Forms.TreeView, ByVal strText As String, ByVal intItem As Integer, ByVal intImageIndex As Integer) As System.Windows.Forms.TreeNode

         ' The caller supplies the text, which is trimmed. The Tag, images and array registration
         ' still come from intItem.
         Return Me.SetNodeParameter(objTreeView.Nodes.Add(GetNodeTitle(strText)), intItem, intImageIndex)

      End Function

      ''' <summary>
      ''' ツリーにノードを追加する
      ''' </summary>
      ''' <param name="objTreeView"></param>
      ''' <param name="intItem"></param>
      ''' <param name="intImageIndex"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function AddNode(ByVal objTreeView As System.Windows.Forms.TreeView, ByVal intItem As Integer, ByVal intImageIndex As Integer) As System.Windows.Forms.TreeNode

         ' A root-level node whose text comes from FunctionStringArray at intItem. An intItem
         ' outside the array throws before any node is added.
         Return Me.SetNodeParameter(objTreeView.Nodes.Add(GetNodeTitle(m_ParameterInfo.FunctionStringArray(intItem))), intItem, intImageIndex)

      End Function

      ''' <summary>
      ''' ノードの下部にノードを追加する
      ''' </summary>
      ''' <param name="objTreeNode"></param>
      ''' <param name="intItem"></param>
      ''' <param name="intImageIndex"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function AddNode(ByVal objTreeNode As System.Windows.Forms.TreeNode, ByVal intItem As Integer, ByVal intImageIndex As Integer) As System.Windows.Forms.TreeNode

         ' A child node with the same text rule. All three overloads end in SetNodeParameter, so
         ' every node is registered the same way.
         Return Me.SetNodeParameter(objTreeNode.Nodes.Add(GetNodeTitle(m_ParameterInfo.FunctionStringArray(intItem))), intItem, intImageIndex)

      End Function

      ''' <summary>
      ''' ノードのパラメータを設定する
      ''' </summary>
      ''' <param name="objTreeNode"></param>
      ''' <param name="intItem"></param>
      ''' <param name="intImageIndex"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function SetNodeParameter(ByRef objTreeNode As System.Windows.Forms.TreeNode, ByVal intItem As Integer, ByVal intImageIndex As Integer) As System.Windows.Forms.TreeNode
         With objTreeNode
            ' Each node uses the tree's font.
            .NodeFont = Me.treFunc.Font
            ' The same image is used selected and unselected, so the icon does not change on
            ' selection.
            .SelectedImageIndex = intImageIndex
            .ImageIndex = intImageIndex
            ' The Tag is the value at the same index. For example, intItem 5 gives text
            ' FunctionStringArray(5), Tag FunctionValueArray(5) and FunctionNodeArray(5) = this
            ' node. AfterSelect reverses this with Array.IndexOf, which returns the first match if
            ' values repeat.
            .Tag = m_ParameterInfo.FunctionValueArray(intItem)
         End With

         ''スープ用の配列に名前をセットする2009.10.07
         m_ParameterInfo.FunctionNodeArray(intItem) = objTreeNode

         ' Returns the same node that was passed in, so the AddNode callers can chain on it.
         Return objTreeNode

      End Function

      Private Function GetNodeTitle(ByVal strTitle As String) As String
         ' Strips leading and trailing spaces from the label text.
         Return Trim(strTitle)
      End Function

#End Region

#Region " 画面終了 "
      ''' <summary>
      ''' 画面終了中
      ''' </summary>
      ''' <param name="sender"></param>
      ''' <param name="e"></param>
      ''' <remarks></remarks>
      Private Sub FDeviceView_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

         ' While the background load or write thread runs, closing is cancelled without asking.
         If myThread IsNot Nothing AndAlso myThread.IsAlive Then
            e.Cancel = True
            Exit Sub
         End If

         ' Closing goes ahead only when either myCanClose or myCancelEnd is set; otherwise it is
         ' cancelled without a message.
         If myCanClose = False AndAlso myCancelEnd = False Then
            e.Cancel = True
            Exit Sub
         End If

         ' Overwritten by the check result below before it is used.
         Dim blnClose As Boolean = True    '確認メッセージを出すならTrue
         Dim objCheckResult As New bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.CCheckResult()

         ' Reset on each close attempt, so it reflects only the latest confirmation.
         m_CloseCancel = False

         ' Fills objCheckResult with the error and edited-data state. Either one triggers the
         ' confirmation prompt.
         Call Me.AskEditedOrError(objCheckResult)

         'エラーか編集中なら
         blnClose = objCheckResult.Errors.IsExistsErrorData Or objCheckResult.Edited.IsExistsEditedData

         '2010.09.14 旧ＦＤＶの場合追記
         Me.Tag = False

         ' With no errors and no edits, the form closes without a prompt.
         If blnClose = True Then
            'すでに出力していたらＯＫ
            Dim msg As String = CResource.GetResource("Message_WindowClose", "", "") + vbCrLf + _
                        "- " + m_DeviceManagementInfo.RegisterName + "(" + m_DeviceManagementInfo.HostAddress + ")"
            ' The prompt names the register and host. Answering No cancels the close and sets
            ' m_CloseCancel.
            If System.Windows.Forms.MessageBox.Show(msg, m_ParameterInfo.MessageBoxTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
               e.Cancel = True
               m_CloseCancel = True

            End If
         End If
      End Sub
#End Region

#Region " 機能ツリー「選択変更」 "
      ''' <summary>
      ''' 機能ツリー:選択した機能ノードのビューをメインに表示する
      ''' </summary>
      ''' <param name="sender"></param>
      ''' <param name="e"></param>
      ''' <remarks></remarks>
      Private Sub treFunc_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treFunc.AfterSelect

         Try
            ' Layout is suspended while the panel's view is swapped; the Finally block resumes it
            ' on every path, including the Exit Sub below.
            Me.SuspendLayout()

            '現在あるViewを削除する
            Me.pnlView.Controls.Clear()

            ' Wait cursor while the view is built or refreshed.
            Me.Cursor = Cursors.WaitCursor

            '機能設定のViewの選択
            Dim selectedFunctionType As CCtrPh10PluginTypes.FunctionTreeNodeType = Me.SelectedFunction()   '選択Node
            ' Maps the node's Tag back to its item index, the same slot used by m_MfpView and
            ' FunctionStringArray. This needs a selected node whose Tag came from
            ' SetNodeParameter.
            Dim intViewIndex As Integer = Array.IndexOf(m_ParameterInfo.FunctionValueArray, selectedFunctionType)  '選択Nodeの配列位置
            ' A view is built only on its first selection. Later selections call ReView on the
            ' cached one, so its state lasts until FormRefrash disposes it.
            If m_MfpView(intViewIndex) Is Nothing Then
               m_MfpView(intViewIndex) = AbstractMfpView.CreateView(selectedFunctionType, m_DeviceManagementInfo, m_DeviceInfo, m_ParameterInfo)
            Else
               m_MfpView(intViewIndex).ReView(selectedFunctionType, m_MfpView(intViewIndex))
            End If

            '選択されたViewをメイン画面に表示する
            Me.pnlView.Controls.Add(m_MfpView(intViewIndex))
            ' Docks the view to fill the panel.
            Call Me.SetViewStyle(m_MfpView(intViewIndex))

            'ViewをParameter用に保持する
            With m_ParameterInfo
               ' Records the current function on the shared parameter object.
               .SelectedFunction = selectedFunctionType
               ' Hands over the same cache array, so views created later in this tree are visible
               ' through it too.
               .AbstractMfpView = Me.m_MfpView
            End With

            '選択された機能によってメニューの入力禁止制御を行う
            Call Me.SetMenuEnabled()

            'タイトルバーの表示を変更する
            Call Me.DispFormTitle(intViewIndex)

            ' Restores the normal cursor once the view is shown and the title updated.
            Me.Cursor = Cursors.Default

            ' Leaves the Sub; the Finally block still resumes layout.
            Exit Sub
         Catch ex As Exception
         Finally
            Me.ResumeLayout()
         End Try
      End Sub



      ''' <summary>
      ''' ビューのスタイルを変更する
      ''' </summary>
      ''' <param name="ctrl"></param>
      ''' <remarks></remarks>
      Private Sub SetViewStyle(ByVal ctrl As System.Windows.Forms.Control)

         ' Fills the panel. The dock setting is wrapped in its own Try.
         Try
            With ctrl
               .Dock = DockStyle.Fill
            End With
         Catch ex As Exception
         End Try

      End Sub

      ''' <summary>
      ''' 選択している機能を取得する
      ''' </summary>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function SelectedFunction() As CCtrPh10PluginTypes.FunctionTreeNodeType
         ' Casts the selected node's Tag back to the function type. It needs a node to be
         ' selected; the load and write handlers rely on this.
         Return CType(Me.SelectedNode.Tag, CCtrPh10PluginTypes.FunctionTreeNodeType)

      End Function

      ''' <summary>
      ''' 選択中のノード
      ''' </summary>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function SelectedNode() As TreeNode
         ' Overload without arguments: the currently selected node.
         Return Me.treFunc.SelectedNode
      End Function


      ''' <summary>
      ''' ノードを検索する
      ''' </summary>
      ''' <param name="objSelectedFunction"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function SelectedNode(ByVal objSelectedFunction As CCtrPh10PluginTypes.FunctionTreeNodeType) As TreeNode
         ' Overload with a function: searches the whole tree from its root nodes.
         Return Me.SearchNode(Me.treFunc.Nodes, objSelectedFunction)
      End Function

      ''' <summary>
      ''' ノードコレクションの中からノードを検索する
      ''' </summary>
      ''' <param name="objTreeNodeCollection"></param>
      ''' <param name="objSelectedFunction"></param>
      ''' <returns></returns>
      ''' <remarks></remarks>
      Private Function SearchNode(ByVal objTreeNodeCollection As TreeNodeCollection, ByVal objSelectedFunction As CCtrPh10PluginTypes.FunctionTreeNodeType) As TreeNode
         ' Depth-first, pre-order search: a node is tested before its children, and the first
         ' match wins. For example, an IP filter admission lookup passes through the device group,
         ' then the admin root, the network root and the IP filter node before reaching admission.
         Dim objTreeNodeChild As TreeNode
         For Each objTreeNodeChild In objTreeNodeCollection
            If CType(objTreeNodeChild.Tag, CCtrPh10PluginTypes.FunctionTreeNodeType).Equals(objSelectedFunction) = True Then
               Return objTreeNodeChild
            Else
               If objTreeNodeChild.Nodes Is Nothing = False Then
                  ' Recurses into each child collection; a match found there ends the whole
                  ' search.
                  Dim objTargetTreeNode As TreeNode = Me.SearchNode(objTreeNodeChild.Nodes, objSelectedFunction)
                  If objTargetTreeNode Is Nothing = False Then
                     Return objTargetTreeNode
                  End If
               End If
            End If
         Next

         ' Returns Nothing when no node carries the function, for example when its group was not
         ' loaded.
         Return Nothing

      End Function

#End Region

      ''' <summary>
      ''' 管理情報選択した機械種類の確認0903
      ''' </summary>
      ''' <remarks></remarks>
      Private Function DoAdminSetting() As Boolean
         ' True when the admin entry in the load config is flagged to load.
         Return m_DeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.eAdmin).DoLoad
      End Function

      ''' <summary>
      ''' 利用者認証選択した機械種類の確認1201
      ''' </summary>
      ''' <remarks></remarks>
      Private Function DoAuthSetting() As Boolean
         '2012.01.25 ADD BEGIN ''保存先がPCでＨＤＤを持たない場合は全て取得しないように変更
         Return m_DeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.eAuth).DoLoad And m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
      End Function

      ''' <summary>
      ''' 短縮宛先選択した機械種類の確認0903
      ''' </summary>
      ''' <remarks></remarks>
      Private Function DoAbbrSetting() As Boolean
         ' Unlike DoAuthSetting, there is no HDD condition here.
         Return m_DeviceManagementInfo.LoadConfigList.ItemByFunction(EFunction.eAbbreviation).DoLoad
      End Function

#Region " データ読込 "
      ''' <summary>
      ''' データ読込ボタンクリック
      ''' </summary>
      ''' <param name="sender"></param>
      ''' <param name="e"></param>
      ''' <remarks></remarks>
      Private Sub btnLoad_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad_AcsD.Click
         ' The load-confirm dialog uses the plugin help folder.
         Dim objWriteConfirm As New FLoadConfirm(m_ParameterInfo.HelpFolderPath)
         ' Needs a selected node; the cast throws otherwise.
         Dim objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType = Me.SelectedFunction()

         ' Stores the selected function in TargetFunction before the dialog opens.
         TargetFunction = objFunctionTreeNodeType

         Try

            With objWriteConfirm
               .ManagementInfo = m_DeviceManagementInfo

               ' Cancelling leaves the management info and the buttons as they were. The Finally
               ' block still disposes the dialog.
               If .ShowDialog(Me) <> DialogResult.OK Then
                  Exit Sub
               Else
                  ' On OK, the management info edited in the dialog becomes the form's copy before
                  ' loading starts.
                  m_DeviceManagementInfo = .ManagementInfo
               End If
            End With
         Catch ex As Exception

         Finally

            ' Disposes the dialog on every path out of the Try block.
            If objWriteConfirm IsNot Nothing Then objWriteConfirm.Dispose()
            objWriteConfirm = Nothing

         End Try

         With Me
            ' Buttons are disabled before the background reload starts.
            .btnLoad_AcsD.Enabled = False
            .btnWrite_AcsD.Enabled = False
            .btnCancel_AcsD.Enabled = False
            ' For loading, the cancel button is shown, though disabled.
            .btnCancel_AcsD.Visible = True
         End With

         ' 時間のかかる処理を非同期に実行する
         beginReLoad()

      End Sub
#End Region

#Region " データ書込 "
      ''' <summary>
      ''' データ書込ボタンクリック
      ''' </summary>
      ''' <param name="sender"></param>
      ''' <param name="e"></param>
      ''' <remarks></remarks>
      Private Sub btnWrite_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite_AcsD.Click
         ' The write-confirm dialog uses the plugin help folder.
         Dim objWriteConfirm As New FWriteConfirm(m_ParameterInfo.HelpFolderPath)
         Dim blnHasData As Boolean = False
         Dim blnHasEdited As Boolean = False
         Dim blnHasError As Boolean = False

         ' Needs a selected node, as for loading.
         Dim objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType = Me.SelectedFunction()

         ' Stores the selected function in TargetFunction before the checks and the dialog.
         TargetFunction = objFunctionTreeNodeType

         ' Writing goes ahead only when CheckWriteData returns True; otherwise nothing is shown or
         ' started.
         If Me.CheckWriteData(blnHasData, blnHasEdited, blnHasError) Then
         Else
            Exit Sub
         End If

         Try

            With objWriteConfirm
               .ManagementInfo = m_DeviceManagementInfo

               ' Cancelling stops here. Unlike loading, the dialog's management info is not copied
               ' back.
               If .ShowDialog(Me) <> DialogResult.OK Then
                  Exit Sub
               End If
            End With
         Catch ex As Exception

         Finally

            ' Disposes the dialog on every path out of the Try block.
            If objWriteConfirm IsNot Nothing Then objWriteConfirm.Dispose()
            objWriteConfirm = Nothing

         End Try

         With Me
            ' Buttons are disabled before the background write starts.
            .btnLoad_AcsD.Enabled = False
            .btnWrite_AcsD.Enabled = False
            .btnCancel_AcsD.Enabled = False
            ' For writing, the cancel button stays hidden, unlike loading.
            .btnCancel_AcsD.Visible = False
         End With

         ' 時間のかかる処理を非同期に実行する
         beginWrite()

      End Sub
#End Region

   End Class
End Namespace
