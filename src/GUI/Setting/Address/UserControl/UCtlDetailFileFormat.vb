' A user control for choosing a file format from a combo box and an output page mode from two
' radio buttons, with a numeric page-unit box used only in per-page mode. Callers run InitControl
' and InitCombo first, then load values with SetData and read them back with GetData, GetValue or
' GetText. SetData keeps the incoming mode and page unit, so values the radios cannot show are
' handed back unchanged. Any change to the combo or the radio buttons raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DefineType
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.DefOriginal.Define.DefOriginal.Color
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.CComboBox
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent.PsaInputForm
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CResource
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library.CStringConst

Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailFileFormat
    Inherits System.Windows.Forms.UserControl

	' イベント定義
	Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

	Private myOriginalFileFormat As String
	Private myOriginalPageMode As String
	Private myParameterInfo As CParameterInfo
	Private mySendGroupType As DataObjectV511s.Device.Common.CEnumDefine.SendGroupType
	Private myPageUnit As String

    Public Sub New()
        ' この呼び出しは、 Windows フォーム デザイナに必要です。
        InitializeComponent()
    End Sub

	''' <summary>
	''' myPageUnit is assigned before OutputPageMode is set because the setter copies it into the
	''' page-unit box.
	''' </summary>
	Public Sub SetData(ByVal _FileFormat As String, ByVal _OutputPageMode As String, ByVal _PageUnit As String, ByVal _SendGroupType As DataObjectV511s.Device.Common.CEnumDefine.SendGroupType)
		myOriginalFileFormat = _FileFormat
		myOriginalPageMode = _OutputPageMode
		mySendGroupType = _SendGroupType
		myPageUnit = _PageUnit
		cmbData.SelectedValue = _FileFormat
		OutputPageMode = _OutputPageMode
		SetControlEnabled(_FileFormat)
	End Sub

	Public Sub GetData(ByRef _FileFormat As String, ByRef _OutputPageMode As String, ByRef _PageUnit As String)
		_FileFormat = CStr(cmbData.SelectedValue)
		_OutputPageMode = OutputPageMode
		' The page unit is read from the text box only in per-page mode; otherwise the value given
		' to SetData is returned untouched.
		If _OutputPageMode.Equals("PerPage") Then
			_PageUnit = txtPageUnit_Asc.Text
		Else
			_PageUnit = myPageUnit
		End If
	End Sub

	Public Sub InitCombo(ByVal _DataList As ArrayList)
		SetComboBoxItem(cmbData, _DataList)
		' The handler is attached after the items are filled, so filling the list does not raise
		' DataChanged through it.
		AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
	End Sub

	Public Function GetText() As String
		If GetEnabled(CStr(cmbData.SelectedValue)) Then
			' Yields the combo text, a comma and a space, then the display name of the page mode.
			Return cmbData.Text & ", " & myParameterInfo.GetPageFormatSettingName(OutputPageMode)
		End If
		Return cmbData.Text
	End Function

	Public Function GetValue() As String
		Return CreateValueList(CStr(cmbData.SelectedValue), OutputPageMode)
	End Function

	Public Function CreateValueList(ByVal _FileFormat As String, ByVal _OutputPageMode As String) As String
		If GetEnabled(_FileFormat) Then
			' Unlike GetText there is no space, so format X with "AllPage" gives "X,AllPage".
			Return _FileFormat & "," & _OutputPageMode
		End If
		Return _FileFormat
	End Function

	Public Sub InitControl(ByVal objDefineItem As Define.Objects.Address.CProgramKey, ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
		myParameterInfo = objParameterInfo
		GUI.UserComponent.CComboBox.InitControl(Nothing, cmbData, lblTitleName_Acs, objToolTip)
		' The label text must not be empty here, since Substring takes its last character.
		If lblTitleName_Acs.Text.Substring(lblTitleName_Acs.Text.Length - 1, 1) <> ":" Then
			lblTitleName_Acs.Text = lblTitleName_Acs.Text & ":"
		End If
		txtPageUnit_Asc.InitControl(objDefineItem.ScanConfiguration.PageUnit, GUI.UserComponent.PsaInputText.ControlType.Numeric, lblPageUnit_Asc, Nothing, objToolTip)
	End Sub

	Private Property OutputPageMode() As String
		Get
			If rdoSingle_Acs.Checked Then
				Return "PerPage"
			End If
			If rdoAll_Acs.Checked Then
				Return "AllPage"
			End If
			' With neither radio checked, the mode given to SetData is returned as is.
			Return myOriginalPageMode
		End Get
		Set(ByVal value As String)
			Select Case value
				' "SeparationPage" also checks the single-page radio, so GetData later reports it
				' as "PerPage".
				Case "PerPage", "SeparationPage"
					rdoSingle_Acs.Checked = True
					txtPageUnit_Asc.Text = myPageUnit
				Case "AllPage"
					rdoAll_Acs.Checked = True
				Case Else
					' An unknown mode clears both radios, leaving the getter to fall back to the
					' stored original.
					rdoSingle_Acs.Checked = False
					rdoAll_Acs.Checked = False
			End Select
		End Set
	End Property

	Private Function GetEnabled(ByVal strFileFormat As String) As Boolean
		' Every format counts as enabled, so text and values always include the page mode and the
		' radios stay visible.
		Return True
	End Function

	Private Sub SetControlEnabled(ByVal strFileFormat As String)
		Dim blnEnabled As Boolean = GetEnabled(strFileFormat)
		lblTitleName.Visible = blnEnabled
		rdoSingle_Acs.Visible = blnEnabled
		rdoAll_Acs.Visible = blnEnabled
	End Sub

	Private Sub rdoAll_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoAll_Acs.CheckedChanged
		RaiseEvent DataChanged(Me, e)
		' In all-pages mode the page unit cannot be edited, and its label ends in a plain colon.
		txtPageUnit_Asc.Enabled = False
		lblPageUnit_Asc.Text = GetResource("GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblPageUnit_Asc", "", "") & ":"
	End Sub

	Private Sub rdoSingle_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSingle_Acs.CheckedChanged
		RaiseEvent DataChanged(Me, e)
		txtPageUnit_Asc.Enabled = True
		' In per-page mode the label gets an extra "*" before the colon.
		lblPageUnit_Asc.Text = GetResource("GUI_Setting_Address_ProgramKey_Detail_FScanSetting_pnlMain_pnlSetting_ctlFileFormat_lblPageUnit_Asc", "", "") & "*:"
	End Sub

	Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		SetControlEnabled(CStr(cmbData.SelectedValue))
		RaiseEvent DataChanged(Me, e)
	End Sub

End Class
End Namespace
