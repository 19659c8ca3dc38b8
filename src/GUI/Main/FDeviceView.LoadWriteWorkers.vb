' Loads settings from a device or writes them to it on a background thread while a progress bar
' advances on a timer. A start-timer callback (startByTimer, startByTimerReLoad or
' startByTimerWrite) starts a worker thread, creates m_ProgressTimer driving progressByTimer,
' joins the worker, then runs the matching end handler on the UI thread through Invoke. Workers
' leave their outcome in shared fields (m_ErrorLevel, m_Discription1, m_ErrorMessage,
' myAccessStatus, m_MfpAccessIsErrorEnd) that the end handlers read. Plugin callbacks
' (OnNextProgress, OnPauseProgress, TaskEnd) set the progress target, pause the timer and raise
' myTaskEnd, which makes the timer stop and abort the worker.
Imports System.Threading
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Data
Imports DRADEVIO.bt.psa.v4.DataConvertV511s
Imports DRADEVIO.bt.psa.v4.SdkLibV511s
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.ICCardImportLib
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Imports DRADEVIO.bt.psa.v4.PSLibrary
Imports DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller


Namespace GUI.Main

#Region "FDeviceView"

    Partial Public Class FDeviceView
        Inherits System.Windows.Forms.Form
        Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction

#Region "Write Device Sequence"

#Region "End Writing"

        ''' <summary>
        ''' Runs on the UI thread through Invoke once MfpWrite_Worker has finished, so it reads the
        ''' outcome fields the worker left behind.
        ''' </summary>
        Private Sub endWrite()

            ' The access record is finished before any UI work, and the OnAccess event is raised
            ' with IsEnd set, so listeners get the result even if the UI steps below throw.
            m_AccessInfoBean.SetValue("EndDatetime", Now)
            ' Success is recorded as status 0; any other level records myAccessStatus, which the
            ' worker set from the writer's LastError or the cancel handler set to 66.
            If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then
                m_AccessInfoBean.SetValue("Status", 0)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)

            Else
                m_AccessInfoBean.SetValue("Status", Me.myAccessStatus)
                m_AccessInfoBean.SetValue("Description1", m_Discription1)
            End If

            Dim accessEventArgs As New DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent.DeviceAccessEventArgs(m_AccessInfoBean)
            accessEventArgs.IsEnd = True
            RaiseEvent OnAccess(Me, accessEventArgs)

            Try
                btnLoad_AcsD.Enabled = True
                btnCancel_AcsD.Enabled = False
                btnCancel_AcsD.Visible = False
                Call SetLock(True)

                ' Only a successful write refreshes the tree and shows a completion message; on
                ' failure the write button is re-enabled so the user can retry.
                If m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION Then

                    ' Both modified flags are captured before the refresh steps below; either one
                    ' being set picks the completion message that mentions a device reset.
                    Dim is_AtalkChanged As Boolean = m_ParameterInfo.IsModifiedAppleTalk
                    Dim is_NetWareChanged As Boolean = m_ParameterInfo.IsModifiedNetware

                    If DoAdminSetting() Then

                        Utility.CAdmin.AllValidator(m_DeviceInfo.DeviceData.DeviceAdminSetting, m_ParameterInfo, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, m_DeviceInfo)

                    End If

                    ' CreateListColumn rebuilds the column collections, so the user's current
                    ' track and user column layouts are saved here and put back afterwards.
                    Dim tcolls As MainControl.CListView.CListColumnCollection = m_ParameterInfo.TrackListColumn
                    Dim ucolls As MainControl.CListView.CListColumnCollection = m_ParameterInfo.UserListColumn
                    m_ParameterInfo.CreateListColumn(m_DeviceInfo)
                    m_ParameterInfo.TrackListColumn = tcolls
                    m_ParameterInfo.UserListColumn = ucolls

                    ' The write button is disabled because the device now matches the edited data.
                    m_ParameterInfo.SetEnabledWriteButton(False)
                    Me.FormRefrash(TargetFunction)

                    m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False)

                    If is_AtalkChanged Or is_NetWareChanged Then
                        m_MessageBox.ShowUpdateConfirmMsg("Message_WriteCompleteWithDevReset")
                    Else
                        m_MessageBox.ShowUpdateConfirmMsg("Message_WriteComplete")
                    End If

                Else
                    m_ParameterInfo.SetEnabledWriteButton(True)
                End If

                prgSequence.Visible = False

                CanClose = True

                ' Collects every generation from 0 up to GC.MaxGeneration once the device data has
                ' been replaced.
                For i As Integer = 0 To System.GC.MaxGeneration
                    System.GC.Collect(i)
                Next
            Catch ex As Exception

            End Try

        End Sub

