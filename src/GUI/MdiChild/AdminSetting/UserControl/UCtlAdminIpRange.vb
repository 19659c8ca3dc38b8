Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Start and end address of one IP filtering range. The values passed to SetData are kept, so
    ''' a disabled control still reports them from GetData and GetValue.
    ''' </summary>
    Public Class UCtlAdminIpRange

#Region " イベント "
        ''' <summary>
        ''' Raised from the shared handler at the end of the class for either box, and also when
        ''' SetData changes their text.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
#End Region

#Region " プロパティ "
        ''' <summary>
        ''' 説明用テキスト
        ''' </summary>
        Public Property [HelpText]() As String
            Set(ByVal value As String)
                Me.lblDetail.Text = value
            End Set
            Get
                Return Me.lblDetail.Text
            End Get
        End Property
#End Region

#Region " Member "
        Private myParameterInfo As CParameterInfo
        Private myDispSpread As CConst.DoDispValueOnSpread
        ''' <summary>
        ''' Together with myInitStart, this holds what SetData last received. GetData and GetValue
        ''' return the pair while the control is disabled, and both fields stay Nothing until
        ''' SetData runs.
        ''' </summary>
        Private myInitStart As String
        Private myInitEnd As String
#End Region

#Region " 公開メソッド "
        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        Public Sub SetData(ByVal _Start As String, ByVal _End As String)
            Me.txtStart.Text = _Start
            Me.txtEnd.Text = _End
            myInitStart = _Start
            myInitEnd = _End
        End Sub

        ''' <summary>
        ''' データ取得処理
        ''' </summary>
        Public Sub GetData(ByRef _Start As String, ByRef _End As String)
            ' Enabled is also False under a disabled parent container, which likewise selects the
            ' saved pair.
            If Me.Enabled Then
                _Start = Me.txtStart.Text
                _End = Me.txtEnd.Text
            Else
                _Start = myInitStart
                _End = myInitEnd
            End If
        End Sub

        ''' <summary>
        ''' テキスト取得処理
        ''' </summary>
        Public Function GetText() As String
            If Me.Enabled Or CConst.GetDoDispValueOnSpread(myDispSpread) Then
                ' This branch reads the boxes directly instead of going through GetData. Start "a"
                ' and end "b" give "a - b".
                Return Me.txtStart.Text & " - " & Me.txtEnd.Text
            End If
            Return myParameterInfo.GetNoSettingMessage()
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function CreateValueList(ByVal _Start As String, ByVal _End As String) As String
            ' Start "a" and end "b" give "a,b". An empty end gives "a,", so the comma is present
            ' even then.
            Return _Start & "," & _End
        End Function

        ''' <summary>
        ''' 値の取得処理
        ''' </summary>
        Public Function GetValue() As String
            If Me.Enabled Then
                Return CreateValueList(Me.txtStart.Text, Me.txtEnd.Text)
            End If
            ' While disabled, the pair from SetData is joined instead, the same choice GetData
            ' makes.
            Return CreateValueList(myInitStart, myInitEnd)
        End Function

        ''' <summary>
        ''' 初期化処理
        ''' </summary>
        Public Sub InitControl(ByVal objDefineStart As CDefineItem, _
                               ByVal objDefineEnd As CDefineItem, _
                               ByVal objTextBoxType As PsaInputText.ControlType, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread
            ' Both boxes take the control type passed by the caller, while each gets its own
            ' define item and label.
            Me.txtStart.InitControl(objDefineStart, objTextBoxType, Me.lblStart_Acs, Nothing, objToolTip)
            Me.txtEnd.InitControl(objDefineEnd, objTextBoxType, Me.lblEnd_Acs, Nothing, objToolTip)
        End Sub
#End Region

#Region " 内部処理 "
        ''' <summary>
        ''' The Handles clause attaches this one handler to both boxes, so DataChanged does not say
        ''' which box changed.
        ''' </summary>
        Private Sub txtStart_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStart.TextChanged, txtEnd.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub
#End Region

    End Class
End Namespace
