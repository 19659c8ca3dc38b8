' Shows and edits a device's SMTP e-mail sending settings as a list of rows, each row bringing up
' one of thirteen editor panels. Construction builds the shared CControl helper around lstSetting,
' docks every panel and prepares the list. On Load, ObjectToGUI copies the MailSend data into the
' panels, adds the rows, refreshes them, and only then attaches the DataChanged handlers.
' Selecting a row hides every panel and shows the one whose type sits at the same index in
' myTypeList. Panel edits go to CControl tagged with that panel's type, and GUIToObject copies the
' panel values back into an admin-setting object supplied by the caller.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports CConst = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.MdiChild.AdminSetting.Network
''' <summary>
''' m_DeviceInfo and m_ParameterInfo are not declared in this class; they are reached through the
''' base form built by MyBase.New.
''' </summary>
Public Class MfpEmailSmtpSetting
#Region "フィールド"
    '-------------------------------------------------------------------------------
    ' フィールド
    '-------------------------------------------------------------------------------
    Private myMessageBox As CMessageBox                 ' 当クラス用メッセージボックス
    ''' <summary>
    ''' Built in myInit around this form and lstSetting; list building, panel switching, change
    ''' handling and ReviewSubItem all go through this one instance.
    ''' </summary>
    Private myControl As Common.CControl                ' 共通処理クラス
    ''' <summary>
    ''' Handed to every CreateViewSubItem call in InitForm and later indexed by the selected row
    ''' number, so its entries must stay in the same order as the list view rows.
    ''' </summary>
    Private myTypeList As CConst.TypeAdminSetting()     ' コントロールタイプ一覧
#End Region

