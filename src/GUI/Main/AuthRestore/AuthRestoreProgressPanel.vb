' Shows a progress bar while an auth-restore sequence runs on a background thread, then raises
' OnNextEvent so the wizard can move on. On load it builds either a local-file sequence or a
' device sequence from the AuthRestoreSetting, sets the bar maximum and arms a start timer. That
' timer hooks the sequence's progress and end events, starts Execute on a worker thread and starts
' a 100 ms progress timer. The progress timer moves the bar toward the last reported percentage.
' Once taskEnd has copied the results back into the setting and set myTaskEnd, the timer finishes
' the bar and fires OnNextEvent once. Threading timers run off the UI thread, so every bar update
' and the event go through Invoke.
Imports DRADEVIO.bt.psa.v4.SdkLibV511s
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports System.Globalization

Namespace GUI.Main.AuthRestore
Public Class AuthRestoreProgressPanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel


    ''' <summary>
    ''' Sequence being run. It is built in the Load handler and read by startTimer and taskEnd, so
    ''' it stays Nothing until the panel has loaded.
    ''' </summary>
    Public ComExecutable As IComExecutable

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        initControl()
    End Sub

#End Region

    '============================================================================================
    '   定数
    '============================================================================================
    Private Const TIMER_INTERVAL As Integer = 100
    ''' <summary>
    ''' Step added on each progress tick, and used twice as a factor in the bar maximum: 30 s × 10 ×
    ''' 10 gives 3000.
    ''' </summary>
    Private Const PROGRESS_VALUE As Integer = 10
    '============================================================================================
    '   変数
    '============================================================================================
    'スレッド
    Private myThread As System.Threading.Thread
    '終了処理側面Flag
    Private myTaskEnd As Boolean = False
    ' 完了処理の実行済みフラグ（0:未実行 1:実行済み）
    Private m_Finishing As Integer = 0
    '経過時間測定用タイマ
    Private m_ProgressTimer As System.Threading.Timer
    'ステップタイマ
    Private m_StartTimer As System.Threading.Timer
    ' 処理時間(秒)
    Private m_ProcessingTime As Integer = 30
    '------------------------------------------------------------
    '   設定クラス
    '------------------------------------------------------------
    '総処理時間を取得するイベントで受け取る時間比率にて、実際の描画位置を保持する。
    Private m_NextProgressValue As Integer = 0

    ''' <summary>
    ''' Shared settings object. It must be assigned before Load, which reads it, and taskEnd writes
    ''' the results back into this same instance.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting
    '------------------------------------------------------------
    '   ローカライズ関連
    '------------------------------------------------------------
    Dim culture As System.Globalization.CultureInfo
    '============================================================================================
    '   プロパティ
    '============================================================================================
    Public Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Set(ByVal Value As AuthRestoreSetting)
            m_AuthRestoreSetting = Value
        End Set
        Get
            Return m_AuthRestoreSetting
        End Get
    End Property

    'Ｃａｎｃｅｌボタン表示名の変更を明示的に禁止するため、空文字列を返す
    Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property
    'Ｎｅｘｔボタン表示名の変更
    Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' The Next caption comes from resource key btnProcessStart_AcsD, although Next stays
            ' disabled while this panel is shown.
            Return Library.CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property
    'Ｂackボタン表示可否の変更
    Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' Back, Cancel and Next are all disabled, so the panel can only move the wizard on by
            ' raising OnNextEvent.
            Return False
        End Get
    End Property
    'Ｃａｎｃｅｌボタン表示可否の変更
    Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property
    'Ｎｅｘｔボタン表示可否の変更
    Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return False
        End Get
    End Property

    'コントロールの初期化
    Private Sub initControl()
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)
    End Sub

    '■ 定義済みＤＥＬＥＧＡＴＥ
    Private Delegate Sub OnNextEventDelegate()
    ''' <summary>
    ''' Parameterless delegate used to marshal SetProgressValue onto the UI thread.
    ''' </summary>
    Private Delegate Sub CallDelegate()

    '■ 定義済みＥＶＥＮＴ
    Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    ''' <summary>
    ''' Wrapped in a method so the event can be raised on the UI thread through Invoke from timer
    ''' callbacks.
    ''' </summary>
    Private Sub InvokeOnNextEvent()
        RaiseEvent OnNextEvent()
    End Sub

    ''' <summary>
    ''' Handler for the sequence's progress event; it only converts a percentage into a target bar
    ''' value, e.g. 40 percent of a 3000 maximum gives 1200, and progressByTimer later moves the bar
    ''' toward it in steps of 10.
    ''' </summary>
    Private Sub onNextProgress(ByVal percent As Double)
        m_NextProgressValue = Convert.ToInt32((Me.ProgressBar1.Maximum * percent) / 100)
    End Sub

    Private Sub OnPauseProgress(ByVal onOff As Boolean)
        '中断を許可しない構造なのでなにもしない
        Exit Sub
    End Sub


    ''' <summary>
    ''' Amount SetProgressValue adds. The timer thread sets it just before each synchronous Invoke,
    ''' so the UI thread reads the value meant for that call.
    ''' </summary>
    Private m_StepValue As Integer = 0


    ''' <summary>
    ''' Runs once from the start timer: the sequence is started on a worker thread, and the progress
    ''' timer then moves the bar until the sequence reports its end.
    ''' </summary>
    Private Sub startTimer(ByVal sender As Object)
        ' The start timer is stopped and disposed first so that its 500 ms period does not start
        ' the sequence a second time.
        m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
        m_StartTimer.Dispose()
        ' Handlers are attached before the thread starts so no progress or end notification from
        ' Execute is missed.
        AddHandler ComExecutable.OnNextProgress, AddressOf onNextProgress
        AddHandler ComExecutable.OnTaskEnd, AddressOf taskEnd
        myThread = New Threading.Thread(AddressOf ComExecutable.Execute)
        ' Background thread, so it does not keep the process alive if the application exits during
        ' the restore.
        myThread.IsBackground = True
        myThread.Start()
        ' The progress timer fires at once and then every 100 ms on thread-pool threads.
        m_ProgressTimer = New Threading.Timer(AddressOf progressByTimer, Nothing, 0, TIMER_INTERVAL)
    End Sub

    '■処理中プログレスバー制御
    Private Sub progressByTimer(ByVal sender As Object)
        ' Finishing path for when the worker thread has ended and taskEnd has run: the bar is
        ' filled smoothly before OnNextEvent. If the thread has ended but myTaskEnd is still
        ' False, control falls through to the checks below.
        If myThread Is Nothing OrElse myThread.IsAlive = False Then
            If myTaskEnd Then
                ' m_Finishing goes from 0 to 1 only once. Callbacks that are already queued or
                ' running when the timer is disposed see 1 and return, so OnNextEvent is raised a
                ' single time.
                If Threading.Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Exit Sub
                Try
                    If Not (m_ProgressTimer Is Nothing) Then
                        ' The timer is stopped first because the smoothing loop below can take
                        ' about two seconds, far longer than the 100 ms period.
                        m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                        '時間をリセット
                        m_ProcessingTime = 0
                    End If
                Catch ex As Exception
                End Try

                'プログレスバーが完了時点で100％ではないので残りのプログレスバー分だけ滑らかに加算する
                Dim nProgressValue As Integer = Me.ProgressBar1.Maximum - Me.ProgressBar1.Value
                ' Smoothing happens only when more than 10 percent of the bar remains. With
                ' maximum 3000 and value 1200, 1800 remains, which is above 300, so the step is
                ' 18.
                If Me.ProgressBar1.Maximum * 0.1 < nProgressValue Then
                    Dim stepValue As Double = nProgressValue / 100
                    '１％ずつプログレスバーを加算する
                    Dim nCount As Integer = 0
                    ' Each pass waits 20 ms and adds one step through Invoke. In the example,
                    ' after 99 steps the value is 2982, and 2982 + 18 reaches 3000, so the loop
                    ' exits at 2982. No more than 101 steps are ever added.
                    Do While True
                        Threading.Thread.Sleep(20)
                        '全ての処理が終了し１００％いってしまう場合はすべてのループを抜ける
                        If (Me.ProgressBar1.Value + Convert.ToInt32(stepValue)) >= Me.ProgressBar1.Maximum Then
                            Exit Do
                        End If
                        m_StepValue = Convert.ToInt32(stepValue)
                        Me.Invoke(New CallDelegate(AddressOf SetProgressValue))

                        nCount = nCount + 1
                        '-------------------------------------------------------
                        'ループカウント終了判定
                        '-------------------------------------------------------
                        If nCount > TIMER_INTERVAL Then
                            Exit Do
                        End If
                    Loop
                End If
                ' Raised on the UI thread; Invoke blocks this timer thread until the wizard's
                ' handlers return.
                Dim del As New OnNextEventDelegate(AddressOf InvokeOnNextEvent) : Me.Invoke(del)
                Exit Sub
            End If
        End If

        '■終了通知があったらタイマーを停止してOnNextイベントを発生
        If myTaskEnd Then
            ' Reached when taskEnd has finished while the worker thread is still alive. The same
            ' once-only guard applies, but the bar is not smoothed.
            If Threading.Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Exit Sub
            Try
                If Not (m_ProgressTimer Is Nothing) Then
                    m_ProgressTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
                    m_ProgressTimer.Dispose()
                    m_ProgressTimer = Nothing
                End If
            Catch ex As Exception
            End Try

            If Not (myThread Is Nothing) Then
                Try
                    ' The worker is aborted before OnNextEvent, so the wizard moves on without
                    ' waiting for Execute to return. Any exception from Abort is ignored.
                    myThread.Abort()
                    myThread = Nothing
                Catch ex As Exception
                End Try
            End If

            Dim del As New OnNextEventDelegate(AddressOf InvokeOnNextEvent) : Me.Invoke(del)

            '終了報告が来ないときはプログレスの値を進める
        ElseIf (Me.ProgressBar1.Value < Me.ProgressBar1.Maximum) AndAlso (Me.ProgressBar1.Value < m_NextProgressValue) Then
            ' With no end reported yet, the bar advances by 10 per tick while it is below both its
            ' maximum and the last reported target. That is 100 units a second, so a full 3000 bar
            ' takes 30 s.
            m_StepValue = PROGRESS_VALUE
            Me.Invoke(New CallDelegate(AddressOf SetProgressValue))
        End If

    End Sub

    '■終了処理
    Private Sub taskEnd()
        ' 処理結果
        With m_AuthRestoreSetting
            ' Runs on whichever thread raises OnTaskEnd and copies the results out of the sequence
            ' with Copy(). It sets myTaskEnd only as its last step, so progressByTimer cannot
            ' finish before the results are stored.
            .ManagementInfo = ComExecutable.DeviceManagementInfo.Copy()
            .EndWithSuccess = ComExecutable.ExecuteResult
            .LogFilename = ComExecutable.LogFileName
            '-------------------------------------------------------------------------------
            '   認証デバイス情報比較情報を格納
            '-------------------------------------------------------------------------------
            ' 一機器内接続確認用処理
            .Device.DeviceDataB01.Authentication = ComExecutable.Device.DeviceDataB01.Authentication.Copy()
            ' DeviceData takes its authentication from the sequence's DeviceDataB02, as do the
            ' box, address and role copies below, while DeviceDataB01 is taken from DeviceDataB01.
            .Device.DeviceData.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()
            ' 機器間接続確認用処理
            .Device.DeviceDataB02.Authentication = ComExecutable.Device.DeviceDataB02.Authentication.Copy()
            '------------------------------------------------
            '   ボックス情報の更新
            '------------------------------------------------
            .Device.DeviceDataB01.DeviceBox = ComExecutable.Device.DeviceDataB01.DeviceBox.Copy()
            .Device.DeviceData.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()
            .Device.DeviceDataB02.DeviceBox = ComExecutable.Device.DeviceDataB02.DeviceBox.Copy()
            '------------------------------------------------
            '   アドレス帳情報の更新
            '------------------------------------------------
            .Device.DeviceDataB01.Address = ComExecutable.Device.DeviceDataB01.Address.Copy()
            .Device.DeviceData.Address = ComExecutable.Device.DeviceDataB02.Address.Copy()
            .Device.DeviceDataB02.Address = ComExecutable.Device.DeviceDataB02.Address.Copy()

            ' 役割を更新
            .Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            .Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            .Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.Copy()
            ' When admin settings were loaded, the whole DeviceAdminSetting objects are replaced,
            ' which also replaces the objects whose AuthDeviceSetting was assigned just above.
            If .ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.ADMIN_SETTINGS) Then
                .Device.DeviceDataB01.DeviceAdminSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy()
                .Device.DeviceData.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
                .Device.DeviceDataB02.DeviceAdminSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy()
            End If
            ' Reference licence settings are copied after that block, so they land in whichever
            ' DeviceAdminSetting objects are now held.
            If .CanRestoreReferLicence Then
                .Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
                .Device.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
                .Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting = ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.Copy()
            End If
        End With
        '処理に成功していればローカルファイルファイルに書く
        Dim successWriteLocalFile As Boolean
        ' On success the updated data is written to the cache file named by
        ' ManagementInfo.LocalFileName under DataFolderPath, passing CryptoKey. A failed write
        ' turns the result into a failure without setting LastErrorInfo.
        If m_AuthRestoreSetting.EndWithSuccess Then
            successWriteLocalFile = MainControl.CLocalFileConctol.WriteToCacheFile(m_AuthRestoreSetting.ManagementInfo, _
                                                                                   m_AuthRestoreSetting.Device, _
                                                                                   m_AuthRestoreSetting.DataFolderPath & "\" & m_AuthRestoreSetting.ManagementInfo.LocalFileName, _
                                                                                   m_AuthRestoreSetting.CryptoKey)
            If Not successWriteLocalFile Then
                m_AuthRestoreSetting.EndWithSuccess = False
            End If
        Else
            ' Only a nonzero SDK error code is copied; for code 0 the setting keeps whatever
            ' LastErrorInfo it already held.
            If Not (ComExecutable.LastErrorInfo).Equals(CType(0, CSdkSequence.ESDKLIBERROR)) Then
                m_AuthRestoreSetting.LastErrorInfo = ComExecutable.LastErrorInfo
            End If
        End If

        myTaskEnd = True
    End Sub

    Private Sub AuthRestoreProgressPanel_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'Alt+F4で画面を閉じないようにする
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            ' Marks Alt+F4 as handled so the control does not process the key press further.
            e.Handled = True
        End If
    End Sub

    '進捗度数値を進める
    Private Sub SetProgressValue()
        ' The step is applied only if the result stays within the maximum. A step that would
        ' overshoot leaves the value unchanged rather than clamping it.
        Dim value As Integer = Me.ProgressBar1.Value + m_StepValue
        If value <= Me.ProgressBar1.Maximum Then
            Me.ProgressBar1.Value += m_StepValue
        End If
    End Sub

    Private Sub AuthRestoreProgressPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared at load so that progressByTimer waits for this run's taskEnd.
        myTaskEnd = False
        '------------------------------------------------------------
        '   ローカライズ関連の処理
        '------------------------------------------------------------
        '現在の言語用のCultureInfoオブジェクトを取得
        Dim currentCulture As New System.Globalization.CultureInfo(System.Globalization.CultureInfo.CurrentUICulture.Name)
        Try
            Me.culture = currentCulture

        Catch ex As Exception
        End Try

        '登録シーケンスの作成と設定
        If m_AuthRestoreSetting.ManagementInfo.IsLocalFileManagement Then
            ' Local-file management gets CAuthRestoreWriteLocal, and everything else gets
            ' CAuthRestoreWriteSequence; both receive the same arguments from the setting.
            Me.ComExecutable = New CAuthRestoreWriteLocal( _
                                                        m_AuthRestoreSetting.Device, _
                                                        m_AuthRestoreSetting.LogFolderPath, _
                                                        m_AuthRestoreSetting.DataFolderPath, _
                                                        m_AuthRestoreSetting.CryptoKey, _
                                                        m_AuthRestoreSetting.CanRestoreAuthCounter, _
                                                        m_AuthRestoreSetting.CanRestoreReferLicence, _
                                                        m_AuthRestoreSetting.CanRestoreAuthDevice, _
                                                        m_AuthRestoreSetting.CanUseAuthDevice)
        Else
            Me.ComExecutable = New CAuthRestoreWriteSequence( _
                                                        m_AuthRestoreSetting.Device, _
                                                        m_AuthRestoreSetting.LogFolderPath, _
                                                        m_AuthRestoreSetting.DataFolderPath, _
                                                        m_AuthRestoreSetting.CryptoKey, _
                                                        m_AuthRestoreSetting.CanRestoreAuthCounter, _
                                                        m_AuthRestoreSetting.CanRestoreReferLicence, _
                                                        m_AuthRestoreSetting.CanRestoreAuthDevice, _
                                                        m_AuthRestoreSetting.CanUseAuthDevice)
        End If
        ' The management info is assigned after construction and before startTimer runs Execute.
        ' Next, the bar maximum becomes 30 × 10 × 10 = 3000, and the start timer first fires after
        ' 300 ms.
        Me.ComExecutable.DeviceManagementInfo = m_AuthRestoreSetting.ManagementInfo

        'プログレスバーの最大値プロパティを設定
        Me.ProgressBar1.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE
        'プログレスタイマの開始と停止
        m_StartTimer = New System.Threading.Timer(New System.Threading.TimerCallback(AddressOf startTimer), Nothing, 300, 500)

    End Sub
End Class
End Namespace
