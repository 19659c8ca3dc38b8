' Wizard page that runs the authentication-mode write on a background thread while a timer
' animates the progress bar, then hands control on. Load chooses a local-file writer or a device
' sequence from IsLocalFileManagement, sizes the bar and arms a one-shot start timer. That timer
' subscribes to the writer's events, starts Execute on a worker thread and starts a 100 ms
' progress timer. The worker's percentage reports set a ceiling the bar may climb to, and its
' task-end event copies results into the shared CWizardSetting before setting myTaskEnd. The
' progress timer then stops itself, tops up the bar and raises OnNextEvent on the UI thread,
' guarded by m_Finishing.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v2.Library.Resources
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteProgressPanel : Inherits UserControl : Implements GUI.IWizardPanel

#Region "構成要素"

    ''' <summary>書き込み実行オブジェクト</summary>
    Public ComExecutable As IComExecutable
    ''' <summary>処理を実行するスレッド</summary>
    Private myThread As Threading.Thread

    ''' <summary>作業終了と定義するプログレスの値</summary>
    Private Const TIMER_INTERVAL As Integer = 100
    ''' <summary>
    ''' Bar units added per progress tick, and also used twice as a multiplier for the bar maximum.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10
    ''' <summary>
    ''' Set by TaskEnd on the worker thread after all results are copied; read by progress-timer
    ''' callbacks on thread-pool threads to decide when to finish.
    ''' </summary>
    Private myTaskEnd As Boolean = False
    ''' <summary>
    ''' 途切れなくProgressを進めるタイマー
    ''' </summary>
    Private m_ProgressTimer As System.Threading.Timer
    ''' <summary>
    '''  Progressを開始させるタイマー
    ''' </summary>
    Private m_StartTimer As System.Threading.Timer
    ''' <summary>
    ''' Expected duration in seconds: the maximum becomes 30 × 10 × 10 = 3000 units, and at 10 units
    ''' per 100 ms tick an unhindered bar fills in exactly 30 s.
    ''' </summary>
    Private m_ProcessingTime As Integer = 30 ' 処理が終わるまでの秒数

#End Region

#Region "IWizardPanel メンバ"
    ''' <summary>
    ''' Assigned by the frame; Load, TaskEnd and the finishing path all dereference it, so it must
    ''' be set before the control loads.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    ''' <summary>コントロールの初期化</summary>
    Public Sub New()

        '  この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.InitControl()
    End Sub

    ''' <summary>戻るボタンの有効無効を制御する値</summary>
    Public ReadOnly Property EnableBack() As Boolean Implements GUI.IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    ''' <summary>次へボタンの有効無効を制御する値</summary>
    Public ReadOnly Property EnableNext() As Boolean Implements GUI.IWizardPanel.EnableNext
        Get
            Return False
        End Get
    End Property

    ''' <summary>キャンセルボタンの表示名</summary>
    Public ReadOnly Property CaptionCancel() As String Implements GUI.IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    ''' <summary>次へボタンの表示名</summary>
    Public ReadOnly Property CaptionNext() As String Implements GUI.IWizardPanel.CaptionNext
        Get
            Return ""
        End Get
    End Property

    ''' <summary>キャンセルボタンの有効無効</summary>
    Public ReadOnly Property EnableCancel() As Boolean Implements GUI.IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    ''' <summary>「次へ」ボタンを押した時に発動するイベント</summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    ''' <summary>コントロールのボタンの有効無効を制御する</summary>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged

    ''' <summary>UserControlが参照する設定情報</summary>
    ''' <remarks>ウィザードのフレームコントロールが設定するプロパティ</remarks>
    Public Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
        End Set
    End Property

#End Region

