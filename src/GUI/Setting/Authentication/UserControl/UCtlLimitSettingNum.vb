' Wraps a UCtlLimitSetting box (ctlBox) behind an edit checkbox so a box-count limit can be shown
' and collected for either a track setting or an auth user setting, through paired overloads for
' each type. InitControl gives ctlBox a define item whose minimum is the current box count.
' SetData loads the current limit and decides whether the edit checkbox is shown. GetData writes
' the limit back only while that checkbox is ticked, and ctlBox stays enabled exactly while it is
' Checked.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl
Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlLimitSettingNum

#Region " Variable "

#End Region

#Region "Function"
    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()
        Me.myInit()
    End Sub

    ''' <summary>
    ''' Hides ctlBox's name and counter-value labels; the caption for this control is lblMaxValue,
    ''' reached through LabelLimitSetting.
    ''' </summary>
    Private Sub myInit()
        Me.ctlBox.lblCounterValue.Visible = False
        Me.ctlBox.lblName.Visible = False
        Me.ctlBox.lblCounterValue.Visible = False
    End Sub
#End Region

#Region "Porperty"
    Public Property LabelLimitSetting() As String
        Get
            Return Me.lblMaxValue.Text
        End Get
        Set(ByVal Value As String)
            Me.lblMaxValue.Text = Value
        End Set
    End Property

    Public ReadOnly Property ControlBoxSetting() As UCtlLimitSetting
        Get
            Return ctlBox
        End Get
    End Property
#End Region

#Region "Event"

#End Region

