' A labelled text box for one admin setting. SetData writes the box and keeps the raw value. While
' the control is enabled, GetData and GetValue read the box; while it is disabled, they return the
' kept value. GetText builds the display text: the value (masked when a password character is
' set), or the no-setting message when the control is disabled and spread display is off. GetText
' relies on the parameter info and spread mode that InitControl stores.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminText

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " IAdminControl "


#Region " イベント "
    ''' <summary> データの変更時に発生します </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As EventArgs)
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

    Public Property PasswordChar() As Char
        Get
            Return Me.txtData.PasswordChar
        End Get
        Set(ByVal value As Char)
            Me.txtData.PasswordChar = value
        End Set
    End Property
#End Region

#Region " SetData "
    ''' <summary> コントロールにデータを設定します </summary>
    ''' <param name="_Value">データです</param>
    Public Sub SetData(ByVal _Value As String)
        ' Setting Text raises TextChanged, so DataChanged fires while data is loaded too.
        Me.txtData.Text = _Value
        ' Kept so that a disabled control reports the value last loaded, not what the box happens
        ' to show.
        Me.myOriginalValue = _Value
    End Sub
#End Region

#Region " GetData "
    ''' <summary> コントロールからデータを取得します </summary>
    ''' <param name="_Value">データです</param>
    Public Sub GetData(ByRef _Value As String)
        ' Before any SetData call the kept value is Nothing, so a disabled control then returns
        ' Nothing.
        If Me.Enabled Then
            _Value = Me.txtData.Text
        Else
            _Value = Me.myOriginalValue
        End If
    End Sub
#End Region

#Region " GetText "
    ''' <summary> コントロールの表示用テキストを取得します </summary>
    Public Function GetText() As String
        Dim myValue As String = ""

        Dim bolEnabled As Boolean = Me.Enabled
        Dim bolDoDispValue As Boolean = CConst.GetDoDispValueOnSpread(myDispSpread)

        ' Only a disabled control with spread display turned off shows the no-setting message. An
        ' enabled control, or spread display turned on, shows the value.
        If (bolEnabled Or bolDoDispValue) Then
            GetData(myValue)
            ' A masked entry is shown as the box shows it, one mask character a letter.
            If Me.txtData.PasswordChar <> ChrW(0) Then
                ' For example, "abc" with '*' gives "***". Len of Nothing is 0, so an unset value
                ' gives an empty string.
                myValue = New String(Me.txtData.PasswordChar, Len(myValue))
            End If
        Else
            myValue = Me.myParameterInfo.GetNoSettingMessage()
        End If

        Return myValue
    End Function
#End Region

#Region " GetValue "
    ''' <summary> コントロールの値を取得します </summary>
    Public Function GetValue() As String
        Dim myValue As String = ""
        GetData(myValue)
        Return myValue
    End Function
#End Region

    ''' <summary> データの変更時 </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        ' The sender is this control, not the inner box, so listeners receive the wrapper.
        RaiseEvent DataChanged(Me, e)
    End Sub

#Region " InitControl "
    ''' <summary> 画面構成情報を設定します </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objTextBoxType As GUI.UserComponent.PsaInputText.ControlType, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal enmReadOnly As CConst.IsReadOnly, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        Me.myParameterInfo = objParameterInfo
        Me.myDispSpread = enmDispSpread

        Me.txtData.txtData.ReadOnly = CConst.GetReadOnly(enmReadOnly)
        Me.txtData.InitControl(objDefineItem, objTextBoxType, Me.lblTitle_Acs, Nothing, objToolTip)
        ' A read-only box gets no tool tip.
        If (CConst.GetReadOnly(enmReadOnly) = True) Then
            ' An empty text removes any tool tip the inner box has.
            objToolTip.SetToolTip(Me.txtData.txtData, "")
        End If
    End Sub
#End Region

#End Region

#Region " Member Values "
    Private myParameterInfo As CParameterInfo
    Private myOriginalValue As String
    Private myDispSpread As CConst.DoDispValueOnSpread
#End Region

End Class
End Namespace