#Region "初期処理"
    '-------------------------------------------------------------------------------
    ' コンストラクタ
    '   機能：当クラスのインスタンスを作成する
    '   備考：
    '-------------------------------------------------------------------------------
    Sub New( _
            ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
            ByVal _DeviceInfo As DataObjectV511s.CDevice, _
            ByVal _ParameterInfo As CParameterInfo _
            )
        ' Runs before InitializeComponent and myInit, both of which read the inherited
        ' m_ParameterInfo and m_DeviceInfo.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' Designer用メソッドの呼び出し
        InitializeComponent()

        ' 初期化処理
        myInit()
    End Sub

    '-------------------------------------------------------------------------------
    ' 初期化処理
    '   機能：各種情報を初期化する
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub myInit()
        ' メッセージボックスの生成
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        ' コントロール個別処理クラスのインスタンス生成
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, lstSetting, m_ParameterInfo, -1)
        ' Applies the shared form styling, with ToolTip1 passed in, before any rows or panel data
        ' exist.
        Call CFormUtility.SetControlStyle(Me, ToolTip1)
        ' Sets up the title area from the name, title and detail labels; it does not depend on the
        ' device data.
        Call GUI.UserComponent.CTitle.InitPanel(lblName, lblTitle_Acs, lblDetail)

        ' コントロール個別処理クラスの汎用コントロール初期化処理呼び出し
        myControl.InitControl( _
                    CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, m_ParameterInfo, Nothing)

        ' 初期データの取得
        Call AllInitialize()

        ' リストビューの初期化
        Call myControl.InitListView(22, False)
    End Sub

    '-------------------------------------------------------------------------------
    ' フォームの状態を設定する
    '   機能：オブジェクトからフォームへ設定する
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub InitForm()
        ' Every row is added through the same CControl instance, using the type list it was built
        ' with in myInit.
        With myControl
            ' Opens a batch of row additions; EndUpdateListView below must still be reached for
            ' the batch to close.
            .BeginUpdateListView()

            ' 共通のリストビュー項目設定
            ' E-Mail送信
            Call .CreateViewSubItem("ColumnName_MailSendEnable", _
                CConst.TypeAdminSetting.ctlMailSendEnable, myTypeList)
            ' スキャン送信
            Call .CreateViewSubItem("ColumnName_MailSendScanSending", _
                CConst.TypeAdminSetting.ctlMailSendScanSending, myTypeList)
            ' 状態通知機能
            Call .CreateViewSubItem("ColumnName_MailSendStatusNotify", _
                CConst.TypeAdminSetting.ctlMailSendStatusNotify, myTypeList)
            ' カウンタ通知機能
            Call .CreateViewSubItem("ColumnName_MailSendTotalCounterNotify", _
                CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, myTypeList)
            ' SMTPサーバアドレス
            Call .CreateViewSubItem("ColumnName_MailSendServerAddress", _
                CConst.TypeAdminSetting.ctlMailSendServerAddress, myTypeList)
            ' ポート番号
            Call .CreateViewSubItem("ColumnName_MailSendPortNo", _
                CConst.TypeAdminSetting.ctlMailSendPortNo, myTypeList)
            ' 暗号化設定
            Call .CreateViewSubItem("ColumnName_MailSendUserEncryption", _
                CConst.TypeAdminSetting.ctlMailSendUserEncryption, myTypeList)
            ' 証明書検証強度
            Call .CreateViewSubItem("ColumnName_CheckCertificate", _
                CConst.TypeAdminSetting.ctlMailSendCheckCertificate, myTypeList)
            ' 接続タイムアウト
            Call .CreateViewSubItem("ColumnName_MailSendTimeOut", _
                CConst.TypeAdminSetting.ctlMailSendTimeOut, myTypeList)
            ' 容量
            Call .CreateViewSubItem("ColumnName_MailSendServerLimit", _
                CConst.TypeAdminSetting.ctlMailSendServerLimit, myTypeList)
            ' 装置メールアドレス
            Call .CreateViewSubItem("ColumnName_MailSendFrom", _
                CConst.TypeAdminSetting.ctlMailSendFrom, myTypeList)
            ' Smtp認証設定
            Call .CreateViewSubItem("ColumnName_MailSendAuthSetting", _
                CConst.TypeAdminSetting.ctlMailSendAuthSetting, myTypeList)
            ' バイナリ分割サイズ
            Call .CreateViewSubItem("ColumnName_MailSendBinaryDivision", _
                CConst.TypeAdminSetting.ctlMailSendBinaryDivision, myTypeList)

            ' Closes the batch opened by BeginUpdateListView.
            Call .EndUpdateListView()
        End With
    End Sub

    '-------------------------------------------------------------------------------
    ' オブジェクトをGUI上に表示する
    '   機能：オブジェクトからフォームへ設定する
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub ObjectToGUI()
        ' Local reference only; the MailSend object itself stays inside m_DeviceInfo.
        Dim objMailSend As CMailSend

        ' Reads from DeviceData, while myInit gave CControl the DeviceDataB02 admin setting; the
        ' panels show this MailSend object.
        objMailSend = m_DeviceInfo.DeviceData. _
                        DeviceAdminSetting.NetworkSetting.MailSend

        ' E-Mail 送信設定
        Call ctlMailSendEnable.SetData(objMailSend.IsEnable)
        ' スキャン送信
        Call ctlMailSendScanSending.SetData(objMailSend.IsScanSending)
        ' 状態通知機能
        Call ctlMailSendStatusNotify.SetData(objMailSend.IsStatusNotify)
        ' トータルカウンタ通知機能
        Call ctlMailSendTotalCounterNotify.SetData(objMailSend.IsTotalCounterNotify)
        ' SMTPサーバアドレス
        Call ctlMailSendServerAddress.SetData(objMailSend.ServerAddress)
        ' ポート番号
        Call ctlMailSendPortNo.SetData(objMailSend.PortNo)
        ' 暗号化設定
        Call ctlMailSendUserEncryption.SetData(objMailSend.EnableEncryption, objMailSend.EncryptionSetting, objMailSend.SslTslPortNo)
        ' 証明書検証強度
        Call ctlMailSendCheckCertificate.SetData( _
            objMailSend.VerificationStrength.IsExpirationDate, _
            objMailSend.VerificationStrength.IsCN, _
            objMailSend.VerificationStrength.IsKeyDirections, _
            objMailSend.VerificationStrength.IsChain, _
            objMailSend.VerificationStrength.IsLapseConfirmation)
        ' 接続タイムアウト
        Call ctlMailSendTimeOut.SetData(objMailSend.TimeOut)
        ' SMTPサーバ容量
        With objMailSend.ServerLimit
            ' The limit panel takes the on/off flag and the size together, so the size is loaded
            ' even when the limit is switched off.
            Call ctlMailSendServerLimit.SetData(.IsEnable, .LimitSize)
        End With
        ' SMTP装置メールアドレス
        Call ctlMailSendFrom.SetData(objMailSend.From)
        ' SMTP認証設定
        Call ctlMailSendAuthSetting.SetData(objMailSend.Authentication)
        ' SMTPバイナリ分割設定
        With objMailSend.BinaryDivision
            ' Binary division is loaded the same way as the server limit: a flag plus
            ' DispDivisionSize.
            Call ctlMailSendBinaryDivision.SetData(.IsEnable, .DispDivisionSize)
        End With
        ' Drops only this local reference; the device data keeps its MailSend object.
        objMailSend = Nothing

        ' フォームの状態を設定する
        Call InitForm()

        ' コントロール初期化
        Call SetControlEnable(ctlMailSendEnable.chkData_Acs.Checked)

        ' 再編集
        Call myControl.ReviewSubItem(-1)

        ' イベントハンドラーの登録
        Call AddHandlerProcess()
    End Sub
