' Lets the user edit one reference licence group, a group name typed into txtData plus a level
' picked from cmbLevel, and reports it back to the admin settings screen. InitControl must run
' first, because it creates the original-value snapshot, keeps the parameter info and display
' flag, and hooks the combo's change handler. SetData loads both the on-screen controls and that
' snapshot. GetData and GetValue read the controls while the control is enabled and read the
' snapshot while it is disabled. Any edit of the name or level raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting

Namespace GUI.MdiChild.AdminSetting.UserControl
Partial Public Class UCtlAdminReferGroup

    ''' <summary>
    ''' Raised with this user control as sender, whether the name text or the level selection
    ''' changed.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    '自身が保持する情報用のメンバー
    '　初期化したパラメータ情報
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Snapshot of the values last passed to SetData. While the control is disabled it stands in
    ''' for the on-screen values, so hidden values still survive a save. It is Nothing until
    ''' InitControl runs.
    ''' </summary>
    Private myOriginalValue As Permanent.Parameter.CReferLicenceGroup

    'スプレッドへの表示非表示（True：表示、False：一時非表示にする、デフォルトTrue）
    Private myDispSpread As CConst.DoDispValueOnSpread

#Region "パブリックプロパティ"
    ''' <summary>
    ''' タイトル部の項目名称
    ''' </summary>
    ''' <value>値の格納先</value>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Public Property TitleText() As String
        Get
            Return lblName_Acs.Text
        End Get
        Set(ByVal value As String)
            lblName_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' タイトル部の項目サブタイトル
    ''' </summary>
    ''' <value>値の格納先</value>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Public Property LevelText() As String
        Get
            Return lblLevel_Acs.Text
        End Get
        Set(ByVal value As String)
            lblLevel_Acs.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 説明部の文字列
    ''' </summary>
    ''' <value>値の格納先</value>
    ''' <returns>文字列（複数行可）</returns>
    ''' <remarks></remarks>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property

#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' 画面上にデータセットする
    ''' </summary>
    ''' <param name="_Value"></param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _Value As Permanent.Parameter.CReferLicenceGroup)
        ' The controls and the snapshot are filled from the same source, so both match right after
        ' loading.
        With _Value
            Me.txtData.Text = .ReferGroupName
            Me.cmbLevel.SelectedValue = .ReferPossibleLevel

            Me.myOriginalValue.ReferGroupName = .ReferGroupName
            Me.myOriginalValue.ReferPossibleLevel = .ReferPossibleLevel
        End With
    End Sub

    ''' <summary>
    ''' データを取得
    ''' </summary>
    ''' <param name="_Value"></param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _Value As Permanent.Parameter.CReferLicenceGroup)
        With _Value
            ' A disabled control returns the loaded values unchanged, even if its text or
            ' selection was altered.
            If Me.Enabled Then
                .ReferGroupName = Me.txtData.Text
                .ReferPossibleLevel = CStr(Me.cmbLevel.SelectedValue)
            Else
                .ReferGroupName = Me.myOriginalValue.ReferGroupName
                .ReferPossibleLevel = Me.myOriginalValue.ReferPossibleLevel
            End If
        End With

    End Sub

    ''' <summary>
    ''' スプレッドに表示する文字列を取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetText() As String
        Dim strTempData As String = ""
        '選択されている場合、　または、スプレッドへの非表示要求でない場合には表示する
        If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) = True Then
            ' The resource format gets the typed name and the combo's displayed text, not its
            ' underlying value.
            strTempData = String.Format(CResource.GetResource("Referlicence_Name_Group_Level", "", ""), Me.txtData.Text, Me.cmbLevel.Text)
        Else
            strTempData = myParameterInfo.GetNoSettingMessage()
        End If
        Return strTempData
    End Function

    ''' <summary>
    ''' スプレッドに表示する値を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        If Me.Enabled Then
            ' Unlike GetText, this uses the combo's SelectedValue, so the stored value and the
            ' displayed text can differ.
            Return CreateValueList(Me.txtData.Text, CStr(Me.cmbLevel.SelectedValue))
        Else
            Return CreateValueList(Me.myOriginalValue.ReferGroupName, Me.myOriginalValue.ReferPossibleLevel)
        End If
    End Function

    ''' <summary>
    ''' 表示、設定値をカンマで連結し返す
    ''' </summary>
    ''' <param name="_Name">グループ名</param>
    ''' <param name="_Level">ロググループレベル(readonly fixed,writable fixed)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _Name As String, ByVal _Level As String) As String
        Dim strTempData As String = ""
        ' The name "Sales" and the level "2" give "Sales,2".
        strTempData = _Name & "," & _Level
        Return strTempData
    End Function

#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <param name="objDefineItem">対象とするパラメータ情報</param>
    ''' <param name="objTooltip">初期化するコントロール初期化するコントロールの参照</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefineItem As CDefineItem, _
                           ByVal aryComboList As ArrayList, _
                           ByVal objTextBoxType As UserComponent.PsaInputText.ControlType, _
                           ByRef objToolTip As System.Windows.Forms.ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           ByVal enmReadOnly As CConst.IsReadOnly, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        ' Each call starts a fresh, empty snapshot, so values from any earlier SetData are
        ' dropped.
        Me.myOriginalValue = New Permanent.Parameter.CReferLicenceGroup
        Me.myParameterInfo = objParameterInfo
        Me.myDispSpread = enmDispSpread

        '利用不可設定の時の設定
        Me.txtData.txtData.ReadOnly = CConst.GetReadOnly(enmReadOnly)
        ' The name label is passed to the text box's own InitControl along with the tooltip.
        Me.txtData.InitControl(objDefineItem, objTextBoxType, Me.lblName_Acs, Nothing, objToolTip)
        ' A read-only text box has its tooltip cleared, so it shows no input hint.
        If CConst.GetReadOnly(enmReadOnly) = True Then
            objToolTip.SetToolTip(Me.txtData.txtData, "")
        End If

        ' The items are filled in before the combo is initialised, so the combo setup works on the
        ' final list.
        CFormUtility.SetComboBoxItem(Me.cmbLevel, aryComboList)
        CComboBox.InitControl(objDefineItem, Me.cmbLevel, Me.lblLevel_Acs, objToolTip)

        ' The handler is attached in code, not with Handles, so each InitControl call adds another
        ' handler. After two calls, one selection change raises DataChanged twice.
        AddHandler cmbLevel.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged

    End Sub

#End Region

#Region "変更通知イベント"
    ''' <summary>
    ''' Wired with Handles, so it is active from construction, even before InitControl runs.
    ''' </summary>
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtData.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Only fires after InitControl has attached it.
    ''' </summary>
    Private Sub cmbData_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region


End Class
End Namespace