#End Region 'End Writing

#End Region 'Write Device Sequence

#Region "Load Device Sequence"

#Region "Workers"

        ''' <summary>
        ''' First-load worker, run on myThread by startByTimer; it updates controls only through
        ''' Invoke.
        ''' </summary>
        Private Sub MfpLoad1st_Worker()
            Dim iSuccess As Boolean

            Try
                ' The worker thread gets the form's UI culture so resource strings it looks up
                ' match the rest of the UI.
                Thread.CurrentThread.CurrentUICulture = myCulture

            Catch ex As Exception

            End Try


            myAccessStatus = 0

            iSuccess = True

            Dim cLoader As New MainControl.CMfpLoadControl(m_DeviceManagementInfo, m_CtrPh10Plugin.DataFolderPath, m_LogFolderPath, m_CtrPh10Plugin.HelpFolderPath, m_CtrPh10Plugin, Me, False)

            Me.myTaskEnd = False

            ' Cleared so OnNextProgress can enable the cancel button again once the plugin reports
            ' 30 percent.
            m_EnableCancelBtn = False


            Me.Invoke(New CallDelegate(AddressOf Me.SetProgressMaxValue))

            Me.Invoke(New CallDelegate(AddressOf Me.setMenuDisable))

            ' Reset before loading because progressByTimer switches to fast-fill mode as soon as
            ' this flag turns true.
            m_MfpAccessIsErrorEnd = False

            ' An exception from the loader is treated like a failed load by leaving m_DeviceInfo
            ' as Nothing.
            Try
                m_DeviceInfo = cLoader.LoadDeviceSetting()

            Catch ex As Exception

                m_DeviceInfo = Nothing

            End Try

            Me.Invoke(New CallDelegate(AddressOf Me.DisableCancelBotton))

            ' Either a missing result or a nonzero LastError counts as failure.
            If m_DeviceInfo Is Nothing OrElse cLoader.LastError <> 0 Then 'load error

                m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR

                m_ErrorMessage = cLoader.LastError.ToString

                m_MfpAccessIsErrorEnd = True

                m_Discription1 = CResource.GetResource("Message_LoadError", "", "")

                ' LastError 69 is recorded as status -1; every other code is recorded as its own
                ' value.
                If cLoader.LastError = 69 Then
                    myAccessStatus = -1
                Else
                    myAccessStatus = CInt(cLoader.LastError)
                End If

            Else

                m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION

                m_ErrorMessage = ""
                m_Discription1 = ""

                ' On success the loader's DeviceManagementInfo replaces the form's copy.
                Me.m_DeviceManagementInfo = cLoader.DeviceManagementInfo

            End If ' load error


            ' Waits up to 30 seconds for progressByTimer to fill the bar. The loop never changes
            ' the bar itself; it only sets myPROGRESS_VALUE, the step the timer adds per tick.
            ' Example with Maximum 1000 and Value 400: 600 remain, more than 100, so the step
            ' becomes 60. At Value 950 only 50 remain, which is not above 100, so the step becomes
            ' 50 and the next tick fills the bar exactly.
            Dim timeStart As Date = Now
            Dim timeoutSpan As TimeSpan = New TimeSpan(0, 0, 30)
            While prgSequence.Value < prgSequence.Maximum
                System.Threading.Thread.Sleep(PROGRESS_VALUE)
                Dim timeTick As DateTime = Now
                Dim progressTimeSpan As TimeSpan = timeTick.Subtract(timeStart)
                If progressTimeSpan > timeoutSpan Then
                    Exit While
                End If

                ' A hidden bar means the access was cancelled, so there is nothing left to wait
                ' for.
                If Not (prgSequence.Visible) Then
                    Exit While
                End If

                Dim myProgressValue As Integer = prgSequence.Maximum - prgSequence.Value

                If myProgressValue > prgSequence.Maximum * 0.1 Then
                    Dim dStep As Double = myProgressValue / 10

                    ' A step that would reach or pass Maximum is not applied; the previous step
                    ' stays until the remainder drops to 10 percent.
                    If prgSequence.Value + Convert.ToInt32(dStep) < prgSequence.Maximum Then
                        myPROGRESS_VALUE = Convert.ToInt32(dStep)

                    End If

                Else
                    myPROGRESS_VALUE = prgSequence.Maximum - prgSequence.Value

                End If

            End While

        End Sub

        ''' <summary>
        ''' Reload worker, run by startByTimerReLoad; unlike the first load it resets the bar to 0
        ''' and shows it, and the loader is built with True as its last argument.
        ''' </summary>
        Private Sub MfpReLoad_Worker()
            Dim iSuccess As Boolean

            Try
                Thread.CurrentThread.CurrentUICulture = myCulture

            Catch ex As Exception

            End Try

            myAccessStatus = 0

            iSuccess = True

            Dim cLoader As New MainControl.CMfpLoadControl(m_DeviceManagementInfo, m_CtrPh10Plugin.DataFolderPath, m_LogFolderPath, m_CtrPh10Plugin.HelpFolderPath, m_CtrPh10Plugin, Me, True)

            m_EnableCancelBtn = False

            Dim deviceInfo As CDevice

            Me.Invoke(New CallDelegate(AddressOf Me.SetProgressMaxValue))

            Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValueInit))

            Me.Invoke(New CallDelegate(AddressOf Me.setMenuDisable))

            ' There is no Try here, so an exception from the loader ends this worker thread.
            deviceInfo = cLoader.LoadDeviceSetting()

            Me.Invoke(New CallDelegate(AddressOf Me.DisableCancelBotton))


            If deviceInfo Is Nothing Then

                iSuccess = False

                m_MfpAccessIsErrorEnd = True


                ' User cancel and code 0 fail without a message box; every other code shows the
                ' load error together with the loader's log file.
                Select Case cLoader.LastError

                    Case ComSequence.CSdkSequence.ESDKLIBERROR.DLGLB_USER_CANCEL, 0

                    Case Else

                        m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError", cLoader.LogFile)

                End Select

                m_Discription1 = CResource.GetResource("Message_LoadError", "", "")
                m_ErrorMessage = CStr(cLoader.LastError.ToString)
                m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR


                ' Unlike the first load, LastError is stored unchanged, including 69.
                myAccessStatus = CInt(cLoader.LastError)

                ' Leaving here skips the 30-second wait; progressByTimer fills the bar itself
                ' because m_MfpAccessIsErrorEnd is set.
                Exit Sub

            End If

            ' Reached only when a device result was returned.
            If iSuccess Then

                m_DeviceInfo = deviceInfo

                ' The plugin is told of the access so it can update the last access date for this
                ' device.
                Me.m_CtrPh10Plugin.NotifyLastAccessDate(Me.m_DeviceManagementInfo)

                m_Discription1 = ""
                m_ErrorMessage = ""
                m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION

            End If

            ' Same 30-second wait as in the first load: it tunes myPROGRESS_VALUE until the timer
            ' fills the bar, the bar is hidden or time runs out.
            Dim timeStart As Date = Now
            Dim timeoutSpan As TimeSpan = New TimeSpan(0, 0, 30)
            While prgSequence.Value < prgSequence.Maximum
                System.Threading.Thread.Sleep(PROGRESS_VALUE)
                Dim timeTick As DateTime = Now
                Dim progressTimeSpan As TimeSpan = timeTick.Subtract(timeStart)
                If progressTimeSpan > timeoutSpan Then
                    Exit While
                End If

                If Not (prgSequence.Visible) Then
                    Exit While
                End If

                Dim myProgressValue As Integer = prgSequence.Maximum - prgSequence.Value

                If myProgressValue > prgSequence.Maximum * 0.1 Then
                    Dim dStep As Double = myProgressValue / 10

                    If prgSequence.Value + Convert.ToInt32(dStep) < prgSequence.Maximum Then
                        myPROGRESS_VALUE = Convert.ToInt32(dStep)

                    End If

                Else
                    myPROGRESS_VALUE = prgSequence.Maximum - prgSequence.Value

                End If

            End While

        End Sub

