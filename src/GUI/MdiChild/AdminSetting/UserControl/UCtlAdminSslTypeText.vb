' Shows a stored SSL type code as a readable name in a text box while keeping the raw code for
' saving. InitControl must run first, because it stores the parameter info that SetData and
' GetText rely on. SetData stores the code and shows the converted name. GetData and GetValue
' return that stored code, and GetText returns what a listing should show. Text changes are passed
' on through DataChanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common

Namespace GUI.MdiChild.AdminSetting.UserControl
Public Class UCtlAdminSslTypeText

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
#End Region

#Region " SetData "
    ''' <summary> コントロールにデータを設定します </summary>
    ''' <param name="_Value">データです</param>
    Public Sub SetData(ByVal _Value As String)
        ' The name shown comes from myParameterInfo, so calling this before InitControl fails on
        ' an unset field.
        Me.txtData.Text = Me.myParameterInfo.GetMailReceiveSmtpSslTypeName(_Value)
        Me.myOriginalValue = _Value
    End Sub
#End Region

    Public Property PasswordChar() As Char
        Get
            Return Me.txtData.PasswordChar
        End Get
        Set(ByVal value As Char)
            Me.txtData.PasswordChar = value
        End Set
    End Property

#Region " GetData "
    ''' <summary> コントロールからデータを取得します </summary>
    ''' <param name="_Value">データです</param>
    Public Sub GetData(ByRef _Value As String)
        ' This hands back the code last given to SetData, not the box's text, so anything typed
        ' into the box never reaches the caller.
        _Value = Me.myOriginalValue
    End Sub
#End Region

#Region " GetText "
    ''' <summary> コントロールの値を取得します </summary>
    Public Function GetText() As String
        Dim myValue As String = ""

        Dim bolEnabled As Boolean = Me.Enabled
        Dim bolDoDispValue As Boolean = CConst.GetDoDispValueOnSpread(myDispSpread)

        ' Or evaluates both operands. A disabled control returns the no-setting message unless the
        ' spread flag check passes.
        If (bolEnabled Or bolDoDispValue) Then
            myValue = Me.txtData.Text
        Else
            myValue = Me.myParameterInfo.GetNoSettingMessage()
        End If

        Return myValue
    End Function
#End Region

#Region " GetValue "
    ''' <summary> コントロールの値を取得します </summary>
    Public Function GetValue() As String
        Return Me.myOriginalValue
    End Function
#End Region

    ''' <summary> データの変更時 </summary>
    ''' <param name="sender">送信元オブジェクト</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub txtData_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtData.TextChanged
        ' Passes Me as sender so listeners see this control rather than the inner box; this also
        ' fires when SetData writes the text.
        RaiseEvent DataChanged(Me, e)
    End Sub

#Region " InitControl "
    ''' <summary> 画面構成情報を設定します </summary>
    Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal objTextBoxType As GUI.UserComponent.PsaInputText.ControlType, ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal enmReadOnly As CConst.IsReadOnly, Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
        Me.myParameterInfo = objParameterInfo
        Me.myDispSpread = enmDispSpread

        ' Read-only is set on the inner box before its own InitControl runs.
        Me.txtData.txtData.ReadOnly = CConst.GetReadOnly(enmReadOnly)
        Me.txtData.InitControl(objDefineItem, objTextBoxType, Me.lblTitle_Acs, Nothing, objToolTip)
        If (CConst.GetReadOnly(enmReadOnly) = True) Then
            ' For read-only controls, this replaces the tooltip that InitControl registered on the
            ' inner box.
            objToolTip.SetToolTip(Me.txtData.txtData, "")
        End If
    End Sub
#End Region

#End Region

#Region " Member Values "
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Holds the raw code from SetData and stays Nothing until SetData is called.
    ''' </summary>
    Private myOriginalValue As String
    Private myDispSpread As CConst.DoDispValueOnSpread
#End Region

End Class
End Namespace
