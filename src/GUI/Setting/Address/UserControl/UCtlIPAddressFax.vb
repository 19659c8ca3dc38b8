' Edits the host and port of an IP-address fax destination in two text boxes. ObjectToGUI copies a
' data object's Host and PortNo into the boxes, and GUIToObject writes the box text back into the
' same kind of object. InitControl sets up each box from a separate definition object and shares
' one required-field label and tooltip supplied by the caller.
Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Holds no state of its own beyond the designer controls, so the text boxes are the only copy of
''' the edited values between the two conversions.
''' </summary>
Public Class UCtlIPAddressFax

    '------------------------------------------------------------------------------
    '   コンストラクタ
    '------------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        Me.InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()

    End Sub


    '------------------------------------------------------------------------------
    '   画面初期化
    '------------------------------------------------------------------------------
    Private Sub myInit()

    End Sub

    '------------------------------------------------------------------------------
    '   OBJ>GUI変換
    '------------------------------------------------------------------------------
    Public Sub ObjectToGUI(ByVal objIPAddressFaxMode As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIPAddressFaxMode)

        ' Values are assigned straight into the boxes, so any earlier text is replaced.
        With objIPAddressFaxMode

            '----------------------------------
            '   ホスト
            '----------------------------------
            Me.txtHost.Text = .Host

            '----------------------------------
            '   ポート番号
            '----------------------------------
            Me.txtPortNumber.Text = .PortNo

        End With

        '----------------------------------
        '   初期化されていない場合初期表示値を入力
        '----------------------------------
        If Trim(Me.txtPortNumber.Text) = "" Then
            ' A port that is empty or only spaces is shown as "25", but it reaches the data object
            ' only if GUIToObject is called afterwards.
            Me.txtPortNumber.Text = "25"
        End If

    End Sub

    '------------------------------------------------------------------------------
    '   GUI>OBJ変換
    '------------------------------------------------------------------------------
    Public Sub GUIToObject(ByRef objIPAddressFaxMode As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CIPAddressFaxMode)

        ' Only the properties are assigned, so the caller's own object is updated in place, with
        ' the raw box text and no trimming here.
        With objIPAddressFaxMode
            '----------------------------------
            '   ホスト
            '----------------------------------
            .Host = Me.txtHost.Text

            '----------------------------------
            '   ポート番号
            '----------------------------------
            .PortNo = Me.txtPortNumber.Text

        End With

    End Sub

    ''' <summary>
    ''' Each box gets its own definition entry, control type and accessibility label, while the
    ''' caller's label and tooltip are shared by both.
    ''' </summary>
    Public Sub InitControl(ByVal objDefine As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Address.Parameter.ProgramKey.CIPAddressFaxMode,
                           ByRef objLabelNecessary As Label,
                           ByRef objToolTip As ToolTip)

        'ホスト
        Me.txtHost.InitControl(objDefine.Host,
                               UserComponent.PsaInputText.ControlType.HOST_1,
                               Me.lblHost_Acs,
                               objLabelNecessary,
                               objToolTip)

        'ポート番号
        Me.txtPortNumber.InitControl(objDefine.PortNo,
                                     UserComponent.PsaInputText.ControlType.PORT_2,
                                     Me.lblPortNumber_Acs,
                                     objLabelNecessary,
                                     objToolTip)

    End Sub

End Class
End Namespace
