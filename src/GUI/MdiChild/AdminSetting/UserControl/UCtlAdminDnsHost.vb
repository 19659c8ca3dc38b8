Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' The DNS host name, the default domain and three search domains. The values passed to
    ''' SetData are kept, so a disabled control still reports them from GetData.
    ''' </summary>
    Public Class UCtlAdminDnsHost

#Region " イベント "
        ''' <summary> データの変更時に発生します(文字入力、SetData) </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary> HostName のタイトル </summary>
        Public Property TitleTextHostName() As String
            Get
                ' Each title property only reads or writes a label's text, but GetText reads these
                ' same labels, so a title set here also becomes the item name in the list text.
                Return lblHostName_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblHostName_Acs.Text = Value
            End Set
        End Property

        ''' <summary> DefaultDomain のタイトル </summary>
        Public Property TitleTextDefaultDomain() As String
            Get
                Return lblDefaultDomain_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblDefaultDomain_Acs.Text = Value
            End Set
        End Property

        ''' <summary> SearchDomain1 のタイトル </summary>
        Public Property TitleTextSearchDomain1() As String
            Get
                Return lblSearchDomain1_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblSearchDomain1_Acs.Text = Value
            End Set
        End Property

        ''' <summary> SearchDomain2 のタイトル </summary>
        Public Property TitleTextSearchDomain2() As String
            Get
                Return lblSearchDomain2_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblSearchDomain2_Acs.Text = Value
            End Set
        End Property

        ''' <summary> SearchDomain3 のタイトル </summary>
        Public Property TitleTextSearchDomain3() As String
            Get
                Return lblSearchDomain3_Acs.Text
            End Get
            Set(ByVal Value As String)
                lblSearchDomain3_Acs.Text = Value
            End Set
        End Property

        ''' <summary> 説明用テキスト </summary>
        Public Property HelpText() As String
            Get
                ' HelpText only fills the detail label, and no other member of the control reads
                ' it back.
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property
#End Region

