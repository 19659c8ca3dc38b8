Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Shows a True/False setting as one of two texts in a read-only box; the user cannot change
    ''' it, so GetData and GetValue give back the value passed to SetData.
    ''' </summary>
    Public Class UCtlAdminBoolText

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
        ' 表示テキスト
        Private myTrueMessage As String
        Private myFalseMessage As String
        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread
        ' 設定値
        Private myValue As Boolean
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _Value As Boolean)
            myValue = _Value
            Me.txtData.Text = GetValueText()
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _Value As Boolean)
            _Value = myValue
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return GetValueText()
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
            Return CStr(myValue)
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        ''' <param name="objDefineItem"></param>
        ''' <param name="strTrue">True の表示テキスト</param>
        ''' <param name="strFalse">False の表示テキスト</param>
        Public Sub InitControl(ByVal objDefineItem As CDefineItem, _
                               ByVal strTrue As String, ByVal strFalse As String, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myTrueMessage = strTrue
            myFalseMessage = strFalse
            myDispSpread = enmDispSpread

            '必須項目表示
            CTitle.DispNecessary(objDefineItem, Me.lblTitle_Acs)
            Me.txtData.Text = GetValueText()
        End Sub
#End Region

#Region " 内部処理 "
        Private Function GetValueText() As String
            If myValue Then
                Return myTrueMessage
            Else
                Return myFalseMessage
            End If
        End Function
#End Region

    End Class
End Namespace
