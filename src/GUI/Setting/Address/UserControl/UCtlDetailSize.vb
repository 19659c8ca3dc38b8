' A WinForms user control that edits an original paper size setting in one of three modes:
' automatic, a standard size from a list with a long- or short-edge feed direction, or custom X/Y
' dimensions. SetData fills the size list from the device and program key, chooses the mode and
' checks the matching radio button, whose CheckedChanged handler swaps the visible panel and
' raises DataChanged. GetData writes the selections back into a COriginalSize, while GetText and
' GetValue render the current state as display text or a comma-joined value string. SizeChange
' keeps the feed direction radios consistent with the selected size, enabling only the directions
' GetLefSefEnabled allows.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailSize

#Region "DECLARE"
    ''' <summary>
    ''' Each mode maps to exactly one of the Auto, Standard and Custom radio buttons through
    ''' SetEnabled.
    ''' </summary>
    Private Enum DefOriginalSize
        ModeAuto
        ModeStandard
        ModeCustom
    End Enum
#End Region

#Region "CONSTRUCTOR"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Call myInit()
    End Sub
#End Region

#Region "EVENT"
    ''' <summary>
    ''' Raised with this control as sender when the mode, size, direction or a dimension changes,
    ''' including changes made while SetData loads values.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object)
#End Region

#Region "VARIABLE"
    'Original Paper Size
    Private mySizeArray As ArrayList

    'Panel Size Setting
    Private myAuto As String
    Private myStandard As String
    Private myCustom As String

    'Feed Direction
    Private mySEF As String
    Private myLEF As String

    'New Del start DataObjectV511s.COriginalSize  
    Private myOriginalSize As COriginalSize
    ''' <summary>
    ''' Kept from SetData so InitList can ask for the paper size items that apply to this device and
    ''' program key.
    ''' </summary>
    Private myDeviceInfo As CDevice
    Private myProgramKey As CProgramKey
    'New Del end DataObjectV511s.COriginalSize 
#End Region

#Region "METHOD"
    'Initialize
    Private Sub myInit()

        ' Both panels fill the same area; PanelChange shows at most one of them at a time, so they
        ' overlap instead of stacking.
        pnlStandard.Dock = DockStyle.Fill
        pnlCustom.Dock = DockStyle.Fill

        ' The localized mode labels are read once here and used only to build the text returned by
        ' GetText.
        myAuto = Library.CResource.GetResource("PaperSizeSettingAuto", "", "")
        myStandard = Library.CResource.GetResource("PaperSizeSettingStandard", "", "")
        myCustom = Library.CResource.GetResource("PaperSizeSettingCustom", "", "")

        mySEF = Library.CResource.GetResource("PaperFeedDirectionSEF", "", "")
        myLEF = Library.CResource.GetResource("PaperFeedDirectionLEF", "", "")
    End Sub

    ''' <summary>
    ''' Loads a setting into the controls. InitList must run before the list selection is assigned.
    ''' Auto and Standard modes reset both dimensions to "30" so the custom panel starts from
    ''' defaults, while Custom mode restores the saved X and Y.
    ''' </summary>
    Public Sub SetData(ByVal objOriginalSize As COriginalSize, ByVal objDeviceInfo As CDevice, ByVal objProgramKey As CProgramKey)

        Me.myOriginalSize = objOriginalSize
        Me.myDeviceInfo = objDeviceInfo
        Me.myProgramKey = objProgramKey
        Dim objModeSize As DefOriginalSize

        Call InitList()

        With objOriginalSize
            If .IsAutoInfo Then
                ctlXSize.SetData("30")
                ctlYSize.SetData("30")
                objModeSize = DefOriginalSize.ModeAuto
            Else
                Select Case (.SizeCode)
                    Case "Custom"
                        ctlXSize.SetData(.Dimension.X)
                        ctlYSize.SetData(.Dimension.Y)
                        objModeSize = DefOriginalSize.ModeCustom

                    Case Else
                        ' The selection only takes effect if SizeCode matches a ValueMember of one
                        ' of the items that InitList just bound.
                        lstSize.SelectedValue = .SizeCode

                        ' The stored direction is applied before SizeChange so that SizeChange can
                        ' override it when the size allows only one direction; for "A3", Lef is
                        ' disabled, so Sef ends up checked.
                        Select Case .FeedDirection
                            Case "Lef"
                                rdoLef_Acs.Checked = True
                            Case "Sef"
                                rdoSef_Acs.Checked = True
                        End Select
                        SizeChange()

                        ctlXSize.SetData("30")
                        ctlYSize.SetData("30")
                        objModeSize = DefOriginalSize.ModeStandard

                End Select
            End If
        End With
        ' Checking a radio here fires its CheckedChanged handler, which updates panel visibility
        ' and raises DataChanged; if that radio was already checked, no event fires.
        Call SetEnabled(objModeSize)
        '<3.2001056><2010.05.07><S2008-045-A> ADD BEGIN
        AddHandler lstSize.SelectedValueChanged, AddressOf lstSize_SelectedValueChanged
        '<3.2001056><2010.05.07><S2008-045-A> ADD END
    End Sub


    'New Del start DataObjectV511s.COriginalSize 
    ''' <summary>
    ''' Get Data
    ''' </summary>
    ''' <param name="objOriginalSize"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef objOriginalSize As COriginalSize)
        ' IsAutoInfo is always written. SizeCode, FeedDirection and the dimensions are written
        ' only outside Auto mode, so in Auto the object keeps its earlier values. Custom mode
        ' leaves FeedDirection untouched. Any state other than Lef checked is stored as "Sef",
        ' including when neither direction is checked.
        With objOriginalSize
            .IsAutoInfo = rdoAuto_Acs.Checked

            If Not rdoAuto_Acs.Checked Then
                If rdoStandard_Acs.Checked Then
                    .SizeCode = lstSize.SelectedValue
                    If rdoLef_Acs.Checked Then
                        .FeedDirection = "Lef"
                    Else
                        .FeedDirection = "Sef"
                    End If
                Else
                    .SizeCode = "Custom"
                    ctlXSize.GetData(.Dimension.X)
                    ctlYSize.GetData(.Dimension.Y)
                End If
            End If

        End With

    End Sub
    'New Del end DataObjectV511s.COriginalSize 

    Private Sub SetEnabled(ByVal objSizeMode As DefOriginalSize)
        ' Sets exactly one radio and clears the other two, so the control always ends up in a
        ' single mode.
        Select Case objSizeMode
            Case DefOriginalSize.ModeAuto
                rdoAuto_Acs.Checked = True
                rdoStandard_Acs.Checked = False
                rdoCustom_Acs.Checked = False

            Case DefOriginalSize.ModeStandard
                rdoAuto_Acs.Checked = False
                rdoStandard_Acs.Checked = True
                rdoCustom_Acs.Checked = False

            Case DefOriginalSize.ModeCustom
                rdoAuto_Acs.Checked = False
                rdoStandard_Acs.Checked = False
                rdoCustom_Acs.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' With Auto checked, both panels are hidden.
    ''' </summary>
    Private Sub PanelChange()
        pnlStandard.Visible = rdoStandard_Acs.Checked
        pnlCustom.Visible = rdoCustom_Acs.Checked
    End Sub

    ''' <summary>
    ''' Returns the localized direction label rather than the stored code, with Sef taking
    ''' precedence and an empty string when neither is checked.
    ''' </summary>
    Private Function GetFeedDerectionSelected() As String

        If rdoSef_Acs.Checked Then
            Return mySEF
        ElseIf rdoLef_Acs.Checked Then
            Return myLEF
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Builds the summary text. Standard mode gives the standard label followed by " ( " and the
    ''' list's display text and " )"; Custom mode gives the custom label with both dimension texts
    ''' in parentheses, separated by ", ".
    ''' </summary>
    Public Function GetText() As String
        Dim strList As String = ""

        If rdoAuto_Acs.Checked Then
            Return myAuto
        ElseIf rdoStandard_Acs.Checked Then
            strList = myStandard & " ( " & lstSize.Text & " )"
            Return strList
        ElseIf rdoCustom_Acs.Checked Then
            strList = myCustom & " ( " & ctlXSize.GetText & ", " _
                    & ctlYSize.GetText & " )"
            Return strList
        Else
            Return ""
        End If
    End Function


    'chg start DataObjectV40.OriginalSize
    'New Del start DataObjectV511s.COriginalSize 
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _SizeCode As String, _
                                    ByVal _FeedDirection As String, ByVal _X As String, _
                                    ByVal _Y As String) As String
        If _Checked Then
            ' When _Checked is True, the Boolean is converted implicitly, so the result is "True"
            ' and all the other arguments are ignored.
            Return _Checked
        Else

            If _SizeCode <> "Custom" Then
                Return _SizeCode & "," & _FeedDirection
            Else
                'Custom
                Dim strList(4) As String
                strList(0) = _SizeCode
                strList(1) = ","
                ' Each dimension is parsed with CDbl and reformatted using the current culture, so
                ' trailing zeros disappear ("210.50" becomes "210.5"); a non-numeric result makes
                ' CDbl throw.
                strList(2) = CDbl(ctlXSize.CreateValueList(_X)).ToString
                strList(3) = ","
                strList(4) = CDbl(ctlYSize.CreateValueList(_Y)).ToString

                Return String.Concat(strList)
            End If
        End If
    End Function

    'Creates the Derection selected value.
    '<returns>Value as a String(SEF, LEF, Empty)</returns>
    Private Function DerectionSelectedValue() As String

        ' Returns the codes stored in the data object ("Sef"/"Lef"), unlike
        ' GetFeedDerectionSelected, which returns display labels.
        If rdoSef_Acs.Checked Then
            Return "Sef"
        ElseIf rdoLef_Acs.Checked Then
            Return "Lef"
        Else
            Return ""
        End If
    End Function

    'Gets the Value.
    '<returns>Value as String(AUTO/SizeCode,FeedDirection/ Custom,Feed Direction,Dimention X,Dimention Y)</returns>
    Public Function GetValue() As String

        Dim strSizeCode As String
        ' In Auto mode the list value is still read, but CreateValueList discards it because the
        ' Auto flag is passed as True.
        If rdoCustom_Acs.Checked Then
            strSizeCode = "Custom"
        Else
            strSizeCode = lstSize.SelectedValue
        End If

        Return CreateValueList(rdoAuto_Acs.Checked, strSizeCode, _
                               DerectionSelectedValue, ctlXSize.GetValue, _
                               ctlYSize.GetValue)
    End Function
    'chg end DataObjectV40.OriginalSize
    'chg end DataObjectV511s.COriginalSize 
