' A user control that pairs a check box with a text input for one admin setting, where the value
' is a flag plus a number. InitControl must run first: it stores the display messages, item name,
' unit, enable-control mode and parameter info, and sets up the text input with Max and Min
' divided by 100. SetData loads the values and keeps them as initial values. While the control is
' enabled, GetData and GetValue read the live inputs; when it is disabled they return those
' initial values, and GetText may show the no-setting message instead. Toggling the check box or
' editing the text raises DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminBinaryDivision
    ''' <summary>
    ''' Raised with the originating EventArgs for each check toggle and text change, including
    ''' changes caused by SetData.
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)

#Region "Property"

    '----- 2010.12.16 mod Start -----
    'チェックボックス
    Public Property CheckText() As String
        Get
            Return chkData_Acs.Text
        End Get
        Set(ByVal value As String)
            chkData_Acs.Text = value
        End Set
    End Property
    'ラベル
    Public Property LabelText() As String
        Get
            Return lblTitleName_Acs.Text
        End Get
        Set(ByVal value As String)
            lblTitleName_Acs.Text = value
        End Set
    End Property
    '注意事項
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal value As String)
            lblDetail.Text = value
        End Set
    End Property
    '----- 2010.12.16 mod  End  -----

    'パスワードチャーの設定を行う
    Public Property PasswordChar() As Char
        Get
            ' GetText treats "*" as a masked item and shows the Function_On resource instead of
            ' the value.
            Return txtItem.PasswordChar
        End Get
        Set(ByVal value As Char)
            txtItem.PasswordChar = value
        End Set
    End Property

#End Region

#Region "Method"
    '******************************************************************************
    '	機能   : データをコントロールに設定する関数
    '	引数   : ARG1 - チェック状態
    '	       : ARG2 - 値
    '	戻り値 : なし
    '	備考   : 
    '******************************************************************************
    Public Sub SetData(ByVal _Checked As Boolean, ByVal _Value As String)

        ' Changing Checked raises CheckedChanged, which already calls SetControlEnabled, but only
        ' when the state actually differs, so the explicit call below covers an unchanged state.
        chkData_Acs.Checked = _Checked
        txtItem.Text = _Value
        ' This snapshot is what GetData and GetValue return while the whole control is disabled.
        myInitCheck = _Checked
        myInitValue = _Value
        Call SetControlEnabled(_Checked)
    End Sub

    '******************************************************************************
    '	機能   : コントロールに設定されているデータを返す関数
    '	引数   : ARG1 - チェック状態
    '	       : ARG2 - 値
    '	戻り値 : なし
    '	備考   : 
    '******************************************************************************
    Public Sub GetData(ByRef _Checked As Boolean, ByRef _Value As String)
        ' A disabled control reports the values from the last SetData, ignoring anything the
        ' inputs currently show.
        If Me.Enabled() = True Then
            _Checked = chkData_Acs.Checked
            _Value = txtItem.Text
        Else
            _Checked = myInitCheck
            _Value = myInitValue
        End If
    End Sub

    '******************************************************************************
    '	機能   : 一覧画面に表示するための文字列を返す
    '	引数   : なし
    '	戻り値 : 値
    '	備考   : 
    '******************************************************************************
    Public Function GetText() As String
        '(2009/01/16) CTR側の一覧の変更に伴いno_settingの表示を無しにする -Start-
        '使用条件をパスしていればそのままノー設定扱いでもわかるので
        If Me.Enabled() = True Or Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
            '(2009/01/16) CTR側の一覧の変更に伴いno_settingの表示を無しにする -End-
            If txtItem.Enabled() = True Then
                If txtItem.PasswordChar = "*"c Then
                    Return Library.CResource.GetResource("Function_On", "", "")
                Else
                    Dim retValue As String
                    If chkData_Acs.Checked = True Then
                        retValue = myCheckedMessage
                    Else
                        retValue = myUnCheckedMessage
                    End If
                    If Not txtItem.Text = "" Then
                        retValue = retValue + ", "
                        If Not myItemName = "" Then
                            retValue = retValue & myItemName & "="
                        End If
                        retValue = retValue & txtItem.Text & myUnitName
                    End If

                    Return retValue
                End If
            Else
                ' Reached when the text input was disabled, for example unchecked under enable
                ' control, so its text is not shown.
                Return myUnCheckedMessage
            End If
        Else
            ' Reached only when the control is disabled and the display-on-spread option is off.
            Return myParameterInfo.GetNoSettingMessage()

        End If
    End Function

    '******************************************************************************
    '	機能   : 一覧画面に格納している値を作成する関数
    '	引数   : ARG1 - チェック状態
    '	       : ARG2 - 値
    '	戻り値 : 値
    '	備考   : 
    '******************************************************************************
    Public Function CreateValueList(ByVal _Checked As Boolean, ByVal _Value As String) As String
        ' Under enable control an unchecked value is dropped: (False, "12") gives "False" and
        ' (True, "12") gives "True,12". Without it, both parts are always kept, giving "False,12".
        If Common.CConst.GetDoControlEnable(myDoEnableControl) Then
            If _Checked Then
                Return _Checked & "," & _Value
            Else
                Return CStr(_Checked)
            End If
        Else
            Return _Checked & "," & _Value
        End If

    End Function

    '******************************************************************************
    '	機能   : 一覧画面に格納している値を返す関数
    '	引数   : なし
    '	戻り値 : 値
    '	備考   : 
    '******************************************************************************
    Public Function GetValue() As String
        ' Reads from the same sources as GetData, so the stored value and the returned pair agree.
        If Me.Enabled() = True Then
            Return CreateValueList(chkData_Acs.Checked, txtItem.Text)
        Else
            Return CreateValueList(myInitCheck, myInitValue)
        End If
    End Function

    ''' <summary>
    ''' コントロールの有効設定処理
    ''' </summary>
    ''' <param name="blnEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        'チェックDO_CONTROL_ENABLE の時有効制御を行う
        If Common.CConst.GetDoControlEnable(myDoEnableControl) Then
            lblTitleName_Acs.Enabled = blnEnabled
            txtItem.TextControl.Enabled = blnEnabled
        End If
    End Sub

    ''' <summary>
    ''' Keeps the text input's enabled state in step with the check box before telling listeners.
    ''' </summary>
    Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged

        SetControlEnabled(chkData_Acs.Checked)
        RaiseEvent DataChanged(Me, e)

    End Sub

    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged
        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' The fields below are set by InitControl and read by GetText, CreateValueList and
    ''' SetControlEnabled.
    ''' </summary>
    Dim myParameterInfo As CParameterInfo
    Dim myCheckedMessage As String
    Dim myUnCheckedMessage As String
    Dim myItemName As String
    Dim myUnitName As String
    Dim myDoEnableControl As Common.CConst.DoControlEnable
    Dim myDispSpread As Common.CConst.DoDispValueOnSpread
    ''' <summary>
    ''' Initial check state and value, written only by SetData.
    ''' </summary>
    Dim myInitCheck As Boolean
    Dim myInitValue As String

    '******************************************************************************
    '	機能   : コントロールの初期化を行う
    '	引数   : ARG1 - コントロールの項目定義
    '          : ARG2 - チップヘルプコントロールのReference
    '	戻り値 : なし
    '	備考   : コントロールの共通処理を行う
    '******************************************************************************
    Public Overloads Sub InitControl(ByVal objDefineItem As CDefineItem, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal strChecked As String, ByVal strUnChecked As String, ByVal strItemName As String, ByVal enmDoEnableControl As Common.CConst.DoControlEnable, Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)

        Dim itemBinaryDivision As CDefineItem
        ' Max and Min are scaled on the object returned by Copy, not on objDefineItem itself.
        itemBinaryDivision = objDefineItem.Copy()
        With itemBinaryDivision
            ' Example: Max "10000" becomes "100" and Min "50" becomes "0.5". A Max that is not an
            ' integer string makes CInt throw.
            .Max = CStr(CInt(.Max) / 100)
            .Min = CStr(CInt(.Min) / 100)
        End With

        myParameterInfo = objParameterInfo
        myCheckedMessage = strChecked
        myUnCheckedMessage = strUnChecked
        myItemName = strItemName
        ' Appended directly after the value in GetText.
        myUnitName = Library.CResource.GetResource("BinaryDivision_Unit", "", "")
        myDoEnableControl = enmDoEnableControl
        myDispSpread = enmDispSpread

        CCheckBox.InitControl(chkData_Acs, objToolTip)
        ' The text input takes its range from the scaled definition and its caption from the title
        ' label.
        txtItem.InitControl(itemBinaryDivision, PsaInputText.ControlType.Custom, lblTitleName_Acs, Nothing, objToolTip)
    End Sub

#End Region

End Class
End Namespace