#Region "Public Method"
    ''' <summary>
    ''' Passes the track's on/off flag and limit, a fixed "0", the shared BoxLimit and the box count
    ''' as text to ctlBox. When objBoxLimitSetting.Equals is True the edit checkbox is forced
    ''' Checked and hidden, so the box is always editable; otherwise it is shown Unchecked and must
    ''' be ticked before the limit can change.
    ''' </summary>
    Public Overloads Sub SetData(ByVal objTrackSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, _
                                ByVal objTrackSettingOriginal As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, _
                                ByVal objBoxLimitSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CBoxLimitSetting, _
                                ByVal intBoxCount As Integer)
        ' 表示する
        ctlBox.SetData(objTrackSetting.BoxNumberLimit.IsLimitOn, objTrackSetting.BoxNumberLimit.Limit, "0", objBoxLimitSetting.BoxLimit, True, intBoxCount.ToString, True)

        If objBoxLimitSetting.Equals = True Then

            With chkEdit_Acs
                .CheckState = CheckState.Checked
                .Visible = False
            End With
        Else
            With chkEdit_Acs
                .CheckState = CheckState.Unchecked
                .Visible = True
            End With
        End If

        ' Setting CheckState raises CheckedChanged only when Checked really changes, so without
        ' this call ctlBox.Enabled could stay stale when the checkbox was already in the target
        ' state.
        SetEnabled()
    End Sub

    ''' <summary>
    ''' Same flow as the track overload, reading BoxNumberLimit from an auth user setting.
    ''' </summary>
    Public Overloads Sub SetData(ByVal objUserSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, _
                               ByVal objUserSettingOriginal As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, _
                               ByVal objBoxLimitSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CBoxLimitSetting, _
                               ByVal intBoxCount As Integer)
        ' 表示する
        ctlBox.SetData(objUserSetting.BoxNumberLimit.IsLimitOn, objUserSetting.BoxNumberLimit.Limit, "0", objBoxLimitSetting.BoxLimit, True, intBoxCount.ToString, True)

        If objBoxLimitSetting.Equals = True Then

            With chkEdit_Acs
                .CheckState = CheckState.Checked
                .Visible = False
            End With
        Else
            With chkEdit_Acs
                .CheckState = CheckState.Unchecked
                .Visible = True
            End With
        End If

        SetEnabled()
    End Sub

    ''' <summary>
    ''' When the edit box is Checked, IsLimitOn, Limit and BoxLimit are handed to ctlBox.GetData and
    ''' ExecuteBoxLimitSetting becomes True. When it is Unchecked, IsLimitOn and
    ''' ExecuteBoxLimitSetting are forced False and Limit keeps its old value.
    ''' </summary>
    Public Overloads Sub GetData(ByRef objTrackSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting, _
                                 ByRef objBoxLimitSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CBoxLimitSetting)
        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            With objTrackSetting.BoxNumberLimit
                Me.ctlBox.GetData(.IsLimitOn, .Limit, objBoxLimitSetting.BoxLimit)
                objBoxLimitSetting.ExecuteBoxLimitSetting = True
            End With
        Else
            With objTrackSetting.BoxNumberLimit
                .IsLimitOn = False
            End With
            objBoxLimitSetting.ExecuteBoxLimitSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Auth-user counterpart of the track overload, with the same Checked and Unchecked branches.
    ''' </summary>
    Public Overloads Sub GetData(ByRef objUserSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting, _
                                 ByRef objBoxLimitSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CBoxLimitSetting)
        If Me.chkEdit_Acs.CheckState = CheckState.Checked Then
            With objUserSetting.BoxNumberLimit
                Me.ctlBox.GetData(.IsLimitOn, .Limit, objBoxLimitSetting.BoxLimit)
                objBoxLimitSetting.ExecuteBoxLimitSetting = True
            End With
        Else
            With objUserSetting.BoxNumberLimit
                .IsLimitOn = False
            End With
            objBoxLimitSetting.ExecuteBoxLimitSetting = False
        End If
    End Sub

    ''' <summary>
    ''' Works on the item returned by Limit.Copy, setting the box count as its minimum and that
    ''' number's digit count as its minimum length; for example, intBoxCount 25 gives Min "25" and
    ''' MinLength "2".
    ''' </summary>
    Public Overloads Sub InitControl(ByVal objDefine As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CTrackSetting, _
                                     ByVal intBoxCount As Integer, ByRef objToolTip As ToolTip)
        Dim objBoxLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        objBoxLimit = objDefine.BoxNumberLimit.Limit.Copy
        objBoxLimit.Min = intBoxCount.ToString
        objBoxLimit.MinLength = Len(intBoxCount.ToString).ToString

        Me.ctlBox.InitControl(objBoxLimit, objToolTip)

        ' Appends on every call, so a caption "Limit" becomes "Limit*:" after one call and
        ' "Limit*:*:" after two.
        Me.LabelLimitSetting = Me.LabelLimitSetting & "*:"

    End Sub

    ''' <summary>
    ''' Auth-user counterpart, taking the same minimum rules from intBoxCount.
    ''' </summary>
    Public Overloads Sub InitControl(ByVal objDefine As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Auth.CAuthUserSetting, _
                                    ByVal intBoxCount As Integer, ByRef objToolTip As ToolTip)

        Dim objBoxLimit As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter.CDefineItem
        objBoxLimit = objDefine.BoxNumberLimit.Limit.Copy
        objBoxLimit.Min = intBoxCount.ToString
        objBoxLimit.MinLength = Len(intBoxCount.ToString).ToString

        Me.ctlBox.InitControl(objBoxLimit, objToolTip)

        Me.LabelLimitSetting = Me.LabelLimitSetting & "*:"

    End Sub

#End Region

#Region "Private Method"

    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        Me.SetEnabled()
    End Sub

    ''' <summary>
    ''' Only Checked enables ctlBox; Unchecked and Indeterminate both leave blnEnable at its default
    ''' False.
    ''' </summary>
    Private Sub SetEnabled()
        Dim blnEnable As Boolean = False
        Select Case chkEdit_Acs.CheckState
            Case CheckState.Checked
                blnEnable = True
            Case CheckState.Unchecked
                blnEnable = False
        End Select

        Me.ctlBox.Enabled = blnEnable
    End Sub

    ''' <summary>
    ''' When editing is on and ctlBox's own setting checkbox is Indeterminate, IsLimitOn is
    ''' overwritten with False, replacing whatever GetData wrote if it ran first; with editing off
    ''' nothing changes.
    ''' </summary>
    Public Overloads Sub CheckIndeterminate(ByRef objTrackSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting)
        If chkEdit_Acs.CheckState = CheckState.Checked Then
            If ctlBox.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                With objTrackSetting.BoxNumberLimit
                    .IsLimitOn = False
                End With
            End If
        End If
    End Sub

    Public Overloads Sub CheckIndeterminate(ByRef objUserSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting)
        If chkEdit_Acs.CheckState = CheckState.Checked Then
            If ctlBox.chkSetting_Acs.CheckState = CheckState.Indeterminate Then
                With objUserSetting.BoxNumberLimit
                    .IsLimitOn = False
                End With
            End If
        End If
    End Sub
#End Region

End Class
End Namespace
