Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' The public user function switch, with help text. While the control is disabled, DataCheck,
''' GetData and GetValue give back the value last passed to SetData.
''' </summary>
Public Class UCtUCtlPublicFunc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised on every change of the check box, including changes made by SetData when the value
    ''' differs.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As New CheckBox()
    ''' <summary>
    ''' A read-only, borderless text box in the control colour, used in place of a label for the
    ''' multiline help text.
    ''' </summary>
    Friend lblDetail As New TextBox()

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' The value from the last SetData. It is returned while the control is disabled, so a check
    ''' state set while disabled is not reported.
    ''' </summary>
    Private myOriginalCheck As Boolean

    Public Sub New()
        chkData_Acs.Name = "chkData_Acs"
        lblDetail.Name = "lblDetail"
        chkData_Acs.SetBounds(16, 9, 464, 20)
        chkData_Acs.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.SetBounds(16, 48, 464, 140)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {chkData_Acs, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal value As String)
            chkData_Acs.Text = value
        End Set
    End Property

    ''' <summary>説明文</summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

    ''' <summary>チェック状態</summary>
    Public ReadOnly Property DataCheck() As Boolean
        Get
            ' Enabled reflects the parent's state too, so disabling a container also switches this
            ' to the saved value.
            If Me.Enabled Then Return chkData_Acs.Checked
            Return myOriginalCheck
        End Get
    End Property

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        ' GetText reads this on a disabled control, so InitControl must run before that.
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(chkData_Acs, objToolTip)
    End Sub

    Public Sub SetData(ByVal _Checked As Boolean)
        ' Checked is set before the saved value, so a DataChanged handler called during SetData on
        ' a disabled control still reads the previous value.
        chkData_Acs.Checked = _Checked
        myOriginalCheck = _Checked
    End Sub

    Public Sub GetData(ByRef _Checked As Boolean)
        _Checked = DataCheck
    End Sub

    ''' <summary>内部保存形式による出力</summary>
    Public Function GetValue() As String
        ' CStr of a Boolean gives "True" or "False".
        Return CStr(DataCheck)
    End Function

    ''' <summary>表示文字列</summary>
    Public Function GetText(ByVal _CheckedValue As String, ByVal _UnCheckedValue As String) As String
        ' Unlike DataCheck, a disabled control shows the no-setting message rather than its saved
        ' value.
        If Not Me.Enabled Then Return myParameterInfo.GetNoSettingMessage
        If chkData_Acs.Checked Then Return _CheckedValue
        Return _UnCheckedValue
    End Function

    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
