Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DevCDevice = DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice
Imports DevUserAuth = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth
Imports DevEditFlag = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
Imports PluginGui = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI

Namespace Auth
   ''' <summary>
   ''' The user list panel as the window opens it (AbstractMfpView.CreateView): users added
   ''' through its Add button and the user dialog reach the data model as new users, the user
   ''' read from the printer stays unchanged, and the window's check finds an edit to write
   ''' until the new users are deleted again.
   ''' </summary>
   Public Class UserPanelTests

      <Fact>
      Public Sub UsersAddedThroughThePanelAreNewAndCountAsAnEdit()
         Global.Tests.Define.DefinitionFilesTests.InitDefinitions()
         Validater.InitAuth_AuthSetting()
         Validater.InitAuth_AuthUserSetting()
         Validater.InitAuth_AuthCounter()
         Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "127.0.0.1", .MarketArea = "Japan"}
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Device, CEnumDefine.EFunction.Auth}
            objInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc, .CanOperate = True, .DoLoad = True, .DoWrite = True})
         Next
         For Each eFunc As CEnumDefine.EFunction In {CEnumDefine.EFunction.Address, CEnumDefine.EFunction.Admin}
            objInfo.LoadConfigList.Add(New CLoadConfig With {.FunctionKind = eFunc})
         Next
         ' A device read with one user: the read data (B02) and the data edited are alike.
         Dim objDevice As New DevCDevice
         objDevice.DeviceData.Authentication.AuthCapability.MaxEntry = "100"
         objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device"
         objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "40"
         Dim objAlice As New DevUserAuth.CUserInfo
         objAlice.AuthUserSetting.UserName = "alice"
         objDevice.DeviceData.Authentication.UserCollection.Add(objAlice)
         For i As Integer = 1 To 20
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList.Add(
               New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroup With {.ReferGroupNo = CStr(i), .ReferGroupName = "Group" & i})
         Next
         ' As a load leaves them: the limits switched off read "0".
         Utility.CUser.SettingDefaultCollection(objDevice.DeviceData.Authentication.UserCollection)
         objDevice.DeviceDataB01 = objDevice.DeviceData.Copy()
         objDevice.DeviceDataB02 = objDevice.DeviceData.Copy()
         Dim objParam As New PluginGui.CParameterInfo(objInfo, "Tests", Global.Tests.Define.DefinitionFilesTests.DataFolder(), "", objDevice)
         objParam.CreateListColumn(objDevice)
         objParam.FDeviceView = New PluginGui.Main.FDeviceView(New CCtrPh10Plugin())
         ' The user list is open in the window on the same device: its node is the selected one in the tree.
         objParam.FDeviceView.TargetDeviceManagementInfo = objInfo
         GetType(PluginGui.Main.FDeviceView).GetField("m_DeviceInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(objParam.FDeviceView, objDevice)
         Dim objTree As TreeView = CType(objParam.FDeviceView.Controls.Find("treFunc", True)(0), TreeView)
         objTree.SelectedNode = objTree.Nodes.Add("Users")
         objTree.SelectedNode.Tag = CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType

         Dim objUsers As DevUserAuth.CUserInfoCollection = objDevice.DeviceData.Authentication.UserCollection
         Using objAnswers As New Files.DialogAnswers, objForm As New Form
            Dim objView As PluginGui.MdiChild.AbstractMfpView = PluginGui.MdiChild.AbstractMfpView.CreateView(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType, objInfo, objDevice, objParam)
            ' The window keeps its views in an array, one a tree node, that the parameter info reads.
            Dim aryViews(objParam.FunctionStringArray.Length - 1) As PluginGui.MdiChild.AbstractMfpView
            aryViews(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType) = objView
            objParam.AbstractMfpView = aryViews
            objForm.Controls.Add(objView)
            objForm.Show()
            Dim objList As ListView = Descendants(objView).OfType(Of ListView)().First()

            For Each strName As String In {"bob", "carol"}
               ' The user dialog: the name typed in, then OK.
               objAnswers.Act(Function(objDialog As Form)
                                 If objDialog.Name <> "FEdit" Then Return False
                                 objDialog.Controls("txtName").Text = strName
                                 Return True
                              End Function)
               objAnswers.Button("OK")
               CType(objView.Controls.Find("btnAdd_AcsD", True)(0), Button).PerformClick()
               Assert.True(objAnswers.AllAnswered)
               ' The new user is new, the user read from the printer stays as it was read, and the
               ' window's check finds an edit to write.
               Assert.Equal(strName, objUsers(objUsers.Count - 1).AuthUserSetting.UserName)
               Assert.Equal(DevEditFlag.NORMAL, objUsers(objUsers.Count - 1).EditFlag)
               Assert.Equal(DevEditFlag.REFER, objUsers(0).EditFlag)
               Assert.True(Utility.CUser.IsEdited(objUsers))
            Next
            Assert.Equal(3, objUsers.Count)

            ' The two new users deleted again: nothing is left to write.
            For Each objItem As ListViewItem In objList.Items
               objItem.Selected = CInt(objItem.Tag) > 0
            Next
            objAnswers.Button("Yes")
            CType(objView.Controls.Find("btnDelete_Acs", True)(0), Button).PerformClick()
            Assert.True(objAnswers.AllAnswered)
         End Using
         Assert.Equal(1, objUsers.Count)
         Assert.Equal(DevEditFlag.REFER, objUsers(0).EditFlag)
         Assert.False(Utility.CUser.IsEdited(objUsers))
         objParam.FDeviceView.Dispose()
      End Sub

      Private Shared Function Descendants(ByVal objParent As Control) As IEnumerable(Of Control)
         Dim lstAll As New List(Of Control)
         For Each objChild As Control In objParent.Controls
            lstAll.Add(objChild)
            lstAll.AddRange(Descendants(objChild))
         Next
         Return lstAll
      End Function

   End Class
End Namespace