#End Region 'Workers

#End Region 'Load Device Sequence

#Region "Write Device Sequence"

#Region "Workers"

        ''' <summary>
        ''' Write worker, run by startByTimerWrite; it sends m_DeviceInfo to the device and records
        ''' the outcome for endWrite.
        ''' </summary>
        Private Sub MfpWrite_Worker()
            ' Assigning Nothing to a Boolean gives False, so the write counts as failed unless
            ' WriteDeviceSetting reports success.
            Dim iSuccess As Boolean = Nothing

            Try
                Thread.CurrentThread.CurrentUICulture = myCulture

            Catch ex As Exception

            End Try

            myAccessStatus = 0

            Dim autoCreate As Boolean = False
            Dim boxNameToUserName As Boolean = False

            ' If reading these options or SetAuthSettingEditFlag throws, the write still goes
            ' ahead with both options False.
            Try
                autoCreate = m_autoCreate
                boxNameToUserName = m_boxNameToUserName

                m_MfpAccessIsErrorEnd = False

                ' Edit flags are set on m_DeviceInfo before the writer is built from that object.
                SetAuthSettingEditFlag(m_DeviceInfo)

            Catch ex As Exception
            End Try

            Dim cWriter As New MainControl.CMfpWriteControl(m_DeviceManagementInfo, m_DeviceInfo, m_LogFolderPath, m_CtrPh10Plugin.DataFolderPath, m_CtrPh10Plugin.CryptoKey, autoCreate, boxNameToUserName, Me)

            Me.myTaskEnd = False

            m_EnableCancelBtn = False

            Dim deviceInfo As CDevice

            Me.Invoke(New CallDelegate(AddressOf Me.SetProgressMaxValue))

            Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValueInit))

            Me.Invoke(New CallDelegate(AddressOf Me.setMenuDisable))

            ' The branch below depends only on iSuccess after this call; the returned device data
            ' replaces m_DeviceInfo only on success.
            deviceInfo = cWriter.WriteDeviceSetting(iSuccess)

            Me.Invoke(New CallDelegate(AddressOf Me.DisableCancelBotton))

            If iSuccess Then

                m_DeviceInfo = deviceInfo

                Me.m_CtrPh10Plugin.NotifyLastAccessDate(Me.m_DeviceManagementInfo)

                m_Discription1 = CResource.GetResource("Message_WriteComplete", "", "")
                m_ErrorMessage = ""
                m_ErrorLevel = DEF_LASTERRORLEVEL_INFOMATION

            Else
                ' The message text comes from LastOpenApiError, while the numeric status comes
                ' from LastError.
                m_ErrorMessage = cWriter.LastOpenApiError
                m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR
                myAccessStatus = CInt(cWriter.LastError)

                Select Case cWriter.LastError


                    ' A user cancel shows no dialog and only records the cancel description.
                    Case ComSequence.CSdkSequence.ESDKLIBERROR.DLGLB_USER_CANCEL

                        m_Discription1 = CResource.GetResource("Error_UserCancel", "", "")

                    Case ComSequence.CSdkSequence.ESDKLIBERROR.DLGLB_TRMLOCK

                        m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError_DeviceLock", cWriter.LogFile)

                        m_Discription1 = CResource.GetResource("Message_LoadError_DeviceLock", "", "")

                    ' Both "none updated" and "none info" codes are reported as a data conflict.
                    Case ComSequence.CSdkSequence.ESDKLIBERROR.DLGLB_NONE_UPDATED_INFO, _
                         ComSequence.CSdkSequence.ESDKLIBERROR.DLGLB_NONE_INFO

                        m_MessageBox.ShowErrorMsgEx(Me, "Message_LoadError_DataConflict", cWriter.LogFile)

                        m_Discription1 = CResource.GetResource("Message_LoadError_DataConflict", "", "")

                    Case Else

                        m_MessageBox.ShowErrorMsgEx(Me, "Message_WriteError", cWriter.LogFile)

                        m_Discription1 = CResource.GetResource("Message_WriteError", "", "")

                End Select

                ' Set last so progressByTimer starts filling the bar only after the messages above
                ' have been shown.
                m_MfpAccessIsErrorEnd = True

            End If ' write success

            ' Same 30-second wait as the load workers.
            Dim timeStart As Date = Now
            Dim timeoutSpan As TimeSpan = New TimeSpan(0, 0, 30)
            While prgSequence.Value < prgSequence.Maximum
                System.Threading.Thread.Sleep(PROGRESS_VALUE)
                Dim timeTick As DateTime = Now
                Dim progressTimeSpan As TimeSpan = timeTick.Subtract(timeStart)
                If progressTimeSpan > timeoutSpan Then
                    Exit While
                End If

                If Not (prgSequence.Visible) Then
                    Exit While
                End If

                Dim myProgressValue As Integer = prgSequence.Maximum - prgSequence.Value

                If myProgressValue > prgSequence.Maximum * 0.1 Then
                    Dim dStep As Double = myProgressValue / 10

                    If prgSequence.Value + Convert.ToInt32(dStep) < prgSequence.Maximum Then
                        myPROGRESS_VALUE = Convert.ToInt32(dStep)
                    End If

                Else
                    myPROGRESS_VALUE = prgSequence.Maximum - prgSequence.Value

                End If

            End While

        End Sub

