' A dialog that edits the text of one entry in a scan object's content setting list. The caller
' sets EditScan and EditIndex before showing it. On Load the entry's number and text are copied
' into the controls. OK rejects blank text, writes the text back into the same EditScan object,
' and runs the shared validator over the whole scan. DialogResult becomes OK only when both checks
' pass.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.SubjectContext

    Public Class FContentEdit
        Inherits System.Windows.Forms.Form

#Region " 変数 "

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV511s.CDevice
        Private myMessageBox As Library.CMessageBox

        ''' <summary>
        ''' The scan object being edited. It is read on Load and written on OK, so it must be set
        ''' before the form is shown.
        ''' </summary>
        Private myEditScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan
        ''' <summary>編集前のスキャン情報</summary>
        Private myOriginalScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan


        ''' <summary>
        ''' Index into EditScan.ContentSettingList that selects the entry shown and saved. It must
        ''' be a valid position in that list when Load and OK run.
        ''' </summary>
        Private myEditIndex As Integer

#End Region

#Region "Public Method"
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)
            InitializeComponent()
            Me.myInit(_ParameterInfo, _DeviceInfo, _DefineItem)

        End Sub

        Public Property EditScan() As DataObjectV511s.Device.AdminSetting.Permanent.CScan
            Get
                Return Me.myEditScan
            End Get

            Set(ByVal value As DataObjectV511s.Device.AdminSetting.Permanent.CScan)
                Me.myEditScan = value
            End Set
        End Property

        ''' <summary>編集前のスキャン情報を設定</summary>
        ''' <value>編集前のスキャン情報</value>
        Public WriteOnly Property OriginalScan() As DataObjectV511s.Device.AdminSetting.Permanent.CScan
            Set(ByVal value As DataObjectV511s.Device.AdminSetting.Permanent.CScan)
                Me.myOriginalScan = value
            End Set
        End Property

        ''' <summary>修正行</summary>
        ''' <value>修正行</value>
        Public WriteOnly Property EditIndex() As Integer
            Set(ByVal value As Integer)
                Me.myEditIndex = value
            End Set
        End Property

#End Region

#Region "Privete Method"
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV511s.CDevice, ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo

            ' Error messages from this dialog all carry the title taken from the parameter info.
            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

            'フォームスタイルの設定
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, Me.btnOK, Me.btnCancel, Nothing, ttlMailAddInfo, hlpMailAddInfo, Me.myParameterInfo.HelpFolderPath, True, False, True)

            'コントロールの初期化
            Me.InitControl(_DefineItem)
        End Sub
        Private Sub InitControl(ByVal _DefineItem As Define.Objects.Defines.Parameter.CDefineItem)

            'メール本文 
            Me.txtMailInfos.Text = String.Empty
            Me.txtMailInfos.ReadOnly = False

            '必須項目文言を追加
            Me.lblTitle_Acs.Text = Me.lblTitle_Acs.Text.Insert(Me.lblTitle_Acs.Text.Length - 1, "*")
        End Sub

        Private Sub ObjectToGUI()

            With Me.myEditScan
                ' Pads the entry number to at least two digits. For example, "3" shows as "03",
                ' while "12" stays "12".
                Me.lblNumber.Text = .ContentSettingList(Me.myEditIndex).ContentNo.PadLeft(2, "0"c)
                Me.txtMailInfos.Text = .ContentSettingList(Me.myEditIndex).Content
            End With

        End Sub

        ''' <summary>
        ''' Writes only the Content of the entry at myEditIndex. The change lands on the object
        ''' passed in, which here is the caller's EditScan.
        ''' </summary>
        Private Sub GUIToObject(ByRef objScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan)

            With objScan
                .ContentSettingList(Me.myEditIndex).Content = Me.txtMailInfos.Text
            End With

        End Sub

#End Region

#Region "Event"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            Dim errCode As String = ""

            ' Text that is empty or only spaces is rejected before anything is written back.
            If Trim(Me.txtMailInfos.Text) = "" Then
                Me.myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtMailInfos.Focus()
                Exit Sub
            End If

            'GUI画面から編集中のスキャン情報を取得
            Call GUIToObject(Me.myEditScan)

            'バリデーション処理
            If Not Utility.CSubjectContent.Validator(Me.myEditScan, errCode) Then
                Me.txtMailInfos.Focus()

                Me.myMessageBox.ShowErrorMsg(errCode, "")
                Exit Sub
            End If

            ' Setting DialogResult closes the dialog and returns OK to the caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Sub

        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.ObjectToGUI()
        End Sub

        Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            'Altキーが押されていなる場合にはなにもしない
            If Not e.Alt Then Exit Sub

            ' Alt+F4 is routed through the Cancel button, so a keyboard close returns Cancel.
            If e.KeyCode = Keys.F4 Then
                Me.btnCancel.PerformClick()
            End If
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            'ヘルプ呼び出し
            CFormUtility.DoShowHelp(Me, Me.hlpMailAddInfo)
        End Sub

#End Region

    End Class
End Namespace
