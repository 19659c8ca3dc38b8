' Runs the counter-change write sequence on a background thread and moves a progress bar while it
' works, with every wizard button disabled. Load picks the local-file or device sequence and arms
' a one-shot start timer; startByTimer subscribes to the sequence's progress and end events,
' starts the worker thread, then starts a 100 ms progress timer. OnNextProgress turns a percentage
' into a target bar value that progressByTimer steps toward on each tick. TaskEnd copies the
' sequence's results into the shared wizard setting and only then sets myTaskEnd. The next tick
' that sees the end finishes the bar, stops the timer and raises OnNextEvent on the UI thread,
' with m_Finishing making sure that happens once.
Imports System.Globalization
Imports System.Threading
Imports DRADEVIO.bt.psa.v4.SdkLibV511s
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.ICommon

Namespace GUI.Main.ChangeCounterArea

    Partial Public Class ChangeCounterAreaWriteProgressPanel
        Inherits System.Windows.Forms.UserControl
        Implements IWizardPanel
        ''' <summary>進捗を行う一連の処理</summary>
        Public ComExecutable As SdkLibV511s.ComSequence.IComExecutable
        ''' <summary>ThreadVariable</summary>
        Private myThread As Threading.Thread

#Region "メンバー変数"

        ''' <summary>ProgressBarの更新間隔（ミリ秒）</summary>
        Private Const TIMER_INTERVAL As Integer = 100
        ''' <summary>ProgressBarの進捗数</summary>
        Private Const PROGRESS_VALUE As Integer = 10
        ''' <summary>タスク終了フラグ（スレッドのみで書き込みも行う為、Volatileは不要）</summary>
        Private myTaskEnd As Boolean = False
        ''' <summary>完了処理の実行済みフラグ（0:未実行 1:実行済み）</summary>
        Private m_Finishing As Integer = 0

#End Region


