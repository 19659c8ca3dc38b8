' Lets the host drive this device form through the plugin action interface, and lets a user give
' users IC card IDs read from a dialog. The host calls SetTargetDevice, then Init, which reads
' m_TargetDevice, and then Execute. Execute starts a load through beginLoad. beginLoad,
' beginReLoad and beginWrite each set CanClose to False, take the edit lock, raise OnAccess with
' IsEnd False and start a one-shot timer. The matching end routine reports the result through
' m_AccessInfoBean and OnAccess with IsEnd True, then unlocks the form. Closing the form releases
' the edit lock, closes the plugin connection and raises OnExit.
Imports System.Collections.Specialized
Imports System.Runtime.CompilerServices
Imports System.Resources
Imports System.Windows.Forms

Imports BT001DeviceFileTypes = DRADEVIO.bt.psa.v1.FileModule.Device.DeviceFileTypes
Imports BT001TemplateFileTypes = DRADEVIO.bt.psa.v1.FileModule.TemplateFileImpl


Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psa.v1.FileModule
Imports DRADEVIO.bt.psa.v1.Converter

Imports DRADEVIO.bt.psa.v4.Manager.Utility
Imports DRADEVIO.bt.psa.v4.Manager.Device.Authentication
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Def
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v42.FileInfo.CtrPh10APFileInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.FileImportExport
Imports System.Globalization

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits System.Windows.Forms.Form
    Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction


