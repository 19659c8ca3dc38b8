' Connects the MfpMultiLineSetting panel with the multi-line fax settings, where each
' CConst.TypeAdminSetting value selects one child for the second line or the multi-line fax ID.
' Every public method casts the given Control through GetControlType, then branches on the type to
' read a child's value or text, return or show the child, or read the stored default from
' PermanentSetting.Fax.MultiLinesSetting. InitControl also takes the device: it picks the dial
' type choices for that device and passes it to GetDefineItem, which sets the receive count
' maximum by fax market area.
#Region " Option "
#End Region

#Region " Imports "

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Fax
Imports DRADEVIO.bt.psa.v4.DataObjectV511s
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine

#End Region

'-----------------------------------------------------------------------
' 機能：機器管理情報
'-----------------------------------------------------------------------
Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
Public Class CMultiLineSetting

    ''' <summary>
    ''' Receive count maximums written into the NumberOfReceive definition by GetDefineItem: 3 for
    ''' Canada, 2 for the USA and 15 for every other area, stored as strings.
    ''' </summary>
    Private Const DEF_NUMBEROFRECIVE_15 As String = "15"
    Private Const DEF_NUMBEROFRECIVE_3 As String = "3"
    Private Const DEF_NUMBEROFRECIVE_2 As String = "2"

#Region " Method(s) "

    '-----------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '-----------------------------------------------------------------------
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpMultiLineSetting
        ' CType throws InvalidCastException when objControl is not an MfpMultiLineSetting and
        ' passes Nothing through, so a Nothing panel only fails once a matched case touches a
        ' child.
        Return CType(objControl, MfpMultiLineSetting)
    End Function

    '-----------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロール格納データ
    ' 引数：(In)     controlType :を識別する
    '-----------------------------------------------------------------------
    Public Shared Function GetDisplayData(ByVal objControl As Control, _
                                          ByVal enmType As CConst.TypeAdminSetting) As String

        ' Stays empty for any type without a case below, so callers cannot tell an unknown type
        ' apart from an empty value.
        Dim strRet As String = ""
        Dim objControlType As MfpMultiLineSetting = GetControlType(objControl)

        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                strRet = objControlType.ctlLine2Setting.GetValue()
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                strRet = objControlType.ctlDialType2nd.GetValue()
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                strRet = objControlType.ctlNumberOfReceive2nd.GetValue()
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                ' The value is lowercased, so a value of True becomes true, the same form
                ' GetDefaultData returns for this setting.
                strRet = objControlType.ctlSoundEnable2nd.GetValue().ToLower
                'マルチラインFAX-ID(漢字)
            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                strRet = objControlType.ctlFaxIDMulti.GetValue()
        End Select

        objControlType = Nothing

        Return strRet

    End Function

    '-----------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '-----------------------------------------------------------------------
    Public Shared Function GetDisplayValue(ByVal objControl As Control, _
                                           ByVal enmType As CConst.TypeAdminSetting) As String

        Dim strRet As String = ""
        Dim objControlType As MfpMultiLineSetting = GetControlType(objControl)

        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                strRet = objControlType.ctlLine2Setting.GetText()
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                strRet = objControlType.ctlDialType2nd.GetText()
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                strRet = objControlType.ctlNumberOfReceive2nd.GetText()
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                ' The display text keeps its original case; only GetDisplayData lowercases this
                ' setting.
                strRet = objControlType.ctlSoundEnable2nd.GetText()
            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                strRet = objControlType.ctlFaxIDMulti.GetText()
        End Select

        objControlType = Nothing

        Return strRet

    End Function

    '-----------------------------------------------------------------------
    ' 機能：ファンクションのデータ受渡しを行う
    '       コントロールのデータを返す
    ' 返り：コントロールアイテム
    ' 引数：(In)     controlType :を識別する
    '-----------------------------------------------------------------------
    Public Shared Function GetControl(ByVal objControl As Control, _
                                      ByVal enmType As CConst.TypeAdminSetting) As Control

        Dim objControlType As MfpMultiLineSetting = GetControlType(objControl)

        ' Each matched case returns the child at once, so the lines after the Select only run for
        ' an unmatched type and give Nothing.
        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                Return objControlType.ctlLine2Setting
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                Return objControlType.ctlDialType2nd
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                Return objControlType.ctlNumberOfReceive2nd
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                Return objControlType.ctlSoundEnable2nd
            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                Return objControlType.ctlFaxIDMulti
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

        Dim strRet As String = ""
        ' MultiLinesSetting is read before the type is checked, so settings without fax data throw
        ' even for a type with no case here.
        Dim objFax As CMultiLinesSetting = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting

        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                strRet = objFax.LineSetting.Line2Setting
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                ' The second line's dial type, receive count and sound flag all come from
                ' CircuitParameter, while the line setting itself comes from LineSetting.
                strRet = objFax.CircuitParameter.DialType
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                strRet = objFax.CircuitParameter.NumberOfReceive
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                ' ToLower needs Enable to hold a string; a missing value throws
                ' NullReferenceException here instead of returning an empty result.
                strRet = objFax.CircuitParameter.CircuitMonitorSound.Enable.ToLower
            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                strRet = objFax.MultiLinesFaxID
        End Select

        objFax = Nothing

        Return strRet

    End Function

    '-----------------------------------------------------------------------
    ' 機能：拡張データとして持つコントロールのパネルを表示する
    ' 引数：(In)     objControl :拡張データを設定しているコントロール
    ' 　　　(In)     enmType :データの種類
    '-----------------------------------------------------------------------
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                         ByVal enmType As CConst.TypeAdminSetting)

        Dim objControlType As MfpMultiLineSetting = GetControlType(objControl)

        ' Only ever sets Visible to True on the matched child, so hiding the other children is
        ' left to the caller.
        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                objControlType.ctlLine2Setting.Visible = True
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                objControlType.ctlDialType2nd.Visible = True
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                objControlType.ctlNumberOfReceive2nd.Visible = True
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                objControlType.ctlSoundEnable2nd.Visible = True

            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                objControlType.ctlFaxIDMulti.Visible = True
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

        ' The panel's own GUIToObject does the write-back, and the ByRef settings object is passed
        ' straight on.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

    End Sub

