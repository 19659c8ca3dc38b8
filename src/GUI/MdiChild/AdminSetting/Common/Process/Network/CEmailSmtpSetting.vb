' Routes one admin-setting item type to the matching child control of an MfpEmailSmtpSetting tab,
' so callers use one shared entry point per operation instead of touching each field. Each public
' method first casts the passed Control to MfpEmailSmtpSetting, then picks the child with a Select
' Case on CConst.TypeAdminSetting. InitControl sets up each child with its definition item from
' GetDefineItem, the tab's ToolTip1 and the parameter info. GetDefaultData packs values from the
' device's mail-send model into strings in the shape each composite child's CreateValueList
' builds. GetDisplayData, GetDisplayValue, GetControl and VisibleTargetPanel then read, expose or
' show the children, and GUIToObject hands the write-back to the tab itself. The class keeps no
' state of its own, so any call order that matters comes from the controls, not from here.
Option Strict On
Option Explicit On
Option Infer Off

Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Network

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' E-mailタブの共通処理クラス
    ''' </summary>
    Public Class CEmailSmtpSetting


#Region "// Const Define"
#End Region

#Region "// Member"
#End Region

#Region "// Constructor"
#End Region

#Region "// Destructor"
#End Region


        ''' <summary>
        ''' Every public method goes through this CType cast, so passing a control of another type
        ''' throws InvalidCastException here. Passing Nothing yields Nothing, and the first member
        ''' access in the caller then throws NullReferenceException.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpEmailSmtpSetting
            Return CType(objControl, MfpEmailSmtpSetting)
        End Function


#Region "#### 表示処理 ####"

        ''' <summary>
        ''' 表示データを取得します.
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">取得する表示データのタイプ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Control _
                                                , ByVal enmType As CConst.TypeAdminSetting) As String
            ' Returns the raw value of one field as its control's GetValue yields it.
            ' GetDisplayValue below uses the same mapping with GetText, so keep the two Select
            ' blocks aligned when an item is added. A type that no case names, such as
            ' ctlMailSendCN (only GetDefineItem handles it), leaves the result as an empty string.
            Dim strData As String = ""
            Dim objWork As MfpEmailSmtpSetting = GetControlType(objControl)
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    strData = objWork.ctlMailSendEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    strData = objWork.ctlMailSendScanSending.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    strData = objWork.ctlMailSendStatusNotify.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    strData = objWork.ctlMailSendTotalCounterNotify.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    strData = objWork.ctlMailSendServerAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    strData = objWork.ctlMailSendPortNo.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    strData = objWork.ctlMailSendUserEncryption.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    strData = objWork.ctlMailSendCheckCertificate.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    '未使用 

                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    strData = objWork.ctlMailSendTimeOut.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    strData = objWork.ctlMailSendServerLimit.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    strData = objWork.ctlMailSendFrom.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    strData = objWork.ctlMailSendAuthSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    strData = objWork.ctlMailSendBinaryDivision.GetValue()
            End Select
            ' Clearing the local reference only drops this method's handle; the child controls
            ' stay owned by the tab.
            objWork = Nothing

            Return strData
        End Function

        ''' <summary>
        ''' 表示名称を取得します.
        ''' </summary>
        ''' <param name="objControl">タブコントロール</param>
        ''' <param name="enmType">AdminSettingの項目を識別するタイプ</param>
        ''' <returns>表示名称</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Control _
                                                , ByVal enmType As CConst.TypeAdminSetting) As String
            ' Same routing as GetDisplayData, but each branch returns GetText, the control's
            ' displayed name, rather than GetValue. An unmatched type again gives an empty string,
            ' not Nothing.
            Dim strData As String = ""
            Dim objWork As MfpEmailSmtpSetting = GetControlType(objControl)
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    strData = objWork.ctlMailSendEnable.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    strData = objWork.ctlMailSendScanSending.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    strData = objWork.ctlMailSendStatusNotify.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    strData = objWork.ctlMailSendTotalCounterNotify.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    strData = objWork.ctlMailSendServerAddress.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    strData = objWork.ctlMailSendPortNo.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    strData = objWork.ctlMailSendUserEncryption.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    strData = objWork.ctlMailSendCheckCertificate.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    '未使用 

                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    strData = objWork.ctlMailSendTimeOut.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    strData = objWork.ctlMailSendServerLimit.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    strData = objWork.ctlMailSendFrom.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    strData = objWork.ctlMailSendAuthSetting.GetText()
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    strData = objWork.ctlMailSendBinaryDivision.GetText()
            End Select
            objWork = Nothing

            Return strData
        End Function

        ''' <summary>
        ''' コントロールを取得します.
        ''' </summary>
        ''' <param name="objControl">タブコントロール</param>
        ''' <param name="enmType">AdminSettingの項目を識別するタイプ</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Control _
                                                , ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Hands back the child control itself, so callers can reach members that the string
            ' helpers don't expose. Each matched case returns at once, so the clearing line and
            ' the final Return run only for types without a case.
            Dim objWork As MfpEmailSmtpSetting = GetControlType(objControl)
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    Return objWork.ctlMailSendEnable
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    Return objWork.ctlMailSendScanSending
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    Return objWork.ctlMailSendStatusNotify
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    Return objWork.ctlMailSendTotalCounterNotify
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    Return objWork.ctlMailSendServerAddress
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    Return objWork.ctlMailSendPortNo
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    Return objWork.ctlMailSendUserEncryption
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    Return objWork.ctlMailSendCheckCertificate
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    '未使用 

                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    Return objWork.ctlMailSendTimeOut
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    Return objWork.ctlMailSendServerLimit
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    Return objWork.ctlMailSendFrom
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    Return objWork.ctlMailSendAuthSetting
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    Return objWork.ctlMailSendBinaryDivision
            End Select
            objWork = Nothing

            ' Callers must test for Nothing. It comes back for every type without a case here,
            ' such as the certificate sub-items from ctlMailSendExpirationDate to
            ' ctlMailSendLapseConfirmation.
            Return Nothing
        End Function

        ''' <summary>
        ''' 初期表示時に設定する値を取得します.
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">対象デバイスのAdminSetting情報(初期表示時に情報の内容は無し)</param>
        ''' <param name="enmType">AdminSettingの項目を識別するタイプ</param>
        ''' <param name="objControl">コントロール</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting _
                                             , ByVal enmType As CConst.TypeAdminSetting _
                                             , ByVal objControl As Control) As String
            ' The first-display string is built from the stored device model, not from what the
            ' controls currently show.
            Dim strData As String = ""
            ' This chain is dereferenced before the Select for every type. So
            ' objOriginalDeviceAdminSetting, its NetworkSetting and MailSend must all be non-null,
            ' even for a type that ends with an empty string.
            Dim objWork As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CMailSend = objOriginalDeviceAdminSetting.NetworkSetting.MailSend
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    ' Flags are turned into text with ToString; for a Boolean that gives "True" or
                    ' "False".
                    strData = objWork.IsEnable.ToString()
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    strData = objWork.IsScanSending.ToString()
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    strData = objWork.IsStatusNotify.ToString()
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    strData = objWork.IsTotalCounterNotify.ToString()
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    strData = objWork.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    ' PortNo, ServerAddress, TimeOut and From are assigned straight to a String.
                    ' Under Option Strict On this compiles only if the model members already
                    ' convert to String without narrowing.
                    strData = objWork.PortNo
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' Composite items are packed by the target control's own CreateValueList,
                    ' which is why this method casts objControl only in these branches. The
                    ' argument order must match what that control expects: here the encryption
                    ' flag, then the encryption setting, then the SSL/TLS port.
                    strData = GetControlType(objControl).ctlMailSendUserEncryption.CreateValueList(objWork.EnableEncryption _
                                                                                                 , objWork.EncryptionSetting _
                                                                                                 , objWork.SslTslPortNo)
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    ' The five verification flags go in the same order as the five definition
                    ' items InitControl gives this control: expiration date, CN, key directions,
                    ' chain, lapse confirmation.
                    strData = GetControlType(objControl).ctlMailSendCheckCertificate.CreateValueList(objWork.VerificationStrength.IsExpirationDate _
                                                                                                    , objWork.VerificationStrength.IsCN _
                                                                                                    , objWork.VerificationStrength.IsKeyDirections _
                                                                                                    , objWork.VerificationStrength.IsChain _
                                                                                                    , objWork.VerificationStrength.IsLapseConfirmation)
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    '未使用 

                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    strData = objWork.TimeOut
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    ' The size limit is packed as an enable flag followed by the size. InitControl
                    ' sets up this control with NUMERICPOSITIVE input and the
                    ' ServerLimit.LimitSize definition.
                    strData = GetControlType(objControl).ctlMailSendServerLimit.CreateValueList(objWork.ServerLimit.IsEnable _
                                                                                               , objWork.ServerLimit.LimitSize)
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    strData = objWork.From
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    ' SmtpAuthSetting is read for User, IsPasswordEnable, Password and Realm
                    ' whatever the chosen auth Type is. So it must be non-null even when another
                    ' auth type is selected.
                    Dim objAuth As CMailSendAuthentication = objWork.Authentication
                    strData = GetControlType(objControl).ctlMailSendAuthSetting.CreateValueList(objAuth.Type _
                                                                                              , objAuth.PopBeforeSmtpSetting _
                                                                                              , objAuth.SmtpAuthSetting.User _
                                                                                              , objAuth.SmtpAuthSetting.IsPasswordEnable _
                                                                                              , objAuth.SmtpAuthSetting.Password _
                                                                                              , objAuth.SmtpAuthSetting.Realm)
                    objAuth = Nothing

                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    ' The division flag is packed with DispDivisionSize. InitControl, by contrast,
                    ' takes this control's definition from BinaryDivision.DivisionSize, so each
                    ' side reads a differently named member.
                    strData = GetControlType(objControl).ctlMailSendBinaryDivision.CreateValueList(objWork.BinaryDivision.IsEnable _
                                                                                                  , objWork.BinaryDivision.DispDivisionSize)
            End Select
            objWork = Nothing

            Return strData
        End Function

        ''' <summary>
        ''' 表示する項目によって対象のパネルなどを表示します.
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="enmType">AdminSettingの項目を識別するタイプ</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control _
                                           , ByVal enmType As CConst.TypeAdminSetting)
            ' Only switches the chosen child on; no branch ever sets Visible to False. A caller
            ' that shows one item at a time must hide the other children itself, or start from a
            ' state where they are already hidden.
            Dim objWork As MfpEmailSmtpSetting = GetControlType(objControl)
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    objWork.ctlMailSendEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    objWork.ctlMailSendScanSending.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    objWork.ctlMailSendStatusNotify.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    objWork.ctlMailSendTotalCounterNotify.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    objWork.ctlMailSendServerAddress.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    objWork.ctlMailSendPortNo.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    objWork.ctlMailSendUserEncryption.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate
                    objWork.ctlMailSendCheckCertificate.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    '未使用 

                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    objWork.ctlMailSendTimeOut.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    objWork.ctlMailSendServerLimit.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    objWork.ctlMailSendFrom.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting
                    objWork.ctlMailSendAuthSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    objWork.ctlMailSendBinaryDivision.Visible = True
            End Select
            objWork = Nothing
        End Sub