#End Region

#Region "PRIVATE CONTROL"
    Private Sub InitList()
        With Me.lstSize
            ' Rebinding the DataSource on every SetData call replaces the previous items; the
            ' items must expose properties named DisplayMember and ValueMember.
            .DataSource = Utility.CProgramKey.GetPaperSizeItemList(Me.myDeviceInfo, Me.myProgramKey)
            .DisplayMember = "DisplayMember"
            .ValueMember = "ValueMember"
        End With
    End Sub

    ''' <summary>
    ''' A radio raises CheckedChanged both when it is checked and when it is unchecked, so one mode
    ''' switch can raise DataChanged more than once.
    ''' </summary>
    Private Sub rdoAuto_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoAuto_Acs.CheckedChanged
        Call PanelChange()

        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub rdoStandard_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoStandard_Acs.CheckedChanged
        Call PanelChange()
        ' Entering Standard mode reapplies the direction restrictions for whatever size is
        ' currently selected.
        Call SizeChange()

        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub rdoCustom_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoCustom_Acs.CheckedChanged
        Call PanelChange()

        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' The handler detaches itself while SizeChange runs so that list changes during it cannot
    ''' re-enter, then reattaches before notifying listeners.
    ''' </summary>
    Private Sub lstSize_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        '<3.2001056><2010.05.07><S2008-045-A> ADD BEGIN
        RemoveHandler lstSize.SelectedValueChanged, AddressOf lstSize_SelectedValueChanged
        '<3.2001056><2010.05.07><S2008-045-A> ADD END

        SizeChange()

        '<3.2001056><2010.05.07><S2008-045-A> ADD BEGIN
        AddHandler lstSize.SelectedValueChanged, AddressOf lstSize_SelectedValueChanged
        '<3.2001056><2010.05.07><S2008-045-A> ADD END

        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' Feed direction changes made by the user notify listeners; SizeChange detaches this handler
    ''' and the Sef handler while it forces a direction, so forced changes stay silent.
    ''' </summary>
    Private Sub rdoLef_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoLef_Acs.CheckedChanged
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub rdoSef_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSef_Acs.CheckedChanged
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub ctlXSize_DataChanged(ByVal sender As Object) Handles ctlXSize.DataChanged
        RaiseEvent DataChanged(Me)
    End Sub

    Private Sub ctlYSize_DataChanged(ByVal sender As Object) Handles ctlYSize.DataChanged
        RaiseEvent DataChanged(Me)
    End Sub

    ''' <summary>
    ''' Enables the direction radios allowed for the selected size and forces the only allowed one
    ''' to be checked. For "A3", Lef is disabled and Sef is checked. For unlisted codes, or when
    ''' nothing is selected, both stay enabled and the current choice is kept. Callers raise
    ''' DataChanged themselves.
    ''' </summary>
    Private Sub SizeChange()
        Dim blnLefEnabled As Boolean
        Dim blnSefEnabled As Boolean
        GetLefSefEnabled(lstSize.SelectedValue, blnLefEnabled, blnSefEnabled)

        RemoveHandler rdoLef_Acs.CheckedChanged, AddressOf rdoLef_Acs_CheckedChanged
        RemoveHandler rdoSef_Acs.CheckedChanged, AddressOf rdoSef_Acs_CheckedChanged

        rdoLef_Acs.Enabled = blnLefEnabled
        rdoSef_Acs.Enabled = blnSefEnabled

        ' GetLefSefEnabled never disables both directions together, so at most one of these two
        ' branches applies.
        If rdoLef_Acs.Enabled AndAlso Not rdoSef_Acs.Enabled Then
            rdoLef_Acs.Checked = True
            rdoSef_Acs.Checked = False
        End If
        If rdoSef_Acs.Enabled AndAlso Not rdoLef_Acs.Enabled Then
            rdoLef_Acs.Checked = False
            rdoSef_Acs.Checked = True
        End If

        AddHandler rdoLef_Acs.CheckedChanged, AddressOf rdoLef_Acs_CheckedChanged
        AddHandler rdoSef_Acs.CheckedChanged, AddressOf rdoSef_Acs_CheckedChanged

    End Sub
