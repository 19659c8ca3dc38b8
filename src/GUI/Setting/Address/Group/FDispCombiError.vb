' A dialog form with a single OK button. The constructor builds the designer controls, then myInit
' stores the parameter and device objects and creates a message box helper titled from the
' parameters. It then applies the fixed 600 by 440 form style with btnOK and the help folder path,
' places the form relative to the parent, and styles the controls. Clicking OK sets DialogResult
' to OK, which closes the form when it is shown with ShowDialog.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library

Namespace GUI.Setting.Address.Group
Partial Public Class FDispCombiError

    ' デバイス設定情報
    Private myParameterInfo As CParameterInfo = Nothing
    '構成情報
    Private myDeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice = Nothing
    ' メッセージボックスクラス
    Private myMessageBox As CMessageBox
    '------------------------------------------------------------------------------------'
    ' コンストラクタ処理                                                                 '
    '------------------------------------------------------------------------------------'
    Public Sub New(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        ' This must run before myInit, because myInit passes btnOK and the form's controls to the
        ' style helpers, and those controls exist only after the designer code has created them.
        Me.InitializeComponent()

        ' 初期化処理
        Me.myInit(_Parent, _ParameterInfo, _DeviceInfo)
    End Sub

    '------------------------------------------------------------------------------------'
    ' 初期化処理                                                                         '
    '------------------------------------------------------------------------------------'
    Private Sub myInit(ByVal _Parent As Form, ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.CDevice)
        ' パラメータ退避
        Me.myParameterInfo = _ParameterInfo
        ' The parameter info must be stored before the message box is created on the next lines,
        ' since its title is read from this field.
        Me.myDeviceInfo = _DeviceInfo
        '--- メッセージボックスクラスの生成
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)

        ' フォームのスタイル設定
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, Me.btnOK, Nothing, Nothing, Nothing, Nothing, Me.myParameterInfo.HelpFolderPath, True, False, True)

        ' フォームの位置設定
        CFormUtility.SetFormPosition(_Parent, Me)

        ' リソース文字列読み込み
        Me.getResource()
    End Sub

    '------------------------------------------------------------------------------------'
    ' イベント処理                                                                       '
    '------------------------------------------------------------------------------------'
    ''' <summary>
    ''' OKボタン選択
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' ＯＫ処理
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Sets the captions of the form and of every cell of the table from the resources.
    ''' </summary>
    Private Sub getResource()
        ' This runs last in myInit, after the form style and position are set, and the second
        ' argument is passed as Nothing.
        CFormUtility.SetControlStyle(Me, Nothing)
    End Sub

End Class
End Namespace
