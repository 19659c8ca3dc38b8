Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AdminSetting.Network
    Partial Public Class MfpWebDavServerSetting
        Inherits AbstractMfpView
        '===========================================================================
        ' 内部変数
        Private myMessageBox As CMessageBox
        Private myControl As CControl
        Private myTypeList() As CConst.TypeAdminSetting
        ''' <summary>
        ''' This holds the certificate flag; when it is False the SSL combo is always locked.
        ''' </summary>
        Private myIsSSL As Boolean
        '===========================================================================
        ' メソッド

        Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As BT.psa.v4.DataObjectV511s.CDevice, ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit()
        End Sub

        '------------------
        ' 各画面個別処理
        '------------------
        ' ＜初期処理＞
        Private Sub myInit()
            myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
            myControl = New CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)

            ' 外観初期設定
            CFormUtility.SetControlStyle(Me, Me.ToolTip1)
            CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs, Me.lblDetail)

            ' 個別項目初期設定
            myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType, m_ParameterInfo, Nothing)
            AllInitialize()

            ' ListView初期設定
            myControl.InitListView(22, False)
            ' This runs after CTitle.InitPanel, so the title shows lblName's text as it is after
            ' InitPanel, replacing the designer text.
            Me.txtTitle.Text = Me.lblName.Text
            ' All three hints show the new-password box's MaxLength, so the old and re-entered
            ' fields use the same limit. For example, a MaxLength of 8 puts "8" into the resource
            ' text.
            Me.ctlWebDavSvrPassword.txtItem.SupplementText = String.Format( _
                            CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), _
                            CInt(Me.ctlWebDavSvrPassword.txtItem.MaxLength.ToString()).ToString())
            'カウンタパスワード(旧)
            Me.ctlWebDavSvrPassword.txtOldPassword.SupplementText = String.Format( _
                               CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), _
                               CInt(Me.ctlWebDavSvrPassword.txtItem.MaxLength.ToString()).ToString())
            'カウンタパスワード(再入力)
            Me.ctlWebDavSvrPassword.txtRePassword.SupplementText = String.Format( _
                            CResource.GetResource("Useful_AlphabetAndNumeric", "", ""), _
                            CInt(Me.ctlWebDavSvrPassword.txtItem.MaxLength.ToString()).ToString())
        End Sub

        ' リスト項目選択後イベント
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' This event also fires when the selection is cleared; the count is then zero and the
            ' current panel stays as it is.
            If lstSetting.SelectedIndices.Count > 0 Then
                AllOff()
                ' The selected row index is used directly as an index into myTypeList, so the rows
                ' and myTypeList must stay in the same order.
                myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
            End If
        End Sub

        ' 全項目初期化
        Private Sub AllInitialize()
            ' All three controls fill the same group box and overlap one another. Only the visible
            ' one is seen, and AllOff and VisibleTargetPanel choose which.
            Me.ctlWebDavSvrEnable.Dock = DockStyle.Fill
            Me.ctlWebDavSvrPassword.Dock = DockStyle.Fill
            Me.ctlWebDavSvrSSL.Dock = DockStyle.Fill
        End Sub

        ' 全項目オフ
        Private Sub AllOff()
            Me.ctlWebDavSvrEnable.Visible = False
            Me.ctlWebDavSvrPassword.Visible = False
            Me.ctlWebDavSvrSSL.Visible = False
        End Sub

        '「WebDAVサーバ設定情報」のリストの表示を制御する()
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        '	「WebDAVサーバ設定情報」のリストの表示を制御する
        ''' </summary>
        ''' <param name="strTarget"></param>
        ''' <param name="blnEnabled"></param>
        ''' -----------------------------------------------------------------------------
        Private Sub SetEnableListItem(ByVal blnEnabled As Boolean, ByVal strTarget As String)
            Dim ListViewObject As ListViewItem

            For Each ListViewObject In Me.lstSetting.Items
                With ListViewObject
                    ' Rows are matched by Tag against the control's Name, so every row must carry
                    ' a Tag; a row with no Tag would throw here.
                    If .Tag.ToString() = strTarget Then
                        If blnEnabled Then
                            ' 使用可
                            .ForeColor = SystemColors.WindowText
                        Else
                            ' 使用不可
                            .ForeColor = SystemColors.ControlDark
                        End If
                        ' Only the first matching row is recolored; a duplicate Tag would be left
                        ' unchanged.
                        Return
                    End If
                End With
            Next ListViewObject
        End Sub

        ' 詳細画面より抜けた場合の動作
        Public Function ReviewSubItem() As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
            Return myControl.ReviewSubItem(-1)
        End Function

#Region "画面初期化"
        ''' <summary>
        ''' ListView初期化処理
        ''' </summary>
        Private Sub InitForm()

            With Me.myControl
                ' Every row is added between BeginUpdate and EndUpdate, so the list is redrawn
                ' once.
                .BeginUpdateListView()
                ''WebDAVサーバ設定有効
                .CreateViewSubItem("ColumnName_WebDavServerEnable", CConst.TypeAdminSetting.ctlWebDavSvrEnable, myTypeList)
                ''WebDAVサーバSSL
                .CreateViewSubItem("ColumnName_WebDavServerSSL", CConst.TypeAdminSetting.ctlWebDavSvrSSL, myTypeList)
                ''WebDAVサーバカウンタパスワード
                .CreateViewSubItem("ColumnName_WebDavServerPassword", CConst.TypeAdminSetting.ctlWebDavSvrPassword, myTypeList)

                .EndUpdateListView()
            End With
        End Sub