#End Region

#Region "公開処理"
    '-------------------------------------------------------------------------------
    ' GUIイベントの処理を行う前処理
    '   機能：フォームからオブジェクトへ設定する
    '   備考：
    '-------------------------------------------------------------------------------
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
        ' Writes into the MailSend of the object the caller passes, not into m_DeviceInfo, so the
        ' caller decides where the edited values go. The parameter itself is never reassigned.
        Dim objMailSend As CMailSend = objDeviceAdminSetting.NetworkSetting.MailSend

        ' Each GetData call mirrors the SetData call in ObjectToGUI with the same fields in the
        ' same order. A field added to one method needs the matching call in the other, or it will
        ' show on screen but never be saved.
        With objMailSend
            ' E-Mail 送信設定
            Call ctlMailSendEnable.GetData(.IsEnable)
            ' スキャン送信
            Call ctlMailSendScanSending.GetData(.IsScanSending)
            ' 状態通知機能
            Call ctlMailSendStatusNotify.GetData(.IsStatusNotify)
            ' トータルカウンタ通知機能 
            Call ctlMailSendTotalCounterNotify.GetData(.IsTotalCounterNotify)
            ' SMTPサーバアドレス
            Call ctlMailSendServerAddress.GetData(.ServerAddress)
            ' ポート番号
            Call ctlMailSendPortNo.GetData(.PortNo)
            ' 暗号化設定
            Call ctlMailSendUserEncryption.GetData(.EnableEncryption, .EncryptionSetting, .SslTslPortNo)
            ' 証明書検証強度
            Call ctlMailSendCheckCertificate.GetData( _
                objMailSend.VerificationStrength.IsExpirationDate, _
                objMailSend.VerificationStrength.IsCN, _
                objMailSend.VerificationStrength.IsKeyDirections, _
                objMailSend.VerificationStrength.IsChain, _
                objMailSend.VerificationStrength.IsLapseConfirmation)
            ' 接続タイムアウト
            Call ctlMailSendTimeOut.GetData(.TimeOut)
            ' SMTPサーバ容量
            With .ServerLimit
                ' Both the limit flag and the size are read back, even when the flag is off.
                Call ctlMailSendServerLimit.GetData(.IsEnable, .LimitSize)
            End With
            ' SMTP装置メールアドレス
            Call ctlMailSendFrom.GetData(.From)
            ' SMTP認証設定
            Call ctlMailSendAuthSetting.GetData(.Authentication)
            ' SMTPバイナリ分割設定
            With .BinaryDivision
                ' DispDivisionSize is written back the same way it was read in ObjectToGUI.
                Call ctlMailSendBinaryDivision.GetData(.IsEnable, .DispDivisionSize)
            End With
        End With
        ' Releases only the local alias; objDeviceAdminSetting still holds the updated MailSend.
        objMailSend = Nothing
    End Sub
#End Region