#Region "System Misc Methods"


	''' <summary>
	''' カードID読込
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	Private Sub mnuFileImportFromICCardFileSerial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportFromICCardFileSerial.Click
		'認証デバイス設定を行っていない場合は終了。
		If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth() = False Then
			' Without card authentication on the device, no dialog opens and no user changes.
			Return
		End If

		'ICカード読み込みダイアログ生成
		Dim dialog As New bt.Library.UserAuth.GUI.FICCardSerialRead()
		' The dialog takes its help from the folder given by the parameter info.
		dialog.SetHelpProvider(m_ParameterInfo.HelpFolderPath)

		'ICカードタイプ決定
		Dim cardType As String = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
		' Maps the device's card type name to the dialog's name. For example "Felica" becomes
		' "TypeC", "Mifare" becomes "TypeA" and "Hid" becomes "HID", while the other four listed
		' names pass through unchanged. An unlisted name leaves dialog.CardType as the dialog sets
		' it.
		If cardType = "Felica" Then
			dialog.CardType = "TypeC"
		ElseIf cardType = "Mifare" Then
			dialog.CardType = "TypeA"
		ElseIf cardType = "Hid" Then
			dialog.CardType = "HID"
		ElseIf cardType = "FcfCampus" Then
			dialog.CardType = "FcfCampus"
		ElseIf cardType = "FcfGeneral" Then
			dialog.CardType = "FcfGeneral"
		ElseIf cardType = "Ssfc" Then
			dialog.CardType = "Ssfc"
        ElseIf cardType = "HidIClass" Then
            dialog.CardType = "HidIClass"
        End If

		'対象となるユーザー一覧を作成する
		Dim authNoList As New StringCollection()				'認証No.リスト
		Dim userNameList As New StringCollection()			'ユーザー名リスト
		Dim cardIDList As New StringCollection()				'カードIDリスト

        ' Users flagged eNotUse are skipped, so position k in the three parallel lists is not
        ' position k in UserCollection. After the dialog, matching is therefore done by user name.
        ' Copy() is read so the stored users are left as they are.
        With m_DeviceInfo.DeviceData.Authentication
            For i As Integer = 0 To .UserCollection.Count - 1
                If .UserCollection(i).EditFlag <> CEnumDefine.EEditFlag.eNotUse Then
                    Dim uObj As bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo = CType(.UserCollection(i).Copy(), bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)

                    '認証No.を記録
                    authNoList.Add(uObj.AuthUserSetting.AuthNo)
                    '認証No.からユーザー名を特定できるように、認証No.用リストと同じ順序でユーザー名を保存
                    userNameList.Add(uObj.AuthUserSetting.UserName)

                    '認証No.からカードIDを特定できるように、認証No.用リストと同じ順序でカードIDを保存
                    cardIDList.Add(uObj.UserAuthData.AuthData)
                End If
            Next
        End With

		'ダイアログのパラメータを設定
		dialog.AuthNoList = authNoList
		dialog.UserNameList = userNameList
		' These same collection objects are handed over, and the result is read back from
		' cardIDList after the dialog closes. Whatever ID sits at a user's position there is what
		' gets applied.
		dialog.CardIDList = cardIDList

		'ダイアログを表示する
		dialog.ShowInTaskbar() = False
		' Modal with this form as owner. Only the lists are used afterwards, so the dialog is
		' disposed at once.
		Dim okcancel As DialogResult = dialog.ShowDialog(Me)
		dialog.Dispose()

		'OK
		If (okcancel = Windows.Forms.DialogResult.OK) Then
            '更新されたユーザーを一覧取得

            Dim resultID As String

            ' The second pass uses the same eNotUse filter as the first, so the users visited
            ' match the ones listed.
            Dim uObj As bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
            With m_DeviceInfo.DeviceData.Authentication
                For i As Integer = 0 To .UserCollection.Count - 1
                    If .UserCollection(i).EditFlag <> CEnumDefine.EEditFlag.eNotUse Then
                        uObj = CType(.UserCollection(i).Copy(), bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)
                        ' uObj takes the edits and cuObj stays an unedited copy for comparison.
                        ' The card ID is found by the index of the user name's first match. With
                        ' two users of the same name, both take the ID at the first one's
                        ' position.
                        Dim cuObj As bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo = CType(.UserCollection(i).Copy(), bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)

                        '読込んだカード情報
                        resultID = cardIDList(userNameList.IndexOf(uObj.AuthUserSetting.UserName))

                        '編集を実施
                        If (resultID.Equals(cuObj.UserAuthData.AuthData) = False) Then
                            ' Only a changed card ID triggers an update. The user's auth method
                            ' and card type are then stamped from the device's current settings as
                            ' well.
                            uObj.UserAuthData.AuthData = resultID

                            uObj.UserAuthData.DeviceAuthMethod = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                            uObj.UserAuthData.CardType = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType

                            If cuObj.Equals(uObj) = False Then
                                ' A user added in the window keeps NORMAL, so it is written as a
                                ' new user. Any other changed user gets CHANGE.
                                If .UserCollection(i).EditFlag <> CEnumDefine.EEditFlag.NORMAL Then
                                    ' The flag test reads the stored entry, not the edited copy.
                                    uObj.EditFlag = CEnumDefine.EEditFlag.CHANGE
                                End If
                            End If

                            ' A copy is stored, so the collection entry and uObj are separate
                            ' objects afterwards.
                            .UserCollection(i) = uObj.Copy()
                        End If

                    End If
                Next
            End With


            '*************MDIChild更新**************
            AbstractMfpView.ListViewUser(GetTargetView)
            ' Refreshes the user list view and the tree after all users are updated, so the screen
            ' matches the collection.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
        End If
	End Sub
#End Region

