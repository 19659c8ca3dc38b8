' Connects the MfpScannerSetting panel with the scan part of the device admin settings by turning
' a CConst.TypeAdminSetting value into one child control of that panel. Every public method takes
' a plain Control and casts it through GetControlType. It then branches on the setting type to
' read a child's value or text, return the child, show it, or read the device's stored default
' from PermanentSetting.Scan. InitControl sets up each child with a definition item from
' GetDefineItem and, for list children, a CAdmin choice list. GUIToObject hands the write-back to
' the panel, and types with no matching case give an empty string or Nothing.
#Region " Option "
Option Explicit On
#End Region

#Region " Imports "

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility

#End Region

Namespace GUI.MdiChild.AdminSetting.Common.Process
Public Class CScannerSetting

#Region " Method(s) "

#Region " Data Access "

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpScannerSetting
        ' CType throws InvalidCastException when objControl is not an MfpScannerSetting and passes
        ' Nothing through unchanged, so every public caller depends on receiving the right panel;
        ' a Nothing panel only fails once a matched case touches one of its children.
        Return CType(objControl, MfpScannerSetting)
    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロール格納データ
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetDisplayData(ByVal objControl As Control, _
                                          ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As String

        ' Stays empty for any setting type without a case below, for example ctlScanToUSB, which
        ' has a default in GetDefaultData and a definition in GetDefineItem but no case here.
        Dim ret As String = ""
        Dim objControlType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpScannerSetting = GetControlType(objControl)

        ' Each case reads the child whose name matches the enum member; this method returns the
        ' child's GetValue result, while GetDisplayValue reads GetText from the same child.
        Select Case enmType
            '   エントリー時間
            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlTwainLockTime

                ret = objControlType.ctlTwainLockTime.GetValue()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressMono

                ret = objControlType.ctlCompressMono.GetValue()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressJPEG

                ret = objControlType.ctlCompressJPEG.GetValue()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressCompactPDF

                ret = objControlType.ctlCompressCompactPDF.GetValue()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlOcrSetting

                ret = objControlType.ctlOcrSetting.GetValue()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlGraphicOutline

                ret = objControlType.ctlGraphicOutline.GetValue()

        End Select

        ' Clearing the local only drops this method's reference; the panel and its children are
        ' left as they are.
        objControlType = Nothing

        Return ret

    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetDisplayValue(ByVal objControl As Control, _
                                           ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As String

        Dim ret As String = ""
        Dim objControlType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpScannerSetting = GetControlType(objControl)

        ' Mirrors GetDisplayData case for case, so a setting added to one method needs the same
        ' case here to keep the value and the text in step.
        Select Case enmType
            '   エントリー時間
            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlTwainLockTime

                ret = objControlType.ctlTwainLockTime.GetText()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressMono

                ret = objControlType.ctlCompressMono.GetText()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressJPEG

                ret = objControlType.ctlCompressJPEG.GetText()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressCompactPDF

                ret = objControlType.ctlCompressCompactPDF.GetText()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlOcrSetting

                ret = objControlType.ctlOcrSetting.GetText()

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlGraphicOutline

                ret = objControlType.ctlGraphicOutline.GetText()

        End Select

        objControlType = Nothing

        Return ret

    End Function

    '----------------------------------------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '----------------------------------------------------------------------------------------------------
    Public Shared Function GetControl(ByVal objControl As Control, _
                                      ByVal enmType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting) As Control

        ' Each matched case returns at once, so the two lines after the Select only run for an
        ' unmatched type and give Nothing; callers must check for Nothing before using the
        ' control.
        Dim objControlType As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.MfpScannerSetting = GetControlType(objControl)

        Select Case enmType
            '   エントリー時間
            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlTwainLockTime

                Return objControlType.ctlTwainLockTime

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressMono

                Return objControlType.ctlCompressMono

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressJPEG

                Return objControlType.ctlCompressJPEG

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlCompressCompactPDF

                Return objControlType.ctlCompressCompactPDF

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlOcrSetting

                Return objControlType.ctlOcrSetting

            Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlGraphicOutline

                Return objControlType.ctlGraphicOutline

        End Select

        objControlType = Nothing

        Return Nothing

    End Function

    '-----------------------------------------------------------------------
    ' 機能：機器から取得したデフォルトの値を取得する
    ' 引数：(In)     objOriginalDevice :機器の初期情報
    ' 　　　(In)     enmType :データの種類
    ' 　　　(In)     objControl :グループの情報を取得するためのコントロール
    '-----------------------------------------------------------------------
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As Control) As String

        Dim ret As String = ""
        ' PermanentSetting.Scan is read before the type is checked, so a settings object without
        ' scan data throws even for a type that has no case here.
        Dim objScan As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan = objOriginalDeviceAdminSetting.PermanentSetting.Scan

        Select Case enmType

            '   TWAIN再ロック時間
            Case CConst.TypeAdminSetting.ctlTwainLockTime

                ' The lock time default is read from ScanFunction.RealTwainDefault, whereas
                ' GetDefineItem takes the matching definition from FunctionInfo.RealTwainDefault.
                ret = objScan.ScanFunction.RealTwainDefault.PanelLockTimeOut

                '   MONO圧縮率
            Case CConst.TypeAdminSetting.ctlCompressMono

                ret = objScan.CompressMono

                '   JPEG圧縮率
            Case CConst.TypeAdminSetting.ctlCompressJPEG

                ret = objScan.CompressJpeg

                '   コンパクトPDF処理
            Case CConst.TypeAdminSetting.ctlCompressCompactPDF

                ret = objScan.CompactPdfQuality

                'USBへの保存
            Case CConst.TypeAdminSetting.ctlScanToUSB

                ' This is the only case with an explicit conversion; CStr turns IsEnable into its
                ' string form so it fits the String result.
                ret = CStr(objScan.ScanToUsb.IsEnable)

                'ORCレベル
            Case CConst.TypeAdminSetting.ctlOcrSetting

                ret = objScan.OcrSetting

                'グラフィックの輪郭補正
            Case CConst.TypeAdminSetting.ctlGraphicOutline

                ret = objScan.GraphicOutline

        End Select

        ' Only releases the local reference to the scan object; the device settings themselves are
        ' not changed.
        objScan = Nothing

        Return ret

    End Function

    '-----------------------------------------------------------------------
    ' 機能：拡張データとして持つコントロールのパネルを表示する
    ' 引数：(In)     objControl :拡張データを設定しているコントロール
    ' 　　　(In)     enmType :データの種類
    '-----------------------------------------------------------------------
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                         ByVal enmType As CConst.TypeAdminSetting)

        Dim objControlType As MfpScannerSetting = GetControlType(objControl)

        ' Only ever sets Visible to True on the matched child and hides nothing, so hiding the
        ' other children is left to the caller.
        Select Case enmType

            '   TWAIN再ロック時間
            Case CConst.TypeAdminSetting.ctlTwainLockTime

                objControlType.ctlTwainLockTime.Visible = True

                '   MONO圧縮率
            Case CConst.TypeAdminSetting.ctlCompressMono

                objControlType.ctlCompressMono.Visible = True

                '   JPEG圧縮率
            Case CConst.TypeAdminSetting.ctlCompressJPEG

                objControlType.ctlCompressJPEG.Visible = True

                '   コンパクトPDF処理
            Case CConst.TypeAdminSetting.ctlCompressCompactPDF

                objControlType.ctlCompressCompactPDF.Visible = True

                'ORCレベル
            Case CConst.TypeAdminSetting.ctlOcrSetting

                objControlType.ctlOcrSetting.Visible = True

                'グラフィックの輪郭補正
            Case CConst.TypeAdminSetting.ctlGraphicOutline

                objControlType.ctlGraphicOutline.Visible = True

        End Select

        objControlType = Nothing

    End Sub

    '-----------------------------------------------------------------------
    ' 機能：コントロールの値をオブジェクトへ保存する
    ' 引数：(In)     objControl :保存したいデータを持つコントロールクラス
    ' 　　　(In/Out) objDeviceAdminSetting :書き込みを行うオブジェクト
    '-----------------------------------------------------------------------
    Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                  ByRef objDeviceAdminSetting As CDeviceAdminSetting)

        ' The panel's own GUIToObject does the whole write-back; the ByRef settings object is
        ' passed straight on, and a control of another type fails in the cast first.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

    End Sub

