Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' One setting chosen from a drop-down list. The value passed to SetData is kept, so a
    ''' disabled control, or one with no item of its list selected, still reports it from
    ''' GetData and GetValue.
    ''' </summary>
    Public Class UCtlAdminCombo

#Region " イベント "
        ''' <summary> データの変更時に発生します </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary> タイトルを取得または設定します </summary>
        Public Property TitleText() As String
            Get
                Return lblTitle_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblTitle_Acs.Text = Value
            End Set
        End Property

        ''' <summary> 説明を取得または設定します </summary>
        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property
#End Region

#Region " Member "
        ' パラメータ情報
        Private myParameterInfo As CParameterInfo

        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread

        ' Update対象外の場合の値を保持する
        Private myInitValue As String
#End Region

#Region " 公開メソッド "

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        ''' <param name="_Value">選択する項目の値</param>
        Public Sub SetData(ByVal _Value As String)
            ' Selection is by value, so the list loaded in InitControl must already hold a
            ' matching value. Call InitControl before SetData.
            Me.cmbData.SelectedValue = _Value

            ' ソースからの書き換えがコントロールのEnable状態に影響されないように
            ' 受け取ったステータス(生値)を保持
            myInitValue = _Value
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        ''' <param name="_Value"></param>
        Public Sub GetData(ByRef _Value As String)
            If Me.Enabled AndAlso Me.cmbData.SelectedIndex >= 0 Then
                ' 表示上の情報から値を取得する
                _Value = CStr(Me.cmbData.SelectedValue)
            Else
                ' 元々の値 (disabled, or no item of the list selected)
                _Value = myInitValue
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>表示用テキスト: 選択項目の表示文字列</returns>
        Public Function GetText() As String
            ' EnableまたはスプレッドでDisplayVlaueをする場合
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return Me.cmbData.Text
            Else
                ' 無効時
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        ''' <returns>選択項目の値</returns>
        Public Function GetValue() As String
            Dim strValue As String = ""
            GetData(strValue)
            Return strValue
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="aryComboList">CComboBoxListItem のリスト</param>
        Public Sub InitControl( _
                    ByVal objDefineItem As CDefineItem, _
                    ByVal aryComboList As ArrayList, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

            CFormUtility.SetComboBoxItem(cmbData, aryComboList)

            ' パラメータ情報
            myParameterInfo = objParameterInfo

            ' スプレッド表示の制御
            myDispSpread = enmDispSpread

            CComboBox.InitControl(objDefineItem, Me.cmbData, Me.lblTitle_Acs, objToolTip)

            ' Bound after the list is loaded, so loading the list raises no DataChanged.
            AddHandler Me.cmbData.SelectedValueChanged, AddressOf cmbData_SelectedValueChanged
        End Sub
#End Region

#Region " 内部処理 "
        Private Sub cmbData_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            ' イベントの発行
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
