' Loads twenty reference-level groups of one device's permanent admin setting into twenty user
' controls, lets the user edit them, and writes them back. One control is shown per selected row
' of the lstSetting list view. When the form loads, ObjectToGUI copies each group into its
' control, builds the list rows and only then attaches the DataChanged handlers. Each handler
' forwards its level's constant to the shared CControl helper. GUIToObject copies the control
' values into a setting object that the caller supplies, and ReviewSubItem asks the same helper
' for the edit state. The helper object myControl is created in the constructor, and every other
' method here depends on it.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AdminSetting
''' <summary>
''' 管理機能 機器個別設定機能 参照レベル設定フォーム
''' </summary>
''' <remarks></remarks>
Public Class MfpReferGroupSetting
    Inherits AbstractMfpView

#Region " 初期化（コンストラクタ） "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                   ByVal _DeviceInfo As CDevice, _
                   ByVal _ParameterInfo As CParameterInfo)

        ' The base constructor runs first and supplies m_DeviceInfo and m_ParameterInfo, which
        ' myInit reads. InitializeComponent must also come before myInit, because myInit passes
        ' lstSetting, ToolTip1 and the title labels to helpers, and these are only created by the
        ' designer code.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        '初期化する
        myInit()

    End Sub
#End Region

#Region " プロパティ "
    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As Library.CMessageBox

    ''' <summary>コントロール制御</summary>
    Private myControl As Common.CControl

    ''' <summary>リスト格納配列</summary>
    Private myTypeList() As Common.CConst.TypeAdminSetting

#End Region

#Region " フォーム制御 "

    ''' <summary>
    ''' フォーム制御用変数の初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()

        'メッセージクラスのインスタンス化
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'コントロール制御クラスの初期化
        myControl = New Common.CControl(Me _
                                        , m_DeviceInfo.DeviceDataB02.DeviceAdminSetting _
                                        , lstSetting _
                                        , m_ParameterInfo _
                                        , -1 _
                                        )
        '共通レイアウト
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        'パネルタイトルの統一フォント設定
        GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        'コントロール初期化
        myControl.InitControl(CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType, _
                              m_ParameterInfo, Nothing)

        '全てのコントロールについてドッキングを設定する
        Call AllInitialize()

        'リスト設定
        myControl.InitListView(22, False)

    End Sub

    ''' <summary>
    ''' フォームの初期設定を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' Every row is added between BeginUpdateListView and EndUpdateListView, so the list is
        ' filled as one batch instead of being updated twenty separate times.
        With myControl
            'リスト更新開始
            Call .BeginUpdateListView()

            'リストへの表示
            Call .CreateViewSubItem("ColumnName_ReferLevel01", Common.CConst.TypeAdminSetting.ctlReferLevel01, myTypeList)
            ' The selection handler picks the panel with
            ' myTypeList(lstSetting.SelectedIndices(0)). That means the array position must match
            ' the row position. Keep these calls in the same order as the array entries they add,
            ' or a row will show another level's panel.
            Call .CreateViewSubItem("ColumnName_ReferLevel02", Common.CConst.TypeAdminSetting.ctlReferLevel02, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel03", Common.CConst.TypeAdminSetting.ctlReferLevel03, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel04", Common.CConst.TypeAdminSetting.ctlReferLevel04, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel05", Common.CConst.TypeAdminSetting.ctlReferLevel05, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel06", Common.CConst.TypeAdminSetting.ctlReferLevel06, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel07", Common.CConst.TypeAdminSetting.ctlReferLevel07, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel08", Common.CConst.TypeAdminSetting.ctlReferLevel08, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel09", Common.CConst.TypeAdminSetting.ctlReferLevel09, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel10", Common.CConst.TypeAdminSetting.ctlReferLevel10, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel11", Common.CConst.TypeAdminSetting.ctlReferLevel11, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel12", Common.CConst.TypeAdminSetting.ctlReferLevel12, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel13", Common.CConst.TypeAdminSetting.ctlReferLevel13, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel14", Common.CConst.TypeAdminSetting.ctlReferLevel14, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel15", Common.CConst.TypeAdminSetting.ctlReferLevel15, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel16", Common.CConst.TypeAdminSetting.ctlReferLevel16, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel17", Common.CConst.TypeAdminSetting.ctlReferLevel17, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel18", Common.CConst.TypeAdminSetting.ctlReferLevel18, myTypeList)
            Call .CreateViewSubItem("ColumnName_ReferLevel19", Common.CConst.TypeAdminSetting.ctlReferLevel19, myTypeList)
            ' Twenty rows are added here, one for each control that AllOff, AllInitialize and
            ' AddHandlerProcess handle. Adding a level means changing all of these lists together.
            Call .CreateViewSubItem("ColumnName_ReferLevel20", Common.CConst.TypeAdminSetting.ctlReferLevel20, myTypeList)

            'リスト更新終了
            Call .EndUpdateListView()
        End With

    End Sub

