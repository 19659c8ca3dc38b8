Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.SubjectContext

    ''' <summary>
    ''' Edits the title of one e-mail subject entry, chosen by EditIndex, in the scan settings held
    ''' by EditScan.
    ''' </summary>
    Public Class FSubjectEdit
        Inherits System.Windows.Forms.Form

#Region " 変数 "

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV511s.CDevice
        ''' <summary>
        ''' Titled with the parameter's message box title. It shows the required-field and
        ''' validation errors from OK.
        ''' </summary>
        Private myMessageBox As Library.CMessageBox

        ''' <summary>
        ''' This is the caller's own object, and OK edits its subject list in place. The title is
        ''' written before validation, so after a failed validation the new title is still in this
        ''' object.
        ''' </summary>
        Private myEditScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan
        ''' <summary>編集前のスキャン情報</summary>
        Private myOriginalScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan

        ''' <summary>
        ''' A zero-based index into SubjectSettingList. If it is out of range, loading the form
        ''' throws.
        ''' </summary>
        Private myEditIndex As Integer

#End Region

#Region "Public Method"
        ''' <summary>
        ''' The define item gives the subject text box its input rules, its required mark and its
        ''' label link.
        ''' </summary>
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
        Public WriteOnly Property OriginalScan() As DataObjectV511s.Device.AdminSetting.Permanent.CScan
            Set(ByVal value As DataObjectV511s.Device.AdminSetting.Permanent.CScan)
                Me.myOriginalScan = value
            End Set
        End Property

        ''' <summary>修正行</summary>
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

            ' Created once per form, so every error shown here carries the same title.
            Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

            'フォームスタイルの設定
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_400_240, Me.btnOK, Me.btnCancel, Nothing, ttlMailAddInfo, hlpMailAddInfo, Me.myParameterInfo.HelpFolderPath, True, False, True)

            '件名 (長さと必須表示は定義から)
            Me.txtMailInfo.InitControl(_DefineItem, UserComponent.PsaInputText.ControlType.Normal, Me.lblTitle_Acs, Me.lblNecessary, ttlMailAddInfo)
        End Sub

        Private Sub ObjectToGUI()
            ' EditScan and EditIndex must be set before the form loads.
            With Me.myEditScan
                ' The number is left-padded to two digits, so "3" shows as "03". A number of two
                ' or more characters shows unchanged.
                Me.lblNumber.Text = .SubjectSettingList(Me.myEditIndex).SubjectNo.PadLeft(2, "0"c)
                Me.txtMailInfo.Text = .SubjectSettingList(Me.myEditIndex).SubjectTitle
            End With
        End Sub

        ''' <summary>
        ''' Only the entry at myEditIndex changes, and only its title. The subject number and the
        ''' other entries keep their values.
        ''' </summary>
        Private Sub GUIToObject(ByRef objScan As DataObjectV511s.Device.AdminSetting.Permanent.CScan)
            ' The entry is changed in place, before validation, so the validator checks the list
            ' exactly as it would be saved.
            objScan.SubjectSettingList(Me.myEditIndex).SubjectTitle = Me.txtMailInfo.Text
        End Sub
#End Region

#Region "Event"
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Filled by the validator with a resource key when validation fails. That key is then
            ' shown as the message.
            Dim errCode As String = ""

            ' Blank or whitespace-only text is rejected before anything is written to EditScan.
            If Trim(Me.txtMailInfo.Text) = "" Then
                ' A title such as "   " trims to empty. It is rejected here, with nothing written
                ' to EditScan.
                Me.myMessageBox.ShowErrorMsg("ValidateError_Neccesary", "")
                Me.txtMailInfo.Focus()
                Exit Sub
            End If

            'GUI画面から編集中のスキャン情報を取得
            Call GUIToObject(Me.myEditScan)

            'バリデーション処理
            If Not Utility.CSubjectContent.Validator(Me.myEditScan, errCode) Then
                ' Focus returns to the text box so the user can correct the title at once.
                Me.txtMailInfo.Focus()
                Me.myMessageBox.ShowErrorMsg(errCode, "")
                Exit Sub
            End If

            ' Setting DialogResult closes the modal form. By then the title is already stored in
            ' EditScan.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Sub

        Private Sub FSubjectEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Load fills the controls from EditScan at myEditIndex, so both properties must be set
            ' before ShowDialog.
            Me.ObjectToGUI()
        End Sub

        Private Sub FSubjectEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 goes through Cancel, so the caller gets DialogResult.Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                Me.btnCancel.PerformClick()
            End If
        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help through the same provider given to SetFormStyle.
            CFormUtility.DoShowHelp(Me, Me.hlpMailAddInfo)
        End Sub
#End Region

    End Class
End Namespace
