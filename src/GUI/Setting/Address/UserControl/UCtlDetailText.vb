Namespace GUI.Setting.Address.UserControl
''' <summary>
''' One text field with its caption and help text; DataChanged is raised on every edit.
''' </summary>
Public Class UCtlDetailText

#Region "プロパティ"
    ''' <summary>
    ''' DataChanged is raised on every TextChanged of txtData, including text set from code.
    ''' </summary>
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

    ''' <summary>
    ''' GetText and GetValue both return the raw text. This control has no separate display form and
    ''' no fallback text.
    ''' </summary>
    Public Function GetText() As String
        Return txtData.Text
    End Function

    Public Function GetValue() As String
        Return txtData.Text
    End Function
#End Region

#Region "イベント処理"
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
        ' Me is passed as sender, so listeners get this control rather than the inner text box.
        RaiseEvent DataChanged(Me, e)
    End Sub
#End Region

End Class
End Namespace