#End Region

#Region " オブジェクト -> GUI "

    ''' <summary>
    ''' Deviceオブジェクトの設定情報をフォームへ反映します.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        Dim rl As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList

        ' The groups are read from m_DeviceInfo.DeviceData. The CControl helper was built from
        ' m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, so the displayed values and the helper's
        ' data come from two different properties of the device object.
        rl = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList

        '各UserControlへデータをセット
        ctlReferLevel01.SetData(rl.GetItemByIndex("1"))
        ' The keys are strings from "1" to "20", and control N always gets the item with key N.
        ' GUIToObject uses the same pairing when it writes values back, so both methods must keep
        ' the keys and control numbers matched.
        ctlReferLevel02.SetData(rl.GetItemByIndex("2"))
        ctlReferLevel03.SetData(rl.GetItemByIndex("3"))
        ctlReferLevel04.SetData(rl.GetItemByIndex("4"))
        ctlReferLevel05.SetData(rl.GetItemByIndex("5"))
        ctlReferLevel06.SetData(rl.GetItemByIndex("6"))
        ctlReferLevel07.SetData(rl.GetItemByIndex("7"))
        ctlReferLevel08.SetData(rl.GetItemByIndex("8"))
        ctlReferLevel09.SetData(rl.GetItemByIndex("9"))
        ctlReferLevel10.SetData(rl.GetItemByIndex("10"))
        ctlReferLevel11.SetData(rl.GetItemByIndex("11"))
        ctlReferLevel12.SetData(rl.GetItemByIndex("12"))
        ctlReferLevel13.SetData(rl.GetItemByIndex("13"))
        ctlReferLevel14.SetData(rl.GetItemByIndex("14"))
        ctlReferLevel15.SetData(rl.GetItemByIndex("15"))
        ctlReferLevel16.SetData(rl.GetItemByIndex("16"))
        ctlReferLevel17.SetData(rl.GetItemByIndex("17"))
        ctlReferLevel18.SetData(rl.GetItemByIndex("18"))
        ctlReferLevel19.SetData(rl.GetItemByIndex("19"))
        ' The last control gets key "20". The list rows and the event handlers are set up only
        ' after all controls hold their data, which is why the two calls follow here.
        ctlReferLevel20.SetData(rl.GetItemByIndex("20"))

        'リスト初期化
        Call InitForm()

        'イベントハンドラを登録する
        Call AddHandlerProcess()
    End Sub

#End Region

#Region " GUI -> オブジェクト "

    ''' <summary>
    ''' 画面に入力されている項目をデバイスオブジェクトにセットする
    ''' </summary>
    ''' <param name="objReferLicenceSetting"></param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objReferLicenceSetting As DataObjectV511s.Device.AdminSetting.Permanent.CReferLicenceSetting)
        ' Values are written into the group list of the object the caller passes in, not into
        ' m_DeviceInfo. The caller chooses which setting object receives the edits. The reference
        ' is never reassigned, so ByRef has no visible effect here.
        Dim rl As DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CReferLicenceGroupList

        ' If the caller's object has no group list, or a key below is missing from it, the
        ' matching GetData call gets whatever GetItemByIndex returns for that case.
        rl = objReferLicenceSetting.ReferLicenceGroupList

        '保持しているオブジェクトへの参照を取得
        ctlReferLevel01.GetData(rl.GetItemByIndex("1"))
        ' Level N is written back to the item with key N, the same item ObjectToGUI loaded it
        ' from. If the key changes in one method but not the other, a level's values end up stored
        ' under a different group.
        ctlReferLevel02.GetData(rl.GetItemByIndex("2"))
        ctlReferLevel03.GetData(rl.GetItemByIndex("3"))
        ctlReferLevel04.GetData(rl.GetItemByIndex("4"))
        ctlReferLevel05.GetData(rl.GetItemByIndex("5"))
        ctlReferLevel06.GetData(rl.GetItemByIndex("6"))
        ctlReferLevel07.GetData(rl.GetItemByIndex("7"))
        ctlReferLevel08.GetData(rl.GetItemByIndex("8"))
        ctlReferLevel09.GetData(rl.GetItemByIndex("9"))
        ctlReferLevel10.GetData(rl.GetItemByIndex("10"))
        ctlReferLevel11.GetData(rl.GetItemByIndex("11"))
        ctlReferLevel12.GetData(rl.GetItemByIndex("12"))
        ctlReferLevel13.GetData(rl.GetItemByIndex("13"))
        ctlReferLevel14.GetData(rl.GetItemByIndex("14"))
        ctlReferLevel15.GetData(rl.GetItemByIndex("15"))
        ctlReferLevel16.GetData(rl.GetItemByIndex("16"))
        ctlReferLevel17.GetData(rl.GetItemByIndex("17"))
        ctlReferLevel18.GetData(rl.GetItemByIndex("18"))
        ctlReferLevel19.GetData(rl.GetItemByIndex("19"))
        ' The controls are read in order from 1 to 20 and each writes only into its own item. The
        ' order of these calls therefore does not change the result.
        ctlReferLevel20.GetData(rl.GetItemByIndex("20"))

    End Sub