#End Region 'Workers

#End Region 'Write Device Sequence

#Region "Progress Controller"

#Region "Timer Operation"

        ''' <summary>
        ''' Advances the bar in steps of 1 percent of what remains, sleeping 20 ms between steps,
        ''' for at most TIMER_INTERVAL + 1 steps. Example with Maximum 1000 and Value 0: each step
        ''' adds 10. It stops before a step would reach Maximum and does nothing once 10 percent or
        ''' less remains.
        ''' </summary>
        Private Sub waitProgress()
            If prgSequence.Maximum > prgSequence.Value Then
                Dim myProgressValue As Integer = prgSequence.Maximum - prgSequence.Value

                If myProgressValue > prgSequence.Maximum * 0.1 Then
                    Dim dStep As Double = myProgressValue / 100

                    For i As Integer = 0 To TIMER_INTERVAL
                        Thread.Sleep(20)

                        If prgSequence.Value + Convert.ToInt32(dStep) >= prgSequence.Maximum Then
                            Exit For
                        End If

                        m_StepValue = Convert.ToInt32(dStep)
                        Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValue))
                    Next i

                End If
            End If

        End Sub

        Private Sub SetProgressMaxValue()
            ' Maximum scales with m_ProcessingTime. If m_ProcessingTime were 3 and PROGRESS_VALUE
            ' were 10, Maximum would be 300.
            Me.prgSequence.Maximum = m_ProcessingTime * PROGRESS_VALUE * PROGRESS_VALUE
        End Sub

        Private Sub SetProgressValueInit()
            Me.prgSequence.Value = 0
            Me.prgSequence.Visible = True
        End Sub

        Private Sub SetProgressValue()
            ' The guard keeps Value within Maximum, because ProgressBar throws
            ' ArgumentOutOfRangeException for a larger value; a step that would overshoot is
            ' dropped.
            If prgSequence.Value + m_StepValue <= prgSequence.Maximum Then
                prgSequence.Value += m_StepValue
            End If
        End Sub


        ''' <summary>
        ''' Called by the plugin, often from the worker thread. That thread can start before
        ''' m_ProgressTimer is created, so this polls every 300 ms, at most TIMER_INTERVAL + 1
        ''' times, for the timer to exist.
        ''' </summary>
        Public Sub OnPauseProgress(ByVal onOff As Boolean) Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction.OnPauseProgress

            Dim cnt As Integer = 0
            While (m_ProgressTimer Is Nothing) AndAlso (cnt <= TIMER_INTERVAL)
                cnt = cnt + 1
                Thread.Sleep(300)
            End While

            If onOff Then
                ' Resuming fires the callback at once, then every TIMER_INTERVAL milliseconds;
                ' pausing stops both the due time and the period.
                m_ProgressTimer.Change(0, TIMER_INTERVAL)
            Else
                m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
            End If

        End Sub

        Public Sub OnNextProgress(ByVal percent As Double) Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction.OnNextProgress

            ' The cancel button is enabled once, the first time the plugin reports 30 percent or
            ' more while the button is visible; m_EnableCancelBtn prevents repeated Invoke calls.
            If (btnCancel_AcsD.Visible AndAlso Not m_EnableCancelBtn) Then
                If percent >= 30.0 Then
                    Me.Invoke(New CallDelegate(AddressOf Me.EnableCancelBotton))
                    m_EnableCancelBtn = True
                End If
            End If

            ' Turns the plugin's percentage into a bar value. With Maximum 1000, 45 percent gives
            ' 450. progressByTimer advances the bar only while it is below this target.
            m_NextProgressValue = Convert.ToInt32(prgSequence.Maximum * percent / 100.0)
        End Sub

        Private Sub EnableCancelBotton()
            Me.btnCancel_AcsD.Enabled = True
        End Sub

        Private Sub DisableCancelBotton()
            ' With local file management the cancel button stays enabled after the load or write
            ' finishes.
            If Not m_DeviceManagementInfo.IsLocalFileManagement Then
                Me.btnCancel_AcsD.Enabled = False
            End If
        End Sub

        Public Sub TaskEnd() Implements DRADEVIO.bt.psda.pluginAction.PluginImpl.pluginAction.TaskEnd

            ' Read by progressByTimer on its next tick, which then stops the timer and ends the
            ' worker thread.
            Me.myTaskEnd = True

        End Sub


        ''' <summary>
        ''' Timer callback running on a thread-pool thread. It has three modes: fast fill after a
        ''' failed access, shutdown once myTaskEnd is set, and otherwise a step of myPROGRESS_VALUE
        ''' toward the plugin's target.
        ''' </summary>
        Private Sub progressByTimer(ByVal sender As Object)

            Try

                ' After a failure the timer is stopped first so no normal ticks run during the
                ' fast fill below.
                If m_MfpAccessIsErrorEnd Then

                    Try
                        If Not m_ProgressTimer Is Nothing Then
                            m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)

                        End If
                    Catch ex As Exception

                        Exit Sub

                    End Try

                    ' Fills in 1 percent steps of the remainder, like waitProgress, but a failed
                    ' Invoke (for example on a closed form) stops the loop.
                    Dim myProgressValue As Integer = prgSequence.Maximum - prgSequence.Value

                    If myProgressValue > prgSequence.Maximum * 0.1 Then
                        Dim dStep As Double = myProgressValue / 100

                        For i As Integer = 0 To TIMER_INTERVAL
                            Thread.Sleep(20)

                            If prgSequence.Value + Convert.ToInt32(dStep) >= prgSequence.Maximum Then
                                Exit For
                            End If

                            m_StepValue = Convert.ToInt32(dStep)
                            Try
                                Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValue))
                            Catch ex As Exception
                                Exit For
                            End Try

                        Next i

                    End If

                    ' Tops the bar up to exactly Maximum so it always ends full after a failure.
                    If prgSequence.Value < prgSequence.Maximum Then
                        m_StepValue = prgSequence.Maximum - prgSequence.Value
                        Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValue))
                    End If

                Else

                    If myTaskEnd Then
                        'Progress End
                        Try
                            If Not m_ProgressTimer Is Nothing Then
                                m_ProgressTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)
                            End If

                        Catch ex As Exception

                        End Try

                        ' Aborting the worker ends it even if it is still in its 30-second fill
                        ' loop, which lets the Join in the start method return; Join waits until
                        ' the abort has finished.
                        If Not myThread Is Nothing Then
                            Try
                                myThread.Abort()
                                myThread.Join()
                                myThread = Nothing

                            Catch ex As Exception

                            End Try

                        End If

                        ' After a cancel made before any data existed, the callback returns here.
                        If myCancelEnd Then
                            If Not (Me.IsDisposed) Then
                                Dim x As Boolean = Me.Disposing
                            End If
                            Exit Sub
                        End If

                    Else

                        ' Steps only while the bar is below both Maximum and the plugin's latest
                        ' target, so the bar never runs ahead of the reported progress.
                        If prgSequence.Value < prgSequence.Maximum AndAlso _
                            prgSequence.Value < m_NextProgressValue Then

                            m_StepValue = myPROGRESS_VALUE

                            Try
                                Me.Invoke(New CallDelegate(AddressOf Me.SetProgressValue))
                            Catch ex As Exception

                            End Try

                        End If

                    End If

                End If ' isErrorEnd

            Catch ex As Exception

            End Try
        End Sub

