' Lets the user edit one address entry's destination text and its capability flags for
' compression, paper width and resolution, using one text box and twelve check boxes. ObjectToGUI
' copies a CIfaxMode and a CCapability into the controls and then enables the three capability
' groups. GUIToObject copies the controls back the other way and always marks the capability as
' present. InitControl prepares the address box from a define object and gives every check box the
' caller's tooltip. Both copy methods pair each check box with the same flag, so the two
' directions stay symmetric.
Option Explicit On 
Option Strict On

Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace GUI.Setting.Address.UserControl
Partial Public Class UCtlIfax
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Holds whatever device object the host assigns through DeviceInformation. In this class it is
    ''' only stored and returned, never read.
    ''' </summary>
    Private myDeviceInfo As CDevice

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Private Sub chkIfaxSetting_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    '************************************************************
    '　機能　　：　クラスプロパティ：　デバイス情報
    '************************************************************
    Public Property DeviceInformation() As CDevice
        Get
            Return myDeviceInfo
        End Get
        Set(ByVal Value As CDevice)
            myDeviceInfo = Value
        End Set
    End Property

    '************************************************************
    '　機能　　：　クラス内で使用する、データオブジェクトから画面表示への変換関数
    '　引数　　：　[  in]objIfaxMode：ジョブモード情報
    '　　　　　：　[  in]objCapability：キャパシティ情報　
    '************************************************************
    Public Sub ObjectToGUI(ByVal objIfaxMode As DataObjectV511s.Device.Address.Parameter.CIfaxMode, _
                           ByVal objCapability As DataObjectV511s.Device.Address.Parameter.CCapability)

        'ワーク変数定義
        Dim objCompression As DataObjectV511s.Device.Address.Parameter.CCompression
        Dim objPaper As DataObjectV511s.Device.Address.Parameter.CPaperCapability
        Dim objResolution As DataObjectV511s.Device.Address.Parameter.CResolutionCapability

        'インターネットファクス設定
        With objIfaxMode
            ' The destination text comes straight from ToInfo. GUIToObject writes the text box
            ' back to the same property.
            txtAddress.Text = .ToInfo
        End With

        'インターネットファクス設定のチェックボックス個別設定
        With objCapability

            '圧縮形式
            objCompression = .Compression()
            ' Each compression flag drives one check box: Mono pairs with IsJpegGray and Color
            ' with IsJpegColor. GUIToObject uses the same pairing, so changing only one side would
            ' swap flags on the next save.
            chkCompressionMMR.Checked = objCompression.IsMmr
            chkCompressionMR.Checked = objCompression.IsMr
            chkCompressionMH.Checked = objCompression.IsMh
            chkCompressionMono.Checked = objCompression.IsJpegGray
            chkCompressionColor.Checked = objCompression.IsJpegColor

            '用紙サイズ
            objPaper = .PaperCapability()
            ' The pairing is reversed by number: Width3 goes to A3, Width2 to B4 and Width1 to A4.
            ' GUIToObject repeats this order exactly.
            chkPaperA3.Checked = objPaper.IsFaxOriginalWidth3
            chkPaperB4.Checked = objPaper.IsFaxOriginalWidth2
            chkPaperA4.Checked = objPaper.IsFaxOriginalWidth1

            '解像度
            objResolution = .ResolutionCapability()
            ' Resolution flags match the boxes by name. For example, IsResol200_100 sets the 200
            ' by 100 box.
            chkResolution_600_600.Checked = objResolution.IsResol600_600
            chkResolution_400_400.Checked = objResolution.IsResol400_400
            chkResolution_200_200.Checked = objResolution.IsResol200_200
            ' After the flags are loaded, the three groups are enabled. In this class
            ' controlEnabled is only ever called with True, so once data has been shown the groups
            ' stay usable.
            chkResolution_200_100.Checked = objResolution.IsResol200_100


            '有効にする
            Call controlEnabled(True)

        End With


        Return

    End Sub

    ''' <summary>
    ''' Makes the capability settings (compression, paper and resolution) usable or not.
    ''' </summary>
    Private Sub controlEnabled(ByVal blnEnabled As Boolean)
        ' Only the three group boxes change here. The address text box and its label keep their
        ' own enabled state.
        grpCompression.Enabled = blnEnabled
        grpPaper.Enabled = blnEnabled
        grpResolution.Enabled = blnEnabled
    End Sub

    '************************************************************
    '　機能　　：　クラス内で使用する、画面表示からデータオブジェクトへの変換関数
    '　引数　　：　[out]objIfaxMode：ジョブモード情報
    '　　　　　：　[out]objCapability：キャパシティ情報　
    '************************************************************
    Public Sub GUIToObject(ByRef objIfaxMode As DataObjectV511s.Device.Address.Parameter.CIfaxMode, _
                     ByRef objCapability As DataObjectV511s.Device.Address.Parameter.CCapability)

        'ワーク変数定義
        Dim objCompression As DataObjectV511s.Device.Address.Parameter.CCompression
        Dim objPaper As DataObjectV511s.Device.Address.Parameter.CPaperCapability
        Dim objResolution As DataObjectV511s.Device.Address.Parameter.CResolutionCapability


        'インターネットファクス設定
        With objIfaxMode
            ' The text is copied as typed. No trimming or validation happens in this method.
            .ToInfo = txtAddress.Text
        End With


        ' IsIfaxCapability is set to True on every save, whatever the check boxes hold. Saving
        ' with all boxes cleared still marks the capability as present, with every flag False.
        With objCapability

            '有効/無効 チェックを外す
            .IsIfaxCapability = True

            '圧縮形式
            objCompression = .Compression()
            ' Values are set on the object that Compression() returns. The mapping matches
            ' ObjectToGUI box for box, including Mono to IsJpegGray.
            objCompression.IsMmr = chkCompressionMMR.Checked
            objCompression.IsMr = chkCompressionMR.Checked
            objCompression.IsMh = chkCompressionMH.Checked
            objCompression.IsJpegGray = chkCompressionMono.Checked
            objCompression.IsJpegColor = chkCompressionColor.Checked

            '用紙サイズ
            objPaper = .PaperCapability()
            ' A3 writes Width3, B4 writes Width2 and A4 writes Width1, mirroring the load order.
            objPaper.IsFaxOriginalWidth3 = chkPaperA3.Checked
            objPaper.IsFaxOriginalWidth2 = chkPaperB4.Checked
            objPaper.IsFaxOriginalWidth1 = chkPaperA4.Checked

            '解像度
            objResolution = .ResolutionCapability()
            ' Each resolution box writes back the flag it was loaded from, so a load followed by a
            ' save leaves unchanged boxes' flags as they were.
            objResolution.IsResol600_600 = chkResolution_600_600.Checked
            objResolution.IsResol400_400 = chkResolution_400_400.Checked
            objResolution.IsResol200_200 = chkResolution_200_200.Checked
            objResolution.IsResol200_100 = chkResolution_200_100.Checked
        End With


        Return

    End Sub

    '===========================================================================
    ' 機能　：　画面初期化
    ' 引数　：　[in] objDefine：ディファインファイル
    ' 　　　：　[out] objLabelNecessary：必須ラベル用オブジェクト
    '　　　 ：　[in,out] objToolTip：ツールチップ用オブジェクト
    '===========================================================================
    Public Sub InitControl(ByVal objDefine As _
                CtrPh10Plugin.Define.Objects.Address.Parameter.ProgramKey.CIfaxMode, _
                ByRef objLabelNecessary As System.Windows.Forms.Label, _
                   ByRef objToolTip As System.Windows.Forms.ToolTip)

        '初期化を行う
        txtAddress.InitControl(objDefine.ToInfo, _
                               CtrPh10Plugin.GUI.UserComponent.PsaInputText.ControlType.TypeGeneral, _
                               lblIfaxAddress_Acs, _
                               objLabelNecessary, _
                               objToolTip)

        'チェックボックス　個別設定
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkCompressionMMR, objToolTip)
        ' The remaining check boxes each get the same call with the shared tooltip, so all twelve
        ' are prepared alike. A check box added to the form would need its own call here, or it
        ' would miss the tooltip setup.
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkCompressionMR, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkCompressionMH, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkCompressionMono, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkCompressionColor, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkPaperA3, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkPaperB4, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkPaperA4, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkResolution_600_600, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkResolution_400_400, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkResolution_200_200, objToolTip)
        CtrPh10Plugin.GUI.UserComponent.CCheckBox.InitControl( _
            chkResolution_200_100, objToolTip)


    End Sub


End Class
End Namespace