#Region "InitControl"

    '-----------------------------------------------------------------------
    ' 機能：コントロールの初期処理を行う
    ' 引数：(In)     objParameterInfo :パラメータ情報
    '-----------------------------------------------------------------------
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, _
                                  ByVal objDevice As CDevice)

        ' Dial type choices are built for objDevice, and the receive count definition is requested
        ' with objDevice so its maximum suits the device's market area; the sound child uses the
        ' setting and no-setting messages from objParameterInfo instead of a definition item, and
        ' the fax ID is a text input that accepts all characters.
        Dim objControlType As MfpMultiLineSetting = GetControlType(objControl)

        '////// マルチライン設定 //////
        objControlType.ctlLine2Setting.InitControl _
         (GetDefineItem(CConst.TypeAdminSetting.ctlLine2Setting), _
          CAdmin.GetLine2SettingItemList(), objControlType.ToolTip1, _
          objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '////// 回線２.回線種別 //////
        objControlType.ctlDialType2nd.InitControl _
         (GetDefineItem(CConst.TypeAdminSetting.ctlDialType2nd), _
          CAdmin.GetDialType2ndItemList(objDevice), objControlType.ToolTip1, _
          objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '////// 回線２.受信枚数  //////
        objControlType.ctlNumberOfReceive2nd.InitControl _
         (GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive2nd, objDevice), _
          PsaInputText.ControlType.OnlyNumeric, objControlType.ToolTip1, _
          objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

        '////// 回線２.ピー音設定  //////
        objControlType.ctlSoundEnable2nd.InitControl _
         (objParameterInfo.MsgFuncSetting, objParameterInfo.MsgFuncNoSetting, _
          objControlType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        '////// マルチラインFAX-ID(漢字)
        objControlType.ctlFaxIDMulti.InitControl _
         (GetDefineItem(CConst.TypeAdminSetting.ctlFaxIDMulti), _
          PsaInputText.ControlType.All, objControlType.ToolTip1, _
          objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

        ' Only drops the local reference; the initialised children stay on the panel.
        objControlType = Nothing

    End Sub

#End Region

    '-----------------------------------------------------------------------
    ' 機能：コントロールの定義情報を返す
    ' 返り：コントロールの定義情報を返す
    ' 引数：(In)     enmType :定義情報を取得するコントロール情報
    '-----------------------------------------------------------------------
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As CDevice = Nothing) As CDefineItem

        ' objDefine is the object Validater returns for the multi-line fax definitions, and the
        ' receive count case below writes its Max before returning the item.
        Dim objDefine As DevicePermanentSetting.Parameter.Fax.CMultiLinesSetting = Validater.DefDevicePermanentSetting_Fax.MultiLinesSetting

        Select Case enmType
            '   回線2：回線設定
            Case CConst.TypeAdminSetting.ctlLine2Setting
                Return objDefine.LineSetting.Line2Setting
                '   回線2：回線種別
            Case CConst.TypeAdminSetting.ctlDialType2nd
                Return objDefine.CircuitParameter.DialType
                '   回線2：受信枚数
            Case CConst.TypeAdminSetting.ctlNumberOfReceive2nd
                ' Only a call that passes a device changes Max; InitControl is the caller here
                ' that supplies one, and without a device Max is left as it was.
                If objDevice IsNot Nothing Then
                    'システム設定の国・地域が「北米」
                    Select Case objDevice.WhatIsMyFaxMarketArea()
                        Case FaxMarketAreaType.Cnada
                            objDefine.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                        Case FaxMarketAreaType.USA
                            objDefine.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                        Case Else
                            objDefine.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15
                    End Select
                End If
                Return objDefine.CircuitParameter.NumberOfReceive
                '   回線2：ピー音渡し
            Case CConst.TypeAdminSetting.ctlSoundEnable2nd
                Return objDefine.CircuitParameter.CircuitMonitorSound.Enable
            Case CConst.TypeAdminSetting.ctlFaxIDMulti
                Return objDefine.MultiLinesFaxID
            ' Unknown types return Nothing, which InitControl would hand straight to a child, so
            ' only the types listed above should be requested.
            Case Else
                objDefine = Nothing
                Return Nothing
        End Select

    End Function

#End Region

End Class
End Namespace