#Region "InitControl"

    '----------------------------------------------------------------------------------------------------
    ' 機能：コントロールの初期処理を行う
    ' 引数：(In)     objParameterInfo :パラメータ情報
    '----------------------------------------------------------------------------------------------------
    Public Shared Sub InitControl(ByVal objControl As Control, _
                                  ByVal objParameterInfo As CParameterInfo)

        ' Every child gets its definition item, the panel's shared ToolTip1, the parameter info
        ' and DoDispValueOnSpread.Yes; the lock time is a numeric-only text input that is not
        ' read-only, and the other five children are filled from CAdmin item lists.
        Dim objControlType As MfpScannerSetting = GetControlType(objControl)

        '////// TWAIN再ロック時間の設定 //////
        objControlType.ctlTwainLockTime.InitControl _
                (GetDefineItem(CConst.TypeAdminSetting.ctlTwainLockTime), PsaInputText.ControlType.OnlyNumeric, _
                 objControlType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

        '////// MONO圧縮率
        objControlType.ctlCompressMono.InitControl _
            (GetDefineItem(CConst.TypeAdminSetting.ctlCompressMono), _
             CAdmin.GetCompressMonoItemList(), objControlType.ToolTip1, _
             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '////// JPEG圧縮率
        objControlType.ctlCompressJPEG.InitControl _
            (GetDefineItem(CConst.TypeAdminSetting.ctlCompressJPEG), _
             CAdmin.GetCompressJpegItemList(), objControlType.ToolTip1, _
             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '////// コンパクトPDF処理の設定の初期処理 //////
        objControlType.ctlCompressCompactPDF.InitControl _
            (GetDefineItem(CConst.TypeAdminSetting.ctlCompressCompactPDF), _
             CAdmin.GetCompressCompactPDFItemList(), objControlType.ToolTip1, _
             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        'ORC処理の設定の初期処理 
        objControlType.ctlOcrSetting.InitControl _
            (GetDefineItem(CConst.TypeAdminSetting.ctlOcrSetting), _
             CAdmin.GetOcrSettingItemList(), objControlType.ToolTip1, _
             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        'グラフィックの輪郭補正
        objControlType.ctlGraphicOutline.InitControl _
            (GetDefineItem(CConst.TypeAdminSetting.ctlGraphicOutline), _
             CAdmin.GetGraphicOutlineItemList(), objControlType.ToolTip1, _
             objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        objControlType = Nothing

    End Sub

#End Region

    '----------------------------------------------------------------------------------------------------
    ' 機能：コントロールの定義情報を返す
    ' 返り：コントロールの定義情報を返す
    ' 引数：(In)     enmType :定義情報を取得するコントロール情報
    '----------------------------------------------------------------------------------------------------
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem

        ' Definitions come from Validater.DefDevicePermanentSetting_Scan rather than from a device
        ' settings object, so the result depends only on enmType.
        Dim objDefine As DevicePermanentSetting.CScan = Validater.DefDevicePermanentSetting_Scan

        Select Case enmType
            '   エントリー時間
            Case CConst.TypeAdminSetting.ctlTwainLockTime
                Return objDefine.FunctionInfo.RealTwainDefault.PanelLockTimeOut

            Case CConst.TypeAdminSetting.ctlCompressMono
                Return objDefine.CompressMono

            Case CConst.TypeAdminSetting.ctlCompressJPEG
                Return objDefine.CompressJpeg

            Case CConst.TypeAdminSetting.ctlCompressCompactPDF
                Return objDefine.CompactPdfQuality

            Case CConst.TypeAdminSetting.ctlScanToUSB
                ' ctlScanToUSB has a definition here even though InitControl never asks for it.
                Return objDefine.ScanToUsb.Enable

            Case CConst.TypeAdminSetting.ctlOcrSetting
                Return objDefine.OcrSetting

            Case CConst.TypeAdminSetting.ctlGraphicOutline
                Return objDefine.GraphicOutline

            ' Unknown types give Nothing, and InitControl passes the result straight into a
            ' child's InitControl, so only the types listed above should be requested.
            Case Else
                objDefine = Nothing
                Return Nothing
        End Select

    End Function

#End Region

#End Region

End Class
End Namespace