#End Region

#Region "#### Init処理 ####"

#End Region

#Region "#### GUI to Object処理 ####"

        ''' <summary>
        ''' コントロールの内容をオブジェクトに設定します.
        ''' </summary>
        ''' <param name="objControl">タブコントロール</param>
        ''' <param name="objDeviceAdminSetting">デバイスのAdminSetting情報</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Control _
                                    , ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The whole write-back is left to the tab control's own GUIToObject. This helper does
            ' no per-item routing, so enmType plays no part in this step.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

#End Region

#Region "#### 初期処理 ####"

        ''' <summary>
        ''' コントロールの初期化を行います.
        ''' </summary>
        ''' <param name="objControl">タブコントロール</param>
        ''' <param name="objParameterInfo">パラメータ情報</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Control _
                                    , ByVal objParameterInfo As CParameterInfo)

            ' Each child is set up with the tab's shared ToolTip1, objParameterInfo and
            ' CConst.DoDispValueOnSpread.Yes. On/off items take OnMessage and OffMessage. Text
            ' items take a definition item plus an input type (ALPHANUMERIC, NUMERIC or
            ' NUMERICPOSITIVE). The composite encryption, size-limit and binary-division controls
            ' take ManageOnMessage and ManageOffMessage plus resource column names. The encryption
            ' control gets the ctlMailSendSslTslPortNo definition with a NUMERIC input type. The
            ' certificate control gets five sub-item definitions, and the auth control gets the
            ' Authentication definition object directly.
            Dim objWork As MfpEmailSmtpSetting = GetControlType(objControl)
            ' E-mail：使用する設定
            objWork.ctlMailSendEnable.InitControl(objParameterInfo.OnMessage(), objParameterInfo.OffMessage(), objWork.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：スキャン送信
            objWork.ctlMailSendScanSending.InitControl(objParameterInfo.OnMessage(), objParameterInfo.OffMessage(), objWork.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：ステータス通知
            objWork.ctlMailSendStatusNotify.InitControl(objParameterInfo.OnMessage(), objParameterInfo.OffMessage(), objWork.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：トータルカウンター通知
            objWork.ctlMailSendTotalCounterNotify.InitControl(objParameterInfo.OnMessage(), objParameterInfo.OffMessage(), objWork.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：メールサーバーアドレス
            objWork.ctlMailSendServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerAddress), PsaInputText.ControlType.ALPHANUMERIC, objWork.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：ポート番号
            objWork.ctlMailSendPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendPortNo), PsaInputText.ControlType.NUMERIC, objWork.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：使用する暗号化の選択
            objWork.ctlMailSendUserEncryption.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendSslTslPortNo) _
                                                         , PsaInputText.ControlType.NUMERIC _
                                                         , CAdmin.GetEmailEncryptionItemList() _
                                                         , objWork.ToolTip1 _
                                                         , objParameterInfo, objParameterInfo.ManageOnMessage(), objParameterInfo.ManageOffMessage() _
                                                         , CResource.GetResource("ColumnName_MailEncryptString", "", "") _
                                                         , CResource.GetResource("ColumnName_MailSendSslTslPortNo", "", "") _
                                                         , CConst.DoControlEnable.Yes _
                                                         , CConst.IsReadOnly.No _
                                                         , CConst.DoDispValueOnSpread.Yes)
            ' E-mail：証明書の確認
            objWork.ctlMailSendCheckCertificate.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendExpirationDate) _
                                                            , GetDefineItem(CConst.TypeAdminSetting.ctlMailSendCN) _
                                                            , GetDefineItem(CConst.TypeAdminSetting.ctlMailSendKeyDirections) _
                                                            , GetDefineItem(CConst.TypeAdminSetting.ctlMailSendChain) _
                                                            , GetDefineItem(CConst.TypeAdminSetting.ctlMailSendLapseConfirmation) _
                                                            , objWork.ToolTip1 _
                                                            , objParameterInfo _
                                                            , CConst.DoDispValueOnSpread.Yes)
            ' E-mail：送信のタイムアウト
            objWork.ctlMailSendTimeOut.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendTimeOut), CAdmin.GetMailSendTimeOutItemList(), objWork.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：1通あたりのeメールのサイズ制限
            objWork.ctlMailSendServerLimit.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendServerLimit) _
                                                      , PsaInputText.ControlType.NUMERICPOSITIVE _
                                                      , objWork.ToolTip1 _
                                                      , objParameterInfo, objParameterInfo.ManageOnMessage(), objParameterInfo.ManageOffMessage() _
                                                      , CResource.GetResource("ColumnName_MailSendLimit", "", "") _
                                                      , CConst.DoControlEnable.Yes _
                                                      , CConst.IsReadOnly.No _
                                                      , CConst.DoDispValueOnSpread.Yes)
            ' E-mail：送信者のE-mailアドレス
            objWork.ctlMailSendFrom.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendFrom), PsaInputText.ControlType.ALPHANUMERIC, objWork.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' E-mail：認証
            objWork.ctlMailSendAuthSetting.InitControl(DefDeviceInfoDetail_MailSend.Authentication _
                                                      , CAdmin.GetMailSendAuthTypeItemList() _
                                                      , objParameterInfo _
                                                      , objWork.ToolTip1 _
                                                      , CConst.DoDispValueOnSpread.Yes)
            ' E-mail：バイナリー分割
            objWork.ctlMailSendBinaryDivision.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlMailSendBinaryDivision) _
                                                         , objWork.ToolTip1 _
                                                         , objParameterInfo, objParameterInfo.ManageOnMessage(), objParameterInfo.ManageOffMessage() _
                                                         , CResource.GetResource("ColumnName_MailSendBinaryDivisionSize", "", "") _
                                                         , CConst.DoControlEnable.Yes _
                                                         , CConst.DoDispValueOnSpread.Yes)
            ' Only the local handle is dropped; the initialized children keep their setup inside
            ' the tab.
            objWork = Nothing

        End Sub

        ''' <summary>
        ''' Maps an item type to its definition in DefDeviceInfoDetail_MailSend, and InitControl
        ''' uses it to configure each input. Unlike the display helpers, it also covers the five
        ''' certificate sub-item types and ctlMailSendSslTslPortNo. The cases for
        ''' ctlMailSendCheckCertificate and ctlMailSendAuthSetting are empty, and Visual Basic cases
        ''' don't fall through, so both end at the final Return Nothing. That is why InitControl
        ''' never asks this method for those two types.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' A local alias for the shared definition set; it is used only to pick the member to
            ' return.
            Dim objDef As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.CMailSend = DefDeviceInfoDetail_MailSend
            Select Case (enmType)
                Case CConst.TypeAdminSetting.ctlMailSendEnable
                    Return objDef.Enable
                Case CConst.TypeAdminSetting.ctlMailSendScanSending
                    Return objDef.ScanSending
                Case CConst.TypeAdminSetting.ctlMailSendStatusNotify
                    Return objDef.StatusNotify
                Case CConst.TypeAdminSetting.ctlMailSendTotalCounterNotify
                    Return objDef.TotalCounterNotify
                Case CConst.TypeAdminSetting.ctlMailSendServerAddress
                    Return objDef.ServerAddress
                Case CConst.TypeAdminSetting.ctlMailSendPortNo
                    Return objDef.PortNo
                Case CConst.TypeAdminSetting.ctlMailSendUserEncryption
                    ' The encryption type maps to EncryptionSetting. However, InitControl builds
                    ' the encryption control from the ctlMailSendSslTslPortNo definition, so
                    ' changing this line does not alter that control's setup.
                    Return objDef.EncryptionSetting
                Case CConst.TypeAdminSetting.ctlMailSendCheckCertificate

                Case CConst.TypeAdminSetting.ctlMailSendExpirationDate
                    Return objDef.VerificationStrength.ExpirationDate
                Case CConst.TypeAdminSetting.ctlMailSendCN
                    Return objDef.VerificationStrength.CN
                Case CConst.TypeAdminSetting.ctlMailSendKeyDirections
                    Return objDef.VerificationStrength.KeyDirections
                Case CConst.TypeAdminSetting.ctlMailSendChain
                    Return objDef.VerificationStrength.Chain
                Case CConst.TypeAdminSetting.ctlMailSendLapseConfirmation
                    Return objDef.VerificationStrength.LapseConfirmation
                Case CConst.TypeAdminSetting.ctlMailSendSslTslPortNo
                    Return objDef.SslTslPortNo
                Case CConst.TypeAdminSetting.ctlMailSendTimeOut
                    ' InitControl pairs this timeout definition with
                    ' CAdmin.GetMailSendTimeOutItemList as the control's item list.
                    Return objDef.TimeOut
                Case CConst.TypeAdminSetting.ctlMailSendServerLimit
                    ' For the grouped settings, the size member is returned, not a definition for
                    ' the whole group. So the definition passed to the size-limit and
                    ' binary-division controls covers only their numeric part.
                    Return objDef.ServerLimit.LimitSize
                Case CConst.TypeAdminSetting.ctlMailSendFrom
                    Return objDef.From
                Case CConst.TypeAdminSetting.ctlMailSendAuthSetting

                Case CConst.TypeAdminSetting.ctlMailSendBinaryDivision
                    Return objDef.BinaryDivision.DivisionSize
            End Select
            objDef = Nothing
            ' Reached for every type without a returning case, including the two empty cases above
            ' and any type that belongs to another tab, so callers receive Nothing.
            Return Nothing
        End Function

#End Region

    End Class
End Namespace
