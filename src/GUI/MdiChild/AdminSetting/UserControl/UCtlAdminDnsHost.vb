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
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _HostName As String, ByVal _DefaultDomain As String, _
                           ByVal _SearchDomain1 As String, ByVal _SearchDomain2 As String, ByVal _SearchDomain3 As String)
            Me.txtHostName.Text = _HostName
            Me.txtDefaultDomain.Text = _DefaultDomain
            Me.txtSearchDomain1.Text = _SearchDomain1
            Me.txtSearchDomain2.Text = _SearchDomain2
            Me.txtSearchDomain3.Text = _SearchDomain3

            myInitValue = New String() {_HostName, _DefaultDomain, _SearchDomain1, _SearchDomain2, _SearchDomain3}
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _HostName As String, ByRef _DefaultDomain As String, _
                           ByRef _SearchDomain1 As String, ByRef _SearchDomain2 As String, ByRef _SearchDomain3 As String)
            If Me.Enabled Then
                _HostName = Me.txtHostName.Text
                _DefaultDomain = Me.txtDefaultDomain.Text
                _SearchDomain1 = Me.txtSearchDomain1.Text
                _SearchDomain2 = Me.txtSearchDomain2.Text
                _SearchDomain3 = Me.txtSearchDomain3.Text
            Else
                _HostName = myInitValue(0)
                _DefaultDomain = myInitValue(1)
                _SearchDomain1 = myInitValue(2)
                _SearchDomain2 = myInitValue(3)
                _SearchDomain3 = myInitValue(4)
            End If
        End Sub
#End Region

#Region " 内部処理 "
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
