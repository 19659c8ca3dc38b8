Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' The public user's box number limit: on/off and the number, shown with the number of public boxes
''' in use (the lowest limit). While the control is disabled, GetData and GetValue give back the
''' values last passed to SetData.
''' </summary>
Public Class UCtlPublicBoxLimit
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised on each check toggle and on each change of the limit text, including the changes that
    ''' SetData makes by writing Checked and Text.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend WithEvents chkData_Acs As New CheckBox()
    Friend WithEvents txtLimit As New PsaInputText()
    Friend lblLoadItemCount As New Label()
    Friend lblDetail As New TextBox()

    ''' <summary>
    ''' Set by InitControl. GetText reads it when the control is disabled, so InitControl must run
    ''' first.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' The check state and the limit text from the latest SetData. GetData, GetValue and
    ''' GetDefaultValue read them.
    ''' </summary>
    Private myOriginalCheck As Boolean
    Private myOriginalLimit As String = ""

    Public Sub New()
        chkData_Acs.Name = "chkData_acs"
        txtLimit.Name = "txtLimit"
        lblLoadItemCount.Name = "lblLoadItemCount"
        lblDetail.Name = "lblDetail"
        chkData_Acs.SetBounds(16, 9, 300, 20)
        txtLimit.SetBounds(320, 9, 80, 20)
        ' The in-use count sits under the check box, indented, and is shown only; nothing reads it
        ' back.
        lblLoadItemCount.SetBounds(32, 36, 448, 20)
        lblDetail.SetBounds(16, 64, 464, 124)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {chkData_Acs, txtLimit, lblLoadItemCount, lblDetail})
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

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(chkData_Acs, objToolTip)
        ' The limit box accepts numeric input only. Nothing is passed for the define item or for
        ' the two labels.
        txtLimit.InitControl(Nothing, PsaInputText.ControlType.Numeric, Nothing, Nothing, objToolTip)
    End Sub

    ''' <summary>objBoxLimit: the user setting's BoxNumberLimit (IsLimitOn, Limit).</summary>
    Public Sub SetData(ByVal objBoxLimit As Object, ByVal intBoxInUse As Integer, ByVal _Enabled As Boolean)
        ' Enabled is set first, so DataChanged handlers fired by the writes below see the new
        ' state.
        Me.Enabled = _Enabled
        ' objBoxLimit is typed Object, so IsLimitOn and Limit are bound at run time. An object
        ' without them fails here with a run-time error.
        myOriginalCheck = objBoxLimit.IsLimitOn
        myOriginalLimit = objBoxLimit.Limit
        chkData_Acs.Checked = myOriginalCheck
        txtLimit.Text = myOriginalLimit
        ' This is set here as well because the Checked assignment above raises CheckedChanged only
        ' when the state actually changes.
        txtLimit.Enabled = myOriginalCheck
        ' The count is shown as a plain number and is not kept anywhere else.
        lblLoadItemCount.Text = CStr(intBoxInUse)
    End Sub

    ''' <summary>
    ''' Writes into the caller's object through late binding instead of returning values. While
    ''' disabled, the SetData values are written back unchanged.
    ''' </summary>
    Public Sub GetData(ByVal objBoxLimit As Object)
        If Me.Enabled Then
            objBoxLimit.IsLimitOn = chkData_Acs.Checked
            objBoxLimit.Limit = txtLimit.Text
        Else
            objBoxLimit.IsLimitOn = myOriginalCheck
            objBoxLimit.Limit = myOriginalLimit
        End If
    End Sub

    ''' <summary>比較用の値：制限ありは「有効メッセージ,上限」、なしは無効メッセージ</summary>
    Public Function GetValue(ByVal strEnabled As String, ByVal strDisabled As String) As String
        If Not Me.Enabled Then Return GetDefaultValue(strEnabled, strDisabled)
        ' For example, with the box checked, limit "10", strEnabled "On" and strDisabled "Off",
        ' this gives "On,10". Unchecked, it gives "Off" whatever the number is.
        Return createValue(chkData_Acs.Checked, txtLimit.Text, strEnabled, strDisabled)
    End Function

    Public Function GetDefaultValue(ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' Always built from the SetData values, even while enabled, so comparing it with GetValue
        ' shows whether the user changed anything.
        Return createValue(myOriginalCheck, myOriginalLimit, strEnabled, strDisabled)
    End Function

    ''' <summary>表示文字列</summary>
    Public Function GetText(ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' While enabled, the display text is the comparison value itself.
        If Not Me.Enabled Then Return myParameterInfo.GetNoSettingMessage
        Return GetValue(strEnabled, strDisabled)
    End Function

    Private Function createValue(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strEnabled As String, ByVal strDisabled As String) As String
        ' The limit text is joined as it stands, so an empty limit gives "On,".
        If blnLimitOn Then Return strEnabled & "," & strLimit
        Return strDisabled
    End Function

    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        ' This keeps the limit box usable only while the limit is on.
        txtLimit.Enabled = chkData_Acs.Checked
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtLimit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLimit.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