#End Region

#Region "Public Method"
    ''' <summary>
    ''' Configures the X and Y dimension sub-controls with the define item's Dimension2 entries,
    ''' resource keys, detail label texts, unit and numeric types, and the program key's send group.
    ''' It then sets the unit label to mm for metric and to inch for any other unit type.
    ''' </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Address.Parameter.ProgramKey.COriginalSize, _
                                                ByVal enmUnitType As DataObjectV511s.Device.Common.CEnumDefine.UnitType, _
                                                ByVal enmNumericType As DataObjectV511s.Device.Common.CEnumDefine.NumericType, _
                                                ByVal _ProgramKey As DataObjectV511s.Device.Address.CProgramKey)
        Dim _strResource As String
        Dim _SendGroup As DataObjectV511s.Device.Common.CEnumDefine.SendGroupType
        _SendGroup = _ProgramKey.WhatIsMySendGroup
        ctlXSize.InitControl(objDefineItem.Dimension2.X, _
                             "PaperFeedDimensionY", _
                             enmUnitType, _
                             lblXDetail.Text, _
                             enmNumericType, _
                             _SendGroup)
        ctlYSize.InitControl(objDefineItem.Dimension2.Y, _
                             "PaperFeedDimensionX", _
                             enmUnitType, _
                             lblYDetail.Text, _
                             enmNumericType, _
                             _SendGroup)

        _strResource = ".GUI.Setting.Address.ProgramKey.Detail.FScanSetting.pnlMain.pnlSetting.ctlSize.pnlCustom.lblDetailCustom."
        Select Case enmUnitType
            Case DataObjectV511s.Device.Common.CEnumDefine.UnitType.UnitTypeMetric
                lblDetailCustom.Text = Library.CResource.GetResource(_strResource & "mm", "", "")
            Case Else
                lblDetailCustom.Text = Library.CResource.GetResource(_strResource & "inch", "", "")
        End Select
        ' A colon is appended only when the text does not already end with one, so calling this
        ' again does not add a second colon.
        If lblYFloat_Acs.Text.Substring(lblYFloat_Acs.Text.Length - 1, 1) <> ":" Then lblYFloat_Acs.Text = lblYFloat_Acs.Text & ":"
        If lblXFloat_Acs.Text.Substring(lblXFloat_Acs.Text.Length - 1, 1) <> ":" Then lblXFloat_Acs.Text = lblXFloat_Acs.Text & ":"
    End Sub
    ''' <summary>
    ''' Focuses the control tied to the first entry in the shared validator error list; other
    ''' entries are ignored, the list must not be empty, and codes not handled below leave focus
    ''' unchanged.
    ''' </summary>
    Public Sub SetFocusErrorControl()
        Select Case CType(Define.Validater.ErrorLists.Item(0), Define.ErrorListItem).ErrorItem_PROGRAM_KEY
            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_AutoInfo
                Me.pnlHeader.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_SizeCode
                Me.lstSize.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_X
                Me.ctlXSize.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_Y
                Me.ctlYSize.Focus()

            Case Define.Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_FeedDirection
                Me.grpOrientation.Focus()

        End Select
    End Sub
