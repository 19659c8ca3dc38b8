' Dialog for choosing how a fax is sent, plain FAX or IP FAX, and which target model class
' applies, colour or common. The two properties store a value in a field, push it onto the radio
' buttons with updateDisplay, then refresh enablement. User clicks flow the other way, through the
' CheckedChanged handlers into updateData. The device-type group can be used only while FAX is not
' checked.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

Namespace GUI.Main.Controls
Public Class FFaxOptionSetting

    ''' <summary>
    ''' Kept so myInit can pass its HelpFolderPath to the form styling call.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private mySendMode As DataObject.SendModeType = DataObject.SendModeType.FAX
    ''' <summary>
    ''' Starts as Common, which updateDisplay shows as the mono choice.
    ''' </summary>
    Private myDeviceType As DataObject.TargetModelType = DataObject.TargetModelType.Common

    Public Sub New(ByVal _ParameterInfo As CParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo)

    End Sub

#Region " general method "

    ''' <summary>
    ''' プロパティー：送信モード
    ''' </summary>
    Public Property SendMode() As DataObject.SendModeType
        Get
            Return mySendMode
        End Get
        Set(ByVal value As DataObject.SendModeType)
            mySendMode = value
            ' Checking a radio inside updateDisplay raises the CheckedChanged handlers, which run
            ' updateData and re-read every radio, so the fields end up matching what is shown.
            updateDisplay()
            updateEnableDisable()
        End Set
    End Property
    'END PROPATY

    ''' <summary>
    ''' プロパティー:相手先機種
    ''' </summary>
    Public Property DeviceType() As DataObject.TargetModelType
        Get
            Return myDeviceType
        End Get
        Set(ByVal value As DataObject.TargetModelType)
            myDeviceType = value
            updateDisplay()
            updateEnableDisable()
        End Set
    End Property
    'END PROPATY

    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

        ' Must be assigned before SetFormStyle below, which reads HelpFolderPath from it.
        myParameterInfo = _ParameterInfo

        'フォームスタイル一括設定
        CFormUtility.SetFormStyle(Me, _
            CFormUtility.FormSizeType.Size_480_360, _
            btnOK, _
            btnCancel, _
            Nothing, _
            ToolTip1, _
            HelpProvider1, _
            myParameterInfo.HelpFolderPath, _
            True, _
            False, _
            True)

        'アクセス内容反映
        updateDisplay()

        '表示反映
        updateEnableDisable()
    End Sub
    'END SUB


    ''' <summary>
    ''' アクセス内容を表示に反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateDisplay()

        '送信モード
        If mySendMode = DataObject.SendModeType.FAX Then
            rdoFax_Acs.Checked = True
        Else
            ' Any send mode other than FAX lands here, and updateData reads it back as IP_FAX.
            rdoSipFax_Acs.Checked = True
        End If

        '相手先機種区分
        If myDeviceType = DataObject.TargetModelType.Color Then
            rdoDeviceTypeColor_Acs.Checked = True
        Else
            ' Any model type except Color shows as mono, and updateData stores it back as Common.
            rdoDeviceTypeMono_Acs.Checked = True
        End If

    End Sub
    'END SUB

    ''' <summary>
    ''' 表示状態に合わせて有効無効を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateEnableDisable()

        ' Reads the radio rather than mySendMode, so the buttons must already be set, either by
        ' updateDisplay or by a click.
        If rdoFax_Acs.Checked Then
            grpDeviceTypeSelect.Enabled = False
        Else
            grpDeviceTypeSelect.Enabled = True
        End If

    End Sub
    'END SUB

#End Region

#Region " event listener "

    ''' <summary>
    ''' Switching send mode raises this and the SIP FAX handler, so updateData runs twice with the
    ''' same result.
    ''' </summary>
    Private Sub rdoFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFax_Acs.CheckedChanged
        updateData()
        updateEnableDisable()
    End Sub
    'END SUB

    Private Sub rdoSipFax_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSipFax_Acs.CheckedChanged
        updateData()
        updateEnableDisable()
    End Sub
    'END SUB

    Private Sub rdoDeviceTypeColor_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoDeviceTypeColor_Acs.CheckedChanged
        ' The mono button has no handler: choosing it unchecks the colour button, which raises
        ' this event, so changes in both directions are caught.
        updateData()
        updateEnableDisable()
    End Sub
    'END SUB

    ''' <summary>
    ''' チェック状態とデータ値を同期する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateData()

        '送信モード
        If rdoFax_Acs.Checked Then
            mySendMode = DataObject.SendModeType.FAX
        Else
            mySendMode = DataObject.SendModeType.IP_FAX
        End If

        '機種区分
        If rdoDeviceTypeColor_Acs.Checked Then
            myDeviceType = DataObject.TargetModelType.Color
        Else
            myDeviceType = DataObject.TargetModelType.Common
        End If


    End Sub
    'END SUB

    ''' <summary>
    ''' ヘルプリンクが押された
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

        'ヘルプタグから該当ヘルプトピックを表示
        CFormUtility.DoShowHelp(Me, HelpProvider1)

    End Sub
    'END SUB

#End Region

End Class
End Namespace