#Region "クラス内使用処理"
    '-------------------------------------------------------------------------------
    ' リストビュー選択処理
    '   機能：リストビューの選択されたアイテムの設定を表示する
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' A ListView can raise this event while no row is selected. The guard skips those calls,
        ' so the panel currently shown stays visible and SelectedIndices(0) is never read from an
        ' empty collection.
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hiding all thirteen panels first ensures only the panel chosen next is showing.
            Call AllOff()
            ' The selected row number is used as an index into myTypeList. For example, selecting
            ' the sixth row (index 5) passes ctlMailSendPortNo, because that type was added sixth
            ' in InitForm.
            Call myControl.VisibleTargetPanel(myTypeList(lstSetting.SelectedIndices(0)))
        End If
    End Sub

    '-------------------------------------------------------------------------------
    ' コントロールの活性制御を行う
    '   機能：当フォームのコントロールの活性制御を行う
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub SetControlEnable(ByVal blnEnable As Boolean)
    End Sub
#End Region

#Region "AllOff, AllInitialize"
    '-------------------------------------------------------------------------------
    ' 全てのコントロールを非表示にする
    '   機能：
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub AllOff()
        ' Covers the same thirteen panels as AllInitialize and AddHandlerProcess; a new panel must
        ' be added to all three.
        ctlMailSendEnable.Visible = False
        ctlMailSendScanSending.Visible = False
        ctlMailSendStatusNotify.Visible = False
        ctlMailSendTotalCounterNotify.Visible = False
        ctlMailSendServerAddress.Visible = False
        ctlMailSendPortNo.Visible = False
        ctlMailSendUserEncryption.Visible = False
        ctlMailSendCheckCertificate.Visible = False
        ctlMailSendTimeOut.Visible = False
        ctlMailSendServerLimit.Visible = False
        ctlMailSendFrom.Visible = False
        ctlMailSendAuthSetting.Visible = False
        ctlMailSendBinaryDivision.Visible = False
    End Sub

    '-------------------------------------------------------------------------------
    ' 表示項目の設定一覧の取得
    '   機能：
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub AllInitialize()
        ' Docking each panel to fill its parent lets whichever panel is made visible take up the
        ' whole area. Called from myInit before the list view is initialised.
        ctlMailSendEnable.Dock = DockStyle.Fill
        ctlMailSendScanSending.Dock = DockStyle.Fill
        ctlMailSendStatusNotify.Dock = DockStyle.Fill
        ctlMailSendTotalCounterNotify.Dock = DockStyle.Fill
        ctlMailSendServerAddress.Dock = DockStyle.Fill
        ctlMailSendPortNo.Dock = DockStyle.Fill
        ctlMailSendUserEncryption.Dock = DockStyle.Fill
        ctlMailSendCheckCertificate.Dock = DockStyle.Fill
        ctlMailSendTimeOut.Dock = DockStyle.Fill
        ctlMailSendServerLimit.Dock = DockStyle.Fill
        ctlMailSendFrom.Dock = DockStyle.Fill
        ctlMailSendAuthSetting.Dock = DockStyle.Fill
        ctlMailSendBinaryDivision.Dock = DockStyle.Fill
    End Sub
#End Region