#End Region 'Timer Operation

#End Region 'Progress Controller

#Region "Start Function"

        ''' <summary>
        ''' Places the child form at 10,10 with a resizable border and all caption buttons.
        ''' </summary>
        Private Sub setMDIChidStyle(ByVal childForm As Form)

            With childForm

                .StartPosition = FormStartPosition.Manual
                .Left = 10
                .Top = 10
                .FormBorderStyle = FormBorderStyle.Sizable
                .ControlBox = True
                .MaximizeBox = True
                .MinimizeBox = True

            End With 'childForm

        End Sub

        ''' <summary>
        ''' Start-timer callback for the first load; stopping m_StartTimer at once makes it run only
        ''' once.
        ''' </summary>
        Private Sub startByTimer(ByVal sender As Object)

            m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)

            myThread = New Thread(AddressOf Me.MfpLoad1st_Worker)

            'load start
            myThread.Start()

            ' The progress timer starts after the worker thread, first firing after 300 ms and
            ' then every m_TimerInterVal ms.
            m_ProgressTimer = New Threading.Timer(AddressOf Me.progressByTimer, _
                                                  Nothing, 300, _
                                                 m_TimerInterVal)

            ' Blocks this timer thread, not the UI thread, until the worker finishes or
            ' progressByTimer aborts it.
            myThread.Join()

            ' If the plugin never called TaskEnd, the flag is set here and the progress timer is
            ' disposed so no more ticks run.
            If Not myTaskEnd Then
                myTaskEnd = True
                m_ProgressTimer.Dispose()

            End If

            ' endLoad touches controls, so it is marshalled onto the UI thread.
            Me.Invoke(New CallDelegate(AddressOf Me.endLoad))

        End Sub

        ''' <summary>
        ''' Same sequence as startByTimer but runs the reload worker and finishes with endReLoad.
        ''' </summary>
        Private Sub startByTimerReLoad(ByVal sender As Object)

            m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)

            myThread = New Thread(AddressOf Me.MfpReLoad_Worker)
            'load start
            myThread.Start()
            'timer start
            m_ProgressTimer = New Threading.Timer(AddressOf Me.progressByTimer, Nothing, 300, m_TimerInterVal)

            'wait load end
            myThread.Join()

            'timer end
            If Not myTaskEnd Then
                myTaskEnd = True
                m_ProgressTimer.Dispose()

            End If

            Me.Invoke(New CallDelegate(AddressOf Me.endReLoad))

        End Sub

        ''' <summary>
        ''' Same sequence for writing, finishing with endWrite; here the whole sequence is inside a
        ''' Try.
        ''' </summary>
        Private Sub startByTimerWrite(ByVal sender As Object)
            Try
                m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)

                myThread = New Thread(AddressOf Me.MfpWrite_Worker)
                'write start
                myThread.Start()
                'timer start
                m_ProgressTimer = New Threading.Timer(AddressOf Me.progressByTimer, Nothing, 300, m_TimerInterVal)

                'wait write end
                myThread.Join()

                'timer end

                If Not myTaskEnd Then
                    myTaskEnd = True
                    m_ProgressTimer.Dispose()

                End If

                Me.Invoke(New CallDelegate(AddressOf Me.endWrite))
            Catch ex As Exception
            End Try
        End Sub


        ''' <summary>
        ''' Stops a pending start timer, restores the UI and records a cancelled access with status
        ''' 66 and the load-error description.
        ''' </summary>
        Private Sub btnCancel_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel_AcsD.Click
            m_StartTimer.Change(Threading.Timeout.Infinite, Threading.Timeout.Infinite)

            btnCancel_AcsD.Enabled = False
            btnCancel_AcsD.Visible = False

            m_ErrorLevel = Nothing

            ' With no parameter data yet, myCancelEnd is set so progressByTimer returns early;
            ' otherwise the load button is re-enabled.
            If m_ParameterInfo Is Nothing Then
                myCancelEnd = True
            Else
                btnLoad_AcsD.Enabled = True
            End If


            ' Hiding the bar also ends a worker's 30-second fill loop, which exits when the bar is
            ' not visible.
            prgSequence.Visible = False

            SetLock(True)

            CanClose = True

            m_Discription1 = CResource.GetResource("Message_LoadError", "", "")
            m_ErrorLevel = DEF_LASTERRORLEVEL_ERROR
            myAccessStatus = 66

            ' Setting myTaskEnd makes the next progress tick stop the timer and end the worker
            ' thread.
            If Not myTaskEnd Then
                myTaskEnd = True
            End If

        End Sub


        ''' <summary>
        ''' Invoked by each worker before device access so no menu can start another load, write,
        ''' import or edit while it runs.
        ''' </summary>
        Private Sub setMenuDisable()
            mnuLoadFromDevice.Enabled = False
            mnuWriteToDevice.Enabled = False

            mnuFileImport.Enabled = False
            mnuFileExport.Enabled = False
            mnuFileClose.Enabled = False

            mnuEditAdd.Enabled = False
            mnuEditModify.Enabled = False
            mnuEditRemove.Enabled = False
            mnuListColumnSetting.Enabled = False
            mnuEditCopy.Enabled = False
            mnuEditPaste.Enabled = False
            mnuEditSearch.Enabled = False
            mnuEditSetDefault.Enabled = False

            mnuSettingLimit.Enabled = False
            mnuClearCounter.Enabled = False

            mnuAuthSetting.Enabled = False
            mnuAbbrSetting.Enabled = False
            mnuAuthRestore.Enabled = False

            mnuFileExportAll.Enabled = False
            mnuFileImportFromFileAll.Enabled = False

        End Sub


