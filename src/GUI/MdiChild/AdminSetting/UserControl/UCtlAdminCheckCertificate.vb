' Edits five certificate verification flags through five check boxes and exchanges them with a
' CVerificationStrength object or with plain Boolean values. The flags are expiration date, CN,
' key directions, chain and lapse confirmation. InitControl must run first, because it caches the
' column titles, the parameter info and the spread display mode that GetText depends on. SetData
' records a baseline of values, and while the control is disabled GetData and GetValue report that
' baseline instead of the check boxes. Every check box change, whether by the user or by code, is
' forwarded to the host form as DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common


Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' 管理項目「証明書検証強度設定」用ユーザコントロール
''' </summary>
Public Class UCtlAdminCheckCertificate


#Region "イベント"
    ''' <summary>大元のフォームで実装するデータ変更通知デリゲート</summary>
    Public Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>大元のフォームで実装するデータ変更通知イベント</summary>
    Public Event DataChanged As DataChangedEventHandler
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 管理項目説明
    ''' </summary>
    Public Property HelpText() As String
        Get
            ' The description is held only in the lblDetail label; no separate field backs this
            ' property.
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "メソッド"

#Region "値を GUI 用に変換して設定、取得"
    ''' <summary>
    ''' オブジェクトを GUI に設定する (addition 2009/06/19)
    ''' </summary>
    ''' <param name="objVerificationStrength">証明書検証強度設定オブジェクト</param>
    Public Sub ObjectToGUI(ByVal objVerificationStrength As DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength)
        ' Copies the five flags into the check boxes, and each change of Checked raises
        ' DataChanged. The baseline stored by SetData is left as it was, so a disabled control
        ' still reports the SetData values through GetData.
        With objVerificationStrength

            Me.chkExpirationDate.Checked = .IsExpirationDate
            Me.chkCN.Checked = .IsCN
            Me.chkKeyDirections.Checked = .IsKeyDirections
            Me.chkChain.Checked = .IsChain
            Me.chkLapseConfirmation.Checked = .IsLapseConfirmation

        End With
    End Sub

    ''' <summary>
    ''' GUI の値をオブジェクトに設定する (reviced 2009/06/19)
    ''' </summary>
    ''' <param name="objVerificationStrength">証明書検証強度設定オブジェクト</param>
    Public Sub GUIToObject(ByVal objVerificationStrength As DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength)
        ' Reads the check boxes whether or not the control is enabled, unlike GetData and
        ' GetValue, which fall back to the baseline when disabled.
        With objVerificationStrength

            .IsExpirationDate = Me.chkExpirationDate.Checked
            .IsCN = Me.chkCN.Checked
            .IsKeyDirections = Me.chkKeyDirections.Checked
            .IsChain = Me.chkChain.Checked
            .IsLapseConfirmation = Me.chkLapseConfirmation.Checked

        End With
    End Sub

#End Region

#Region "初期化"
    Public Sub InitControl(ByVal objExpirationDate As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal objCN As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal objKeyDirections As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal objChain As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByVal objLapseConfirmation As Define.Objects.Defines.Parameter.CDefineItem, _
                           ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        ' Kept for GetText, which calls it for the no-setting text, so InitControl has to run
        ' before GetText.
        myParameterInfo = objParameterInfo

        '管理項目の項目名を一度で取得するとパフォーマンスの問題が発生
        myExpirationDateTitle = Library.CResource.GetResource("ColumnName_ExpirationDate", "", "")
        ' The titles are read once here and reused by every GetText call; if InitControl has not
        ' run, they are Nothing and concatenate as empty text.
        myCNTitle = Library.CResource.GetResource("ColumnName_CN", "", "")
        myKeyDirectionsTitle = Library.CResource.GetResource("ColumnName_KeyDirections", "", "")
        myChainTitle = Library.CResource.GetResource("ColumnName_Chain", "", "")
        myLapseConfirmationTitle = Library.CResource.GetResource("ColumnName_LapseConfirmation", "", "")

        ' Yes by default; GetText uses it to decide whether a disabled control still prints its
        ' check box values.
        myDispSpread = enmDispSpread

        '個別の初期化処理
        UserComponent.CCheckBox.InitControl(chkExpirationDate, objToolTip)
        ' All five check boxes are set up with the same ToolTip instance.
        UserComponent.CCheckBox.InitControl(chkCN, objToolTip)
        UserComponent.CCheckBox.InitControl(chkKeyDirections, objToolTip)
        UserComponent.CCheckBox.InitControl(chkChain, objToolTip)
        UserComponent.CCheckBox.InitControl(chkLapseConfirmation, objToolTip)

    End Sub
#End Region

#Region "項目データのセット"

    Public Sub SetData(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, ByVal _ValueSLapseConfirmation As Boolean)

        ' The baseline is stored before the check boxes are set, so a DataChanged handler raised
        ' by the assignments below already sees the new baseline through GetData. Checked raises
        ' CheckedChanged only when the value actually changes, so repeating SetData with the same
        ' values fires no DataChanged.
        myInitExpirationDate = _ValueExpirationDate

        myInitCN = _ValueCN
        myInitKeyDirections = _ValueKeyDirections
        myInitChain = _ValueChain
        myInitLapseConfirmation = _ValueSLapseConfirmation

        '個別のセットデータ処理
        Me.chkExpirationDate.Checked = _ValueExpirationDate
        Me.chkCN.Checked = _ValueCN
        Me.chkKeyDirections.Checked = _ValueKeyDirections
        Me.chkChain.Checked = _ValueChain
        Me.chkLapseConfirmation.Checked = _ValueSLapseConfirmation
    End Sub

#End Region

#Region "項目データの取得"

    Public Sub GetData(ByRef _ValueExpirationDate As Boolean, ByRef _ValueCN As Boolean, ByRef _ValueKeyDirections As Boolean, ByRef _ValueChain As Boolean, ByRef _ValueSLapseConfirmation As Boolean)
        ' When enabled, the live check box states are returned; when disabled, the baseline from
        ' SetData is returned, which is all False if SetData was never called.
        If (MyBase.Enabled) Then
            _ValueExpirationDate = Me.chkExpirationDate.Checked
            _ValueCN = Me.chkCN.Checked
            _ValueKeyDirections = Me.chkKeyDirections.Checked
            _ValueChain = Me.chkChain.Checked
            _ValueSLapseConfirmation = Me.chkLapseConfirmation.Checked
        Else
            _ValueExpirationDate = myInitExpirationDate
            _ValueCN = myInitCN
            _ValueKeyDirections = myInitKeyDirections
            _ValueChain = myInitChain
            _ValueSLapseConfirmation = myInitLapseConfirmation
        End If
    End Sub

    Public Function CreateValueList(ByVal _ValueExpirationDate As Boolean, ByVal _ValueCN As Boolean, ByVal _ValueKeyDirections As Boolean, ByVal _ValueChain As Boolean, ByVal _ValueSLapseConfirmation As Boolean) As String
        ' Each Boolean is turned into its string form by &, so True, False, True, True, False
        ' gives "True,False,True,True,False", in parameter order.
        Return _ValueExpirationDate & "," & _ValueCN & "," & _ValueKeyDirections & "," & _ValueChain & "," & _ValueSLapseConfirmation
    End Function

#End Region

#Region "画面表示値取得"
    Public Function GetValue() As String
        ' Makes the same enabled/baseline choice as GetData, returned as the comma list from
        ' CreateValueList.
        If (Me.Enabled) Then
            Return CreateValueList(chkExpirationDate.Checked, chkCN.Checked, chkKeyDirections.Checked, chkChain.Checked, chkLapseConfirmation.Checked)
        Else
            Return CreateValueList(myInitExpirationDate, myInitCN, myInitKeyDirections, myInitChain, myInitLapseConfirmation)
        End If
    End Function
#End Region

#Region "印刷テキスト取得"
    Public Function GetText() As String
        ' Or evaluates both sides. Unlike GetValue, a disabled control whose spread setting allows
        ' display prints the current check boxes, not the baseline.
        If MyBase.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
            Dim strTemp As String = ""
            strTemp &= myExpirationDateTitle & "=" & GetDispMessage(Me.chkExpirationDate.Checked) & ", "       '有効期限
            strTemp &= myCNTitle & "=" & GetDispMessage(Me.chkCN.Checked) & ", "       'CN
            strTemp &= myKeyDirectionsTitle & "=" & GetDispMessage(Me.chkKeyDirections.Checked) & ", "       '鍵使用法
            strTemp &= myChainTitle & "=" & GetDispMessage(Me.chkChain.Checked) & ", "       'チェーン
            ' The last entry has no trailing separator, so the result is five title=on/off pairs
            ' joined by four ", ".
            strTemp &= myLapseConfirmationTitle & "=" & GetDispMessage(Me.chkLapseConfirmation.Checked)       '失効確認
            Return strTemp
        Else
            ' Reached only when the control is disabled and the spread setting suppresses values.
            Return myParameterInfo.GetNoSettingMessage()
        End If
    End Function

    ''' <summary>
    ''' Maps a flag to the ManageOn or ManageOff resource text, looked up on every call rather than
    ''' cached like the titles.
    ''' </summary>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String
        If (blnEnable) Then
            Return Library.CResource.GetResource("ManageOn", "", "")
        Else
            Return Library.CResource.GetResource("ManageOff", "", "")
        End If
    End Function
#End Region

#End Region


#Region "内部変数"
    Private myParameterInfo As CParameterInfo
    Private myDispSpread As CConst.DoDispValueOnSpread

    ''' <summary>
    ''' Baseline from SetData, returned by GetData and GetValue while the control is disabled.
    ''' </summary>
    Private myInitExpirationDate As Boolean
    Private myInitCN As Boolean
    Private myInitKeyDirections As Boolean
    Private myInitChain As Boolean
    Private myInitLapseConfirmation As Boolean

    ''' <summary>
    ''' Titles cached by InitControl for GetText.
    ''' </summary>
    Private myExpirationDateTitle As String
    Private myCNTitle As String
    Private myKeyDirectionsTitle As String
    Private myChainTitle As String
    Private myLapseConfirmationTitle As String

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' Each handler passes Me as the sender, so the host sees this user control rather than the
    ''' individual check box; programmatic changes from SetData and ObjectToGUI also arrive here.
    ''' </summary>
    Private Sub chkExpirationDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkExpirationDate.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkCN_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCN.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkKeyDirections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeyDirections.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkChain_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChain.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkLapseConfirmation_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLapseConfirmation.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

End Class
End Namespace
