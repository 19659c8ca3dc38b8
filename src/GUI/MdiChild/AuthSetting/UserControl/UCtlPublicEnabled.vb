Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AuthSetting.UserControl
''' <summary>
''' The public user's output permissions: colour print, black-and-white print and colour send, one
''' list each (InitCombo names them "ColorPrint", "BwPrint", "ColorSend"). While the control is
''' disabled, GetData and GetValue give back the values last passed to SetData.
''' </summary>
Public Class UCtlPublicEnabled
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' One event covers all three lists, with this control as sender. It fires also for selections
    ''' that SetData makes.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Friend lblEnablePrint As New Label()
    Friend lblColorPrint As New Label()
    Friend lblBwPrint As New Label()
    Friend lblColorSend As New Label()
    Friend WithEvents cmbColorPrint As New ComboBox()
    Friend WithEvents cmbBwPrint As New ComboBox()
    Friend WithEvents cmbColorSend As New ComboBox()
    Friend lblDetail As New TextBox()

    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' The slots are 0 for colour print, 1 for black-and-white print and 2 for colour send.
    ''' getComboValue reads them by these indexes.
    ''' </summary>
    Private myOriginalValue() As String = {"", "", ""}

    Public Sub New()
        lblEnablePrint.Name = "lblEnablePrint"
        ' These Name strings differ from the field names. Anything that looks up these controls by
        ' name must use the strings given here.
        lblColorPrint.Name = "lblSetByFuncCalor"
        lblBwPrint.Name = "lblSetByFuncMono"
        lblColorSend.Name = "lblSetBySendColor"
        cmbColorPrint.Name = "cmbColorPrint"
        cmbBwPrint.Name = "cmbBwPrint"
        cmbColorSend.Name = "cmbColorSend"
        lblDetail.Name = "lblDetail"
        lblEnablePrint.SetBounds(16, 9, 464, 20)
        ' Rows start 28 px apart: at 36, 64 and 92. Each label sits 3 px lower than its list so
        ' the texts line up, and the help text starts below the last row at 124.
        Dim y As Integer = 36
        For Each pair As Control() In New Control()() {New Control() {lblColorPrint, cmbColorPrint}, New Control() {lblBwPrint, cmbBwPrint}, New Control() {lblColorSend, cmbColorSend}}
            pair(0).SetBounds(32, y + 3, 180, 20)
            pair(1).SetBounds(220, y, 260, 20)
            ' Each list only allows picking an existing item, so its SelectedValue is a list value
            ' or Nothing.
            DirectCast(pair(1), ComboBox).DropDownStyle = ComboBoxStyle.DropDownList
            y += 28
        Next
        lblDetail.SetBounds(16, 124, 464, 70)
        lblDetail.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lblDetail.Multiline = True
        lblDetail.ReadOnly = True
        lblDetail.BorderStyle = BorderStyle.None
        lblDetail.BackColor = SystemColors.Control
        Me.Controls.AddRange(New Control() {lblEnablePrint, lblColorPrint, cmbColorPrint, lblBwPrint, cmbBwPrint, lblColorSend, cmbColorSend, lblDetail})
        Me.Size = New Size(496, 204)
    End Sub

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return lblEnablePrint.Text
        End Get
        Set(ByVal value As String)
            lblEnablePrint.Text = value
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

    Public Sub InitControl(ByVal objDefineItem As CDefineItem, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' All three lists are set up with the same define item. Each one gets its own label for
        ' the tooltip.
        CComboBox.InitControl(objDefineItem, cmbColorPrint, lblColorPrint, objToolTip)
        CComboBox.InitControl(objDefineItem, cmbBwPrint, lblBwPrint, objToolTip)
        CComboBox.InitControl(objDefineItem, cmbColorSend, lblColorSend, objToolTip)
    End Sub

    ''' <summary>選択肢の設定（"ColorPrint" / "BwPrint" / "ColorSend"）</summary>
    Public Sub InitCombo(ByVal aryItemList As ArrayList, ByVal strName As String)
        ' Any name other than the three listed sets no list, and nothing reports it.
        Select Case strName
            Case "ColorPrint"
                CFormUtility.SetComboBoxItem(cmbColorPrint, aryItemList)
            Case "BwPrint"
                CFormUtility.SetComboBoxItem(cmbBwPrint, aryItemList)
            Case "ColorSend"
                CFormUtility.SetComboBoxItem(cmbColorSend, aryItemList)
        End Select
    End Sub

    Public Sub SetData(ByVal _ColorPrint As String, ByVal _BwPrint As String, ByVal _ColorSend As String, ByVal _Enabled As Boolean)
        ' Enabled is set first, and the stored values are set before the selections. As a result,
        ' getComboValue calls from the DataChanged that the selections raise fall back to the new
        ' values.
        Me.Enabled = _Enabled
        ' The order here must match the indexes passed to getComboValue.
        myOriginalValue = New String() {_ColorPrint, _BwPrint, _ColorSend}
        cmbColorPrint.SelectedValue = _ColorPrint
        cmbBwPrint.SelectedValue = _BwPrint
        cmbColorSend.SelectedValue = _ColorSend
    End Sub

    ''' <summary>
    ''' Each output falls back on its own. For example, if the control is enabled, colour print has
    ''' "1" selected and black-and-white print has nothing selected, then _BwPrint gets the stored
    ''' value.
    ''' </summary>
    Public Sub GetData(ByRef _ColorPrint As String, ByRef _BwPrint As String, ByRef _ColorSend As String)
        _ColorPrint = getComboValue(cmbColorPrint, 0)
        _BwPrint = getComboValue(cmbBwPrint, 1)
        _ColorSend = getComboValue(cmbColorSend, 2)
    End Sub

    ''' <summary>比較用の値（"色印刷,白黒印刷,色送信"）</summary>
    Public Function CreateValueList(ByVal _ColorPrint As String, ByVal _BwPrint As String, ByVal _ColorSend As String) As String
        ' For example, "1", "0" and "1" give "1,0,1". The order is the same as in SetData and
        ' GetData.
        Return _ColorPrint & "," & _BwPrint & "," & _ColorSend
    End Function

    Public Function GetValue() As String
        ' This is the comparison string for the current state, and it uses the same fallbacks as
        ' GetData.
        Return CreateValueList(getComboValue(cmbColorPrint, 0), getComboValue(cmbBwPrint, 1), getComboValue(cmbColorSend, 2))
    End Function

    ''' <summary>表示文字列</summary>
    Public Function GetText() As String
        If Not Me.Enabled Then Return myParameterInfo.GetNoSettingMessage
        ' This is built from the labels and the shown item texts, not from the values. A list with
        ' nothing selected shows nothing after its "=".
        Return lblColorPrint.Text & "=" & cmbColorPrint.Text & ", " & lblBwPrint.Text & "=" & cmbBwPrint.Text & ", " & lblColorSend.Text & "=" & cmbColorSend.Text
    End Function

    ''' <summary>
    ''' index picks the stored slot used when the control is disabled or the list has nothing
    ''' selected.
    ''' </summary>
    Private Function getComboValue(ByVal objCombo As ComboBox, ByVal index As Integer) As String
        If Me.Enabled AndAlso objCombo.SelectedValue IsNot Nothing Then Return CStr(objCombo.SelectedValue)
        Return myOriginalValue(index)
    End Function

    Private Sub cmb_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbColorPrint.SelectedValueChanged, cmbBwPrint.SelectedValueChanged, cmbColorSend.SelectedValueChanged
        RaiseEvent DataChanged(Me, e)
    End Sub
End Class
End Namespace
