Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Original orientation (top or left); DataChanged is raised when the choice changes.
''' </summary>
Public Class UCtlDetailOrientation

#Region "Private フィールド"
    ''' <summary>
    ''' DataChanged is raised only by the radio button that becomes checked. Moving from Top to Left
    ''' raises it once, even though both buttons fire CheckedChanged.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ' パラメータ情報クラス
    Private myParameterInfo As CParameterInfo

    ' 編集前の値
    Private myOriginalDirection As String = ""
#End Region

#Region "Public メソッド"
    ''' <summary>
    ''' The loaded value is kept so that GetValue can return it when neither button is checked. Any
    ''' text other than "Top" or "Left" leaves both buttons unchecked. Turning a button on here can
    ''' itself raise DataChanged through rdo_CheckedChanged.
    ''' </summary>
    Public Sub SetData(ByVal _Direction As String)
        myOriginalDirection = _Direction
        rdoTop_Acs.Checked = (_Direction = "Top")
        rdoLeft_Acs.Checked = (_Direction = "Left")
    End Sub

    Public Sub GetData(ByRef _Direction As String)
        _Direction = GetValue()
    End Sub

    ''' <summary>
    ''' When no button is checked the loaded value is returned unchanged.
    ''' </summary>
    Public Function GetValue() As String
        If rdoTop_Acs.Checked Then
            Return "Top"
        ElseIf rdoLeft_Acs.Checked Then
            Return "Left"
        Else
            Return myOriginalDirection
        End If
    End Function

    Public Function GetText() As String
        ' InitControl must have run first, since myParameterInfo is assigned only there.
        Return myParameterInfo.GetOrientationName(GetValue())
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Public Sub InitControl(ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        ' The captions come from the same naming call that GetText uses, so the list text matches
        ' the button text.
        rdoTop_Acs.Text = myParameterInfo.GetOrientationName("Top")
        rdoLeft_Acs.Text = myParameterInfo.GetOrientationName("Left")
    End Sub
#End Region

#Region "イベント処理"
    Private Sub rdo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoTop_Acs.CheckedChanged, rdoLeft_Acs.CheckedChanged
        ' Both buttons share this handler. The button being unchecked fails the test, so it raises
        ' nothing.
        If DirectCast(sender, RadioButton).Checked Then
            RaiseEvent DataChanged(Me, e)
        End If
    End Sub
#End Region

End Class
End Namespace
