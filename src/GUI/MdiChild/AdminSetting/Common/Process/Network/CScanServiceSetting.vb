' Routes administration-setting items for the scan service panel to the matching child control of
' an MfpScanServiceSetting that arrives typed as a plain Windows Forms control. Each public shared
' method casts the control through GetControlType, then switches on the CConst.TypeAdminSetting
' value to reach one of five child controls: enable, scanner name, place name, scanner info and
' timeout. InitControl configures those controls with their definition items and the panel's
' ToolTip1, and the two read methods pull either the value or the shown text back out.
' GetDefaultData reads the same five items from an existing device setting object instead, and
' GUIToObject leaves writing back to the panel.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Scan_serviceのプロセッサー
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CScanServiceSetting

        ''' <summary>
        ''' CType here is a cast, not a conversion. A control that is not an MfpScanServiceSetting
        ''' raises InvalidCastException, while Nothing passes through as Nothing, so the callers'
        ''' first member access would fail instead.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpScanServiceSetting
            Return CType(objControl, MfpScanServiceSetting)
        End Function

#Region "getDisplatData"

        ''' <summary>
        ''' 対象管理項目の表示値を取得する（displayDataをSpreadから取得するVer）
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="enmType">管理項目</param>
        ''' <returns>表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' The result is preset to an empty string, so an item type outside the five
            ' scan-service cases returns "" rather than Nothing.
            GetDisplayData = ""

            Dim objMfpScanServiceSetting As MfpScanServiceSetting = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    ' Each case reads its control through GetValue. GetDisplayValue reads the same
                    ' five controls through GetText, so the two methods differ only in which
                    ' accessor they call.
                    GetDisplayData = objMfpScanServiceSetting.ctlScanServiceEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    GetDisplayData = objMfpScanServiceSetting.ctlScanServiceScannerName.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    GetDisplayData = objMfpScanServiceSetting.ctlScanServicePlaceName.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    GetDisplayData = objMfpScanServiceSetting.ctlScanServiceScannerInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    GetDisplayData = objMfpScanServiceSetting.ctlScanServiceTimeOut.GetValue()

            End Select

            ' This only drops the local reference. The result was already assigned to the function
            ' name and is returned at End Function.
            objMfpScanServiceSetting = Nothing

        End Function

#End Region

        ''' <summary>
        ''' 対象管理項目の表示値を取得する（SpreadのDisplayにTextをセットするVer）
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="enmType">管理項目</param>
        ''' <returns>表示値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Item types not handled below fall through and return this empty string, the same as
            ' in GetDisplayData.
            GetDisplayValue = ""

            Dim objMfpScanServiceSetting As MfpScanServiceSetting = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    ' GetText returns the control's shown text, unlike the GetValue call used for
                    ' the same item in GetDisplayData.
                    GetDisplayValue = objMfpScanServiceSetting.ctlScanServiceEnable.GetText()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    GetDisplayValue = objMfpScanServiceSetting.ctlScanServiceScannerName.GetText()
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    GetDisplayValue = objMfpScanServiceSetting.ctlScanServicePlaceName.GetText()
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    GetDisplayValue = objMfpScanServiceSetting.ctlScanServiceScannerInfo.GetText()

                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    GetDisplayValue = objMfpScanServiceSetting.ctlScanServiceTimeOut.GetText()


            End Select

            ' The result was already assigned to the function name, so clearing the local does not
            ' change what is returned.
            objMfpScanServiceSetting = Nothing

        End Function

        ''' <summary>
        ''' 対象管理項目のコントロールを取得する
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="enmType">管理項目</param>
        ''' <returns>コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' The cast happens before the item type is checked, so a wrong control type fails even
            ' for items this panel does not own.
            Dim objMfpScanServiceSetting As MfpScanServiceSetting = GetControlType(objControl)

            ' There is no preset result here, unlike the display methods. Each matching case
            ' returns the child control directly.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    Return objMfpScanServiceSetting.ctlScanServiceEnable
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    Return objMfpScanServiceSetting.ctlScanServiceScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    Return objMfpScanServiceSetting.ctlScanServicePlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    Return objMfpScanServiceSetting.ctlScanServiceScannerInfo
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    Return objMfpScanServiceSetting.ctlScanServiceTimeOut
                ' Item types that do not belong to this panel return Nothing, so callers must
                ' check the result before using it.
                Case Else
                    objMfpScanServiceSetting = Nothing
                    Return Nothing

            End Select

        End Function


#Region "getDefaultData"

        ''' <summary>
        ''' 既存情報を取得するオリジナルオブジェクトと管理項目を引数としてRemoteInstallの表示初期値として使用する情報を取得する
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">既存情報を取得するオリジナルオブジェクト</param>
        ''' <param name="enmType">管理項目</param>
        ''' <param name="objControl">コントロール</param>
        ''' <returns>RemoteInstallの表示初期値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String

            ' This empty default is returned for item types the Select does not handle.
            Dim strDefaultData As String = ""
            ' The whole NetworkSetting.WebService.ScanService path is read before the item type is
            ' checked, so a Nothing anywhere on that path fails for every enmType. The objControl
            ' parameter is not used in this method.
            Dim objScanService As CScanService = objOriginalDeviceAdminSetting.NetworkSetting.WebService.ScanService

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    ' CStr turns the enable flag into its string form so that every case returns a
                    ' String.
                    strDefaultData = CStr(objScanService.IsEnable)
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    strDefaultData = objScanService.ScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    strDefaultData = objScanService.PlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    strDefaultData = objScanService.ScannerInfo
                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    ' TimeOut is assigned without CStr, unlike IsEnable above.
                    strDefaultData = objScanService.TimeOut

            End Select

            objScanService = Nothing

            Return strDefaultData

        End Function

