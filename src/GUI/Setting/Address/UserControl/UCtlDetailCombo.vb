Namespace GUI.Setting.Address.UserControl
''' <summary>
''' One dropdown with its caption and help text. DataChanged is raised when the selected value
''' changes after InitCombo.
''' </summary>
Public Class UCtlDetailCombo

#Region "プロパティ"
    Public Event DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Public Property TitleText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal Text As String)
            lblTitleName_Acs.Text = Text
        End Set
    End Property

    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Text As String)
            lblDetail.Text = Text
        End Set
    End Property

    Public Sub SetData(ByVal _Value As String)
        cmbData.SelectedValue = _Value
    End Sub

    Public Sub GetData(ByRef _Value As String)
        _Value = CStr(cmbData.SelectedValue)
    End Sub

    ''' <summary>
    ''' The handler is attached after filling, so loading the items raises no DataChanged. Call
    ''' this once.
    ''' </summary>
    Public Sub InitCombo(ByVal _DataList As ArrayList)
        Library.CFormUtility.SetComboBoxItem(cmbData, _DataList)
        AddHandler cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
    End Sub

    Public Function GetText() As String
        Return cmbData.Text
    End Function

    Public Function GetValue() As String
        Return CStr(cmbData.SelectedValue)
    End Function

#End Region

#Region "イベント処理"
    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' コントロールの初期設定を行います。
    ''' </summary>
    ''' <param name="objToolTip">ツールチップオブジェクト</param>
    Public Sub InitControl(ByRef objToolTip As System.Windows.Forms.ToolTip)

        UserComponent.CComboBox.InitControl(Nothing, cmbData, lblTitleName_Acs, objToolTip)

        ' The colon is added only when missing, so repeated calls don't double it.
        If lblTitleName_Acs.Text.Length > 0 AndAlso Not lblTitleName_Acs.Text.EndsWith(":") Then
            lblTitleName_Acs.Text = lblTitleName_Acs.Text & ":"
        End If

    End Sub
#End Region

End Class
End Namespace
