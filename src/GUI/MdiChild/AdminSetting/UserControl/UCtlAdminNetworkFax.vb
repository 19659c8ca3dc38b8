' Hosts the editor for a device's network fax settings: fax type, adapter IP address and port (for
' SipFax), mono compression, and whether fax errors are printed. InitControl must run first, since
' it fills the combo boxes, stores the parameter info and display mode, and hooks the combo
' handlers; SetData then loads a settings object into the controls and keeps a snapshot from Copy.
' SetControlEnabled turns the detail fields on or off according to the selected type, both on load
' and whenever the type changes. GetData, GetValue and GetText read the live controls while the
' control is enabled and fall back to that snapshot (or a no-setting message) when it is disabled,
' so SetData must have run before any of them. Every edit raises DataChanged to the host.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' Raises DataChanged for every edit, including values assigned by SetData once the handlers are
''' attached.
''' </summary>
Public Class UCtlAdminNetworkFax

    'データ変更を通知するイベントの定義
    Public Event DataChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs)

    ' 管理者項目情報の内容を保持する
    Private myParameterInfo As CParameterInfo
    ' 表示改行項目の表示形式を保持する
    Private myDispSpread As CConst.DoDispValueOnSpread
    ' 管理者項目AMS情報を保持する
    Private myNetworkFaxPermanentInf As CNetworkFaxPermanentInf

#Region "プロパティ"
    ''' <summary>タイトル名(NetworkFaxType)</summary>
    Public Property TitleTextNetworkFaxType() As String
        Get
            Return Me.lblNetworkFaxType_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.lblNetworkFaxType_Acs.Text = value
        End Set
    End Property
    ''' <summary>タイトル名(IP Address)</summary>
    Public Property TitleTextAdapterIPAddress() As String
        Get
            Return Me.lblAdapterIPAddress_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.lblAdapterIPAddress_Acs.Text = value
        End Set
    End Property
    ''' <summary>タイトル名(セキュリティPort№)</summary>
    Public Property TitleEnableAdapterPortNo() As String
        Get
            Return Me.lblAdapterPortNo_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.lblAdapterPortNo_Acs.Text = value
        End Set
    End Property
    ''' <summary>タイトル名(ファクス圧縮形式(モノクロ))</summary>
    Public Property TitleTextEnableCompressMono() As String
        Get
            Return Me.lblNetworkFaxCompressMono_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.lblNetworkFaxCompressMono_Acs.Text = value
        End Set
    End Property
    ''' <summary>タイトル名(ファクスエラー印刷)</summary>
    Public Property TitleTextNetworkFaxError() As String
        Get
            ' The fax error option has no separate label, so its title is the check box's own
            ' caption.
            Return Me.chkNetworkFaxError_Acs.Text
        End Get
        Set(ByVal value As String)
            Me.chkNetworkFaxError_Acs.Text = value
        End Set
    End Property
    ''' <summary>ヘルプメッセージ</summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal value As String)
            Me.lblDetail.Text = value
        End Set
    End Property