#End Region 'Start Function

        ''' <summary>
        ''' Enables or disables the whole main panel in one call.
        ''' </summary>
        Private Sub SetLock(ByVal isEnable As Boolean)

            pnlMain.Enabled = isEnable

        End Sub


        ''' <summary>
        ''' Builds one Hashtable per authentication user and passes the list to WriteFileController.
        ''' Every entry has UserName, CardType, BioType, BioData and CardId; ReferLevel is added
        ''' only when the user's refer level is "On". An empty user collection gives an empty list.
        ''' </summary>
        Private Sub mnuFileExportRtua_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileExportRtua.Click

            Dim tmpWriteFileController As DRADEVIO.bt.psa.v4.Library.RTUAFileLib.Controller.WriteFileController
            Dim rtnHash As Hashtable
            Dim userAuthData As New List(Of Hashtable)

            Dim key1, key2 As String
            Dim aaa As Integer

            Dim iCount As Integer = m_DeviceInfo.DeviceData.Authentication.UserCollection.Count
            For aaa = 0 To iCount - 1

                rtnHash = New Hashtable()

                rtnHash.Add("UserName", m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).AuthUserSetting.UserName)

                rtnHash.Add("CardType", m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).UserAuthData.CardType)

                rtnHash.Add("BioType", m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).UserAuthData.BiometricAuthDeviceType)

                If m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).AuthUserSetting.ReferLicence.ReferLevelSetting.EnableReferLevel.ToString = "On" Then
                    rtnHash.Add("ReferLevel", m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).AuthUserSetting.ReferLicence.ReferLevelSetting.ReferLevel)
                End If

                key1 = m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).UserAuthData.AuthDataType.ToString

                key2 = m_DeviceInfo.DeviceData.Authentication.UserCollection(aaa).UserAuthData.AuthData

                ' Biometric users put their auth data in BioData and leave CardId empty; all
                ' others do the reverse.
                If key1 = "Biometric" Then

                    rtnHash.Add("BioData", key2)
                    rtnHash.Add("CardId", "")

                Else

                    ' The card id is converted with getCardDataErieFormat when any of the three
                    ' device flags is set; these flags are read from DeviceDataB02, not
                    ' DeviceData.
                    If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfGeneral OrElse _
                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsFcfCampus OrElse _
                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc Then

                        key2 = getCardDataErieFormat(key2)

                    End If

                    rtnHash.Add("CardId", key2)
                    rtnHash.Add("BioData", "")

                End If

                userAuthData.Add(rtnHash)

            Next

            tmpWriteFileController = New WriteFileController(userAuthData)
            tmpWriteFileController.Execute()

        End Sub


    End Class 'FDeviceView

#End Region 'FDeviceView

End Namespace