#End Region

        ''' <summary>
        ''' 対象管理項目のパネルを表示する
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="enmType">管理項目</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Like the other members, this method casts first, so the wrong control type raises
            ' before any visibility change.
            Dim objMfpScanServiceSetting As MfpScanServiceSetting = GetControlType(objControl)

            ' Only the matching control is made visible, and none is hidden. After showing, for
            ' example, the scanner name and then the timeout, both stay visible unless other code
            ' hides them.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    objMfpScanServiceSetting.ctlScanServiceEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    objMfpScanServiceSetting.ctlScanServiceScannerName.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    objMfpScanServiceSetting.ctlScanServicePlaceName.Visible = True
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    objMfpScanServiceSetting.ctlScanServiceScannerInfo.Visible = True


                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    objMfpScanServiceSetting.ctlScanServiceTimeOut.Visible = True

            End Select

            objMfpScanServiceSetting = Nothing

        End Sub

        ''' <summary>
        ''' Scan_serviceのコントロール値をDeviceAdminSettingにセットする
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="objDeviceAdminSetting">管理項目値をセットするオブジェクト</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As DataObjectV511s.Device.CDeviceAdminSetting)
            ' The method does no mapping of its own. The panel's GUIToObject writes the control
            ' values into objDeviceAdminSetting.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロールの初期表示処理を行う。
        ''' </summary>
        ''' <param name="objControl">Scan_serviceパネルが同封されているコントロール</param>
        ''' <param name="objParameterInfo">設定情報</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

            ' The one cast panel is used for all five InitControl calls, and they share its
            ' ToolTip1.
            Dim objScanServiceSetting As MfpScanServiceSetting = GetControlType(objControl)

            ' The enable control takes its on and off captions from objParameterInfo rather than a
            ' definition item. It is the only item set up without GetDefineItem.
            objScanServiceSetting.ctlScanServiceEnable.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, objScanServiceSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The scanner name, place name, scanner info and timeout items use the same call
            ' shape: a definition item from GetDefineItem, the plain text control type, editable
            ' (IsReadOnly.No), and shown on the spread.
            objScanServiceSetting.ctlScanServiceScannerName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceScannerName), PsaInputText.ControlType.ctlText, objScanServiceSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objScanServiceSetting.ctlScanServicePlaceName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServicePlaceName), PsaInputText.ControlType.ctlText, objScanServiceSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objScanServiceSetting.ctlScanServiceScannerInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceScannerInfo), PsaInputText.ControlType.ctlText, objScanServiceSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' The timeout is also set up as ctlText, not as a separate numeric control type.
            objScanServiceSetting.ctlScanServiceTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanServiceTimeOut), PsaInputText.ControlType.ctlText, objScanServiceSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            objScanServiceSetting = Nothing

        End Sub

        ''' <summary>
        ''' 管理項目の定義項目を返す
        ''' </summary>
        ''' <param name="enmType">管理項目</param>
        ''' <returns>定義項目</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem

            ' Each item type maps to a definition item under
            ' DefDeviceInfoDetail_WebService.ScanService. InitControl requests only the four text
            ' items, so the Enable case is not reached from this class.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlScanServiceEnable
                    Return DefDeviceInfoDetail_WebService.ScanService.Enable

                Case CConst.TypeAdminSetting.ctlScanServiceScannerName
                    Return DefDeviceInfoDetail_WebService.ScanService.ScannerName
                Case CConst.TypeAdminSetting.ctlScanServicePlaceName
                    Return DefDeviceInfoDetail_WebService.ScanService.PlaceName
                Case CConst.TypeAdminSetting.ctlScanServiceScannerInfo
                    Return DefDeviceInfoDetail_WebService.ScanService.ScannerInfo

                Case CConst.TypeAdminSetting.ctlScanServiceTimeOut
                    Return DefDeviceInfoDetail_WebService.ScanService.TimeOut

                ' Other item types return Nothing. InitControl passes only handled types, so it
                ' never receives this result.
                Case Else
                    Return Nothing
            End Select

        End Function

    End Class

End Namespace
