' A user control for editing a binding direction: a checkbox selects automatic setting, and Top,
' Left and Right radio buttons hold a user value that is used while the box is clear. InitControl
' must run first, because it stores the parameter info that GetText uses and loads the radio
' captions that SetData applies. SetData records the incoming values as originals, pushes them
' into the controls and updates which radios are enabled. GetData, GetValue and GetText read the
' state back in different forms. Any change to the checkbox or a radio raises DataChanged.
Imports DRADEVIO.CalriRex.FrameWork
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common

Namespace GUI.Setting.Address.UserControl
Public Class UCtlDetailBindDirection

#Region "Private フィールド"

    '***************************************
    ' 2015.11.26 XMDF対応 ADD BEGIN
    '***************************************
    Public Event DataChanged(sender As Object, e As EventArgs)
    '***************************************
    ' 2015.11.26 XMDF対応 ADD END
    '***************************************

    ' 編集前の値
    Private myOriginalAutoSetting As Boolean
    ''' <summary>
    ''' Returned by the BindDirection getter when no radio is checked, so an unrecognised direction
    ''' passes through unchanged.
    ''' </summary>
    Private myOriginalDirection As String

    '################################
    ' 2014.11.28 追加 Start
    '################################
    ' パラメータ情報クラス
    Private myParameterInfo As CParameterInfo
    '################################
    ' 2014.11.28 追加 End
    '################################

    ' テキスト情報
    Private myTextTop As String
    Private myTextLeft As String
    Private myTextRight As String
    Private myTextTopBottom As String
    Private myTextLeftRight As String

    'スキャングループタイプ
    Private mySendGroupType As CEnumDefine.SendGroupType

#End Region