#Region "メンバー変数"

        ''' <summary>Progress UI のタイマー制御インスタンス</summary>
        Private m_ProgressTimer As System.Threading.Timer
        ''' <summary>Progress ComExecute 呼び出し　タイマー制御インスタンス</summary>
        Private m_StartTimer As System.Threading.Timer

        ''' <summary>通信処理の推定時間（秒単位）</summary>
        Private m_ProcessingTime As Integer = 30

        ''' <summary>ウィザード設定</summary>
        Private m_WizardSetting As ChangeAuthMode.CWizardSetting

        ''' <summary>カルチャー情報</summary>
        Private culture As System.Globalization.CultureInfo

#End Region

        Public Sub New()

            ' InitializeComponent must run before InitControl, which styles the designer-created
            ' controls and ToolTip1.
            MyBase.New()

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            '初期化処理

            'InitControl
            Call Me.InitControl()

        End Sub

#Region "画面コントロール初期化"

        ''' <summary>
        ''' 画面コントロールの初期化処理を行います
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()

            'ウィンドウスタイル設定
            Call CFormUtility.SetControlStyle(Me, ToolTip1)

        End Sub

#End Region

#Region "ウィザードパネルインターフェース"

        ''' <summary>バッククリック可不可</summary>
        Public ReadOnly Property EnableBack() As Boolean _
            Implements IWizardPanel.EnableBack
            Get
                Return False
            End Get
        End Property

        ''' <summary>次へクリック可不可</summary>
        Public ReadOnly Property EnableNext() As Boolean _
            Implements IWizardPanel.EnableNext
            Get
                ' Back, Next and Cancel are all constant False, so the user cannot leave or cancel
                ' the page while the write runs; leaving happens only through OnNextEvent.
                Return False
            End Get
        End Property

        ''' <summary> <c>キャンセル</c>ボタンのキャプション</summary>
        Public ReadOnly Property CaptionCancel() As String _
            Implements IWizardPanel.CaptionCancel
            Get
                'Stringを返す
                Return ""
            End Get
        End Property

        ''' <summary> <c>次へ</c>ボタンのキャプション</summary>
        Public ReadOnly Property CaptionNext() As String _
            Implements IWizardPanel.CaptionNext
            Get
                'Stringを返す
                Return ""
            End Get
        End Property

        ''' <summary>キャンセルボタン</summary>
        Public ReadOnly Property EnableCancel() As Boolean _
            Implements IWizardPanel.EnableCancel
            Get
                Return False
            End Get
        End Property

        ''' <summary> 次へボタンクリック </summary>
        Public Event OnNextEvent() _
            Implements IWizardPanel.OnNextEvent

        ''' <summary> 「次へ」「キャンセル」ボタンのEnableステータスが変化したことをWizardに通知するためのイベント </summary>
        Public Event OnButtonEnableChanged() _
                Implements IWizardPanel.OnButtonEnableChanged

        ''' <summary> Wizard 情報格納クラス </summary>
        Public Property WizardSetting() As ChangeAuthMode.CWizardSetting _
            Implements IWizardPanel.WizardSetting
            Get
                Return m_WizardSetting
            End Get
            Set(ByVal value As ChangeAuthMode.CWizardSetting)
                m_WizardSetting = value
            End Set
        End Property

#End Region

#Region "画面コントロールイベント"

        Private Sub FCommonProgress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            'Code Analysis対応 ===== 20090517 START =
            'alt+f4はフォームに到達する前に(IMEで)キャプチャされてしまうため、十分な対応ができません。
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                ' Marks Alt+F4 as handled on this control's KeyDown so the combination is not
                ' passed on for further processing during the write.
                e.Handled = True
            End If
            'Code Analysis対応 ===== 20090517 E N D =
        End Sub

#End Region
#Region "メソッド"

        ''' <summary>
        ''' 操作状況表示コントロール
        ''' </summary>
        ''' <param name="_text">操作状況表示値</param>
        Public Sub SetStatusString(ByVal _text As String)
            ' Sets the label directly without Invoke, so callers must already be on the UI thread.
            Me.lblDescription.Text = _text
        End Sub

#End Region

#Region "FCommonProgress_Load"
        ''' <summary>
        ''' FCommonProgress_Load
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FCommonProgress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

            '現在選択されているコンフィグのカルチャー情報を手動で取得
            Dim culture As New CultureInfo(CultureInfo.CurrentUICulture.Name)
            Try
                Me.culture = culture
            Catch ex As Exception
            End Try

            ' Both flags are cleared before a run so the end check and the once-only completion
            ' guard start from the not-finished state.
            myTaskEnd = False
            m_Finishing = 0

            ' The management info decides which sequence runs: CChangeCounterWriteLocal for
            ' local-file management, otherwise CChangeCounterWriteSequence; both get the same
            ' device, folders and key.
            If m_WizardSetting.ManagementInfo.IsLocalFileManagement = True Then

                Me.ComExecutable = New SdkLibV511s.ComSequence.CChangeCounterWriteLocal(m_WizardSetting.Device _
                                                                                       , m_WizardSetting.LogFolderPath _
                                                                                       , m_WizardSetting.DataFolderPath _
                                                                                       , m_WizardSetting.CryptoKey)
            Else

                Me.ComExecutable = New SdkLibV511s.ComSequence.CChangeCounterWriteSequence(m_WizardSetting.Device _
                                                                                           , m_WizardSetting.LogFolderPath _
                                                                                           , m_WizardSetting.DataFolderPath _
                                                                                           , m_WizardSetting.CryptoKey)
            End If

            ' The sequence works on this management info, and TaskEnd later copies the sequence's
            ' version back into the wizard setting.
            Me.ComExecutable.DeviceManagementInfo = m_WizardSetting.ManagementInfo

            ' 30 * 10 * 10 = 3000; since each progress tick adds 10 every 100 ms, an unbroken
            ' climb from 0 takes 300 ticks, which matches the 30-second estimate in
            ' m_ProcessingTime.
            Me.ProgressBar1.Maximum = (Me.m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE)

            '処理開始タイマー開始
            Me.m_StartTimer = New System.Threading.Timer(New TimerCallback(AddressOf startByTimer), Nothing, 300, 500)


        End Sub
#End Region

#Region "実行"

        ''' <summary>
        ''' 進捗の一時停止・再開
        ''' </summary>
        ''' <param name="onOff">True:再開 False:停止</param>
        ''' <remarks></remarks>
        Private Sub OnPauseProgress(ByVal onOff As Boolean)
            If onOff Then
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
            ' The start timer (first due after 300 ms) is stopped and disposed on its first
            ' callback, so this method runs only once despite the 500 ms period.
            m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
            m_StartTimer.Dispose()
            ' Handlers are attached before the thread starts so that no progress or end event
            ' raised by Execute can be missed.
            AddHandler ComExecutable.OnNextProgress, AddressOf OnNextProgress
            AddHandler ComExecutable.OnTaskEnd, AddressOf TaskEnd
            myThread = New Threading.Thread(AddressOf ComExecutable.Execute)
            ' A background thread does not keep the process alive if the application exits during
            ' the write.
            myThread.IsBackground = True
            myThread.Start()
            ' The progress timer fires at once and then every 100 ms on a thread-pool thread, so
            ' progressByTimer never runs on the UI thread and has to Invoke every UI change.
            m_ProgressTimer = New Threading.Timer(AddressOf progressByTimer, Nothing, 0, TIMER_INTERVAL)
        End Sub

        ''' <summary>
        ''' 実行（タイマーで処理）
        ''' </summary>
        ''' <param name="sender">自身のインスタンス</param>
        ''' <remarks></remarks>
        Private Sub progressByTimer(ByVal sender As Object)

            ' Completion path when the worker has finished (or no thread is held) and TaskEnd has
            ' run: the bar is animated to near full before the wizard moves on.
            If Me.myThread Is Nothing OrElse _
                ((Me.myThread.IsAlive = False) AndAlso (Me.myTaskEnd = True)) Then
                ' Timer callbacks can overlap, above all while this branch sleeps for up to about
                ' two seconds; only the tick that changes m_Finishing from 0 to 1 continues, and
                ' all later ones return.
                If Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Return
                '通信が終了したら、呼び出したスレッドを終了させる
                Try
                    If Not m_ProgressTimer Is Nothing Then
                        m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                    End If
                Catch ex As Exception
                    System.Diagnostics.Debug.Fail(ex.ToString())
                End Try

                ' ProgressBar Maximum Value
                Dim MaxStep As Integer = 0
                ' MaxStep is the distance still left to Maximum; e.g. with Value 1000 of 3000 it
                ' is 2000.
                MaxStep = ProgressBar1.Maximum - ProgressBar1.Value

                ' The finishing animation runs only when more than 10% (300 of 3000) is left;
                ' otherwise the wizard advances at once.
                If MaxStep > (ProgressBar1.Maximum * 0.1) Then
                    Const WAIT_TIME As Integer = 20

                    ' Wait Step Value
                    Dim WaitStep As Double
                    ' The remaining distance is split into 100 steps; e.g. 2000 / 100 gives a
                    ' WaitStep of 20.
                    WaitStep = MaxStep / 100

                    ' At most 101 iterations of a 20 ms sleep, about two seconds; with Value 1000
                    ' and step 20 the loop stops after 99 steps at 2980, because one more step
                    ' would reach 3000.
                    For i As Integer = 0 To TIMER_INTERVAL
                        Thread.Sleep(WAIT_TIME)
                        If (ProgressBar1.Value + Convert.ToInt32(WaitStep)) >= ProgressBar1.Maximum Then
                            Exit For
                        End If
                        ' m_StepValue is set just before each Invoke, and Invoke blocks until
                        ' SetProgressValue has read it on the UI thread.
                        m_StepValue = Convert.ToInt32(WaitStep)

                        Invoke(New CallDelegate(AddressOf SetProgressValue))

                    Next
                End If

                ' OnNextEvent is raised through Invoke so the wizard handles it on the UI thread.
                Dim OnNext As OnNextEventDelegate = AddressOf InvokeOnNextEvent
                Invoke(OnNext)

            ElseIf myTaskEnd = True Then
                ' Path when TaskEnd has run but the worker thread is still alive; it uses the same
                ' once-only guard as the branch above, but without the finishing animation.
                If Interlocked.CompareExchange(m_Finishing, 1, 0) <> 0 Then Return

                Try
                    If Not m_ProgressTimer Is Nothing Then
                        m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
                        m_ProgressTimer.Dispose()
                    End If
                Catch ex As Exception
                    System.Diagnostics.Debug.Fail(ex.ToString())
                End Try

                ' The still-running worker is stopped with Abort and the reference dropped before
                ' the wizard is told to move on.
                If Not Me.myThread Is Nothing Then
                    Try
                        Me.myThread.Abort()
                        myThread = Nothing
                    Catch ex As Exception
                        System.Diagnostics.Debug.Fail(ex.ToString())
                    End Try
                End If
                Dim OnNext As OnNextEventDelegate = AddressOf InvokeOnNextEvent
                Invoke(OnNext)
                Return

            ElseIf Me.ProgressBar1.Value < Me.ProgressBar1.Maximum AndAlso Me.ProgressBar1.Value < m_NextProgressValue Then
                m_StepValue = PROGRESS_VALUE
                Invoke(New CallDelegate(AddressOf SetProgressValue))
            End If

        End Sub

        ''' <summary>
        ''' OnNextEventを発生させるためだけのメソッド
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InvokeOnNextEvent()
            RaiseEvent OnNextEvent()
            Return
        End Sub

        ''' <summary>
        ''' プログレスバー値の設定
        ''' </summary>
        ''' <param name="percent">進捗率（0-100）</param>
        ''' <remarks>Invokeしない</remarks>
        Private m_NextProgressValue As Integer
        Private Sub OnNextProgress(ByVal percent As Double)
            ' Percentage to bar units; e.g. 25 percent of 3000 gives 750, and Convert.ToInt32
            ' rounds a fraction such as 33.3 percent (999.0 after the multiply) to the nearest
            ' integer.
            m_NextProgressValue = Convert.ToInt32((ProgressBar1.Maximum * percent) / 100)
        End Sub

        ''' <summary>
        ''' タスク終了時に呼ばれるメソッド
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub TaskEnd()

            ' Results are copied into the wizard setting before myTaskEnd is set at the end of
            ' this method, so the progress timer cannot advance the wizard while the setting is
            ' still incomplete.
            Me.m_WizardSetting.ManagementInfo = Me.ComExecutable.DeviceManagementInfo.Copy
            Me.m_WizardSetting.Device.DeviceDataB01.Authentication = Me.ComExecutable.Device.DeviceDataB01.Authentication.Copy
            ' The setting's DeviceData receives the sequence's DeviceDataB02 values, while
            ' DeviceDataB01 maps to DeviceDataB01.
            Me.m_WizardSetting.Device.DeviceData.Authentication = Me.ComExecutable.Device.DeviceDataB02.Authentication.Copy
            ' ユーザ情報の読み込み要件は参照要
            If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.USER_INFO) = True Then
                ' Address data is copied only when the management info marks USER_INFO as a
                ' function that was loaded.
                Me.m_WizardSetting.Device.DeviceDataB01.Address = Me.ComExecutable.Device.DeviceDataB01.Address.Copy
                Me.m_WizardSetting.Device.DeviceData.Address = Me.ComExecutable.Device.DeviceDataB02.Address.Copy
            End If
            If m_WizardSetting.ManagementInfo.IsLoadFunction(CEnumDefine.EFunction.DEVICE_CONFIG_INFO) = True Then
                ' Device admin settings are copied only when DEVICE_CONFIG_INFO is marked as a
                ' loaded function.
                Me.m_WizardSetting.Device.DeviceDataB01.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB01.DeviceAdminSetting.Copy
                Me.m_WizardSetting.Device.DeviceData.DeviceAdminSetting = Me.ComExecutable.Device.DeviceDataB02.DeviceAdminSetting.Copy
            End If
            Me.m_WizardSetting.EndWithSuccess = Me.ComExecutable.ExecuteResult
            Me.m_WizardSetting.LogFilename = Me.ComExecutable.LogFileName
            '失敗の場合「使用したプロトコルシーケンスが返すエラーコード」を設定
            If Me.m_WizardSetting.EndWithSuccess = True Then
                ' On success, the updated management info and device are written to the cache file
                ' DataFolderPath\LocalFileName using the setting's CryptoKey.
                Call DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.MainControl.CLocalFileConctol.WriteToCacheFile(Me.m_WizardSetting.ManagementInfo, Me.m_WizardSetting.Device, Me.m_WizardSetting.DataFolderPath & "\" & Me.m_WizardSetting.ManagementInfo.LocalFileName, Me.m_WizardSetting.CryptoKey)
            ElseIf Me.m_WizardSetting.ManagementInfo.IsLocalFileManagement = False AndAlso Me.ComExecutable.LastOpenAPIErrorDetail <> "" Then
                ' On failure, the error detail is kept only for the device sequence and only when
                ' the sequence reported a non-empty detail.
                Me.m_WizardSetting.OpenApiErrorInfo = Me.ComExecutable.LastOpenAPIErrorDetail
            End If

            ' This must be the last step; progressByTimer treats this flag as the signal that the
            ' setting is ready.
            Me.myTaskEnd = True

        End Sub

#End Region

#Region " ProgressBar "
        ''' <summary>
        ''' Step size shared between the timer thread and SetProgressValue; because the Invoke calls
        ''' are synchronous, each value is used before the next one is written.
        ''' </summary>
        Private m_StepValue As Integer = 0
#Region " Delegates "

        Private Delegate Sub OnNextEventDelegate()

#End Region
        Private Delegate Sub CallDelegate()

        Private Sub SetProgressValue()

            ' A step that would pass Maximum is skipped entirely rather than clipped; e.g. Value
            ' 2995 with step 10 leaves the bar at 2995.
            If ProgressBar1.Value + m_StepValue <= ProgressBar1.Maximum Then
                ProgressBar1.Value += m_StepValue
            End If

        End Sub

#End Region

    End Class
End Namespace
