Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' One on/off setting with help text. The value passed to SetData is kept, so a disabled
    ''' control still reports it from GetData and GetValue.
    ''' </summary>
    Public Class UCtlAdminCheck

#Region " イベント "
        ''' <summary> データの変更時に発生します </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary> タイトル(チェックボックスのテキスト) </summary>
        Public Property TitleText() As String
            Get
                Return chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkData_Acs.Text = Value
            End Set
        End Property

        ''' <summary> 説明用テキスト </summary>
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

        ' テキスト設定
        Private myCheckedMessage As String         ' チェックボックスのメッセージ（True）
        Private myUnCheckedMessage As String       ' チェックボックスのメッセージ（False）

        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread

        ' Update対象外の場合の値を保持する
        Private myInitCheck As Boolean
#End Region

#Region " 公開メソッド "

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        ''' <param name="_Checked"></param>
        Public Sub SetData(ByVal _Checked As Boolean)
            ' A changed state raises CheckedChanged, so DataChanged fires while data is loaded too.
            Me.chkData_Acs.Checked = _Checked

            ' ソースからの書き換えがコントロールのEnable状態に影響されないように
            ' 受け取ったステータス(生値)を保持
            myInitCheck = _Checked
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        ''' <param name="_Checked"></param>
        Public Sub GetData(ByRef _Checked As Boolean)
            If Me.Enabled Then
                ' 表示上の情報から値を取得する
                _Checked = Me.chkData_Acs.Checked
            Else
                ' 元々の値
                _Checked = myInitCheck
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>表示用テキスト: InitControl に渡された ON/OFF のメッセージ</returns>
        Public Function GetText() As String
            ' EnableまたはスプレッドでDisplayVlaueをする場合
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim blnChecked As Boolean
                GetData(blnChecked)
                If blnChecked Then
                    Return myCheckedMessage
                Else
                    Return myUnCheckedMessage
                End If
            Else
                ' 無効時
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        ''' <returns>"True" または "False"</returns>
        Public Function GetValue() As String
            Dim blnChecked As Boolean
            GetData(blnChecked)
            Return CStr(blnChecked)
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="strChecked">ON の表示テキスト</param>
        ''' <param name="strUnChecked">OFF の表示テキスト</param>
        ''' <param name="objToolTip"></param>
        ''' <param name="objParameterInfo"></param>
        ''' <param name="enmDispSpread"></param>
        Public Sub InitControl( _
                    ByVal strChecked As String, ByVal strUnChecked As String, _
                    ByRef objToolTip As ToolTip, _
                    ByVal objParameterInfo As CParameterInfo, _
                    Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

            ' パラメータ情報
            myParameterInfo = objParameterInfo

            ' テキスト
            myCheckedMessage = strChecked         ' Enable時のメッセージ
            myUnCheckedMessage = strUnChecked     ' Disable時のメッセージ

            ' スプレッド表示の制御
            myDispSpread = enmDispSpread

            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
        End Sub
#End Region

#Region " 内部処理 "
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            ' Changedイベント発行
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
