Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Simplex, duplex or cover-and-duplex scanning; DataChanged is raised when the choice changes.
''' </summary>
Public Class UCtlDetailDuplex

#Region "Private フィールド"
    ''' <summary>
    ''' The standard sender and EventArgs signature lets form handlers with EventArgs attach to it.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

    ' パラメータ情報クラス
    Private myParameterInfo As CParameterInfo

    'スキャングループタイプ
    Private mySendGroupType As CEnumDefine.SendGroupType
#End Region

#Region "Public メソッド"
    ''' <summary>
    ''' コントロールに値を反映します
    ''' </summary>
    Public Sub SetData(ByVal _Duplex As Boolean, ByVal _CoverDuplex As Boolean, ByVal _SendGroupType As CEnumDefine.SendGroupType)
        mySendGroupType = _SendGroupType
        ' Cover duplex takes precedence, as in CParameterInfo.GetDuplexName.
        If _CoverDuplex Then
            rdoCoverDuplex_Acs.Checked = True
        ElseIf _Duplex Then
            rdoBothSide_Acs.Checked = True
        Else
            rdoOneSide_Acs.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' 設定値を取得します
    ''' </summary>
    Public Sub GetData(ByRef _Duplex As Boolean, ByRef _CoverDuplex As Boolean)
        ' Cover duplex also counts as duplex. The result is True/True for cover, True/False for
        ' duplex and False/False for one side.
        _Duplex = rdoBothSide_Acs.Checked OrElse rdoCoverDuplex_Acs.Checked
        _CoverDuplex = rdoCoverDuplex_Acs.Checked
    End Sub

    Public Function GetText() As String
        Dim blnDuplex As Boolean
        Dim blnCoverDuplex As Boolean
        GetData(blnDuplex, blnCoverDuplex)
        ' The name comes from the same function as the button captions, so the text matches the
        ' checked button.
        Return myParameterInfo.GetDuplexName(blnDuplex, blnCoverDuplex)
    End Function

    ''' <summary>
    ''' For example, duplex without cover gives "True,False".
    ''' </summary>
    Public Function CreateValueList(ByVal _Duplex As Boolean, ByVal _CoverDuplex As Boolean) As String
        Return CStr(_Duplex) & "," & CStr(_CoverDuplex)
    End Function

    Public Function GetValue() As String
        Dim blnDuplex As Boolean
        Dim blnCoverDuplex As Boolean
        GetData(blnDuplex, blnCoverDuplex)
        ' For example, cover duplex gives "True,True" and one side gives "False,False".
        Return CreateValueList(blnDuplex, blnCoverDuplex)
    End Function

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        GUI.UserComponent.CRadioButton.InitControl(rdoOneSide_Acs, objToolTip)
        GUI.UserComponent.CRadioButton.InitControl(rdoBothSide_Acs, objToolTip)
        GUI.UserComponent.CRadioButton.InitControl(rdoCoverDuplex_Acs, objToolTip)
        ' Each caption is the name GetDuplexName gives for its flag pair. That matches the pairs
        ' GetData returns for that button.
        rdoOneSide_Acs.Text = myParameterInfo.GetDuplexName(False, False)
        rdoBothSide_Acs.Text = myParameterInfo.GetDuplexName(True, False)
        rdoCoverDuplex_Acs.Text = myParameterInfo.GetDuplexName(True, True)
    End Sub
#End Region

#Region "イベント処理"
    ''' <summary>
    ''' One handler serves all three buttons, because checking one button unchecks another.
    ''' </summary>
    Private Sub rdo_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoOneSide_Acs.CheckedChanged, rdoBothSide_Acs.CheckedChanged, rdoCoverDuplex_Acs.CheckedChanged
        ' Only the button that became checked reports, so one change raises one event.
        If DirectCast(sender, RadioButton).Checked Then
            RaiseEvent DataChanged(Me, e)
        End If
    End Sub
#End Region

End Class
End Namespace