#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' [外部設定]
    ''' 各コントロールに表示を設定する
    ''' </summary>
    ''' <param name="_NetworkFaxPermanentInf">ネットワークファクス情報</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _NetworkFaxPermanentInf As CNetworkFaxPermanentInf)
        ' Nested With blocks map the settings tree (NetworkFaxSetting, its SipFax part, Report)
        ' onto the controls one to one; GetData walks the same tree in reverse.
        With _NetworkFaxPermanentInf

            With .NetworkFaxSetting
                ' Assigning SelectedValue here also fires the SelectedValueChanged handlers added
                ' in InitControl, so DataChanged is raised during loading as well.
                Me.cmbNetworkFaxType.SelectedValue = .TypeInfo

                With .SipFax
                    ' Setting Text fires the TextChanged handlers, which raise DataChanged even
                    ' though the user has changed nothing.
                    Me.txtAdapterIPAddress.Text = .AdapterIPAddress
                    Me.txtAdapterPortNo.Text = .AdapterPortNo
                End With

                Me.cmbNetworkFaxCompressMono.SelectedValue = .CompressMono
            End With

            With .Report
                Me.chkNetworkFaxError_Acs.Checked = .IsNetworkFaxError
            End With

        End With

        ' 保存用データをコピーで取得する
        Me.myNetworkFaxPermanentInf = _NetworkFaxPermanentInf.Copy

        ' コントロールの[使用可能]を設定する
        SetControlEnabled(cmbNetworkFaxType.SelectedValue)
    End Sub

    ''' <summary>
    ''' [外部送信]
    ''' 各コントロールの設定値を取得する
    ''' </summary>
    ''' <param name="_NetworkFaxPermanentInf">ネットワークファクス情報</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _NetworkFaxPermanentInf As CNetworkFaxPermanentInf)
        ' In Windows Forms, Enabled reads False when the control or any parent container is
        ' disabled; in that case the controls are ignored and the snapshot from SetData is written
        ' back.
        If Me.Enabled = True Then
            With _NetworkFaxPermanentInf

                With .NetworkFaxSetting
                    ' All fields are copied regardless of which ones SetControlEnabled has
                    ' disabled, so a type of IPAddressFax still returns whatever the IP and port
                    ' boxes hold.
                    .TypeInfo = Me.cmbNetworkFaxType.SelectedValue
                    With .SipFax
                        .AdapterIPAddress = Me.txtAdapterIPAddress.Text
                        .AdapterPortNo = Me.txtAdapterPortNo.Text
                    End With
                    .CompressMono = Me.cmbNetworkFaxCompressMono.SelectedValue
                End With

                With .Report
                    .IsNetworkFaxError = Me.chkNetworkFaxError_Acs.Checked
                End With

            End With

        Else
            With _NetworkFaxPermanentInf

                With .NetworkFaxSetting
                    ' Restores the values last passed to SetData into the caller's object, so a
                    ' disabled editor leaves the settings as they were loaded.
                    .TypeInfo = Me.myNetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo
                    With .SipFax
                        .AdapterIPAddress = Me.myNetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterIPAddress
                        .AdapterPortNo = Me.myNetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterPortNo
                    End With
                    .CompressMono = Me.myNetworkFaxPermanentInf.NetworkFaxSetting.CompressMono
                End With

                With .Report
                    .IsNetworkFaxError = Me.myNetworkFaxPermanentInf.Report.IsNetworkFaxError
                End With

            End With

        End If
    End Sub

    ''' <summary>
    ''' [外部送信]
    ''' スプレッドに表示するテキストを取得する
    ''' </summary>
    ''' <returns>テキスト</returns>
    ''' <remarks></remarks>
    Public Function GetText() As String
        ' The type name is shown when the control is enabled or the display mode set in
        ' InitControl asks for values; otherwise the parameter info's no-setting text is returned.
        ' Both sides of Or are always evaluated.
        If Me.Enabled = True _
        Or CConst.GetDoDispValueOnSpread(myDispSpread) = True Then
            Return cmbNetworkFaxType.SelectedValue
        Else
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' [外部送信]
    ''' 各コントロールの設定内容よりA4000保存文字列を作成する
    ''' </summary>
    ''' <param name="_ValueNetworkFaxType">タイプ選択</param>
    ''' <param name="_ValueAdapterIPAddress">SipFax詳細設定 IP Address</param>
    ''' <param name="_ValueAdapterPortNo">SipFax詳細設定 セキュリティPort№</param>
    ''' <param name="_ValueNetworkFaxCompressMono">ネットワークファクス圧縮モノクロ</param>
    ''' <param name="_ValueNetworkFaxError">ネットワークファクスエラー印刷</param>
    ''' <returns>保存文字列</returns>
    ''' <remarks></remarks>
    Public Function CreateValueList(ByVal _ValueNetworkFaxType As String, _
                                    ByVal _ValueAdapterIPAddress As String, _
                                    ByVal _ValueAdapterPortNo As String, _
                                    ByVal _ValueNetworkFaxCompressMono As String, _
                                    ByVal _ValueNetworkFaxError As Boolean) As String
        ' The type name is followed by the fields, separated by commas. Type
        ' "IPAddressFax", compression "A" and error True give "IPAddressFax,A,True"; "None" or any
        ' other type gives the type name alone.
        Dim value As String = _ValueNetworkFaxType
        Select Case _ValueNetworkFaxType
            Case "SipFax"
                ' For SipFax all four fields follow the type: "SipFax", IP, port, compression "A"
                ' and error False give "SipFax,<ip>,<port>,A,False"; the Boolean is concatenated
                ' as True or False.
                value = value & "," & _
                    _ValueAdapterIPAddress & "," & _
                    _ValueAdapterPortNo & "," & _
                    _ValueNetworkFaxCompressMono & "," & _
                    _ValueNetworkFaxError
            Case "IPAddressFax"
                value = value & "," & _
                    _ValueNetworkFaxCompressMono & "," & _
                    _ValueNetworkFaxError
            ' "None", and any value not listed above, adds nothing, so value stays as the type
            ' name.
            Case "None"
        End Select

        Return value
    End Function

    ''' <summary>
    ''' [外部送信]
    ''' スプレッドに表示する値を取得する
    ''' </summary>
    ''' <returns>値</returns>
    ''' <remarks></remarks>
    Public Function GetValue() As String
        ' Uses the same enabled test as GetData, so the string always matches the data GetData
        ' would return at the same moment.
        If Me.Enabled = True Then
            ' コントロールの値から作成する
            Return CreateValueList(Me.cmbNetworkFaxType.SelectedValue, Me.txtAdapterIPAddress.Text, Me.txtAdapterPortNo.Text, Me.cmbNetworkFaxCompressMono.SelectedValue, Me.chkNetworkFaxError_Acs.Checked)
        Else
            ' AMS管理項目の値から作成する
            Return CreateValueList(Me.myNetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo, Me.myNetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterIPAddress, Me.myNetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterPortNo, Me.myNetworkFaxPermanentInf.NetworkFaxSetting.CompressMono, Me.myNetworkFaxPermanentInf.Report.IsNetworkFaxError)
        End If
    End Function
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' ネットワークファックスタイプによりコントロールの[使用可能]を設定する
    ''' </summary>
    ''' <param name="strNetworkFaxType">ネットワークファックスタイプ</param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal strNetworkFaxType As String)
        ' Both flags start False, so a type other than the three listed, or no selection, disables
        ' all four detail controls.
        Dim bolEnabled01 As Boolean
        Dim bolEnabled02 As Boolean

        Select Case strNetworkFaxType
            ' SipFax needs the adapter address and port as well as compression and error printing.
            Case "SipFax"
                bolEnabled01 = True
                bolEnabled02 = True
            ' IPAddressFax uses compression and error printing only; the adapter fields are
            ' disabled but keep their text.
            Case "IPAddressFax"
                bolEnabled01 = False
                bolEnabled02 = True
            Case "None"
                bolEnabled01 = False
                bolEnabled02 = False
        End Select

        ' The first flag governs the SipFax adapter fields and the second the options shared by
        ' SipFax and IPAddressFax.
        Me.txtAdapterIPAddress.Enabled = bolEnabled01
        Me.txtAdapterPortNo.Enabled = bolEnabled01
        Me.cmbNetworkFaxCompressMono.Enabled = bolEnabled02
        Me.chkNetworkFaxError_Acs.Enabled = bolEnabled02

    End Sub
#End Region

#Region "イベント"
    ''' <summary>
    ''' ドロップダウンリストの値が変わったことを通知する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbNetworkFaxType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Refreshes which fields are usable before the host is told about the change, so the host
        ' sees the new enabled state.
        SetControlEnabled(Me.cmbNetworkFaxType.SelectedValue)

        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Has a Handles clause, so unlike the combo handlers it is active from construction, before
    ''' InitControl runs.
    ''' </summary>
    Private Sub txtAdapterPortNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdapterPortNo.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub txtAdapterIPAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAdapterIPAddress.TextChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    ''' <summary>
    ''' Despite its name, InitControl attaches this to SelectedValueChanged, so it also fires on
    ''' programmatic selection.
    ''' </summary>
    Private Sub cmbNetworkFaxCompressMono_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkNetworkFaxError_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNetworkFaxError_Acs.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' InitializeComponent creates the child controls; InitControl still has to be called before
    ''' the control is usable.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "コントロールの初期化"
    ''' <summary>
    ''' 各コントロールの初期化を行う。
    ''' </summary>
    ''' <param name="objDefine">各コントロールの定数定義情報</param>
    ''' <param name="objToolTip">ツールチップの定数定義情報</param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefine As Define.Objects.DevicePermanentSetting.CNetworkFax, _
                           ByRef objToolTip As ToolTip, _
                           ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        ' 管理者項目情報を保持する
        myParameterInfo = objParameterInfo
        ' 表示改行項目の表示形式を保持する
        myDispSpread = enmDispSpread

        'ネットワークファックスタイプの設定
        UserComponent.CComboBox.InitControl(objDefine.NetworkFaxSetting.Type, _
            Me.cmbNetworkFaxType, _
            Me.lblNetworkFaxType_Acs, _
            objToolTip)

        'IP Addressの設定
        Me.txtAdapterIPAddress.InitControl(objDefine.NetworkFaxSetting.SipFax.IpAddress, UserComponent.PsaInputText.ControlType.HALF_SIZE, _
            Me.lblAdapterIPAddress_Acs, _
            Nothing, _
            objToolTip)

        'セキュリティPort№の設定
        Me.txtAdapterPortNo.InitControl(objDefine.NetworkFaxSetting.SipFax.PortNo, UserComponent.PsaInputText.ControlType.LIMITED_LIBS_PORT_NO, _
            Me.lblAdapterPortNo_Acs, _
            Nothing, _
            objToolTip)

        'モノクロ圧縮形式の設定
        UserComponent.CComboBox.InitControl(objDefine.NetworkFaxSetting.CompressMono, _
            Me.cmbNetworkFaxCompressMono, _
            Me.lblNetworkFaxCompressMono_Acs, _
            objToolTip)

        'ファクスエラー印刷
        UserComponent.CCheckBox.InitControl(chkNetworkFaxError_Acs, objToolTip)

        ' The combo handlers are attached here rather than through Handles, so combo changes raise
        ' DataChanged only after InitControl has filled the lists.
        AddHandler cmbNetworkFaxType.SelectedValueChanged, AddressOf cmbNetworkFaxType_SelectionChangeCommitted
        AddHandler cmbNetworkFaxCompressMono.SelectedValueChanged, AddressOf cmbNetworkFaxCompressMono_SelectionChangeCommitted

    End Sub
#End Region

End Class
End Namespace