#End Region

#Region "Lef/Sef Function"
    ''' <summary>
    ''' Both directions start enabled, and each listed size code turns off Lef only; Sef is never
    ''' disabled here. For example, "In11x17" allows only Sef, while "A4" falls to Case Else and
    ''' allows both.
    ''' </summary>
    Private Sub GetLefSefEnabled(ByVal strSizeCode As String, ByRef blnLefEnabled As Boolean, ByRef blnSefEnabled As Boolean)
        blnLefEnabled = True
        blnSefEnabled = True
        Select Case strSizeCode
            Case "A3"
                blnLefEnabled = False
            Case "B4"
                blnLefEnabled = False
            Case "B6"
                blnLefEnabled = False
            Case "A6"
                blnLefEnabled = False
            Case "In11x17"
                blnLefEnabled = False
            Case "In8_1_2x14"
                blnLefEnabled = False
            Case "8K_3"
                blnLefEnabled = False
            Case "Fls1"
                blnLefEnabled = False
            Case "Fls2"
                blnLefEnabled = False
            Case "Fls3"
                blnLefEnabled = False
            Case "Fls4"
                blnLefEnabled = False
            Case "Fls5"
                blnLefEnabled = False
            Case "Fls6"
                blnLefEnabled = False
            Case Else
                'Lef/Sef are enable just for general sizes 
        End Select
    End Sub
#End Region

End Class
End Namespace
