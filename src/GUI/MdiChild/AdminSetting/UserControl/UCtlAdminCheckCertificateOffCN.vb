' A user control of four check boxes (chkExpirationDate, chkKeyDirections, chkChain,
' chkLapseConfirmation) edits the flags of a CVerificationStrength and reports them in three
' formats. InitControl must run first: it stores the parameter info, the display mode and the
' resource titles that GetText needs. SetData loads values into the boxes and also keeps them as a
' baseline. While the control is disabled, GetData and GetValue return that baseline instead of
' the boxes. Any change to a box's state is passed on as DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Partial Class UCtlAdminCheckCertificateOffCN

#Region "クラスの定義"

    ''' <summary>
    ''' データ変更のハンドルイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Delegate Sub DataChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>データ変更のイベント</summary>
    Public Event DataChanged As DataChangedEventHandler

#End Region

#Region "クラスメンバーの定義"

    ''' <summary>
    ''' Saved by InitControl. GetText reads it only when the control is disabled and the spread
    ''' display mode is off, so InitControl must come before that call.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Display mode from InitControl, which defaults to Yes. In GetText it decides, together with
    ''' Enabled, whether the values or the no-setting message are shown.
    ''' </summary>
    Private myDispSpread As CConst.DoDispValueOnSpread

    ''' <summary>
    ''' Baseline values written only by SetData and False until then. GetData and GetValue return
    ''' these in place of the check boxes while the control is disabled.
    ''' </summary>
    Private myInitExpirationDate As Boolean
    Private myInitKeyDirections As Boolean
    Private myInitChain As Boolean
    Private myInitLapseConfirmation As Boolean

    ''' <summary>
    ''' Labels read from resources once in InitControl and placed before each "=" in GetText.
    ''' </summary>
    Private myExpirationDateTitle As String
    Private myKeyDirectionsTitle As String
    Private myChainTitle As String
    Private myLapseConfirmationTitle As String

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' Forwards straight to the lblDetail label and keeps no state of its own.
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return Me.lblDetail.Text
        End Get
        Set(ByVal Value As String)
            Me.lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Publicメソッド"

    ''' <summary>
    ''' オブジェクトからコントロールへの変換
    ''' </summary>
    ''' <param name="objVerificationStrength">検証強度情報</param>
    ''' <remarks></remarks>
    Public Sub ObjectToGUI(ByVal objVerificationStrength As CVerificationStrength)
        ' Each assignment that flips a box fires its CheckedChanged handler, so loading an object
        ' can raise DataChanged up to four times. Unlike SetData, this leaves the baseline fields
        ' untouched, so a disabled control still reports the SetData values.
        With objVerificationStrength
            Me.chkExpirationDate.Checked = .IsExpirationDate
            Me.chkKeyDirections.Checked = .IsKeyDirections
            Me.chkChain.Checked = .IsChain
            Me.chkLapseConfirmation.Checked = .IsLapseConfirmation
        End With
    End Sub

    ''' <summary>
    ''' コントロールからオブジェクトへの変換
    ''' </summary>
    ''' <param name="objVerificationStrength">検証強度情報</param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByVal objVerificationStrength As CVerificationStrength)
        ' Copies the boxes as they stand, whatever Enabled is, unlike GetData and GetValue, which
        ' fall back to the baseline when disabled.
        With objVerificationStrength
            .IsExpirationDate = Me.chkExpirationDate.Checked
            .IsKeyDirections = Me.chkKeyDirections.Checked
            .IsChain = Me.chkChain.Checked
            .IsLapseConfirmation = Me.chkLapseConfirmation.Checked
        End With
    End Sub

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <param name="objExpirationDate">有効期限説明情報</param>
    ''' <param name="objKeyDirections">鍵使用法説明情報</param>
    ''' <param name="objChain">チェーン説明情報</param>
    ''' <param name="objLapseConfirmation">失効確認説明情報</param>
    ''' <param name="objToolTip">ツール・チップ</param>
    ''' <param name="objParameterInfo">項目定義情報</param>
    ''' <param name="enmDispSpread">表示従属</param>
    ''' <remarks></remarks>
    Public Sub InitControl( _
                ByVal objExpirationDate As CDefineItem, _
                ByVal objKeyDirections As CDefineItem, _
                ByVal objChain As CDefineItem, _
                ByVal objLapseConfirmation As CDefineItem, _
                ByRef objToolTip As ToolTip, _
                ByVal objParameterInfo As CParameterInfo, _
                Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes _
            )

        ' Stored before any string work, because GetText may need it for the no-setting message.
        Me.myParameterInfo = objParameterInfo
        Me.myExpirationDateTitle = CResource.GetResource("ColumnName_ExpirationDate", "", "")
        Me.myKeyDirectionsTitle = CResource.GetResource("ColumnName_KeyDirections", "", "")
        Me.myChainTitle = CResource.GetResource("ColumnName_Chain", "", "")
        Me.myLapseConfirmationTitle = CResource.GetResource("ColumnName_LapseConfirmation", "", "")
        ' Kept for GetText, where it is passed to CConst.GetDoDispValueOnSpread.
        Me.myDispSpread = enmDispSpread
        ' All four boxes are prepared with the same ToolTip instance passed in by the caller.
        CCheckBox.InitControl(Me.chkExpirationDate, objToolTip)
        CCheckBox.InitControl(Me.chkKeyDirections, objToolTip)
        CCheckBox.InitControl(Me.chkChain, objToolTip)
        CCheckBox.InitControl(Me.chkLapseConfirmation, objToolTip)

    End Sub

    ''' <summary>
    ''' 初期設定値で書き換える
    ''' </summary>
    ''' <param name="_ValueExpirationDate">有効期限</param>
    ''' <param name="_ValueKeyDirections">鍵使用法</param>
    ''' <param name="_ValueChain">チェーン</param>
    ''' <param name="_ValueSLapseConfirmation">失効確認</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal _ValueExpirationDate As Boolean, _
                   ByVal _ValueKeyDirections As Boolean, _
                   ByVal _ValueChain As Boolean, _
                   ByVal _ValueSLapseConfirmation As Boolean)

        ' The baseline is recorded before the boxes are set, so disabled-state reads return
        ' exactly the values given here.
        Me.myInitExpirationDate = _ValueExpirationDate
        Me.myInitKeyDirections = _ValueKeyDirections
        Me.myInitChain = _ValueChain
        Me.myInitLapseConfirmation = _ValueSLapseConfirmation

        ' Setting a box to a different state raises DataChanged through the handlers below.
        Me.chkExpirationDate.Checked = _ValueExpirationDate
        Me.chkKeyDirections.Checked = _ValueKeyDirections
        Me.chkChain.Checked = _ValueChain
        Me.chkLapseConfirmation.Checked = _ValueSLapseConfirmation

    End Sub

    ''' <summary>
    ''' コントロールの値を取得
    ''' </summary>
    ''' <param name="_ValueExpirationDate">有効期限</param>
    ''' <param name="_ValueKeyDirections">鍵使用法</param>
    ''' <param name="_ValueChain">チェーン</param>
    ''' <param name="_ValueSLapseConfirmation">失効確認</param>
    ''' <remarks></remarks>
    Public Sub GetData(ByRef _ValueExpirationDate As Boolean, _
                   ByRef _ValueKeyDirections As Boolean, _
                   ByRef _ValueChain As Boolean, _
                   ByRef _ValueSLapseConfirmation As Boolean)

        ' The ByRef outputs are always written, either from the boxes when enabled or from the
        ' SetData baseline when disabled.
        If Me.Enabled = True Then

            'コントロールの値を取得
            _ValueExpirationDate = Me.chkExpirationDate.Checked
            _ValueKeyDirections = Me.chkKeyDirections.Checked
            _ValueChain = Me.chkChain.Checked
            _ValueSLapseConfirmation = Me.chkLapseConfirmation.Checked

        Else

            'コントロールが使用不可の場合には初期設定値を設定
            _ValueExpirationDate = Me.myInitExpirationDate
            _ValueKeyDirections = Me.myInitKeyDirections
            _ValueChain = Me.myInitChain
            _ValueSLapseConfirmation = Me.myInitLapseConfirmation

        End If

    End Sub

    ''' <summary>
    ''' リストボックス用文字列作成
    ''' </summary>
    ''' <param name="_ValueExpirationDate">有効期限</param>
    ''' <param name="_ValueKeyDirections">鍵使用法</param>
    ''' <param name="_ValueChain">チェーン</param>
    ''' <param name="_ValueSLapseConfirmation">失効確認</param>
    ''' <returns>連結した文字列(Value)</returns>
    ''' <remarks></remarks>
    Public Overloads Function CreateValueList( _
                ByVal _ValueExpirationDate As Boolean, _
                ByVal _ValueKeyDirections As Boolean, _
                ByVal _ValueChain As Boolean, _
                ByVal _ValueSLapseConfirmation As Boolean) As String

        'データをカンマ編集する
        Dim _strListValue As String = ""
        ' Concatenating a Boolean with & gives its "True" or "False" text. For example, (True,
        ' False, True, False) yields "True,False,True,False": the order is fixed and there is no
        ' trailing comma.
        _strListValue = _ValueExpirationDate & ","
        _strListValue = _strListValue & _ValueKeyDirections & ","
        _strListValue = _strListValue & _ValueChain & ","
        _strListValue = _strListValue & _ValueSLapseConfirmation

        Return _strListValue

    End Function

    ''' <summary>
    ''' リストボックス用文字列取得
    ''' </summary>
    ''' <returns>連結した文字列(Value)</returns>
    ''' <remarks></remarks>
    Public Overloads Function GetValue() As String

        ' The same enabled and disabled split as GetData, but the result is the comma string built
        ' by CreateValueList.
        If Me.Enabled = True Then

            Return Me.CreateValueList( _
                            Me.chkExpirationDate.Checked, _
                            Me.chkKeyDirections.Checked, _
                            Me.chkChain.Checked, _
                            Me.chkLapseConfirmation.Checked)

        Else

            Return Me.CreateValueList( _
                            Me.myInitExpirationDate, _
                            Me.myInitKeyDirections, _
                            Me.myInitChain, _
                            Me.myInitLapseConfirmation)

        End If

    End Function

    ''' <summary>
    ''' スプレッド表示用文字列
    ''' </summary>
    ''' <returns>連結した文字列(Text)</returns>
    ''' <remarks></remarks>
    Public Overloads Function GetText() As String

        ' The no-setting message is returned only when both conditions hold. If the control is
        ' disabled but the display mode allows values, the text below still reads the live check
        ' boxes, not the SetData baseline.
        If (Me.Enabled = False) And (CConst.GetDoDispValueOnSpread(Me.myDispSpread) = False) Then
            Return Me.myParameterInfo.GetNoSettingMessage
        Else
            ' Builds "title=state" pairs joined by ", " with no trailing separator. For example,
            ' with all four boxes checked it gives four pairs, each ending in the ManageOn text.
            Dim _strText As String = ""
            _strText = _strText + _
                       Me.myExpirationDateTitle + "=" + Me.GetDispMessage(Me.chkExpirationDate.Checked) + ", "
            _strText = _strText + _
                       Me.myKeyDirectionsTitle + "=" + Me.GetDispMessage(Me.chkKeyDirections.Checked) + ", "
            _strText = _strText + _
                       Me.myChainTitle + "=" + Me.GetDispMessage(Me.chkChain.Checked) + ", "
            _strText = _strText + _
                       Me.myLapseConfirmationTitle + "=" + Me.GetDispMessage(Me.chkLapseConfirmation.Checked)
            Return _strText
        End If

    End Function

    ''' <summary>
    ''' 設定値の表示用メッセージを取得する
    ''' </summary>
    ''' <param name="blnEnable">設定値</param>
    ''' <returns>Trueなら有効のメッセージ、Falseなら無効のメッセージ</returns>
    ''' <remarks></remarks>
    Private Function GetDispMessage(ByVal blnEnable As Boolean) As String

        ' The resource is looked up on every call, once per box each time GetText runs.
        If blnEnable = True Then
            Return CResource.GetResource("ManageOn", "", "")
        Else
            Return CResource.GetResource("ManageOff", "", "")
        End If

    End Function

#End Region

#Region "Private関数"

    ''' <summary>
    ''' Each handler passes Me as the sender, so listeners see this user control rather than the
    ''' individual check box, and the original event arguments are forwarded unchanged.
    ''' </summary>
    Private Sub chkExpirationDate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkExpirationDate.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkKeyDirections_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKeyDirections.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkChain_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkChain.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

    Private Sub chkLapseConfirmation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLapseConfirmation.CheckedChanged
        RaiseEvent DataChanged(Me, e)
    End Sub

#End Region

End Class
End Namespace
