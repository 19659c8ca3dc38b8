' Wraps one check box and a description label into an editable setting whose value falls back to
' the state it was loaded with whenever the control is disabled. A caller loads the state with
' SetData and reads it back with GetData, GetValue or GetText; GetText also needs InitControl to
' have supplied the parameter info. The stored original check is the shared state that lets each
' reader ignore the live box while the control is disabled. Every change of the box is passed on
' as DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting.UserControl
Public Class UCtlCheck
    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''   データが変更された時に発生するイベント
    ''' </summary>
    ''' <remarks></remarks>
    '''-------------------------------------------------------------------------------
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>タイトル</summary>
    Public Property TitleText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal value As String)
            chkData_Acs.Text = value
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

#Region "■プロパティ"

    ''' <summary>設定パラメータ情報</summary>
    Private myParameterInfo As CParameterInfo

    ''' <summary>チェック状態をリロード時に復元する</summary>
    Private myOriginalCheck As Boolean

    ''' <summary>
    '''    初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Enabled As Boolean)
        ' The Enabled state set here decides which value the readers return later: the live box
        ' when True, myOriginalCheck when False.
        Me.Enabled = _Enabled
        ' If this changes the box state, CheckedChanged runs, so DataChanged is also raised during
        ' loading.
        chkData_Acs.Checked = _Checked
        myOriginalCheck = _Checked
    End Sub

    ''' <summary>
    '''    値の取得
    ''' </summary>
    ''' <param name="_Checked"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Checked As Boolean)
        ' Me.Enabled is also False when a parent container is disabled, and in that case the value
        ' given to SetData is returned.
        If Me.Enabled Then
            _Checked = chkData_Acs.Checked
        Else
            _Checked = myOriginalCheck
        End If
    End Sub

    ''' <summary>
    '''   表示文字列への編集
    ''' </summary>
    ''' <param name="_CheckedValue">設定されている場合の文字列</param>
    ''' <param name="_UnCheckedValue">設定されていない場合の文字列</param>
    ''' <remarks></remarks>
    Public Function GetText(ByVal _CheckedValue As String, ByVal _UnCheckedValue As String) As String
        If Me.Enabled Then
            If chkData_Acs.Checked Then
                Return _CheckedValue
            Else
                Return _UnCheckedValue
            End If
        Else
            ' myParameterInfo is set only by InitControl, so this branch needs InitControl to have
            ' run first.
            Return myParameterInfo.GetNoSettingMessage
        End If
    End Function

    ''' <summary>
    '''   内部保存形式による出力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Me.Enabled Then
            ' The Boolean is converted to String by the function's return type, giving "True" or
            ' "False".
            Return chkData_Acs.Checked
        Else
            Return myOriginalCheck
        End If
    End Function

#End Region

    ''' <summary>
    '''   各コントロールで発生したイベントからの通知
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
        ' Me is passed as sender so listeners see this user control rather than the inner check
        ' box.
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    '''    初期化
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo)
        myParameterInfo = objParameterInfo
        CCheckBox.InitControl(chkData_Acs, objToolTip)
    End Sub
End Class
End Namespace