#Region "コントロールイベントハンドラ"


    ''' <summary>
    ''' Marks Alt+F4 as handled when this control receives it; every other key passes through
    ''' untouched.
    ''' </summary>
    Private Sub FCommonProgress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'ALT+F4での終了を無効にする
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>画面上の説明を変更する</summary>
    ''' <param name="_text">変更するステータス</param>
    Public Sub SetStatusString(ByVal _text As String)
        ' Sets the label directly without Invoke, so callers must be on the UI thread.
        Me.lblDescription.Text = _text
    End Sub

    Private Sub FCommonProgress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim culture As New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            Me.culture = culture
        Catch ex As Exception

        End Try
        '処理開始
        myTaskEnd = False
        '情報台帳読込フラグ
        If m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
            'SDカードの場合
            ComExecutable = New CChangeAuthModeWriteLocal(m_WizardSetting.Device, _
                                                          m_WizardSetting.LogFolderPath, _
                                                          m_WizardSetting.DataFolderPath, _
                                                          m_WizardSetting.CryptoKey)
        Else
            '装置の場合
            ComExecutable = New CChangeAuthModeWriteSequence(m_WizardSetting.Device, _
                                            m_WizardSetting.LogFolderPath, _
                                            m_WizardSetting.DataFolderPath, _
                                            m_WizardSetting.CryptoKey)
        End If
        ' DirectCast throws InvalidCastException unless ManagementInfo really is a
        ' CDeviceManagementInfo; this is assigned before any worker thread exists.
        ComExecutable.DeviceManagementInfo = DirectCast(m_WizardSetting.ManagementInfo, CDeviceManagementInfo)
        ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE

        '2.ProgressBarの開始
        'タイマー間隔（ミリ秒)を設定
        m_StartTimer = New System.Threading.Timer(AddressOf startByTimer, Nothing, 300, 500)
    End Sub

    ''' <summary>
    ''' True restarts the tick immediately at TIMER_INTERVAL ms and False suspends it;
    ''' m_ProgressTimer exists only after startByTimer has run.
    ''' </summary>
    Private Sub OnPauseProgress(ByVal onOff As Boolean)
        If onOff = True Then
            m_ProgressTimer.Change(0, TIMER_INTERVAL)
        Else
            m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
        End If
    End Sub

    ''' <summary>
    ''' Runs once from the start timer: the sequence is started on a worker thread, and the progress
    ''' timer then moves the bar until the sequence reports its end.
    ''' </summary>
    Private Sub startByTimer(ByVal sender As Object)
        ' Cancelled and disposed at once, making the start timer one-shot.
        m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
        m_StartTimer.Dispose()
        ' Handlers are attached before the worker starts so no progress or end event is raised
        ' unobserved.
        AddHandler ComExecutable.OnNextProgress, AddressOf OnNextProgress
        AddHandler ComExecutable.OnTaskEnd, AddressOf TaskEnd
        myThread = New Threading.Thread(AddressOf ComExecutable.Execute)
        ' A background thread does not keep the process alive if the application exits mid-write.
        myThread.IsBackground = True
        myThread.Start()
        ' Ticks run on thread-pool threads, so every bar update and the final event go through
        ' Invoke.
        m_ProgressTimer = New Threading.Timer(AddressOf progressByTimer, Nothing, 0, TIMER_INTERVAL)
    End Sub

    Private Sub progressByTimer(ByVal sender As System.Object)
        ' Finishing path when there is no thread, or the worker has both exited and reported its
        ' end; the Else branch handles an end report while the thread is still alive.
        If myThread Is Nothing OrElse _
                (Not myThread.IsAlive AndAlso myTaskEnd) Then
            ' Timer callbacks can overlap; swapping m_Finishing from 0 to 1 lets only the first
            ' callback finish, and later ones return at once.
            If Threading.Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Return
            Try
                If Not m_ProgressTimer Is Nothing Then
                    m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)

                    m_ProgressTimer.Dispose()
                End If
            Catch cx As Exception

            End Try

            '作業が終わったらプログレスを最大まで引き上げる
            Dim slaceValue As Integer = ProgressBar1.Maximum - ProgressBar1.Value
            ' The bar is topped up only when more than 10% remains, e.g. over 300 of 3000 units;
            ' smaller gaps go straight to the next page.
            If slaceValue > ProgressBar1.Maximum * 0.1 Then
                Dim i As Integer = 0
                ' Spreads the gap over about 100 steps of 20 ms. At value 1000 the gap of 2000
                ' gives steps of 20, so 99 steps reach 2980, the next would hit 3000 and ends the
                ' loop; i caps it at 101 iterations.
                Dim div As Double = slaceValue / 100.0
                Do
                    Threading.Thread.Sleep(20)
                    If ProgressBar1.Value + Convert.ToInt32(div) < ProgressBar1.Maximum Then
                        m_StepValue = Convert.ToInt32(div)
                        ' The step size reaches the UI thread through m_StepValue because
                        ' CallDelegate takes no arguments.
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                    Else
                        Exit Do
                    End If
                    i += 1
                Loop While (i <= TIMER_INTERVAL)
            End If
            Dim del As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
            ' Invoked so the frame's OnNextEvent handler runs on the UI thread.
            Me.Invoke(del)
        Else
            If myTaskEnd Then
                If Threading.Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Return
                '2.タスクが停止したらタイマーを停止する
                Try
                    If Not Me.m_ProgressTimer Is Nothing Then
                        m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)

                        m_ProgressTimer.Dispose()
                    End If
                Catch ex As Exception

                End Try

                '3.処理を終了する
                If (Not myThread Is Nothing) Then
                    Try
                        ' The worker is still alive after reporting its end, so it is aborted and
                        ' the reference cleared before moving on.
                        myThread.Abort()
                        myThread = Nothing
                    Catch exAbort As Exception

                    End Try
                End If

                Dim del As New OnNextEventDelegate(AddressOf InvokeOnNextEvent)
                Me.Invoke(del)
            Else
                'プログレスバーをすすめる
                If ProgressBar1.Value < ProgressBar1.Maximum AndAlso ProgressBar1.Value < m_NextProgressValue Then
                    m_StepValue = PROGRESS_VALUE
                    Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
                End If
            End If
        End If
    End Sub
    Private Delegate Sub CallDelegate()
    Private Delegate Sub OnNextEventDelegate()

    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' Called from the worker: a 0–100 percentage becomes bar units, e.g. 25 → 3000 × 25 / 100 =
    ''' 750.
    ''' </summary>
    Private Sub OnNextProgress(ByVal percent As Double)
        m_NextProgressValue = Convert.ToInt32(ProgressBar1.Maximum * percent / 100.0)
    End Sub

    Private Sub TaskEnd()
        '処理のとおり終わっているか判定。また装置管理情報をフレームコントロールの物に上書き
        m_WizardSetting.ManagementInfo = ComExecutable.DeviceManagementInfo.Copy()
        ' B01 gets the device's B01 values, while DeviceData and DeviceDataB02 both get copies of
        ' its B02 values; the completion page shows B01 as the mode before and DeviceData as the
        ' mode after.
        m_WizardSetting.Device.DeviceDataB01.Authentication = ComExecutable.Device.DeviceDataB01.Authentication.Copy()
        m_WizardSetting.Device.DeviceData.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()
        m_WizardSetting.Device.DeviceDataB02.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()

        m_WizardSetting.Device.DeviceDataB01.DeviceBox = ComExecutable.Device.DeviceDataB01.DeviceBox.Copy()
        m_WizardSetting.Device.DeviceData.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()
        m_WizardSetting.Device.DeviceDataB02.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()

        ' Address and device-admin settings are copied back only when the management info says
        ' that function was loaded.
        If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.Address) Then
            m_WizardSetting.Device.DeviceDataB01.Address = ComExecutable.Device.DeviceDataB01.Address.Copy()
            m_WizardSetting.Device.DeviceData.Address = ComExecutable.Device.DeviceDataB02.Address.Copy()
            m_WizardSetting.Device.DeviceDataB02.Address = ComExecutable.Device.DeviceDataB02.Address.Copy()
        End If
        If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.DeviceAdmin) Then
            m_WizardSetting.Device.DeviceDataB01.DeviceAdminSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy()
            m_WizardSetting.Device.DeviceData.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
            m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()

        End If

        'オペレーション履歴用ログ
        m_WizardSetting.EndWithSuccess = ComExecutable.ExecuteResult
        ' EndWithSuccess and LogFilename drive the completion page's result display and log
        ' button.
        m_WizardSetting.LogFilename = ComExecutable.LogFileName

        ' Only a successful run is written to the cache file at DataFolderPath\LocalFileName; if
        ' that write fails, the whole run is reported as failed.
        If m_WizardSetting.EndWithSuccess Then
            '装置・SDカード動作管理台帳に書きこむ
            Dim successWrite As Boolean = CLocalFileConctol.WriteToCacheFile( _
                        m_WizardSetting.ManagementInfo, _
                        m_WizardSetting.Device, _
                        m_WizardSetting.DataFolderPath & "\" & m_WizardSetting.ManagementInfo.LocalFileName, _
                        m_WizardSetting.CryptoKey)
            If Not successWrite Then
                m_WizardSetting.EndWithSuccess = False
            End If
        Else
            ' The error detail is kept only for device writes and only when non-empty; the
            ' completion page compares it with its over-limit code.
            If Not m_WizardSetting.ManagementInfo.IsLocalFileManagement _
                    AndAlso ComExecutable.LastOpenAPIErrorDetail <> "" Then
                '属性ｴﾗｰ項目があれば、ｴﾗｰコントロールへ内容をセットする
                m_WizardSetting.OpenApiErrorInfo = ComExecutable.LastOpenAPIErrorDetail
            End If
        End If

        ' Set last, so the progress timer sees the end only after every field above is filled.
        myTaskEnd = True
    End Sub

#End Region

#Region "ローカル変数"
    Private culture As Globalization.CultureInfo
    Private m_NextProgressValue As Integer
    Private m_StepValue As Integer = 0
    ''' <summary>
    ''' 0 while running, 1 once a timer callback has claimed the finish; it is never reset, so
    ''' OnNextEvent fires at most once per panel.
    ''' </summary>
    Private m_Finishing As Integer = 0
#End Region

    ''' <summary>次へボタンの処理</summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        ' The page moves on through OnNextEvent, and DoNext always accepts.
        Return True
    End Function

    Private Sub SetProgressValue()
        ' A step that would overshoot Maximum is skipped rather than clamped, so the bar can stop
        ' just short of full.
        If (ProgressBar1.Value + m_StepValue) <= ProgressBar1.Maximum Then
            ProgressBar1.Value += m_StepValue
        End If
    End Sub

    Private Sub InitControl()
        '共通のコントロール初期化処理
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

End Class
End Namespace