#Region "イベントハンドラの登録"
    '-------------------------------------------------------------------------------
    ' イベントハンドラの登録
    '   機能：
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub AddHandlerProcess()
        ' Called only at the end of ObjectToGUI, after every SetData call, so loading the device
        ' values cannot reach these handlers. AddHandler adds a handler rather than replacing one,
        ' so calling this again would run each handler twice per change.
        AddHandler ctlMailSendEnable.DataChanged, AddressOf ctlMailSendEnable_DataChanged
        AddHandler ctlMailSendScanSending.DataChanged, AddressOf ctlMailSendScanSending_DataChanged
        AddHandler ctlMailSendStatusNotify.DataChanged, AddressOf ctlMailSendStatusNotify_DataChanged
        AddHandler ctlMailSendTotalCounterNotify.DataChanged, AddressOf ctlMailSendTotalCounterNotify_DataChanged
        AddHandler ctlMailSendServerAddress.DataChanged, AddressOf ctlMailSendServerAddress_DataChanged
        AddHandler ctlMailSendPortNo.DataChanged, AddressOf ctlMailSendPortNo_DataChanged
        AddHandler ctlMailSendUserEncryption.DataChanged, AddressOf ctlMailSendUserEncryption_DataChanged
        AddHandler ctlMailSendCheckCertificate.DataChanged, AddressOf ctlMailSendCheckCertificate_DataChanged
        AddHandler ctlMailSendTimeOut.DataChanged, AddressOf ctlMailSendTimeOut_DataChanged
        AddHandler ctlMailSendServerLimit.DataChanged, AddressOf ctlMailSendServerLimit_DataChanged
        AddHandler ctlMailSendFrom.DataChanged, AddressOf ctlMailSendFrom_DataChanged
        AddHandler ctlMailSendAuthSetting.DataChanged, AddressOf ctlMailSendAuthSetting_DataChanged
        AddHandler ctlMailSendBinaryDivision.DataChanged, AddressOf ctlMailSendBinaryDivision_DataChanged
    End Sub

    '-------------------------------------------------------------------------------
    ' 項目変更時のイベントハンドラ
    '   機能：変更フラグを立てる
    '   備考：
    '-------------------------------------------------------------------------------
    ' E-Mail 送信設定
    Private Sub ctlMailSendEnable_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Only the e-mail enable handler also passes its checkbox state to SetControlEnable, and
        ' it does so before the change is recorded.
        Call SetControlEnable(ctlMailSendEnable.chkData_Acs.Checked)
        ' 変更処理
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMailSendEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' スキャン送信
    Private Sub ctlMailSendScanSending_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Each handler passes its own TypeAdminSetting value with the parameter and device
        ' objects, so CControl can tell which row changed; a mismatched constant would credit the
        ' change to another row.
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendScanSending, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' 状態通知機能
    Private Sub ctlMailSendStatusNotify_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendStatusNotify, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' トータルカウンタ通知機能
    Private Sub ctlMailSendTotalCounterNotify_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' SMTPサーバアドレス
    Private Sub ctlMailSendServerAddress_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendServerAddress, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' ポート番号
    Private Sub ctlMailSendPortNo_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendPortNo, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' 暗号化設定
    Private Sub ctlMailSendUserEncryption_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendUserEncryption, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' 証明書検証強度
    Private Sub ctlMailSendCheckCertificate_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Same pattern as the other handlers, written on a single line.
        Call myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlMailSendCheckCertificate, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' 接続タイムアウト
    Private Sub ctlMailSendTimeOut_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendTimeOut, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' SMTPサーバ容量
    Private Sub ctlMailSendServerLimit_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendServerLimit, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' SMTP装置メールアドレス
    Private Sub ctlMailSendFrom_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendFrom, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' SMTP認証設定
    Private Sub ctlMailSendAuthSetting_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendAuthSetting, m_ParameterInfo, m_DeviceInfo)
    End Sub
    ' SMTPバイナリ分割設定
    Private Sub ctlMailSendBinaryDivision_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        Call myControl.DataChengedProcess( _
            CConst.TypeAdminSetting.ctlMailSendBinaryDivision, m_ParameterInfo, m_DeviceInfo)
    End Sub
#End Region

#Region "ページ読込のイベントハンドラ"
    '-------------------------------------------------------------------------------
    ' ロード処理
    '   機能：
    '   備考：
    '-------------------------------------------------------------------------------
    Private Sub MfpEmailSmtpSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' オブジェクトをGUI上に表示する
        Call ObjectToGUI()

    End Sub
#End Region

#Region "コントロール再表示処理"
    '-------------------------------------------------------------------------------
    ' コントロール再表示処理
    '   機能：各項目を再度、画面を表示する
    '   備考：
    '-------------------------------------------------------------------------------
    Public Function ReviewSubItem() As CEnumDefine.EEditFlag
        ' Returns CControl's edit flag by assigning it to the function name. The same call with -1
        ' is made at the end of ObjectToGUI.
        ReviewSubItem = myControl.ReviewSubItem(-1)
    End Function
#End Region


End Class
End Namespace
