' Menu handlers on the device view form for the counter-division wizard, full export, full import
' and per-list imports from a device, a file or LDAP, plus validator setup and two plugin
' properties. Most handlers share one shape: build a helper around the form's state (m_DeviceInfo,
' m_DeviceManagementInfo, m_ParameterInfo), run it, then on success copy results into the working
' device data and redraw the affected views and the tree. Failure is reported either as a False
' return checked against UserCancel or as a message-key string where "" means success and
' "Message_CancelDataLoad" means the user stopped. Import handlers first derive a date string from
' the B02 copy's device clock and pass it to the import helper.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.Controls
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.TreeView
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.FileIO
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v2.Library.FileImportLib.Data

Namespace GUI.Main
Partial Public Class FDeviceView
    Inherits Form
    Implements pluginAction

    ''' <summary>
    ''' Runs the counter-division wizard on the current device and management info and, only when it
    ''' returns True, merges its result back into the form; on False nothing in the form changes.
    ''' </summary>
    Private Sub mnuAuthCounterDivisionChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAuthCounterDivisionChange.Click

        Dim bretExec As Boolean
        'A-002 2016/05/09 ADD F This wizard execute in load data
        Dim oChangeCounterArea As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.ChangeCounterArea.CWizardControl _
            = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Main.ChangeCounterArea.CWizardControl(m_DeviceManagementInfo, m_DeviceInfo, Me, m_LogFolderPath, m_CtrPh10Plugin.DataFolderPath, m_CtrPh10Plugin.CryptoKey, m_CtrPh10Plugin.MessageBoxTitle, m_CtrPh10Plugin.HelpFolderPath)
        'A-002 2016/05/09 ADD T This wizard execute in load data
        bretExec = oChangeCounterArea.Execute

        If bretExec Then
            ' Authentication always comes back from the wizard; DeviceData takes it first, and B01
            ' and B02 then each take their own Copy of DeviceData's value rather than sharing one
            ' object with it.
            m_DeviceInfo.DeviceData.Authentication = oChangeCounterArea.ResultDevice.DeviceData.Authentication.Copy
            m_DeviceInfo.AdminDeviceInfo = oChangeCounterArea.ResultDevice.AdminDeviceInfo.Copy
            m_DeviceInfo.DeviceDataB01.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy
            m_DeviceInfo.DeviceDataB02.Authentication = m_DeviceInfo.DeviceData.Authentication.Copy
            ' Address and admin settings are taken only when the wizard's management info marks
            ' that function as loaded; otherwise the form keeps the ones it already holds.
            If oChangeCounterArea.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.ADDRESS) Then
                m_DeviceInfo.DeviceData.Address = oChangeCounterArea.ResultDevice.DeviceData.Address.Copy
                m_DeviceInfo.DeviceDataB01.Address = m_DeviceInfo.DeviceData.Address.Copy
                m_DeviceInfo.DeviceDataB02.Address = m_DeviceInfo.DeviceData.Address.Copy
            End If
            If oChangeCounterArea.ResultManagementInfo.IsLoadFunction(CEnumDefine.EFunction.ADMIN) Then
                m_DeviceInfo.DeviceData.DeviceAdminSetting = oChangeCounterArea.ResultDevice.DeviceData.DeviceAdminSetting.Copy
                m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
                m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
            End If

            ' The management info is replaced after the device data, so NotifyLastAccessDate is
            ' given the wizard's result rather than the old object.
            m_DeviceManagementInfo = oChangeCounterArea.ResultManagementInfo.Copy
            m_CtrPh10Plugin.NotifyLastAccessDate(m_DeviceManagementInfo)
            ' CreateListColumn rebuilds every list's columns for the changed device, so the track
            ' and user column collections are saved here and put back afterwards to keep those two
            ' lists' existing columns.
            Dim oTrackListColumn As CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
            Dim oUserListColumn As CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
            Call m_ParameterInfo.CreateListColumn(m_DeviceInfo)
            m_ParameterInfo.TrackListColumn = oTrackListColumn
            m_ParameterInfo.UserListColumn = oUserListColumn
            ' The write button is turned off, and both the authentication and device-info branches
            ' are refreshed so their views show the merged data.
            m_ParameterInfo.SetEnabledWriteButton(False)
            Call FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.AuthRootType)
            Call FormRefrash(CCtrPh10PluginTypes.FunctionTreeNodeType.DeviceInfoRootType)

        End If
    End Sub

    ''' <summary>
    ''' Exports everything through CFileExportAll; a False result is silent when UserCancel is set
    ''' and otherwise shows the export-failed message.
    ''' </summary>
    Private Sub mnuFileExportAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileExportAll.Click

        Dim bretExec As Boolean

        Dim oProgress As FileIO.CFileExportAll = New FileIO.CFileExportAll(Me)

        bretExec = oProgress.Execute(m_DeviceInfo, m_DeviceManagementInfo, m_CtrPh10Plugin.HelpFolderPath, m_CtrPh10Plugin.MessageBoxTitle)

        Dim oMsg As CMessageBox = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)

        If bretExec Then
            oMsg.ShowConfirmMsg("CompleteExport", MessageBoxButtons.OK, "")
        Else
            If oProgress.UserCancel Then
            Else
                oMsg.ShowErrorMsg("Error_FailedExport", "")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Imports the whole address side from a file into a fresh CDevice, then moves the address book
    ''' and the scan subject, content, suffix and prefix lists into the form and redraws every open
    ''' address view.
    ''' </summary>
    Private Sub mnuFileImportFromFileAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileImportFromFileAll.Click

        Dim bretExec As Boolean
        Dim StrDate As String
        Dim DefaultDate As DateTime

        Dim oProgress As FileIO.CFileImport = New FileIO.CFileImport(Me)

        Dim oMsg As CMessageBox
        ' dev starts as Nothing and is read after a True result, so this handler relies on
        ' ExecuteImportAddress having filled it through its argument.
        Dim dev As CDevice = Nothing
        Dim funcID As CCtrPh10PluginTypes.FunctionTreeNodeType
        Dim View As AbstractMfpView
        Dim oCommonTime As DataObjectV511s.Device.Common.CCommonTime = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
        ' The default date comes from the B02 copy's clock: with no year, or an empty year, the
        ' current time is used; otherwise a date is built from the year, month and day strings, so
        ' its time part is always midnight.
        If IsNothing(oCommonTime.Year) _
        OrElse oCommonTime.Year.Length = 0 Then
            DefaultDate = Now
            StrDate = DefaultDate.ToString
        Else
            DefaultDate = New DateTime(Convert.ToInt32(oCommonTime.Year), Convert.ToInt32(oCommonTime.Month), Convert.ToInt32(oCommonTime.Day))
            StrDate = DefaultDate.ToString
        End If
        ' Clearing oCommonTime only drops this local reference; the setting it pointed to stays in
        ' m_DeviceInfo.
        oCommonTime = Nothing
        bretExec = oProgress.ExecuteImportAddress(dev, m_DeviceManagementInfo, m_CtrPh10Plugin.HelpFolderPath, StrDate)

        funcID = SelectedFunction()
        oMsg = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)

        If bretExec Then
            ' The printer's copies (B02, B01) keep the address book it holds; the edit copy takes
            ' the file's, each entry marked as added, changed or cleared against it.
            CFileImport.MarkAddress(dev.DeviceData.Address, m_DeviceInfo.DeviceDataB02.Address)
            ' Unlike the scan lists below, the address book is assigned by reference, so
            ' DeviceData then shares the imported dev's object.
            m_DeviceInfo.DeviceData.Address = dev.DeviceData.Address

            ' Each scan list goes copy for copy: the form's B02, DeviceData and B01 each take a
            ' Copy of dev's matching copy, not all three from one source.
            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = dev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy()
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = dev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy()
            m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = dev.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy()
            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = dev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy()
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = dev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy()
            m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = dev.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy()
            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = dev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy()
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = dev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy()
            m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = dev.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy()
            m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = dev.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = dev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy()
            m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = dev.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy
            ' Each address view is redrawn only if GetTargetView finds one for that node type; a
            ' view that isn't open comes back as Nothing and is skipped.
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewAbbr(View, False)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressGroupType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewGroupAbbr(View)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressProgramType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewProgramKey(View)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPageName)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewProgramPageName(View)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewTextSetting(View)
            End If
            ' The text and title lists are both drawn into the view found for AddressTextType, so
            ' both calls look up the same node type.
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressTextType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewTitleSetting(View)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType)
            If Not View Is Nothing Then
                AbstractMfpView.ListViewPrefixSuffix(View)
            End If
            View = GetTargetView(CCtrPh10PluginTypes.FunctionTreeNodeType.AddressRootType)
            If Not View Is Nothing Then
                AbstractMfpView.DataViewAddress(View)
            End If
            ' The tree is refreshed last, after all data and views hold the imported values.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
        Else
            If oProgress.UserCancel Then
            Else
                Call oMsg.ShowErrorMsg("Error_FailedImport", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up the validators for each enabled function group; each Validater init call runs only
    ''' when its group's Do…Setting check returns True.
    ''' </summary>
    Private Sub initDefines()
        If DoAuthSetting() Then
            Call Validater.InitAuth_AuthSetting()
            Call Validater.InitAuth_AuthSettingServerInfo()
            Call Validater.InitAuth_TrackSetting()
            Call Validater.InitAuth_TrackCounter()
            Call Validater.InitAuth_AuthUserSetting()
            Call Validater.InitAuth_AuthCounter()
        End If

        If DoAbbrSetting() Then
            ' The abbreviation and program-key validators take the device's IsPrefixSuffix flag,
            ' so they are set up for whichever mode DeviceData reports at this call.
            Call Validater.InitAddress_Abbr(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
            Call Validater.InitAddress_GroupAbbr()
            Call Validater.InitAddress_ProgramKey(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
            Call Validater.InitAddress_PageNameList()
        End If

        ' Or evaluates both checks, and the scan and system validators are set up once when either
        ' the abbreviation or the admin group is enabled.
        If DoAbbrSetting() Or DoAdminSetting() Then
            Call Validater.InitDevicePermanentSetting_Scan()
            Call Validater.InitDevicePermanentSetting_System()
        End If
        ' The admin group sets up one validator for each permanent-setting area the device data
        ' holds, all under the single DoAdminSetting check.
        If DoAdminSetting() Then
            Call Validater.InitDevicePermanentSetting_Admin()
            Call Validater.InitDevicePermanentSetting_AppleTalk()
            Call Validater.InitDevicePermanentSetting_Bonjour()
            Call Validater.InitDevicePermanentSetting_DateTime()
            Call Validater.InitDevicePermanentSetting_Fax()
            Call Validater.InitDevicePermanentSetting_Filtering()
            Call Validater.InitDevicePermanentSetting_FtpClient()
            Call Validater.InitDevicePermanentSetting_Ipp()
            Call Validater.InitDevicePermanentSetting_Ldap()
            Call Validater.InitDevicePermanentSetting_MailReceive()
            Call Validater.InitDevicePermanentSetting_MailSend()
            Call Validater.InitDevicePermanentSetting_NetWare()
            Call Validater.InitDevicePermanentSetting_Ntp()
            Call Validater.InitDevicePermanentSetting_Power()
            Call Validater.InitDevicePermanentSetting_RawPort()
            Call Validater.InitDevicePermanentSetting_Snmp()
            Call Validater.InitDevicePermanentSetting_TcpipGeneral()
            Call Validater.InitDevicePermanentSetting_TcpSocket()
            Call Validater.InitDevicePermanentSetting_WeeklyTimer()
            Call Validater.InitDevicePermanentSetting_WindowsNetwork()
            Call Validater.InitDevicePermanentSetting_WorkingDayInf()
            Call Validater.InitDevicePermanentSetting_NetworkFax()
            Call Validater.InitDevicePermanentSetting_SMime()
            Call Validater.InitDevicePermanentSetting_ReferLicence()
            Call Validater.InitDevicePermanentSetting_MailReceiveSmtp()
            Call Validater.InitDevicePermanentSetting_WebDav()
            Call Validater.InitDevicePermanentSetting_WebDavServerSetting()
            Call Validater.InitDevicePermanentSetting_WebService()
        End If

    End Sub

    ''' <summary>
    ''' Index the plugin host reads and writes through pluginAction; the form only stores it in
    ''' m_KeyIndex.
    ''' </summary>
    Public Property KeyIndex() As Integer Implements pluginAction.KeyIndex
        Get
            Return m_KeyIndex
        End Get
        Set(ByVal Value As Integer)
            m_KeyIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Read-only view of m_CloseCancel for the pluginAction host; it is not set in this file.
    ''' </summary>
    Public ReadOnly Property CloseCancel() As Boolean Implements pluginAction.CloseCancel
        Get
            Return m_CloseCancel
        End Get
    End Property

    ''' <summary>
    ''' The menu only forwards to the write button, so all writing logic lives in that button's
    ''' Click handler; WinForms PerformClick raises Click only when the button can be selected, so a
    ''' disabled or hidden button also makes this menu item do nothing.
    ''' </summary>
    Private Sub mnuWriteToDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWriteToDevice.Click
        btnWrite_AcsD.PerformClick()

    End Sub

    ''' <summary>
    ''' Same forwarding as the write menu, to the load button's Click handler.
    ''' </summary>
    Private Sub mnuLoadFromDevice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLoadFromDevice.Click
        btnLoad_AcsD.PerformClick()
    End Sub

    ''' <summary>
    ''' Loads either the track list or the abbreviation list from another device, choosing by the
    ''' tree node selected; any other node leaves StrError empty and only refreshes the tree.
    ''' </summary>
    Private Sub mnuFileImportFromDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileImportFromDevice.Click
        Dim StrError As String = ""
        Dim deviceAccess As CDeviceAccess = New CDeviceAccess(Me, m_ParameterInfo)
        ' currentView is captured before the load so the focused abbreviation row can be read now
        ' and set again on the same view after the list is redrawn.
        Dim currentView As AbstractMfpView = GetTargetView()

        Select Case SelectedFunction()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                StrError = deviceAccess.LoadTrackFromOldDevice(m_DeviceInfo)
                If StrError = "" Then
                    Call AbstractMfpView.ListViewTrack(GetTargetView())
                End If
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                ' GetFocusRowAbbr gives -1 when no row has focus; only a row of 0 or more is
                ' restored after the redraw.
                Dim selRow As Integer = AbstractMfpView.GetFocusRowAbbr(currentView)
                ' The loader gets the counts of empty abbreviation rows, in total and after the
                ' selection, and the selected row from the view, so where imported entries go
                ' depends on the view's state at this call.
                StrError = deviceAccess.LoadAbbrFromOldDevice(AbstractMfpView.AllEmptyCountAbbr4Import(currentView), AbstractMfpView.LaterEmptyCountAbbr4Import(currentView), m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(currentView))
                If StrError = "" Then
                    AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                    If selRow > -1 Then
                        AbstractMfpView.SetFocusRowAbbr(currentView, selRow)
                    End If
                End If
        End Select

        ' An empty string means success, "Message_CancelDataLoad" means the user stopped the load
        ' and shows nothing, and any other string is passed to ShowErrorMsg as the message to
        ' show.
        If StrError = "" Then
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
        Else
            If StrError = "Message_CancelDataLoad" Then    '#1424 2016.7.27
                'Nothing
            Else
                Dim oMsg As CMessageBox = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
                oMsg.ShowErrorMsg(StrError, "")
                oMsg = Nothing
            End If
        End If
    End Sub

    'A-005
    Public Function FileImportExecute(ByVal objRequest As CRequest) As CResult
        ' Hands the request straight to the plugin's FileImportExecute and returns its result
        ' unchanged.
        Return m_CtrPh10Plugin.FileImportExecute(objRequest)
    End Function
    'A-005

    Private Sub mnuFileImportFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileImportFromFile.Click

        ' Loads the track, user or abbreviation list from a file for the selected tree node, using
        ' the same result-string rules as the device import.
        Dim StrError As String = ""

        Dim StrDate As String = ""
        Dim DefaultDate As DateTime
        ' Same default-date rule as the full import: the B02 clock's date when it has a year,
        ' otherwise now; CFileAccess takes the resulting string when it is built.
        Dim oCommonTime As DataObjectV511s.Device.Common.CCommonTime = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
        If IsNothing(oCommonTime.Year) _
        OrElse oCommonTime.Year.Length = 0 Then
            DefaultDate = Now()
            StrDate = DefaultDate.ToString
        Else
            DefaultDate = New DateTime(Convert.ToInt32(oCommonTime.Year), Convert.ToInt32(oCommonTime.Month), Convert.ToInt32(oCommonTime.Day))
            StrDate = DefaultDate.ToString
        End If
        oCommonTime = Nothing

        Dim deviceAccess As CFileAccess = New CFileAccess(Me, m_ParameterInfo, StrDate)
        Dim currentView As AbstractMfpView = GetTargetView()

        ' Each case redraws only its own list after a successful load; a node with no case falls
        ' through with an empty StrError and only the tree is refreshed.
        Select Case SelectedFunction()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                StrError = deviceAccess.LoadTrackFromFile(m_DeviceInfo)
                If StrError = "" Then
                    Call AbstractMfpView.ListViewTrack(GetTargetView())
                End If
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                StrError = deviceAccess.LoadUserFromFile(m_DeviceInfo)
                If StrError = "" Then
                    Call AbstractMfpView.ListViewUser(GetTargetView())
                End If


            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                Dim selRow As Integer = AbstractMfpView.GetFocusRowAbbr(currentView)
                ' Before loading, the focused row is read and the empty-row counts and selected
                ' row are taken from the same currentView; after a successful load the list is
                ' redrawn and focus restored when selRow is not -1.
                StrError = deviceAccess.LoadAbbrFromFile(AbstractMfpView.AllEmptyCountAbbr4Import(currentView), AbstractMfpView.LaterEmptyCountAbbr4Import(currentView), m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(currentView))
                If StrError = "" Then
                    AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                    If selRow > -1 Then
                        AbstractMfpView.SetFocusRowAbbr(currentView, selRow)
                    End If
                End If
        End Select
        If StrError = "" Then
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
        Else
            If StrError = "Message_CancelDataLoad" Then    '#1424 2016.7.27
                'Nothing
            Else
                Dim oMsg As CMessageBox = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
                oMsg.ShowErrorMsg(StrError, "")
                oMsg = Nothing
            End If
        End If

    End Sub

    'A-006
    Private Sub mnuFileImportFromLDAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileImportFromLDAP.Click

        ' Same flow as the file import, but each list is read from LDAP through the matching
        ' CFileAccess method.
        Dim StrError As String = ""

        Dim StrDate As String = ""
        Dim DefaultDate As DateTime
        ' The LDAP loaders get the same date string, built from the B02 clock or from now when it
        ' has no year.
        Dim oCommonTime As DataObjectV511s.Device.Common.CCommonTime = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
        If IsNothing(oCommonTime.Year) _
        OrElse oCommonTime.Year.Length = 0 Then
            DefaultDate = Now()
            StrDate = DefaultDate.ToString
        Else
            DefaultDate = New DateTime(Convert.ToInt32(oCommonTime.Year), Convert.ToInt32(oCommonTime.Month), Convert.ToInt32(oCommonTime.Day))
            StrDate = DefaultDate.ToString
        End If
        oCommonTime = Nothing

        Dim deviceAccess As CFileAccess = New CFileAccess(Me, m_ParameterInfo, StrDate)
        Dim currentView As AbstractMfpView = GetTargetView()

        Select Case SelectedFunction()
            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthAccountType
                StrError = deviceAccess.LoadTrackFromLDAP(m_DeviceInfo)
                If StrError = "" Then
                    Call AbstractMfpView.ListViewTrack(GetTargetView())
                End If

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AuthUserType
                StrError = deviceAccess.LoadUserFromLDAP(m_DeviceInfo)
                If StrError = "" Then
                    Call AbstractMfpView.ListViewUser(GetTargetView())
                End If

            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AddressSpeedDialType
                ' Focus is read before the LDAP load and set again on the view captured at the
                ' start, as in the file and device imports.
                Dim selRow As Integer = AbstractMfpView.GetFocusRowAbbr(currentView)
                StrError = deviceAccess.LoadAbbrFromLDAP(AbstractMfpView.AllEmptyCountAbbr4Import(currentView), AbstractMfpView.LaterEmptyCountAbbr4Import(currentView), m_DeviceInfo, AbstractMfpView.GetSelectRowAbbr(currentView))
                If StrError = "" Then
                    AbstractMfpView.ListViewAbbr(GetTargetView(), True)
                    If selRow > -1 Then
                        AbstractMfpView.SetFocusRowAbbr(currentView, selRow)
                    End If
                End If

        End Select
        ' Success refreshes the tree; a cancel stays silent and any other string is shown as an
        ' error message.
        If StrError = "" Then
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)
        Else
            If StrError = "Message_CancelDataLoad" Then    '#1424 2016.7.27
                'Nothing
            Else
                Dim oMsg As CMessageBox = New CMessageBox(m_CtrPh10Plugin.MessageBoxTitle)
                oMsg.ShowErrorMsg(StrError, "")
                oMsg = Nothing
            End If
        End If

    End Sub
    'A-006

End Class
End Namespace
