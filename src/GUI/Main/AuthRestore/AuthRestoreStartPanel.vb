' Runs the opening step of a wizard that restores authentication data, letting the user choose
' whether to restore the auth counter, the reference licence and the auth device. The setting must
' be assigned through AuthRestoreSetting before Load fires, because the setter fills the radio
' buttons and Load and GetMessage dereference the stored setting. Reading the property copies the
' radio choices back into the same object. GetMessage rebuilds the warning text on load and
' whenever the reference-licence choice changes.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Main.AuthRestore
''' <summary>
''' 認証情報データリストア開始パネル
''' </summary>
Partial Public Class AuthRestoreStartPanel
    Implements IWizardPanel

#Region "定数定義"
#End Region

#Region "変数"
    ''' <summary>認証リストア設定</summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting

    ''' <summary>OnNextEventイベントハンドラ</summary>
    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent

#End Region

#Region "プロパティ"


    ''' <summary>
    ''' 認証リストア設定プロパティ
    ''' </summary>
    Public Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            ' Radio state is copied in first, so callers always get the user's latest choices
            ' rather than the values originally assigned.
            dataSetToRestoreSetting()
            Return m_AuthRestoreSetting
        End Get
        Set(ByVal value As AuthRestoreSetting)
            m_AuthRestoreSetting = value
            ' Changing rdoDoRestore here raises its CheckedChanged handler, which calls
            ' GetMessage, so the assigned setting must already carry a Device.
            dataSetToRdo()
        End Set
    End Property


    Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    '''　リストア設定の内容をラジオボタンに反映します。
    ''' </summary>
    Private Sub dataSetToRdo()
        With m_AuthRestoreSetting
            ' Both buttons of each pair are set explicitly, so exactly one in each pair ends up
            ' checked whatever the flag is.
            rdoBackup.Checked = .CanRestoreAuthCounter
            rdoZero.Checked = Not .CanRestoreAuthCounter

            rdoDoRestore.Checked = .CanRestoreReferLicence
            rdoNotRestore.Checked = Not .CanRestoreReferLicence


            rdoDoRestoreAuthDevice.Checked = .CanRestoreAuthDevice
            rdoNotRestoreAuthDevice.Checked = Not .CanRestoreAuthDevice


        End With
    End Sub


    Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property


    Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        'フォーム コントロールの初期化
        InitializeComponent()

        'コントロール初期設定
        initControl()

        ' Handlers are attached after InitializeComponent, so Checked changes made during designer
        ' setup never reach GetMessage while no setting exists.
        AddHandler Load, AddressOf AuthRestoreStartPanel_Load
        AddHandler rdoDoRestore.CheckedChanged, AddressOf rdoDoRestore_CheckedChanged
        ' Click is handled as well; rdoDoRestore_CheckedChanged also runs when rdoDoRestore
        ' becomes unchecked, so both paths store False.
        AddHandler rdoNotRestore.Click, AddressOf rdoNotRestore_Click
    End Sub
#End Region

#Region "コントロール初期設定メソッド"
    ''' <summary>
    ''' コントロール初期化メソッド
    ''' </summary>
    Private Sub initControl()
        '汎用設定変更
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub
#End Region

#Region "初期値語り制御用メソッド郡"

    Private Function GetMessage() As String
        ' A CRLF goes before every message except the first; for example, a security-level
        ' mismatch plus a licence restore gives two lines with one break between them.
        Dim msg As New Text.StringBuilder

        With m_AuthRestoreSetting
            Dim lDevice As CDevice = Nothing
            lDevice = .Device
            ' Warns when the security level in DeviceData differs from the one in DeviceDataB02.
            If Not lDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(lDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
                If 0 < msg.Length Then
                    msg.Append(vbCrLf)
                End If
                msg.Append(Library.CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_SecurityLevel", "", ""))
            End If

            If .CanRestoreReferLicence Then
                If 0 < msg.Length Then
                    msg.Append(vbCrLf)
                End If
                msg.Append(Library.CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_CanRestoreReferLicence", "", ""))
            End If

            ' 機器側がユーザー認証未対応の時にダイアログは表示しない
            If Not .EnableAuthDevice Then
                ' 何もしない
                ' 認証装置設定が競合した場合、警告を表示
            ElseIf .DeviceConflict OrElse Not .EnableAuthDevice Then
                ' Reached only when EnableAuthDevice is true and DeviceConflict is true, so a
                ' device without user authentication never gets this warning.
                If 0 < msg.Length Then
                    msg.Append(vbCrLf)
                End If
                msg.Append(Library.CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_DeviceAuthMethod", "", ""))
            End If
        End With
        ' Returns an empty string when no condition applies, which clears txtDescription.
        Return msg.ToString
    End Function
#End Region


#Region "画面とリストア設定の受け渡し"
    ''' <summary>
    ''' ラジオボタンの選択をリストア設定に反映します。
    ''' </summary>
    Private Sub dataSetToRestoreSetting()
        With m_AuthRestoreSetting
            ' Mirrors dataSetToRdo; each flag follows the first button of its pair.
            .CanRestoreAuthCounter = rdoBackup.Checked
            .CanRestoreReferLicence = rdoDoRestore.Checked
            .CanRestoreAuthDevice = rdoDoRestoreAuthDevice.Checked
        End With
    End Sub

    ''' <summary>
    ''' Shows the warnings for the current choice. The auth device can be restored only when the
    ''' device supports it and nothing conflicts.
    ''' </summary>
    Private Sub AuthRestoreStartPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A disabled group keeps its Checked state, so the getter still copies
        ' rdoDoRestoreAuthDevice into CanRestoreAuthDevice.
        grpAuthDevice.Enabled = m_AuthRestoreSetting.EnableAuthDevice AndAlso Not m_AuthRestoreSetting.DeviceConflict
        txtDescription.Text = GetMessage()
    End Sub

    ''' <summary>The reference-rights warning follows the choice.</summary>
    Private Sub rdoDoRestore_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Storing the flag before GetMessage makes the licence warning appear or vanish with the
        ' new choice.
        m_AuthRestoreSetting.CanRestoreReferLicence = rdoDoRestore.Checked
        txtDescription.Text = GetMessage()
    End Sub

    Private Sub rdoNotRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        m_AuthRestoreSetting.CanRestoreReferLicence = False
        txtDescription.Text = GetMessage()
    End Sub
#End Region

End Class
End Namespace
