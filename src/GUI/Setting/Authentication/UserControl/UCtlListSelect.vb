' Pairs a combo box of track names with an edit checkbox, so a value is edited only while ticked
' and read back with a flag saying whether it was edited. InitCombo fills the list. SetData shows
' a value and checkbox state taken from a CComboBox parameter, and GetData returns the value and
' updates that parameter. The combo is enabled whenever the checkbox is checked.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Namespace GUI.Setting.Authentication.UserControl
Public Class UCtlListSelect

#Region " Variable "

#End Region

#Region "Function"
    Public Sub New()
        MyBase.New()

        Me.InitializeComponent()
    End Sub

#End Region

#Region "Porperty"
    Public Property LabelTitle() As String
        Get
            Return Me.lblTitle_Acs.Text
        End Get
        Set(ByVal Value As String)
            Me.lblTitle_Acs.Text = Value
        End Set
    End Property

    Public Property DropDownStyle() As ComboBoxStyle
        Get
            Return Me.cmbData.DropDownStyle
        End Get
        Set(ByVal Value As ComboBoxStyle)
            Me.cmbData.DropDownStyle = Value
        End Set
    End Property
#End Region

#Region "Event"

#End Region

#Region "Public Method"

    ''' <summary>
    ''' Builds a blank first entry, then one entry per track not marked deleted, using TrackName as
    ''' both display text and value; duplicate names give duplicate entries.
    ''' </summary>
    Public Sub InitCombo(ByVal objTrackInfoCollection As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfoCollection)
        Dim objList As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItemCollection
        objList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("", ""))

        For Each objTrackinfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CTrackInfo In objTrackInfoCollection
            Dim objSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting
            objSetting = objTrackinfo.TrackSetting
            If Not objTrackinfo.IsDeleted Then
                objList.Add(New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem(objSetting.TrackName, objSetting.TrackName))
            End If
            objSetting = Nothing
        Next

        With Me.cmbData
            .BeginUpdate()
            .Items.Clear()
            ' Binding by the DisplayMember and ValueMember property names makes SelectedValue
            ' return the TrackName string; BeginUpdate and EndUpdate suppress redraws during the
            ' swap.
            .DataSource = objList
            .DisplayMember = "DisplayMember"
            .ValueMember = "ValueMember"
            .EndUpdate()
        End With
    End Sub

    Public Overloads Sub InitControl(ByRef objToolTip As ToolTip)
        CCheckBox.InitControl(Me.chkEdit_Acs, objToolTip)
        CComboBox.InitControl(Nothing, Me.cmbData, Me.lblTitle_Acs, objToolTip)
    End Sub

    ''' <summary>
    ''' When objComboBox.Equals is True the value is shown, the combo enabled and the checkbox
    ''' ticked and hidden; otherwise the combo is blanked and disabled and the checkbox shown
    ''' unticked.
    ''' </summary>
    Public Overloads Sub SetData(ByVal strData As String, _
                                 ByVal objComboBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CComboBox)

        If objComboBox.Equals = True Then
            With cmbData
                .SelectedValue = strData
                ' A value absent from the list leaves SelectedValue Nothing, so it is put in as
                ' typed text instead.
                If .SelectedValue Is Nothing Then
                    .Text = strData
                End If
                .Enabled = True
            End With

            With chkEdit_Acs
                .CheckState = CheckState.Checked
                .Visible = False
            End With
        Else
            With cmbData
                .SelectedValue = ""
                If .SelectedValue Is Nothing Then
                    .Text = ""
                End If
                .Enabled = False
            End With

            With chkEdit_Acs
                .CheckState = CheckState.Unchecked
                .Visible = True
            End With
        End If
    End Sub

    ''' <summary>
    ''' Falls back to Text when no list item is selected, such as a typed name absent from the list.
    ''' With the checkbox clear the result is an empty string, Equals is False and CheckState is
    ''' left as it was.
    ''' </summary>
    Public Overloads Sub GetData(ByRef strData As String, ByRef objComboBox As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.Setting.Authentication.Parameter.CComboBox)
        If Me.chkEdit_Acs.Checked = True Then
            With Me.cmbData
                strData = .SelectedValue
                If strData Is Nothing Then
                    strData = .Text
                End If
            End With
            objComboBox.Equals = True
            objComboBox.CheckState = CheckState.Checked
        Else
            strData = ""
            objComboBox.Equals = False
        End If
    End Sub
#End Region

#Region "Private Method"

    ''' <summary>
    ''' Only the combo follows the checkbox here; the checkbox's visibility is set solely in
    ''' SetData.
    ''' </summary>
    Private Sub chkEdit_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEdit_Acs.CheckedChanged
        Me.cmbData.Enabled = chkEdit_Acs.Checked
    End Sub
#End Region

End Class
End Namespace