#End Region

        ' GUI→内部パラメータ
        Public Sub GUIToObject(ByRef objDeviceAdminSetting As BT.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
            ' GUIToObject reads myIsSSL again from the device so that it matches the current
            ' certificate setting.
            Me.myIsSSL = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate
            Dim obj As CWebDavServerSetting = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting
            ' The same control values are written into three settings objects: the device's own
            ' Http setting, the passed Http setting and the passed WebDavSever setting.
            Me.ctlWebDavSvrEnable.GetData(obj.IsEnable)
            Me.ctlWebDavSvrSSL.GetData(obj.Ssl)
            Me.ctlWebDavSvrPassword.GetData(obj.IsCounterPasswordWrite, obj.CounterPassword, obj.ReinputPass, obj.CurrentCounterPassword)
            obj = Nothing
            'WebDAVサーバ設定
            obj = objDeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting
            Me.ctlWebDavSvrEnable.GetData(obj.IsEnable)
            Me.ctlWebDavSvrSSL.GetData(obj.Ssl)
            Me.ctlWebDavSvrPassword.GetData(obj.IsCounterPasswordWrite, obj.CounterPassword, obj.ReinputPass, obj.CurrentCounterPassword)
            obj = Nothing
            'WebDAVサーバ設定
            obj = objDeviceAdminSetting.NetworkSetting.WebDavSever
            Me.ctlWebDavSvrEnable.GetData(obj.IsEnable)
            Me.ctlWebDavSvrSSL.GetData(obj.Ssl)
            Me.ctlWebDavSvrPassword.GetData(obj.IsCounterPasswordWrite, obj.CounterPassword, obj.ReinputPass, obj.CurrentCounterPassword)
            obj = Nothing

        End Sub

#Region "内部パラメータ→GUIへの反映"
        ''' <summary>
        ''' 内部パラメータ→GUIへ反映
        ''' </summary>
        Private Sub ObjectToGUI()
            ' SetControlEnable reads myIsSSL, so it has to be set before that call.
            Me.myIsSSL = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSslCertificate
            Dim obj As CWebDavServerSetting = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.Http.WebDavServerSetting
            Me.ctlWebDavSvrEnable.SetData(obj.IsEnable)
            Me.ctlWebDavSvrSSL.SetData(obj.Ssl)
            Me.ctlWebDavSvrPassword.SetData(obj.IsCounterPasswordWrite, obj.CounterPassword, obj.IsInitialPasswordCheck)
            obj = Nothing
            '初期化
            InitForm()

            ' The list rows exist only after InitForm, so the row coloring in SetControlEnable has
            ' to come after it. Event handlers are attached only afterwards, so any DataChanged
            ' raised by the forced combo selection here is not handled by this class.
            SetControlEnable(Me.ctlWebDavSvrEnable.chkData_Acs.Checked)

            ' 一覧表示を行う
            myControl.ReviewSubItem(-1)

            '処理に必要なイベントをハンドリング
            AddHandlerProcess()

        End Sub
#End Region
        '''コントロールの使用可/不可を設定する
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' コントロールの使用可/不可を設定する
        ''' </summary>
        ''' <param name="blnEnable"></param>
        ''' -----------------------------------------------------------------------------
        Private Sub SetControlEnable(ByVal blnEnable As Boolean)
            'SSLが設定されている
            If Me.myIsSSL Then
                'セキュリティーレベル
                Dim sc As CSecurity = Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security
                'レベルが高の場合
                If sc.SecurityLevel = "High" Then
                    'コンボの選択
                    Me.ctlWebDavSvrSSL.cmbData.SelectedIndex = 1
                    'コンボの使用禁止
                    Me.ctlWebDavSvrSSL.Enabled = False
                    '「WebDAVサーバ設定情報」のリストの表示を制御する
                    SetEnableListItem(False, Me.ctlWebDavSvrSSL.Name)
                Else
                    'コンボの使用可能
                    Me.ctlWebDavSvrSSL.Enabled = blnEnable
                    '「WebDAVサーバ設定情報」のリストの表示を制御する
                    SetEnableListItem(blnEnable, Me.ctlWebDavSvrSSL.Name)
                End If
                sc = Nothing
            Else

                'コンボの使用禁止
                Me.ctlWebDavSvrSSL.Enabled = False
                '「WebDAVサーバ設定情報」のリストの表示を制御する
                SetEnableListItem(False, Me.ctlWebDavSvrSSL.Name)
                ' Without an SSL certificate the combo is reset to the first entry and locked.
                ' With a high security level it is set to the second entry and locked, whatever
                ' the enable checkbox says.
                Me.ctlWebDavSvrSSL.cmbData.SelectedIndex = 0

            End If

            'カウンタパスワード
            Me.ctlWebDavSvrPassword.Enabled = blnEnable
            '「WebDAVサーバ設定情報」のリストの表示を制御する
            SetEnableListItem(blnEnable, Me.ctlWebDavSvrPassword.Name)
        End Sub

        Private Sub ctlWebDavSvrSSL_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrSSL, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlWebDavSvrPassword_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrPassword, m_ParameterInfo, m_DeviceInfo)
        End Sub

        Private Sub ctlWebDavSvrEnable_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWebDavSvrEnable, m_ParameterInfo, m_DeviceInfo)
            ' The SSL and password enable states follow the checkbox, so they are applied again
            ' after each change to it.
            SetControlEnable(Me.ctlWebDavSvrEnable.chkData_Acs.Checked)
        End Sub

        '処理に必要なイベントをハンドリング
        Private Sub AddHandlerProcess()
            'WebDAVサーバ設定有効
            AddHandler Me.ctlWebDavSvrEnable.DataChanged, AddressOf Me.ctlWebDavSvrEnable_DataChanged

            'SSL設定
            AddHandler Me.ctlWebDavSvrSSL.DataChanged, AddressOf Me.ctlWebDavSvrSSL_DataChanged

            'カウンタパスワード
            AddHandler Me.ctlWebDavSvrPassword.DataChanged, AddressOf Me.ctlWebDavSvrPassword_DataChanged

        End Sub
        'フォームを最初に開いたときの処理
        Private Sub MfpWebDavServerSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            'コントロール表示
            ObjectToGUI()
        End Sub
    End Class
End Namespace