#Region " Member "
        ' Update対象外の場合の値を保持する
        Private myInitValue(4) As String
        ' パラメータ情報
        Private myParameterInfo As CParameterInfo
        ' スプレッド表示の変更
        Private myDispSpread As CConst.DoDispValueOnSpread
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _HostName As String, ByVal _DefaultDomain As String, _
                           ByVal _SearchDomain1 As String, ByVal _SearchDomain2 As String, ByVal _SearchDomain3 As String)
            ' Each assignment can raise that box's TextChanged, and the handlers at the end turn
            ' it into DataChanged, which is why the event summary lists SetData.
            Me.txtHostName.Text = _HostName
            Me.txtDefaultDomain.Text = _DefaultDomain
            Me.txtSearchDomain1.Text = _SearchDomain1
            Me.txtSearchDomain2.Text = _SearchDomain2
            Me.txtSearchDomain3.Text = _SearchDomain3

            ' A new array replaces the old one, so the saved slots always match this call's
            ' arguments in the order host, default domain, search domain 1, 2, 3, the same indexes
            ' GetData reads back. Until SetData first runs, every slot is Nothing.
            myInitValue = New String() {_HostName, _DefaultDomain, _SearchDomain1, _SearchDomain2, _SearchDomain3}
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _HostName As String, ByRef _DefaultDomain As String, _
                           ByRef _SearchDomain1 As String, ByRef _SearchDomain2 As String, ByRef _SearchDomain3 As String)
            ' In WinForms, Enabled also reads False when a parent container is disabled, so a
            ' disabled parent also switches this method to the saved values.
            If Me.Enabled Then
                _HostName = Me.txtHostName.Text
                _DefaultDomain = Me.txtDefaultDomain.Text
                _SearchDomain1 = Me.txtSearchDomain1.Text
                _SearchDomain2 = Me.txtSearchDomain2.Text
                _SearchDomain3 = Me.txtSearchDomain3.Text
            Else
                ' While disabled, the boxes are ignored and the slots filled by SetData are
                ' returned by index 0 to 4.
                _HostName = myInitValue(0)
                _DefaultDomain = myInitValue(1)
                _SearchDomain1 = myInitValue(2)
                _SearchDomain2 = myInitValue(3)
                _SearchDomain3 = myInitValue(4)
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        ''' <returns>表示用テキスト 例: "ホスト名=mfp, ドメイン名=example.local, ..."(タイトル末尾のコロンは除く)</returns>
        Public Function GetText() As String
            ' InitControl must have run first, because the condition reads myDispSpread and the
            ' else branch uses myParameterInfo. A disabled control that is still shown on the
            ' spread goes through GetData, so it lists the SetData values rather than the box
            ' text.
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Dim strValue() As String = {"", "", "", "", ""}
                GetData(strValue(0), strValue(1), strValue(2), strValue(3), strValue(4))
                ' Titles are gathered in the same index order as the values GetData fills, so
                ' title i pairs with value i.
                Dim strTitle() As String = {lblHostName_Acs.Text, lblDefaultDomain_Acs.Text, lblSearchDomain1_Acs.Text, lblSearchDomain2_Acs.Text, lblSearchDomain3_Acs.Text}
                Dim strResult As String = ""
                For i As Integer = 0 To 4
                    ' The separator goes before every item except the first, so the five items are
                    ' joined by four ", " separators.
                    If i > 0 Then strResult &= ", "
                    ' TrimEnd removes any run of trailing ASCII or full-width colons, so a title
                    ' "ホスト名：" with value "mfp" gives "ホスト名=mfp". A title without a colon is used
                    ' unchanged, and an empty value still gives "title=".
                    strResult &= strTitle(i).TrimEnd(":"c, "："c) & "=" & strValue(i)
                Next
                Return strResult
            Else
                ' 無効時
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function

        ''' <summary>
        ''' 一覧画面に格納する値の作成
        ''' </summary>
        ''' <returns>例: "mfp,example.local,a.local,,c.local"</returns>
        Public Function CreateValueList(ByVal _HostName As String, ByVal _DefaultDomain As String, _
                                        ByVal _SearchDomain1 As String, ByVal _SearchDomain2 As String, ByVal _SearchDomain3 As String) As String
            ' Empty values keep their place, so host "mfp" with every other value empty gives
            ' "mfp,,,,".
            Return _HostName & "," & _DefaultDomain & "," & _SearchDomain1 & "," & _SearchDomain2 & "," & _SearchDomain3
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            ' GetData picks between box text and SetData values by Enabled, and both branches
            ' overwrite these empty strings.
            Dim strValue() As String = {"", "", "", "", ""}
            GetData(strValue(0), strValue(1), strValue(2), strValue(3), strValue(4))
            Return CreateValueList(strValue(0), strValue(1), strValue(2), strValue(3), strValue(4))
        End Function

        ''' <summary>
        ''' 初期化処理。三つの検索ドメインは一つの定義を使う。
        ''' </summary>
        Public Sub InitControl(ByVal objDefineHostName As CDefineItem, _
                               ByVal objDefineDomainName As CDefineItem, _
                               ByVal objDefineSearchDomain As CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            ' GetText reads both fields, so InitControl has to run before any list text is
            ' requested.
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            Me.txtHostName.InitControl(objDefineHostName, PsaInputText.ControlType.Normal, Me.lblHostName_Acs, Nothing, objToolTip)
            Me.txtDefaultDomain.InitControl(objDefineDomainName, PsaInputText.ControlType.Normal, Me.lblDefaultDomain_Acs, Nothing, objToolTip)
            ' One define item serves all three search domain boxes, so they all share the settings
            ' it carries.
            Me.txtSearchDomain1.InitControl(objDefineSearchDomain, PsaInputText.ControlType.Normal, Me.lblSearchDomain1_Acs, Nothing, objToolTip)
            Me.txtSearchDomain2.InitControl(objDefineSearchDomain, PsaInputText.ControlType.Normal, Me.lblSearchDomain2_Acs, Nothing, objToolTip)
            Me.txtSearchDomain3.InitControl(objDefineSearchDomain, PsaInputText.ControlType.Normal, Me.lblSearchDomain3_Acs, Nothing, objToolTip)
        End Sub
#End Region

#Region " 内部処理 "
        ''' <summary>
        ''' Each box has its own handler, but every handler passes this control as sender, so a
        ''' listener cannot tell from the sender which box changed.
        ''' </summary>
        Private Sub txtHostName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHostName.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtDefaultDomain_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDefaultDomain.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtSearchDomain1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchDomain1.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtSearchDomain2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchDomain2.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txtSearchDomain3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchDomain3.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
