' Final wizard page reporting the outcome of an authentication restore, driven entirely by the
' shared AuthRestoreSetting. Assigning that setting is what updates the screen: it decides whether
' the log button shows, may pop an error message, and replaces the result label text on failure.
' Through IWizardPanel the panel enables only the Next (complete) button. Clicking the log button
' opens the recorded log file if it exists.
Imports DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Main.AuthRestore

'設定完了パネル
Partial Public Class AuthRestoreCompletePanel
    Implements IWizardPanel

#Region "定数値定義"
    ''' <summary>
    ''' Left as Nothing until the wizard assigns AuthRestoreSetting; dataSetToBtn reads it without a
    ''' check, so it must be given a non-null object.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting

    ''' <summary>
    ''' Compared against OpenApiErrorInfo; on a match a dedicated error message is shown and the log
    ''' button is forced visible.
    ''' </summary>
    Const OverInspectLogLimit As String = "GeneralOverInspectLogLimit"
#End Region

#Region "デフォルトコンストラクタ"
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' 初期化処理はここから
        initControl()

    End Sub
#End Region


#Region "プロパティ"
    ''' <summary>認証設定のリストア設定</summary>
    Public Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            Return m_AuthRestoreSetting
        End Get
        Set(ByVal value As AuthRestoreSetting)
            ' Stored before dataSetToBtn runs, because that method reads the field rather than the
            ' incoming value.
            m_AuthRestoreSetting = value
            dataSetToBtn()
        End Set
    End Property
    ''' <summary>ボタンのコントロールにセット</summary>
    Private Sub dataSetToBtn()

        ' ボタンの表示
        With m_AuthRestoreSetting.ManagementInfo
            ' Local file management hides the log button whether or not the restore succeeded.
            If .IsLocalFileManagement Then
                'ファイル管理なのでログを残さない
                btnLog_Acs.Visible = False
            Else
                '成功したか
                If Not m_AuthRestoreSetting.EndWithSuccess Then
                    'エラー

                    ' 現在失敗することのないポーリング処理に際して動的にログ表示ボタン表示の 
                    ' 変更をするべきかどうか分からないが、アカウント配信と仕様を併せるという点と
                    ' 仕様よりログ表示をするべきだと言う点から変更した(1/8)
                    Select Case m_AuthRestoreSetting.LastErrorInfo
                        ' These control-ID and local work directory errors hide the log button.
                        ' For example, ERROR_CANT_CREATE_LOCALWORKDIR hides it, and any other
                        ' error shows it.
                        Case CSdkSequence.ESDKLIBERROR.ERROR_INVALID_HSCONTROLID, _
                            CSdkSequence.ESDKLIBERROR.ERROR_INVALID_LOCALWORKDIR, _
                            CSdkSequence.ESDKLIBERROR.ERROR_CANT_ACCESS_LOCALWORKDIR, _
                            CSdkSequence.ESDKLIBERROR.ERROR_CANT_DELETE_LOCALWORKDIR, _
                            CSdkSequence.ESDKLIBERROR.ERROR_CANT_CREATE_LOCALWORKDIR
                            btnLog_Acs.Visible = False
                        Case Else
                            btnLog_Acs.Visible = True
                    End Select

                    ' Checked after the Select, so it can override a hidden button. For example,
                    ' ERROR_INVALID_LOCALWORKDIR together with this error info ends with the
                    ' button visible. The message box opens at the moment the setting is assigned.
                    If m_AuthRestoreSetting.OpenApiErrorInfo = OverInspectLogLimit Then
                        Dim MsgBox As New CMessageBox(m_AuthRestoreSetting.MessageBoxTitle)
                        MsgBox.ShowErrorMsg("Message_OverInspectLogLimit", "")
                        btnLog_Acs.Visible = True
                    End If
                Else
                    btnLog_Acs.Visible = False
                End If
            End If
            ' Sits outside the management-mode branch, so a failure shows the write-error text
            ' even under local file management. On success the label keeps its designer text.
            If Not m_AuthRestoreSetting.EndWithSuccess Then
                lblResult_No.Text = CResource.GetResource("Message_WriteError", "", "")
            End If

        End With
    End Sub

    Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' Only Case Else exists, so this always returns the completion caption.
            Select Case True
                Case Else
                    Return CResource.GetResource("btnComplete_AcsD", "", "")
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Back and Cancel are both disabled, so the finished restore can only be closed with the
    ''' complete button.
    ''' </summary>
    Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Private Sub initControl()
        'コントロールの設定
        ' リソースへのアクセスを共通化
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub
#End Region

#Region "イベント"
    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent
#End Region

#Region "ログ表示"
    Private Sub btnLog_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLog_Acs.Click
        ' Process.Start on a file path opens it with the shell's associated program. If the file
        ' is missing, the click does nothing.
        If System.IO.File.Exists(m_AuthRestoreSetting.LogFilename) Then
            System.Diagnostics.Process.Start(m_AuthRestoreSetting.LogFilename)
        End If
    End Sub

#End Region

End Class

End Namespace