#Region "Implements pluginAction.PluginImpl.pluginAction"

	''' <summary>
	''' Check Admin's password no set or password not correct
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
    Public Function IsAdminModorErr() As Boolean

        ' Both flags start False, and CheckAdminApdate fills them in.
        Dim PasswordIsNotExisted As Boolean = False
        Dim IsErrorIncluded As Boolean = False 'エラー含んでいるか判断したい場合（管理、ユーザー管理・認証・WebDAV）

        CheckAdminApdate(PasswordIsNotExisted, IsErrorIncluded)

        ' The result is True if either flag is set. For example, a password that exists but has an
        ' error in the admin, user management, auth or WebDAV data gives True.
        If PasswordIsNotExisted = False AndAlso IsErrorIncluded = False Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Replaces the device object the form edits. There is no getter.
    ''' </summary>
    Public WriteOnly Property DeviceData() As bt.psa.v4.DataObjectV511s.CDevice
        Set(ByVal value As bt.psa.v4.DataObjectV511s.CDevice)
            m_DeviceInfo = value
        End Set
    End Property

    <CLSCompliant(False)> _
    Public Function Init(ByVal AppContext As Bean, ByVal accessInfoBean As Bean) As Boolean Implements pluginAction.Init
        ' The access bean is kept for every later OnAccess and OnExit event. The target's Key is
        ' copied into it so those events name the device.
        m_AccessInfoBean = accessInfoBean
        m_PluginID = AppContext.GetValueAsString(DEF_PLUGINID)
        m_ExtensionID = AppContext.GetValueAsString(DEF_EXTENSIONID)
        m_ActionID = AppContext.GetValueAsString(DEF_ACTIONID)
        Dim registrationName As String = m_TargetDevice.GetValueAsString("RegistrationName")
        m_AccessInfoBean.SetValue("Key", m_TargetDevice.GetValueAsString("Key"))
        ' The buttons stay disabled until the load finishes. On success endLoad enables the load
        ' button again.
        btnLoad_AcsD.Enabled = False
        btnWrite_AcsD.Enabled = False
        btnCancel_AcsD.Enabled = False
        btnCancel_AcsD.Visible = True
        setMDIChidStyle(Me)
        Return True
    End Function

    <CLSCompliant(False)> _
    Public Sub SetTargetDevice(ByVal device As Bean) Implements pluginAction.SetTargetDevice
        ' The key list always holds exactly the target's one Key, and TargetDeviceList returns it.
        m_TargetDevice = device
        m_TargetDeviceKeyList = New StringCollection()
        m_TargetDeviceKeyList.Add(m_TargetDevice.GetValueAsString("Key"))
    End Sub

    ''' <summary>
    ''' A context change after Init is ignored, so the IDs taken in Init stay in use.
    ''' </summary>
    <CLSCompliant(False)> _
    Public Sub ChangeAppContext(ByVal AppContext As Bean) Implements pluginAction.ChangeAppContext
    End Sub

    Public Sub ChangeWindowState(ByVal WindowState As String) Implements pluginAction.ChangeWindowState
    End Sub

    ''' <summary>
    ''' Quitting is refused while an operation runs (CanClose is False from a begin routine until
    ''' its end routine) or while CloseCancel is set.
    ''' </summary>
    Public Function ConfirmQuit() As Boolean Implements pluginAction.ConfirmQuit
        If CanClose = False OrElse CloseCancel Then
            Return False
        End If
        Return True
    End Function

    Public Sub DoQuit() Implements pluginAction.DoQuit
    End Sub

    Public Function Execute(ByVal parentForm As Form) As Boolean Implements pluginAction.Execute
        ' The form's culture is set from the current UI culture name. A failure while setting it
        ' is swallowed so the load still starts.
        Dim culture As New CultureInfo(CultureInfo.CurrentUICulture.Name)
        Try
            myCulture = culture
        Catch ex As Exception
        End Try
        ' Local file management sets m_TimerInterVal to 40 before the load starts.
        If m_DeviceManagementInfo.IsLocalFileManagement Then
            m_TimerInterVal = 40
        End If
        ' beginLoad returns once the timer is armed, so Execute returns True whatever the load's
        ' outcome. Results are reported through GetLastErrorLevel, GetLastErrorMessage and the
        ' OnAccess events.
        beginLoad()
        Return True
    End Function

    Public Function GetLastErrorLevel() As String Implements pluginAction.GetLastErrorLevel
        Return m_ErrorLevel
    End Function

    Public Function GetLastErrorMessage() As String Implements pluginAction.GetLastErrorMessage
        Return m_ErrorMessage
    End Function

    Public Function IsAlive() As Boolean Implements pluginAction.IsAlive
        Return True
    End Function

    ''' <summary>
    ''' Each load, reload or write raises OnAccess twice: at the start with IsEnd False and at the
    ''' end with IsEnd True.
    ''' </summary>
    Public Event OnAccess As EventHandler(Of DeviceAccessEventArgs) Implements pluginAction.OnAccess

    Public Event OnDeviceInfoEditLock As EventHandler(Of EditLockEventArgs) Implements pluginAction.OnDeviceInfoEditLock

    Public Event OnExit As EventHandler(Of DeviceAccessEventArgs) Implements pluginAction.OnExit

    Private Sub CMdiEditForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The lock event's last argument is True here and False in the begin routines, so closing
        ' hands the edit lock back.
        Dim lockArgs As New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, True)
        Dim accessArgs As DeviceAccessEventArgs
        RaiseEvent OnDeviceInfoEditLock(Me, lockArgs)
        accessArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
        ' The plugin connection is closed before OnExit, so the host hears of the exit only after
        ' the device has been released.
        m_CtrPh10Plugin.ClosePlugin(m_DeviceManagementInfo.MacAddress, m_DeviceManagementInfo.HostAddress)
        RaiseEvent OnExit(Me, accessArgs)
    End Sub

    Public ReadOnly Property TargetDeviceList() As StringCollection Implements pluginAction.TargetDeviceList
        Get
            Return m_TargetDeviceKeyList
        End Get
    End Property

    Public ReadOnly Property ActionId() As String Implements pluginAction.ActionId
        Get
            Return m_ActionID
        End Get
    End Property

    Public ReadOnly Property ExtensionId() As String Implements pluginAction.ExtensionId
        Get
            Return m_ExtensionID
        End Get
    End Property

    Public ReadOnly Property PluginId() As String Implements pluginAction.PluginId
        Get
            Return m_PluginID
        End Get
    End Property

    Public Event OnDeviceInfoChanged As EventHandler(Of DeviceInfoChangedEventArgs) Implements pluginAction.OnDeviceInfoChanged

    Private Sub beginLoad()
        ' Progress is reset, and CanClose goes False so ConfirmQuit refuses while loading.
        myPROGRESS_VALUE = PROGRESS_VALUE
        CanClose = False
        myCancelEnd = False
        SetLock(False)
        ' The edit lock is taken before the access start is reported.
        Dim lockArgs As New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, False)
        Dim accessArgs As DeviceAccessEventArgs
        RaiseEvent OnDeviceInfoEditLock(Me, lockArgs)
        m_AccessInfoBean.SetValue("StartDatetime", Now)
        accessArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
        accessArgs.IsEnd = False
        RaiseEvent OnAccess(Me, accessArgs)
        ' A snapshot of the management info before loading. endLoad compares against it to find
        ' which saved credentials changed.
        bkDeviceManagementInfo = m_DeviceManagementInfo.Copy()
        ' Due after 300 ms with period -1, so startByTimer runs once on a thread-pool thread.
        m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startByTimer), Nothing, 300, -1)
    End Sub

    Private Sub endLoad()
        Dim accessArgs As DeviceAccessEventArgs
        Dim changedItems As StringCollection
        Dim isChanged As Boolean
        Dim openApiBean As Bean
        Dim changedArgs As DeviceInfoChangedEventArgs

        ' Success path: status 0 is recorded, and changed saved credentials are pushed back to the
        ' host's device bean.
        If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
            m_AccessInfoBean.SetValue("EndDatetime", Now)
            m_AccessInfoBean.SetValue("Status", 0)
            m_AccessInfoBean.SetValue("Description1", m_Discription1)
            Try
                ' Only for device (not local file) management, and only when the management info
                ' differs from the snapshot taken in beginLoad.
                If m_DeviceManagementInfo.IsLocalFileManagement = False AndAlso m_DeviceManagementInfo.Equals(bkDeviceManagementInfo) = False Then
                    isChanged = False
                    changedItems = New StringCollection()
                    ' Admin fields are compared only while SavePassword is True now. If it went
                    ' from True to False, nothing is written back. For example, snapshot False and
                    ' now True sets IsAdminPasswordSaved to True and names it as changed.
                    If m_DeviceManagementInfo.AdminInfo.SavePassword Then
                        If m_DeviceManagementInfo.AdminInfo.SavePassword.Equals(bkDeviceManagementInfo.AdminInfo.SavePassword) = False Then
                            m_TargetDevice.SetValue("IsAdminPasswordSaved", m_DeviceManagementInfo.AdminInfo.SavePassword)
                            changedItems.Add("IsAdminPasswordSaved")
                            isChanged = True
                        End If
                        If m_DeviceManagementInfo.AdminInfo.Password.Equals(bkDeviceManagementInfo.AdminInfo.Password) = False Then
                            m_TargetDevice.SetValue("AdministratorPassword", m_DeviceManagementInfo.AdminInfo.Password)
                            changedItems.Add("AdministratorPassword")
                            isChanged = True
                        End If
                    End If
                    If m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword Then
                        ' Open API values go into the target device's nested "OpenAPI" bean. Their
                        ' changed-item names carry the "OpenAPI." prefix.
                        openApiBean = m_TargetDevice.GetValueAsBean("OpenAPI")
                        If m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword.Equals(bkDeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword) = False Then
                            openApiBean.SetValue("IsOpenApiPasswordSaved", m_DeviceManagementInfo.OpenApiInfo.SaveOpenApiUserPassword)
                            changedItems.Add("OpenAPI.IsOpenApiPasswordSaved")
                            isChanged = True
                        End If
                        If m_DeviceManagementInfo.OpenApiInfo.OpenApiUserName.Equals(bkDeviceManagementInfo.OpenApiInfo.OpenApiUserName) = False Then
                            openApiBean.SetValue("OpenApiLoginName", m_DeviceManagementInfo.OpenApiInfo.OpenApiUserName)
                            changedItems.Add("OpenAPI.OpenApiLoginName")
                            isChanged = True
                        End If
                        If m_DeviceManagementInfo.OpenApiInfo.OpenApiPassword.Equals(bkDeviceManagementInfo.OpenApiInfo.OpenApiPassword) = False Then
                            openApiBean.SetValue("OpenApiPassword", m_DeviceManagementInfo.OpenApiInfo.OpenApiPassword)
                            changedItems.Add("OpenAPI.OpenApiPassword")
                            isChanged = True
                        End If
                    End If
                    ' One event carries every changed name together, and nothing is raised when
                    ' nothing changed.
                    If isChanged Then
                        changedArgs = New DeviceInfoChangedEventArgs(m_TargetDevice, changedItems)
                        RaiseEvent OnDeviceInfoChanged(Me, changedArgs)
                    End If
                End If
            Catch ex As Exception
            End Try
        Else
            m_AccessInfoBean.SetValue("EndDatetime", Now)
            ' Error path: the status comes from myAccessStatus instead of 0.
            m_AccessInfoBean.SetValue("Status", myAccessStatus)
            m_AccessInfoBean.SetValue("Description1", m_Discription1)
        End If
        ' The end-of-access event is raised on both paths, before the form is unlocked.
        accessArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
        accessArgs.IsEnd = True
        RaiseEvent OnAccess(Me, accessArgs)
        Try
            prgSequence.Visible = False
            CanClose = True
            SetLock(True)
            ' On success the load button is enabled, the cancel button is hidden, parameters are
            ' built and the form is refreshed. On error the form closes, which runs the FormClosed
            ' handler (lock release, plugin close, OnExit).
            If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                btnLoad_AcsD.Enabled = True
                btnCancel_AcsD.Enabled = False
                btnCancel_AcsD.Visible = False
                Try
                    m_DeviceInfo.SysObjectId = m_DeviceManagementInfo.SysObjectId
                    CreateParameter()
                    FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
                    AbstractMfpView.ButtonsEnabled(GetTargetView(), SelectedFunction())
                Catch ex As Exception
                End Try
            Else
                ' Close is skipped if the form is already disposed or being disposed.
                If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                    Close()
                End If
            End If
        Catch ex As Exception
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                Close()
            End If
        End Try
    End Sub

    ''' <summary>Whether departments went by password only when the Load began; the end of the Load
    ''' puts the old track columns back only when they still do.</summary>
    Private myReLoadTrackTypeIsPassword As Boolean

    Private Sub beginReLoad()
        myPROGRESS_VALUE = PROGRESS_VALUE
        ' Records the track type before reloading. endReLoad compares against it to decide whether
        ' the old track columns still fit.
        myReLoadTrackTypeIsPassword = IsTrackTypePassword()
        Dim lockArgs As EditLockEventArgs
        Dim accessArgs As DeviceAccessEventArgs
        Try
            ' Any worker thread still running is aborted before a new reload starts. Every
            ' exception from this, ThreadAbortException included, is swallowed.
            If myThread IsNot Nothing AndAlso myThread.IsAlive Then
                myThread.Abort()
                myThread = Nothing
            End If
        Catch ex As System.Threading.ThreadAbortException
        Catch ex As Exception
        End Try
        myCancelEnd = False
        CanClose = False
        SetLock(False)
        lockArgs = New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, False)
        RaiseEvent OnDeviceInfoEditLock(Me, lockArgs)
        m_AccessInfoBean.SetValue("StartDatetime", Now)
        accessArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
        accessArgs.IsEnd = False
        RaiseEvent OnAccess(Me, accessArgs)
        ' Clears the finished and error-end flags so the new run starts from a clean state.
        myTaskEnd = False
        m_MfpAccessIsErrorEnd = False
        ' As in beginLoad, a single 300 ms one-shot timer starts the reload, here through
        ' startByTimerReLoad.
        m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startByTimerReLoad), Nothing, 300, -1)
    End Sub

    Private Sub beginWrite()
        myPROGRESS_VALUE = PROGRESS_VALUE
        Dim lockArgs As EditLockEventArgs
        Try
            If myThread IsNot Nothing AndAlso myThread.IsAlive Then
                myThread.Abort()
                myThread = Nothing
            End If
        Catch ex As System.Threading.ThreadAbortException
        Catch ex As Exception
        End Try
        myCancelEnd = False
        CanClose = False
        SetLock(False)
        lockArgs = New EditLockEventArgs(m_TargetDevice.GetValueAsString("Key"), m_PluginID, m_ExtensionID, m_ActionID, False)
        Dim accessArgs As DeviceAccessEventArgs
        Dim appOption As bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption
        RaiseEvent OnDeviceInfoEditLock(Me, lockArgs)
        Try
            m_AccessInfoBean.SetValue("StartDatetime", Now)
            accessArgs = New DeviceAccessEventArgs(m_AccessInfoBean)
            accessArgs.IsEnd = False
            RaiseEvent OnAccess(Me, accessArgs)
        Catch ex As Exception
        End Try
        Try
            ' Reads the app's box options before writing.
            appOption = m_CtrPh10Plugin.AppOptionInfo
            If appOption.BoxCreateOption = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxCreateOption.AutoCreate Then
                m_autoCreate = True
                ' If BoxName is neither UserNo nor UserName, m_boxNameToUserName keeps its earlier
                ' value.
                If appOption.BoxName = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxName.UserNo Then
                    m_boxNameToUserName = False
                ElseIf appOption.BoxName = bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.EBoxName.UserName Then
                    m_boxNameToUserName = True
                End If
            Else
                m_autoCreate = False
            End If
        Catch ex As Exception
            ' Any failure reading the options turns auto-create off for this write.
            m_autoCreate = False
        End Try
        myTaskEnd = False
        m_MfpAccessIsErrorEnd = False
        ' Unlike beginLoad, no management snapshot and no track type are taken. The timer only
        ' starts startByTimerWrite after 300 ms.
        m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startByTimerWrite), Nothing, 300, -1)
    End Sub

    Private Property TargetFunction() As CCtrPh10PluginTypes.FunctionTreeNodeType
        Get
            Return myTargetFunction
        End Get
        Set(ByVal value As CCtrPh10PluginTypes.FunctionTreeNodeType)
            myTargetFunction = value
        End Set
    End Property

    ''' <summary>
    ''' False from each begin routine until its end routine, and ConfirmQuit reads it.
    ''' </summary>
    Public Property CanClose() As Boolean
        Get
            Return myCanClose
        End Get
        Set(ByVal value As Boolean)
            myCanClose = value
        End Set
    End Property

    Private Sub endReLoad()
        ' EndDatetime is always set. Status is 0 on success and myAccessStatus otherwise.
        m_AccessInfoBean.SetValue("EndDatetime", Now)
        If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
            m_AccessInfoBean.SetValue("Status", 0)
            m_AccessInfoBean.SetValue("Description1", m_Discription1)
        Else
            m_AccessInfoBean.SetValue("Status", myAccessStatus)
            m_AccessInfoBean.SetValue("Description1", m_Discription1)
        End If
        Dim accessArgs As New DeviceAccessEventArgs(m_AccessInfoBean)
        accessArgs.IsEnd = True
        Dim trackListColumn As MainControl.CListView.CListColumnCollection
        Dim userListColumn As MainControl.CListView.CListColumnCollection
        RaiseEvent OnAccess(Me, accessArgs)
        Try
            m_DeviceInfo.SysObjectId = m_DeviceManagementInfo.SysObjectId
            btnLoad_AcsD.Enabled = True
            btnCancel_AcsD.Enabled = False
            btnCancel_AcsD.Visible = False
            SetLock(True)
            initDefines()
            ' Notifies the plugin of the last access date using the reloaded management info.
            m_CtrPh10Plugin.NotifyLastAccessDate(m_DeviceManagementInfo)
            ' Validators run only for the areas this window handles: all admin settings first,
            ' then the track type check when auth is handled.
            If DoAdminSetting() Then
                Utility.CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)
            End If
            If DoAuthSetting() Then
                IsTrackTypePassword()
            End If
            ' The current column layouts are saved before CreateListColumn rebuilds them. User
            ' columns are always restored. Track columns are restored only when the track type is
            ' unchanged: password at start and at end restores them, but password at start and not
            ' at end keeps the new columns.
            trackListColumn = m_ParameterInfo.TrackListColumn
            userListColumn = m_ParameterInfo.UserListColumn
            m_ParameterInfo.CreateListColumn(m_DeviceInfo)
            If IsTrackTypePassword() = myReLoadTrackTypeIsPassword Then
                m_ParameterInfo.TrackListColumn = trackListColumn
            End If
            m_ParameterInfo.UserListColumn = userListColumn
            ' After a reload nothing is pending, so the write button is disabled.
            m_ParameterInfo.SetEnabledWriteButton(False)
            ' Redraws the function that was selected, not the root the load uses.
            FormRefrash(TargetFunction)
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
            prgSequence.Visible = False
            CanClose = True
            ' Forces a collection of every generation, 0 through GC.MaxGeneration, after the
            ' reload replaced the device data.
            For generation As Integer = 0 To GC.MaxGeneration
                GC.Collect(generation)
            Next
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class

End Namespace
