Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' Whether the public user may log in, and which functions it may use (copy, scan, fax, box,
''' print, printer send, scan to USB, manual address input). While the control is disabled,
''' DataCheck, GetData and GetValue give back the values last passed to SetData.
''' </summary>
Public Class UCtlPublicUser
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised on a login check change at once. For a function tick it is raised after the tick is
    ''' stored, through RaiseDataChanged.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>The function list's order: the order of CreateValueList's arguments.</summary>
    Private Shared ReadOnly FUNCTION_NAMES As String() = {"ListColumn_CopyEnabled", "ListColumn_ScanEnabled", "ListColumn_FaxEnabled", "ListColumn_BoxEnabled", _
                                                         "ListColumn_PrintEnabled", "ListColumn_PrinterSendEnabled", "ListColumn_ScanToUSBSendEnabled", "ListColumn_ScanAddressManualInput"}

    Friend WithEvents chkLogin_Acs As New CheckBox()
    Friend WithEvents clbFunction As New CheckedListBox()
    Friend lblDetail As New TextBox()

    Private myParameterInfo As CParameterInfo
    Private myOriginalCheck As Boolean
    ''' <summary>
    ''' Holds the eight function flags from the latest SetData, in FUNCTION_NAMES order.
    ''' getFunctions returns this array while the control is disabled.
    ''' </summary>
    Private myOriginalFunction() As Boolean = New Boolean(7) {}
    ''' <summary>
    ''' True only while SetData ticks the list, so that ItemCheck raises no DataChanged for those
    ''' ticks.
    ''' </summary>
    Private mySetting As Boolean = False

    Public Sub New()
        chkLogin_Acs.Name = "chkLogin_Acs"
        clbFunction.Name = "clbFunction"
        lblDetail.Name = "lblDetail"
        chkLogin_Acs.SetBounds(16, 9, 464, 20)
        chkLogin_Acs.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        clbFunction.SetBounds(32, 36, 448, 100)
        ' A single click ticks an item, without first selecting it.
        clbFunction.CheckOnClick = True
        For Each strName As String In FUNCTION_NAMES
            ' The item texts come from resources, and GetText shows these same texts for the
            ' ticked functions.
            clbFunction.Items.Add(CResource.GetResource(strName, "", ""))
        Next
        lblDetail.SetBounds(16, 144, 464, 50)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {chkLogin_Acs, clbFunction, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return chkLogin_Acs.Text
        End Get
        Set(ByVal value As String)
            chkLogin_Acs.Text = value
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

    ''' <summary>パブリックユーザを許可する</summary>
    Public ReadOnly Property DataCheck() As Boolean
        Get
            ' While disabled, this gives the login flag from SetData, whatever the check box
            ' shows.
            If Me.Enabled Then Return chkLogin_Acs.Checked
            Return myOriginalCheck
        End Get
    End Property

    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' myParameterInfo is needed by GetText for all three messages, so InitControl must come
        ' before GetText.
        CCheckBox.InitControl(chkLogin_Acs, objToolTip)
    End Sub

    Public Sub SetData(ByVal objUserSetting As CAuthUserSetting, ByVal _Enabled As Boolean, ByVal blnDefaultLogin As Boolean)
        Me.Enabled = _Enabled
        myOriginalCheck = blnDefaultLogin
        With objUserSetting.FunctionLimit
            ' This order must match FUNCTION_NAMES and the indexes used in GetData.
            myOriginalFunction = New Boolean() {.IsEnableCopy, .IsEnableScan, .IsEnableFaxSend, .IsEnableBox, _
                                                .IsEnablePrint, .IsEnablePrintSend, .IsEnableScanToUsb, .IsEnableAddressManualInput}
        End With
        ' mySetting is not yet set here, so a change of this check raises DataChanged at once.
        chkLogin_Acs.Checked = blnDefaultLogin
        mySetting = True
        ' Both this array and the list hold eight entries, so index i is valid for both.
        For i As Integer = 0 To myOriginalFunction.Length - 1
            clbFunction.SetItemChecked(i, myOriginalFunction(i))
        Next
        mySetting = False
    End Sub

    Public Sub GetData(ByVal objUserSetting As CAuthUserSetting, ByRef blnDefaultLogin As Boolean)
        ' While enabled, the values are read from the list. While disabled, the stored SetData
        ' values are used.
        Dim values() As Boolean = getFunctions()
        blnDefaultLogin = DataCheck
        With objUserSetting.FunctionLimit
            ' The indexes follow FUNCTION_NAMES: 0 copy, 1 scan, 2 fax, 3 box, 4 print, 5 printer
            ' send, 6 scan to USB, 7 manual address input.
            .IsEnableCopy = values(0)
            .IsEnableScan = values(1)
            .IsEnableFaxSend = values(2)
            .IsEnableBox = values(3)
            .IsEnablePrint = values(4)
            .IsEnablePrintSend = values(5)
            .IsEnableScanToUsb = values(6)
            .IsEnableAddressManualInput = values(7)
        End With
    End Sub

    ''' <summary>比較用の値。パブリックユーザー機能が無効ならFalseのみ。</summary>
    Public Function CreateValueList(ByVal blnPublicFunc As Boolean, ByVal blnDefaultLogin As Boolean, ByVal ParamArray blnFunctions() As Boolean) As String
        ' For example, with blnPublicFunc False the result is "False" whatever the flags are. With
        ' True, login True and copy ticked only, it is
        ' "True,True,False,False,False,False,False,False,False".
        If Not blnPublicFunc Then Return CStr(False)
        Dim strValue As String = CStr(blnDefaultLogin)
        For Each blnValue As Boolean In blnFunctions
            strValue &= "," & CStr(blnValue)
        Next
        Return strValue
    End Function

    Public Function GetValue(ByVal blnPublicFunc As Boolean) As String
        ' The Boolean array is passed as the ParamArray itself, so the flags come after the login
        ' flag in list order.
        Return CreateValueList(blnPublicFunc, DataCheck, getFunctions())
    End Function

    ''' <summary>表示文字列：許可の有無と、許可された機能の名前</summary>
    Public Function GetText() As String
        If Not Me.Enabled Then Return myParameterInfo.GetNoSettingMessage
        ' This reads the check box directly, because the disabled case has already returned above.
        If Not chkLogin_Acs.Checked Then Return myParameterInfo.DisabledMessage
        Dim strText As String = myParameterInfo.EnabledMessage
        ' CheckedItems comes in list order. For example, with copy and print ticked the result is
        ' EnabledMessage, then the copy text, then the print text, joined by ", ".
        For Each item As Object In clbFunction.CheckedItems
            strText &= ", " & CStr(item)
        Next
        Return strText
    End Function

    Private Function getFunctions() As Boolean()
        If Not Me.Enabled Then Return myOriginalFunction
        ' The array is sized from the item count, which is eight.
        Dim values(clbFunction.Items.Count - 1) As Boolean
        For i As Integer = 0 To values.Length - 1
            values(i) = clbFunction.GetItemChecked(i)
        Next
        Return values
    End Function

    Private Sub chkLogin_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLogin_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub clbFunction_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles clbFunction.ItemCheck
        ' SetData's own ticks are not a change. A click's ItemCheck comes before the new state is
        ' stored, so the change is told once it is.
        If mySetting Then Return
        ' The event is raised with EventArgs.Empty rather than the ItemCheck arguments. One event
        ' is posted for each tick.
        Me.BeginInvoke(New EventHandler(AddressOf RaiseDataChanged), Me, EventArgs.Empty)
    End Sub

    Private Sub RaiseDataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The posted sender is ignored and this control is used as sender.
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
