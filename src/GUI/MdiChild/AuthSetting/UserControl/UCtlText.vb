Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' One text value, with help text. While the control is disabled, GetData and GetValue give back
''' the value last passed to SetData, and GetText gives the no-setting message.
''' </summary>
Public Class UCtlText
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised on every TextChanged, so it fires on each keystroke and on the write that SetData
    ''' makes.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblTitle As New Label()
    Friend WithEvents txtData As New PsaInputText()
    Friend lblDetail As New TextBox()

    ''' <summary>
    ''' Set only by InitControl. GetText reads it while disabled, so InitControl must run first.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' The text from the latest SetData, returned by GetValue while the control is disabled.
    ''' </summary>
    Private myOriginalValue As String = ""

    Public Sub New()
        lblTitle.Name = "lblTitle"
        txtData.Name = "txtData"
        lblDetail.Name = "lblDetail"
        lblTitle.SetBounds(16, 12, 200, 20)
        txtData.SetBounds(220, 9, 260, 20)
        txtData.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.SetBounds(16, 48, 464, 140)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {lblTitle, txtData, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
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

    ''' <summary>初期化（入力制限、必須表示の凡例ラベル、ToolTip）</summary>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByVal enmControlType As PsaInputText.ControlType, _
                           ByVal objLabelNecessary As Control, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' The define item, input type, title label, necessity label and tooltip all go to txtData.
        ' This control keeps only the parameter info.
        txtData.InitControl(objDefineItem, enmControlType, lblTitle, objLabelNecessary, objToolTip)
    End Sub

    Public Sub SetData(ByVal _Value As String, ByVal _Enabled As Boolean)
        ' Enabled is set first, so handlers of the DataChanged raised by the text write read under
        ' the new state.
        Me.Enabled = _Enabled
        txtData.Text = _Value
        myOriginalValue = _Value
    End Sub

    Public Sub GetData(ByRef _Value As String)
        _Value = GetValue()
    End Sub

    ''' <summary>内部保存形式による出力</summary>
    Public Function GetValue() As String
        ' Unlike UCtlCombo, an enabled control has no fallback. An empty text box returns empty
        ' text.
        If Me.Enabled Then
            Return txtData.Text
        End If
        Return myOriginalValue
    End Function

    ''' <summary>表示文字列</summary>
    Public Function GetText() As String
        ' While enabled, the display text and the stored value are the same string.
        If Me.Enabled Then
            Return txtData.Text
        End If
        Return myParameterInfo.GetNoSettingMessage
    End Function

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
