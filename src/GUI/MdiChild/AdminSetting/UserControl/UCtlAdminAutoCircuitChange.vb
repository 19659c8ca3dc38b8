Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Automatic line change of the fax: the change itself, the ring of the outer telephone and its
    ''' call time. The values passed to SetData are kept, so a disabled control still reports them.
    ''' </summary>
    Public Class UCtlAdminAutoCircuitChange

#Region " イベント "
        ''' <summary>
        ''' Raised for either check box and for the call time list, all through the single handler
        ''' below.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary>
        ''' 説明用テキスト
        ''' </summary>
        Public Property [HelpText]() As String
            Set(ByVal value As String)
                Me.lblDetail.Text = value
            End Set
            Get
                Return Me.lblDetail.Text
            End Get
        End Property
#End Region

#Region " Member "
        ''' <summary>
        ''' This is set only in InitControl, and GetText and GetOnOff read it, so InitControl must
        ''' run before either.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myDispSpread As CConst.DoDispValueOnSpread
        ''' <summary>
        ''' These three values keep what SetData received; GetData and GetValue return them while
        ''' the control is disabled.
        ''' </summary>
        Private myInitAutoCircuitChange As Boolean
        Private myInitSound As Boolean
        Private myInitCallTime As String
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _AutoCircuitChange As Boolean, ByVal _Sound As Boolean, ByVal _CallTime As String)
            ' Each state change here raises DataChanged through the shared handler, so loading
            ' data also reports a change to any listener already attached.
            Me.chkAutoCircuitChange_Acs.Checked = _AutoCircuitChange
            Me.chkSound_Acs.Checked = _Sound
            ' Selection is by value within the list loaded in InitControl, so InitControl must run
            ' before SetData.
            Me.cmbCallTime.SelectedValue = _CallTime
            myInitAutoCircuitChange = _AutoCircuitChange
            myInitSound = _Sound
            myInitCallTime = _CallTime
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _AutoCircuitChange As Boolean, ByRef _Sound As Boolean, ByRef _CallTime As String)
            ' When enabled, the on-screen state is returned; when disabled, the values last given
            ' to SetData are returned.
            If Me.Enabled Then
                _AutoCircuitChange = Me.chkAutoCircuitChange_Acs.Checked
                _Sound = Me.chkSound_Acs.Checked
                _CallTime = CStr(Me.cmbCallTime.SelectedValue)
            Else
                _AutoCircuitChange = myInitAutoCircuitChange
                _Sound = myInitSound
                _CallTime = myInitCallTime
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        Public Function GetText() As String
            ' Both conditions are evaluated because Or does not short-circuit. For example,
            ' checked, unchecked and a call time shown as T give OnMessage, OffMessage and T
            ' joined by ", ".
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetOnOff(Me.chkAutoCircuitChange_Acs.Checked) & ", " & GetOnOff(Me.chkSound_Acs.Checked) & ", " & Me.cmbCallTime.Text
            End If
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function CreateValueList(ByVal _AutoCircuitChange As Boolean, ByVal _Sound As Boolean, ByVal _CallTime As String) As String
            ' CStr of a Boolean gives "True" or "False". For example, True, False and "20" give
            ' "True,False,20", with no spaces, unlike GetText.
            Return CStr(_AutoCircuitChange) & "," & CStr(_Sound) & "," & _CallTime
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            ' This follows the same enabled/disabled rule as GetData.
            If Me.Enabled Then
                Return CreateValueList(Me.chkAutoCircuitChange_Acs.Checked, Me.chkSound_Acs.Checked, CStr(Me.cmbCallTime.SelectedValue))
            End If
            Return CreateValueList(myInitAutoCircuitChange, myInitSound, myInitCallTime)
        End Function

        ''' <summary>
        ''' 初期化処理。呼出時間の選択肢は Utility.CAdmin.GetCallTimeItemList から取る
        ''' </summary>
        Public Sub InitControl(ByVal objDefineItem As CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            CCheckBox.InitControl(Me.chkAutoCircuitChange_Acs, objToolTip)
            CCheckBox.InitControl(Me.chkSound_Acs, objToolTip)
            ' The call time choices are loaded here, which is why SetData's SelectedValue lookup
            ' depends on this call.
            CFormUtility.SetComboBoxItem(Me.cmbCallTime, Utility.CAdmin.GetCallTimeItemList())
        End Sub
#End Region

#Region " 内部処理 "
        ''' <summary>
        ''' The On and Off texts come from the parameter info stored in InitControl.
        ''' </summary>
        Private Function GetOnOff(ByVal blnValue As Boolean) As String
            If blnValue Then
                Return myParameterInfo.OnMessage
            End If
            Return myParameterInfo.OffMessage
        End Function

        ''' <summary>
        ''' A single handler covers all three inputs, so listeners cannot tell which of them
        ''' changed.
        ''' </summary>
        Private Sub chkAutoCircuitChange_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles chkAutoCircuitChange_Acs.CheckedChanged, chkSound_Acs.CheckedChanged, cmbCallTime.SelectedIndexChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