#Region "Public メソッド"

    ''' <summary>
    ''' コントロールに値を反映します
    ''' </summary>
    ''' <param name="_Checked">自動値</param>
    ''' <param name="_BindDirection">ユーザー設定値</param>
    ''' <param name="_SendGroupType">スキャングループタイプ</param>
    ''' <remarks></remarks>
    Public Overloads Sub SetData(ByVal _Checked As Boolean, ByVal _BindDirection As String, _
                                ByVal _SendGroupType As CEnumDefine.SendGroupType)

        ' 編集前の値を保持
        myOriginalAutoSetting = _Checked
        ' Stored before the BindDirection setter runs so the getter's fallback already holds the
        ' incoming value. For example, "X" clears all radios, and the getter then returns "X".
        myOriginalDirection = _BindDirection

        ' Setting Checked raises the CheckedChanged handlers when the value actually changes, so
        ' SetData itself can raise DataChanged.
        Me.chkEnabled_Acs.Checked = _Checked
        Me.BindDirection = _BindDirection
        mySendGroupType = _SendGroupType

        'ラジオボタンの表示文字列にセットする
        Me.rdoTop_Acs.Text = Me.myTextTop
        Me.rdoLeft_Acs.Text = Me.myTextLeft
        Me.rdoRight_Acs.Text = Me.myTextRight

        ' 要素の有効無効
        Call SetControlEnabled(_Checked)

    End Sub

    ''' <summary>
    ''' 設定値を取得します
    ''' </summary>
    ''' <param name="_Checked">[in,out]自動値</param>
    ''' <param name="_BindDirection">[in,out]ユーザー設定値</param>
    ''' <param name="_Enabled">[in,out]コントロールの使用可否(Enabled)</param>
    ''' <remarks></remarks>
    Public Overloads Sub GetData(ByRef _Checked As Boolean, ByRef _BindDirection As String, ByRef _Enabled As Boolean)
        ' 自動設定の値を設定
        _Checked = Me.chkEnabled_Acs.Checked
        'ユーザー設定を使うのならば変更後の値を取得してください
        If Me.chkEnabled_Acs.Checked = False Then
            ' When automatic is checked, the caller's _BindDirection is left exactly as passed in.
            _BindDirection = Me.BindDirection
        End If

        ' コントロールの使用可否(Enabled)
        ' 値を送る時にEnableの値は必要では無かった
        _Enabled = Not _Checked

    End Sub

    ''' <summary>
    ''' 詳細表示用のテキストを取得します。
    ''' </summary>
    ''' <param name="_CheckedValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetText(ByVal _CheckedValue As String) As String
        ' In automatic mode the caller's text is returned as is. Otherwise the name is looked up
        ' through myParameterInfo, which stays unset until InitControl runs.
        If Me.chkEnabled_Acs.Checked = True Then
            Return _CheckedValue
        Else
            Return Me.myParameterInfo.GetBindDirectionName(Me.BindDirection, mySendGroupType)
        End If

    End Function

    ''' <summary>
    ''' 設定値取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _CheckedValue As Boolean, ByVal _BindDirection As String) As String
        ' CStr of a Boolean yields "True" or "False". Automatic gives just "True"; otherwise the
        ' direction is appended, for example False and "Left" give "False,Left".
        If _CheckedValue = True Then
            Return CStr(_CheckedValue)
        Else
            Return CStr(_CheckedValue) + "," + _BindDirection
        End If
    End Function

    ''' <summary>
    ''' Builds the same string as CreateValueList from the current checkbox and radio state.
    ''' </summary>
    Public Function GetValue() As String
        Return Me.CreateValueList(Me.chkEnabled_Acs.Checked, Me.BindDirection)
    End Function

    ''' <summary>
    ''' 要素の有効無効
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        ' The parameter is the automatic flag, so a checked box disables these radios and a clear
        ' box enables them.
        Me.rdoTop_Acs.Enabled = Not blnEnabled
        Me.rdoLeft_Acs.Enabled = Not blnEnabled
    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <param name="objToolTip"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByRef objToolTip As ToolTip,
                           ByVal objParameterInfo As CParameterInfo)

        ' パラメータ情報クラス
        Me.myParameterInfo = objParameterInfo

        ' Shared checkbox setup, which receives the tooltip passed to this control.
        GUI.UserComponent.CCheckBox.InitControl(Me.chkEnabled_Acs, objToolTip)

        Dim strResouceRoot As String

        ' Each caption key is this root followed by the radio's control name.
        strResouceRoot = "GUI.Setting.Address.ProgramKey.Detail." & _
            "FScanSetting.pnlMain.pnlSetting.ctlBindDirection.pnlSetting."

        myTextTop = Library.CResource.GetResource(strResouceRoot & "rdoTop_Acs", "", "")
        myTextLeft = Library.CResource.GetResource(strResouceRoot & "rdoLeft_Acs", "", "")
        myTextRight = Library.CResource.GetResource(strResouceRoot & "rdoRight_Acs", "", "")

        ' These two captions are loaded here but are not read anywhere else in this class.
        myTextTopBottom = Library.CResource.GetResource(strResouceRoot & "rdoTopBottom_Acs", "", "")
        myTextLeftRight = Library.CResource.GetResource(strResouceRoot & "rdoLeftRight_Acs", "", "")

    End Sub

#End Region

#Region "Private プロパティ"

    ''' <summary>
    ''' 綴じ方向
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private Property BindDirection As String
        Get
            ' Checked in the order Left, Top, Right; the first checked radio wins.
            If Me.rdoLeft_Acs.Checked Then
                Return "Left"
            ElseIf Me.rdoTop_Acs.Checked Then
                Return "Top"
            ElseIf Me.rdoRight_Acs.Checked Then
                Return "Right"
            Else
                Return myOriginalDirection
            End If
        End Get
        Set(value As String)
            ' Only the exact strings "Left", "Top" and "Right" select a radio, and the match is
            ' case-sensitive.
            Select Case value

                Case "Left"
                    rdoLeft_Acs.Checked = True

                Case "Top"
                    rdoTop_Acs.Checked = True

                Case "Right"
                    rdoRight_Acs.Checked = True

                ' An empty or unknown value clears every radio, so the getter then returns
                ' myOriginalDirection.
                Case Else
                    '仕様は無いが、未設定時の動きとします。
                    Me.rdoLeft_Acs.Checked = False
                    Me.rdoTop_Acs.Checked = False
                    Me.rdoRight_Acs.Checked = False
            End Select

        End Set
    End Property

#End Region

#Region "Private イベント"

    '***************************************
    ' 2015.11.26 XMDF対応 ADD BEGIN
    '***************************************
    ''' <summary>
    ''' コントロールの状態を変更するとチェックONでコントロールを無効にする
    ''' </summary>
    Private Sub chkEnabled_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnabled_Acs.CheckedChanged
        ' コントロールの有効無効
        Call SetControlEnabled(Me.chkEnabled_Acs.Checked)

        ' 変更発生
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Runs on every change of this radio's state, whether it is checked or unchecked, and
    ''' reapplies the enabled state before notifying listeners.
    ''' </summary>
    Private Sub rdoRight_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoRight_Acs.CheckedChanged
        ' コントロールの有効無効
        Call SetControlEnabled(Me.chkEnabled_Acs.Checked)

        ' 変更発生
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Same behaviour as the Right handler.
    ''' </summary>
    Private Sub rdoLeft_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoLeft_Acs.CheckedChanged
        ' コントロールの有効無効
        Call SetControlEnabled(Me.chkEnabled_Acs.Checked)

        ' 変更発生
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Same behaviour as the Right handler.
    ''' </summary>
    Private Sub rdoTop_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles rdoTop_Acs.CheckedChanged
        ' コントロールの有効無効
        Call SetControlEnabled(Me.chkEnabled_Acs.Checked)

        ' 変更発生
        RaiseEvent DataChanged(Me, e)

    End Sub
    '***************************************
    ' 2015.11.26 XMDF対応 ADD END
    '***************************************

#End Region

End Class
End Namespace