#End Region

#Region " コントロール制御 "

    ''' <summary>
    ''' リストビューの選択項目が変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

        '選択されている項目がある場合
        If (0 < Me.lstSetting.SelectedIndices.Count) Then

            'すべてのユーザコントロールを表示OFF
            AllOff()

            '選択された項目に対応するユーザコントロールのみ表示ONにする
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    ''' <summary>
    ''' すべてのコントロールを非表示にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        ' Called only from the list view's selection handler, which hides all twenty panels before
        ' showing the one for the selected row. When the selection is cleared, the count is zero,
        ' this method is not reached, and the last visible panel stays on screen.
        Me.ctlReferLevel01.Visible = False
        Me.ctlReferLevel02.Visible = False
        Me.ctlReferLevel03.Visible = False
        Me.ctlReferLevel04.Visible = False
        Me.ctlReferLevel05.Visible = False
        Me.ctlReferLevel06.Visible = False
        Me.ctlReferLevel07.Visible = False
        Me.ctlReferLevel08.Visible = False
        Me.ctlReferLevel09.Visible = False
        Me.ctlReferLevel10.Visible = False
        Me.ctlReferLevel11.Visible = False
        Me.ctlReferLevel12.Visible = False
        Me.ctlReferLevel13.Visible = False
        Me.ctlReferLevel14.Visible = False
        Me.ctlReferLevel15.Visible = False
        Me.ctlReferLevel16.Visible = False
        Me.ctlReferLevel17.Visible = False
        Me.ctlReferLevel18.Visible = False
        Me.ctlReferLevel19.Visible = False
        Me.ctlReferLevel20.Visible = False
    End Sub

    ''' <summary>
    ''' すべてのコントロールのドッキングを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllInitialize()
        ' Every panel is set to fill its container, so all twenty share the same area and sit on
        ' top of each other. The panel the user sees is decided only by Visible, through AllOff
        ' and VisibleTargetPanel.
        Me.ctlReferLevel01.Dock = DockStyle.Fill
        Me.ctlReferLevel02.Dock = DockStyle.Fill
        Me.ctlReferLevel03.Dock = DockStyle.Fill
        Me.ctlReferLevel04.Dock = DockStyle.Fill
        Me.ctlReferLevel05.Dock = DockStyle.Fill
        Me.ctlReferLevel06.Dock = DockStyle.Fill
        Me.ctlReferLevel07.Dock = DockStyle.Fill
        Me.ctlReferLevel08.Dock = DockStyle.Fill
        Me.ctlReferLevel09.Dock = DockStyle.Fill
        Me.ctlReferLevel10.Dock = DockStyle.Fill
        Me.ctlReferLevel11.Dock = DockStyle.Fill
        Me.ctlReferLevel12.Dock = DockStyle.Fill
        Me.ctlReferLevel13.Dock = DockStyle.Fill
        Me.ctlReferLevel14.Dock = DockStyle.Fill
        Me.ctlReferLevel15.Dock = DockStyle.Fill
        Me.ctlReferLevel16.Dock = DockStyle.Fill
        Me.ctlReferLevel17.Dock = DockStyle.Fill
        Me.ctlReferLevel18.Dock = DockStyle.Fill
        Me.ctlReferLevel19.Dock = DockStyle.Fill
        ' myInit calls this after InitControl and before InitListView. All panels are therefore
        ' docked before the list rows can be selected.
        Me.ctlReferLevel20.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' イベントハンドラの登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddHandlerProcess()
        ' The handlers are attached once, at the end of ObjectToGUI, after every SetData call. A
        ' DataChanged event raised while the first values are loaded therefore reaches none of
        ' these handlers. Calling ObjectToGUI a second time would attach each handler again and
        ' run it twice for every change.
        AddHandler ctlReferLevel01.DataChanged, AddressOf ctlReferLevel01_DataChanged
        AddHandler ctlReferLevel02.DataChanged, AddressOf ctlReferLevel02_DataChanged
        AddHandler ctlReferLevel03.DataChanged, AddressOf ctlReferLevel03_DataChanged
        AddHandler ctlReferLevel04.DataChanged, AddressOf ctlReferLevel04_DataChanged
        AddHandler ctlReferLevel05.DataChanged, AddressOf ctlReferLevel05_DataChanged
        AddHandler ctlReferLevel06.DataChanged, AddressOf ctlReferLevel06_DataChanged
        AddHandler ctlReferLevel07.DataChanged, AddressOf ctlReferLevel07_DataChanged
        AddHandler ctlReferLevel08.DataChanged, AddressOf ctlReferLevel08_DataChanged
        AddHandler ctlReferLevel09.DataChanged, AddressOf ctlReferLevel09_DataChanged
        AddHandler ctlReferLevel10.DataChanged, AddressOf ctlReferLevel10_DataChanged
        AddHandler ctlReferLevel11.DataChanged, AddressOf ctlReferLevel11_DataChanged
        AddHandler ctlReferLevel12.DataChanged, AddressOf ctlReferLevel12_DataChanged
        AddHandler ctlReferLevel13.DataChanged, AddressOf ctlReferLevel13_DataChanged
        AddHandler ctlReferLevel14.DataChanged, AddressOf ctlReferLevel14_DataChanged
        AddHandler ctlReferLevel15.DataChanged, AddressOf ctlReferLevel15_DataChanged
        AddHandler ctlReferLevel16.DataChanged, AddressOf ctlReferLevel16_DataChanged
        AddHandler ctlReferLevel17.DataChanged, AddressOf ctlReferLevel17_DataChanged
        AddHandler ctlReferLevel18.DataChanged, AddressOf ctlReferLevel18_DataChanged
        AddHandler ctlReferLevel19.DataChanged, AddressOf ctlReferLevel19_DataChanged
        ' Each control is bound to the handler with its own number. Pointing two controls at one
        ' handler would send both controls' changes under a single level constant.
        AddHandler ctlReferLevel20.DataChanged, AddressOf ctlReferLevel20_DataChanged
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel01_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' sender and e are ignored. The level is identified only by the constant written into this
        ' handler, and DataChengedProcess receives it together with the form's parameter and
        ' device objects.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel01, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel02_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same forwarding as the handler for level 1, with the constant for level 2. Each of the
        ' twenty handlers differs only in this constant.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel02, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel03_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel03, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel04_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel04, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel05_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel05, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel06_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel06, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel07_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel07, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel08_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel08, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel09_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel09, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel10_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The constant for level 10 must match the control this handler is attached to in
        ' AddHandlerProcess. Otherwise changes would be reported under another level.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel10, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel11_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel11, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel12_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel12, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel13_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel13, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel14_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel14, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel15_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Level 15 handler. It passes m_DeviceInfo as a whole, not the group item, so
        ' DataChengedProcess works from the device object rather than from the control's data.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel15, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel16_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel16, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel17_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel17, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel18_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel18, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel19_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel19, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' データが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlReferLevel20_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Last of the twenty handlers. AddHandlerProcess attaches it to ctlReferLevel20.
        myControl.DataChengedProcess(Common.CConst.TypeAdminSetting.ctlReferLevel20, m_ParameterInfo, m_DeviceInfo)
    End Sub

#End Region

#Region " Form Event "

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MfpAdminSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Deviceオブジェクトの値をGUIに反映する
        Call ObjectToGUI()

    End Sub
#End Region

#Region " UI変更有無チェック "

    ''' <summary>
    ''' 機器管理ツリー内で設定が変更されたかどうかをチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        ' The edit check is delegated entirely to the CControl helper. It passes -1, the same
        ' value given to that helper when it was constructed.
        Return myControl.ReviewSubItem(-1)
    End Function

#End Region

End Class
End Namespace
