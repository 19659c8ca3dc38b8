' Converts setting values (strings, booleans or small integers) into display text held in this
' partial class's my* fields. Most mapping functions are Select Case tables that return an empty
' string for an unknown value. GetAddressPhone, GetTrackPrintEnabled, GetUserPrintEnabled and
' GetLimitManage build their text with StringBuilder, joining parts with ":" or ", ". The shared
' ChangeListViewSize sizes ListView columns from a column-definition collection, stretching one
' auto-width column over the space left over. GetFindColumn maps a logical item number to a
' position in that same collection, and ClearUpdateCounter resets the parallel error and edited
' flag arrays.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Text


Namespace GUI

    Partial Public Class CParameterInfo
        '-----以後ファイルよりメンバーデータをコピー-------
        '-------------------------------
        Public Function GetBindDirectionName(ByVal strBindDirection As String, ByVal enmSendGroupType As SendGroupType) As String
            '    Return - 綴じる方向の名称文字列
            Select Case strBindDirection
                ' Only "Left", "Top" and "Right" are recognised here. Any other value, such as
                ' "Bottom", yields an empty string.
                Case "Left" '設定ファイルに書かれている綴じる方向文字列と一致する場合
                    Return myBindDirectionNameLeft '綴じる方向の名称を返却する
                Case "Top"
                    Return myBindDirectionNameTop
                Case "Right"
                    Return myBindDirectionNameRight
                Case Else
                    Return "" '何もしない
            End Select
        End Function
        '向きの名称を返します
        Public Function GetOrientationName(ByVal strBindDirection As String) As String
            '    Return - 向きの名称文字列
            Select Case strBindDirection    '設定ファイルに書かれている向き文字列と一致する場合
                ' Unlike the binding-direction map, this one also recognises "Bottom". Unknown
                ' values give an empty string.
                Case "Top"
                    Return myDirectionNameTop
                Case "Bottom"
                    Return myDirectionNameBottom
                Case "Left"
                    Return myDirectionNameLeft
                Case "Right"
                    Return myDirectionNameRight
                Case Else
                    Return ""
            End Select
        End Function
        'ページ方式の設定を返します
        Public Function GetPageFormatSettingName(ByVal strPageFormat As String) As String
            '    Return - ページ方式の名称文字列
            Select Case strPageFormat   '設定ファイルに書かれているページ方式文字列と一致する場合
                ' Three page-format keys are recognised. Any other string, including an empty one,
                ' returns an empty string.
                Case "PerPage"
                    Return myPerPage
                Case "AllPage"
                    Return myAllPage
                Case "SeparationPage"
                    Return mySeparationPage
                Case Else
                    Return ""
            End Select
        End Function

        '両面設定の文字列を返却します
        Public Function GetDuplexName(ByVal blnDuplex As Boolean, ByVal blnCoverDuplex As Boolean) As String
            ' Cover duplex is checked first and takes precedence, so (True, True) and (False,
            ' True) both return the cover-duplex text. Only when blnCoverDuplex is False does
            ' blnDuplex choose between two-sided and one-sided. This function never returns an
            ' empty string.
            If blnCoverDuplex Then
                Return myCoverDuplex
            Else
                If blnDuplex Then
                    Return myBothSide
                Else
                    Return myOneSide
                End If
            End If
        End Function
        '添付し方の文字列を返却します
        Public Function GetAttachmentOption(ByVal nType As Integer) As String
            ' 0 selects the attach-all text and 1 the attach-one-by-one text. Every other integer,
            ' negatives included, returns an empty string.
            Select Case nType
                Case 0
                    Return myAttachAll
                Case 1
                    Return myAttachOnebyOne
                Case Else
                    Return ""
            End Select
        End Function

        '原稿混載の名称を返却します
        Public Function GetSpecialOriginName(ByVal strSpecialOrigin As String) As String
            ' Only "None" and "MixedOrigin" are mapped; everything else returns an empty string.
            Select Case strSpecialOrigin
                Case "None"
                    Return mySpecialOriginNone
                Case "MixedOrigin"
                    Return mySpecialOriginMixed
                Case Else
                    Return ""
            End Select
        End Function

        '検索キーの名称を返却します
        Public Function GetSearchKey(ByVal strSearchKey As String) As String
            ' Each recognised key returns a fixed slot of mySearchKey, e.g. "Ka" gives slot 1 and
            ' "Pqrs" slot 15. Because the highest index used is 20, the array must hold at least
            ' 21 entries or the no-setting case throws.
            Select Case strSearchKey
                Case "Aa"
                    Return mySearchKey(0)
                Case "Ka"
                    Return mySearchKey(1)
                Case "Sa"
                    Return mySearchKey(2)
                Case "Ta"
                    Return mySearchKey(3)
                Case "Na"
                    Return mySearchKey(4)
                Case "Ha"
                    Return mySearchKey(5)
                Case "Ma"
                    Return mySearchKey(6)
                Case "Ya"
                    Return mySearchKey(7)
                Case "RaWa"
                    Return mySearchKey(8)
                Case "Ascii"
                    Return mySearchKey(9)
                Case "Abc"
                    Return mySearchKey(10)
                Case "Def"
                    Return mySearchKey(11)
                Case "Ghi"
                    Return mySearchKey(12)
                Case "Jkl"
                    Return mySearchKey(13)
                Case "Mno"
                    Return mySearchKey(14)
                Case "Pqrs"
                    Return mySearchKey(15)
                Case "Tuv"
                    Return mySearchKey(16)
                Case "Wxyz"
                    Return mySearchKey(17)
                Case "Other"
                    Return mySearchKey(18)
                Case "Other"
                    Return mySearchKey(19)
                ' The class constant NO_SETTING is compared like the literal keys and maps to slot
                ' 20.
                Case CParameterInfo.NO_SETTING
                    Return mySearchKey(20)
                Case Else
                    Return ""
            End Select
        End Function

        ''' <summary>
        ''' Speed-dial lookups always pass True for the entry flag. That flag only matters for
        ''' program keys, so a speed-dial "None" still yields slot 10.
        ''' </summary>
        Public Function GetSendModeNameSpeedDial(ByVal strSendMode As String) As String
            Return GetSendModeName(strSendMode, AbbrType.SpeedDial, True)
        End Function
        ''' <summary>
        ''' Program-key lookups forward the caller's entry flag. When the mode is "None", that flag
        ''' decides between slot 0 and slot 10.
        ''' </summary>
        Public Function GetSendModeNameProgramKey(ByVal strSendMode As String, ByVal blnEntry As Boolean) As String
            Return GetSendModeName(strSendMode, AbbrType.ProgramKey, blnEntry)
        End Function
        '送信モードの名称を返却します
        Public Function GetSendModeName(ByVal strSendMode As String, ByVal enmAbbrType As AbbrType, ByVal blnEntry As Boolean) As String

            ' Indices into mySendModeString do not follow the Case order. Slots 0 and 10 are
            ' reached only through "None", so "Ftp" takes 9 and "SipFax" continues at 11.
            Select Case strSendMode
                Case "None"
                    ' For "None" the result depends on the abbreviation type. SpeedDial gives slot
                    ' 10, ProgramKey gives slot 0 when blnEntry is True and slot 10 otherwise, and
                    ' any other AbbrType value gives an empty string.
                    Select Case enmAbbrType
                        Case AbbrType.SpeedDial
                            Return mySendModeString(10)
                        Case AbbrType.ProgramKey
                            If blnEntry = True Then
                                Return mySendModeString(0)
                            Else
                                Return mySendModeString(10)
                            End If
                        Case Else
                            Return ""
                    End Select
                Case "Email"
                    Return mySendModeString(1)
                Case "Smb"
                    Return mySendModeString(2)
                Case "Box"
                    Return mySendModeString(3)
                Case "Ifax"
                    Return mySendModeString(4)
                Case "Fax"
                    Return mySendModeString(5)
                Case "Abbr"
                    Return mySendModeString(6)
                Case "GroupAbbr"
                    Return mySendModeString(7)
                Case "UniversalSend"
                    Return mySendModeString(8)
                Case "Ftp"
                    Return mySendModeString(9)
                Case "SipFax"
                    Return mySendModeString(11)
                Case "IPAddressFax"
                    Return mySendModeString(12)
                Case "WebDav"
                    Return mySendModeString(13)
                Case Else
                    Return ""   '該当なし
            End Select
        End Function
        'ターゲットモデル（グループメニュー）の名称を返却します
        Public Function GetTargetModelNameGroup(ByVal strDeviceType As String) As String
            ' Same mapping as GetTargetModelName: "Monochrome" gives slot 0 and "Color" gives slot
            ' 1 of myTargetModelString.
            Select Case strDeviceType
                Case "Monochrome"
                    Return myTargetModelString(0)
                Case "Color"
                    Return myTargetModelString(1)
                Case Else
                    Return ""   '文字列に一致するものがなければ""を返す
            End Select
        End Function
        'ターゲットモデルの名称を返却します
        Public Function GetTargetModelName(ByVal strDeviceType As String) As String
            ' Two device types are recognised; the slot order of myTargetModelString must stay
            ' monochrome first, colour second.
            Select Case strDeviceType
                Case "Monochrome"
                    Return myTargetModelString(0)
                Case "Color"
                    Return myTargetModelString(1)
                Case Else
                    Return ""   '文字列に一致するものがなければ""を返す
            End Select
        End Function

        '送信グループの名称を返却します
        Public Function GetSendGroupName(ByVal strSendGroup As String) As String
            ' "Scan", "Fax" and "DoNotCare" map to slots 0, 1 and 2 of mySendGroupString.
            Select Case strSendGroup
                Case "Scan"
                    Return mySendGroupString(0)
                Case "Fax"
                    Return mySendGroupString(1)
                Case "DoNotCare"
                    Return mySendGroupString(2)
                Case Else
                    Return ""       '文字列に一致するものがなければ""を返す
            End Select
        End Function
        '宛先・電話番号の表示文字列を返却します
        Public Function GetAddressPhone(ByVal objAddressInfo As DataObjectV511s.Device.Address.Parameter.CAddressInfo, Optional ByVal objAbbrCollection As DataObjectV511s.Device.Address.CAbbrCollection = Nothing, Optional ByVal objGroupAbbrCollection As DataObjectV511s.Device.Address.CGroupAbbrCollection = Nothing) As String
            ' Dispatches on the address's SendMode string and reads only the mode object that
            ' matches it. For example, a "Fax" address consults FaxMode alone.
            Select Case objAddressInfo.SendMode '送信モードに応じて値を返す
                Case "Email"  'メールの場合
                    ' The e-mail mode object's ToInfo supplies the text; the Ifax case uses the
                    ' same member on its own mode object.
                    Return objAddressInfo.EmailMode.ToInfo   '情報として宛先を返す
                Case "Smb"   'SMBの場合
                    Return objAddressInfo.SmbMode.Host   'hostを返す
                Case "Box"  'ボックスの場合
                    ' An empty BoxID shows just the box name. Otherwise number and name are joined
                    ' with a colon, e.g. BoxID "0001" and Name "Scan" give "0001:Scan".
                    If objAddressInfo.BoxMode.BoxID = "" Then
                        Return objAddressInfo.BoxMode.Name 'ボックス番号が無い場合
                    Else
                        Dim objBuf As New StringBuilder '送信先名をつなぐためのStringBuilder
                        objBuf.Append(objAddressInfo.BoxMode.BoxID) 'ボックス番号をつなげる
                        objBuf.Append(":")    '区切り文字をつなげる
                        objBuf.Append(objAddressInfo.BoxMode.Name) 'ボックス名をつなげる
                        Return objBuf.ToString      'つないだ文字列を返す
                    End If
                Case "Ifax" 'Ifaxの場合
                    Return objAddressInfo.IfaxMode.ToInfo   '情報として宛先を返す
                Case "Fax"  'ファクスの場合
                    Return objAddressInfo.FaxMode.PhoneNumber
                Case "Abbr" '短縮の場合
                    ' AbbrNo must pass IsNumeric. A non-numeric or empty value yields an empty
                    ' string without looking at the collection.
                    If IsNumeric(objAddressInfo.AbbrNo) Then    '短縮番号が数値として解釈できる場合
                        Dim objSbr As New StringBuilder
                        ' DispAbbrNo is both the start of the result and the key searched for.
                        ' When objAbbrCollection is Nothing, the result is just that number.
                        objSbr.Append(objAddressInfo.DispAbbrNo)
                        If objAbbrCollection IsNot Nothing Then '短縮コレクションが存在する場合
                            With objAbbrCollection
                                For nCnt As Integer = 0 To .Count - 1
                                    ' objSbr.ToString still equals DispAbbrNo here, because
                                    ' nothing is appended until a match is found. The first
                                    ' matching entry appends ":" and its name, and Exit For ends
                                    ' the search. Example: "005" with an entry "005" named
                                    ' "Office" gives "005:Office"; with no match it stays "005".
                                    If .Item(nCnt).DispAbbrNo = objSbr.ToString Then
                                        objSbr.Append(":")
                                        objSbr.Append(.Item(nCnt).Name)
                                        Exit For
                                    End If
                                Next
                            End With
                        End If
                        Return objSbr.ToString
                    Else
                        Return ""
                    End If
                Case "GroupAbbr"    'グループメニューの場合
                    ' Group addresses follow the same pattern as short-dial ones. GroupAbbrNo
                    ' drives the numeric check, and DispGroupAbbrNo is both the text and the key
                    ' searched in objGroupAbbrCollection.
                    If IsNumeric(objAddressInfo.GroupAbbrNo) Then   '数値として解釈できる場合
                        Dim objSbr As New StringBuilder
                        objSbr.Append(objAddressInfo.DispGroupAbbrNo)
                        If objGroupAbbrCollection IsNot Nothing Then
                            With objGroupAbbrCollection
                                For nCnt As Integer = 0 To .Count - 1
                                    ' Only the first group entry with the same displayed number
                                    ' contributes its name; later entries with that number are
                                    ' ignored.
                                    If .Item(nCnt).DispGroupAbbrNo = objSbr.ToString Then
                                        objSbr.Append(":")
                                        objSbr.Append(.Item(nCnt).Name)
                                        Exit For
                                    End If
                                Next
                            End With
                        End If
                        Return objSbr.ToString
                    Else
                        Return ""
                    End If
                Case "UniversalSend"    'ユニバーサルの場合
                    Return ""                   'ユニバーサルの場合は空文字
                Case "Ftp"  'FTPの場合
                    Return objAddressInfo.FtpServerMode.Address 'ポートとユーザーID内容はつなげずアドレスを返す
                Case "None" '未送信の場合
                    Return ""
                ' An empty SendMode is matched explicitly and, like "None" and "UniversalSend",
                ' produces an empty string.
                Case ""
                    Return ""
                Case "SipFax"
                    ' SipFax shows its phone number, while IPAddressFax and WebDav show their host
                    ' and address fields respectively.
                    Return objAddressInfo.SipFaxMode.PhoneNumber
                Case "IPAddressFax"
                    Return objAddressInfo.IPAddressFaxMode.Host
                Case "WebDav"
                    Return objAddressInfo.WebDavMode.Address
                Case Else
                    Return ""
            End Select
        End Function
        '「よく利用する」の反転表示状態を返します
        Public Function GetWellUse(ByVal bolWellUse As Boolean) As String
            ' When the flag is False, an empty string is returned rather than a "not frequently
            ' used" text.
            If bolWellUse Then
                Return myWellUse
            Else
                Return ""
            End If
        End Function
        '全ての項目が利用可能であることを示す文字列を返す
        Public Function GetAllEnabledMessage() As String
            ' This is the same text that GetTrackPrintEnabled and GetUserPrintEnabled return when
            ' every permission is on.
            Return myAllEnabled
        End Function
        Public Function GetTrackPrintEnabled(ByVal objTrackSetting As DataObjectV511s.Device.UserAuth.Parameter.CTrackSetting) As String
            Dim sbBuf As New StringBuilder
            With objTrackSetting
                ' When colour print, black-and-white print and colour send are all allowed, the
                ' single all-enabled text replaces the list. Otherwise each allowed item is
                ' appended in that fixed order. Example: colour print off and the other two on
                ' give "<bw print>, <color send>"; all three off give an empty string.
                If .ColorPrint.IsPrint And .BwPrint.IsPrint And .ColorSend.IsSend Then
                    sbBuf.Append(myAllEnabled)
                Else
                    If objTrackSetting.ColorPrint.IsPrint = True Then
                        sbBuf.Append(myColorPrint)
                    End If
                    If objTrackSetting.BwPrint.IsPrint = True Then
                        ' The ", " separator is added only when the buffer already has text, so
                        ' the list never starts with a comma whichever earlier flags were off.
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myBwPrint)
                    End If
                    If objTrackSetting.ColorSend.IsSend = True Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myColorSend)
                    End If
                End If
            End With
            Return sbBuf.ToString
        End Function
        'ユーザー印刷利用可能 (ジョブログ/カウンターログ) 項目の文字列を返します
        Public Function GetUserPrintEnabled(ByVal objAuthUserSetting As DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting) As String
            Dim sbBuf As New StringBuilder
            With objAuthUserSetting
                ' All eleven permissions must be True for the all-enabled text: both print colour
                ' modes, colour send and the eight FunctionLimit switches. A single False falls
                ' through to the itemised list.
                If .ColorPrint.IsPrint AndAlso .BwPrint.IsPrint AndAlso .FunctionLimit.IsEnableCopy _
                    AndAlso .FunctionLimit.IsEnableScan AndAlso .FunctionLimit.IsEnableFaxSend AndAlso .FunctionLimit.IsEnableBox _
                    AndAlso .FunctionLimit.IsEnablePrint AndAlso .FunctionLimit.IsEnablePrintSend AndAlso .ColorSend.IsSend _
                        AndAlso .FunctionLimit.IsEnableScanToUsb AndAlso .FunctionLimit.IsEnableAddressManualInput Then
                    sbBuf.Append(myAllEnabled)
                Else
                    ' Items are appended in this fixed order, each preceded by ", " only if the
                    ' buffer already has text. Example: only BwPrint and IsEnableBox set gives
                    ' "<bw print>, <box>". Nothing set gives an empty string.
                    If .ColorPrint.IsPrint Then
                        sbBuf.Append(myColorPrint)
                    End If
                    If .BwPrint.IsPrint Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myBwPrint)
                    End If
                    If .FunctionLimit.IsEnableCopy Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableCopy)
                    End If
                    If .FunctionLimit.IsEnableScan Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableScan)
                    End If
                    If .FunctionLimit.IsEnableFaxSend Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableFaxSend)
                    End If
                    If .FunctionLimit.IsEnableBox Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableBox)
                    End If
                    If .FunctionLimit.IsEnablePrint Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnablePrint)
                    End If
                    If .FunctionLimit.IsEnablePrintSend Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnablePrintSend)
                    End If
                    If .ColorSend.IsSend Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myColorSend)
                    End If
                    If .FunctionLimit.IsEnableScanToUsb Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableScanToUSB)
                    End If
                    If .FunctionLimit.IsEnableAddressManualInput Then
                        If sbBuf.ToString <> "" Then
                            sbBuf.Append(", ")
                        End If
                        sbBuf.Append(myEnableAddressManualInput)
                    End If
                End If
            End With
            Return sbBuf.ToString
        End Function
        Public Function GetLimitManage(ByVal objTotalPrint As DataObjectV511s.Device.UserAuth.Parameter.CTotalPrint, ByVal objColorPrint As DataObjectV511s.Device.UserAuth.Parameter.CColorPrint, ByVal objBwPrint As DataObjectV511s.Device.UserAuth.Parameter.CBwPrint) As String
            Dim sbBuf As New StringBuilder
            ' A total limit takes precedence: when it is on, the colour and black-and-white limits
            ' are not shown. Otherwise each active limit is written as name:value and joined by ",
            ' ". Example: colour on with 500 and black-and-white on with 1000 give "<color
            ' limit>:500, <bw limit>:1000".
            If objTotalPrint.IsLimitOn Then
                sbBuf.Append(myTotalLimit)
                sbBuf.Append(":")
                sbBuf.Append(objTotalPrint.Limit.ToString)
            Else
                If objColorPrint.IsLimitOn Then
                    sbBuf.Append(myColorLimit)
                    sbBuf.Append(":")
                    sbBuf.Append(objColorPrint.Limit.ToString)
                End If
                If objBwPrint.IsLimitOn Then
                    If sbBuf.ToString <> "" Then
                        sbBuf.Append(", ")
                    End If
                    sbBuf.Append(myBwLimit)
                    sbBuf.Append(":")
                    sbBuf.Append(objBwPrint.Limit.ToString)
                End If
            End If
            Return sbBuf.ToString()
        End Function
        ''' <summary>
        ''' Formats "counter / limit": counter "120" with the limit on and "500" gives "120 / 500".
        ''' With the limit off, strLimit is ignored and the no-limit message takes its place.
        ''' </summary>
        Public Function GetCounterLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String, ByVal strCounter As String) As String
            Dim sbBuf As New StringBuilder
            sbBuf.Append(strCounter)
            sbBuf.Append(" / ")
            If blnLimitOn Then
                '制限が有効の場合、
                sbBuf.Append(strLimit)
            Else
                '制限が無効の場合、
                sbBuf.Append(myNoLimitSetting)
            End If
            Return sbBuf.ToString()
        End Function
        ''' <summary>
        ''' Same as GetCounterLimit without the counter prefix: the limit text when the limit is on,
        ''' otherwise the no-limit message.
        ''' </summary>
        Public Function GetBoxLimit(ByVal blnLimitOn As Boolean, ByVal strLimit As String) As String
            Dim sbBuf As New StringBuilder
            If blnLimitOn Then
                '制限が有効の場合、
                sbBuf.Append(strLimit)
            Else
                '制限が無効の場合、
                sbBuf.Append(myNoLimitSetting)
            End If
            Return sbBuf.ToString()
        End Function
        '「未設定」の文字列を返します
        Public Function GetNoSettingMessage() As String
            Return myNoSetting
        End Function

        '「開始中」の文字列を返します
        Public Function GetStartRunningMessage() As String
            Return myStartRunning
        End Function

        '機能有効・機能無効のメッセージを返します
        Public Function GetFunctionEnabled(ByVal blnFunctionEnabled As Boolean) As String
            If blnFunctionEnabled Then '機能有効
                ' Boolean counterpart of GetFuncCombEnabled, which additionally accepts a
                ' toner-save state given as a string.
                Return myFunctionEnabled
            Else
                Return myFunctionNonEnabled
            End If
        End Function
        'Function combine
        Public Function GetFuncCombEnabled(ByVal blnFunctionEnabled As String) As String
            ' Lower-casing first makes the match case-insensitive, so "True", "FALSE" and
            ' "TonerSave" are all accepted. The argument must not be Nothing, because ToLower is
            ' called on it.
            blnFunctionEnabled = blnFunctionEnabled.ToLower
            Select Case blnFunctionEnabled
                Case "true"
                    Return myFunctionEnabled
                Case "false"
                    Return myFunctionNonEnabled
                Case "tonersave"
                    Return myFunctionTonerSave
                Case Else
                    Return ""
            End Select
        End Function
        'ボックス属性の文字列を返します
        Public Function GetBoxAttribute(ByVal strAttribute As String) As String
            ' Seven attribute keys are mapped, including the combined ones such as
            ' "GroupAndPrivate". Anything else returns an empty string.
            Select Case strAttribute
                Case "Public"
                    Return myBoxAttributePublic
                Case "Private"
                    Return myBoxAttributePrivate
                Case "PrivateAndPublic"
                    Return myBoxAttributePrivateAndPublic
                Case "AllAttribute"
                    Return myBoxAttributeAllAttribute
                Case "Group"
                    Return myBoxAttributeGroup
                Case "GroupAndPublic"
                    Return myBoxAttributeGroupAndPublic
                Case "GroupAndPrivate"
                    Return myBoxAttributeGroupAndPrivate
                Case Else
                    Return ""
            End Select
        End Function

        'ボックス種別の文字列を返します
        Public Function GetBoxType(ByVal strBoxType As String) As String
            ' User, relay and bulletin-board box types are recognised; other strings give an empty
            ' string.
            Select Case strBoxType
                Case "User"
                    Return myBoxTypeUser
                Case "Relay"
                    Return myBoxTypeRelay
                Case "BulletinBoard"
                    Return myBoxTypeBulletinBoard
                Case Else
                    Return ""
            End Select
        End Function
        ''' <summary>
        ''' These read-only properties return the stored message text unchanged. Other code can read
        ''' the private strings but not replace them.
        ''' </summary>
        Public ReadOnly Property MsgFuncON() As String
            Get
                Return myFunctionOn
            End Get
        End Property

        Public ReadOnly Property MsgFuncOFF() As String
            Get
                Return myFunctionOff
            End Get
        End Property

        Public ReadOnly Property MsgFuncAUTO() As String
            Get
                Return myFunctionAuto
            End Get
        End Property

        Public ReadOnly Property MsgFuncNoSetting() As String
            Get
                Return myFunctionNoSetting
            End Get
        End Property

        Public ReadOnly Property MsgFuncSetting() As String
            Get
                Return myFunctionSetting
            End Get
        End Property

        Public ReadOnly Property EnabledMessage() As String
            Get
                Return myEnabledMessage
            End Get
        End Property

        Public ReadOnly Property DisabledMessage() As String
            Get
                Return myDisabledMessage
            End Get
        End Property

        Public ReadOnly Property OnMessage() As String
            Get
                Return myOnMessage
            End Get
        End Property

        Public ReadOnly Property OffMessage() As String
            Get
                Return myOffMessage
            End Get
        End Property


        '「Onの文字列を返します」
        Public ReadOnly Property ConnectEnabledMessage() As String
            Get
                Return myConnectEnabled
            End Get
        End Property

        '「Offの文字列を返します」
        Public ReadOnly Property ConnectDisabledMessage() As String
            Get
                Return myConnectDisabled
            End Get
        End Property

        '「有効          Onの文字列を返します」
        Public ReadOnly Property ManageOnMessage() As String
            Get
                Return myManageOn
            End Get
        End Property

        '「無効化        Offの文字列を返します」
        Public ReadOnly Property ManageOffMessage() As String
            Get
                Return myManageOff
            End Get
        End Property
        Public ReadOnly Property DoUseMessage() As String
            Get
                Return myDoUseMessage
            End Get
        End Property
        Public ReadOnly Property DoNotUseMessage() As String
            Get
                Return myDoNotUseMessage
            End Get
        End Property
        Public ReadOnly Property PasswordEnableMessage() As String
            Get
                Return myEnablePassword
            End Get
        End Property
        Public ReadOnly Property PasswordDisableMessage() As String
            Get
                Return myDisablePassword
            End Get
        End Property
        Public ReadOnly Property Disapproval() As String
            Get
                Return myDisapproval
            End Get
        End Property
        Public ReadOnly Property Permission() As String
            Get
                Return myPermission
            End Get
        End Property
        Public ReadOnly Property EncodeMessage() As String
            Get
                Return myEncodeMessage
            End Get
        End Property
        Public ReadOnly Property NotEncodeMessage() As String
            Get
                Return myNotEncodeMessage
            End Get
        End Property
        '''<summary>
        ''' 列幅微調整処理(アプリウィンドウの最大化へのリサイズ処理または、全ての列の再表示を行った場合の処理)
        ''' </summary>
        ''' <param name="objListColumnCollection">列定義情報(ListColumnのコレクション)</param>
        ''' <param name="lstListView">列情報を受け取っている処理画面オブジェクト</param>
        ''' <remarks>-</remarks>
        Public Shared Sub ChangeListViewSize(ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection, ByVal lstListView As ListView)
            ' The space shared by the fixed columns and the stretch column is the control width
            ' minus 22 pixels. A 622-pixel list view gives 600.
            Dim sngSumSize As Double = lstListView.Size.Width - 22 '総列幅(最大化時)
            Dim i As Integer '汎用ループ変数
            Dim nSumSize As Integer = 0 '最大化以外状態の列幅累計用の変数を定義
            Dim nSetPos As Integer = -1 '位置を設定
            With lstListView
                ' A list view with no columns is left untouched.
                If .Columns.Count > 0 Then
                    Dim nSetWidth() As Integer 'LIST用列定義配列(Columns と要素建て)
                    ' One width slot per ListView column. Visible definitions fill slots in order,
                    ' so there must not be more visible definitions than Columns.Count. Slots left
                    ' without a visible definition are later applied as width 0.
                    ReDim nSetWidth(.Columns.Count - 1)
                    Dim nSetCnt As Integer = 0 'リスト用列カウンタ(Columns と要素建て)
                    For i = 0 To objListColumnCollection.Count - 1
                        With objListColumnCollection.Item(i)
                            ' Hidden definitions take no slot. A visible definition with a
                            ' negative ColumnWidth marks the stretch column: its slot is recorded
                            ' and its width is left out of nSumSize. If several are negative, only
                            ' the last is stretched and the others stay 0.
                            If .ColumnVisible = True Then
                                '表示列の場合
                                If .ColumnWidth < 0 Then
                                    nSetPos = nSetCnt
                                Else
                                    nSetWidth(nSetCnt) = .ColumnWidth
                                    nSumSize = nSumSize + .ColumnWidth
                                End If
                                nSetCnt = nSetCnt + 1
                            End If
                        End With
                    Next 'i
                    ' The stretch column gets whatever remains after the fixed columns, but never
                    ' less than 70. Example: 600 available with fixed widths 100 and 150 gives
                    ' 350; fixed widths totalling 560 leave 40, which is raised to 70. Without a
                    ' negative-width definition, every column keeps its defined width.
                    If nSetPos <> -1 Then
                        '幅の位置調整処理
                        nSetWidth(nSetPos) = CInt(sngSumSize) - nSumSize
                        If nSetWidth(nSetPos) <= 70 Then nSetWidth(nSetPos) = 70
                    End If
                    ' Widths are applied to the ListView columns by position, including zeros for
                    ' unfilled slots.
                    For i = 0 To UBound(nSetWidth)
                        'リストへの反映
                        .Columns(i).Width = nSetWidth(i)
                    Next
                    nSetWidth = Nothing
                End If
            End With
        End Sub

        '内部のコレクション情報を呼びやすくするためのPublic関数
        Public Function GetFindColumn(ByVal iPos As Integer, ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection) As Integer
            ' Public pass-through to the private GetColumn with identical arguments and result.
            Return GetColumn(iPos, objListColumnCollection)
        End Function

        'コレクションから該当 論理列番号 "iPos" を探し出し、その時の 物理列番号を返す
        Private Function GetColumn(ByVal iPos As Integer, ByVal objListColumnCollection As MainControl.CListView.CListColumnCollection) As Integer
            ' Returns the collection index of the first visible definition whose ItemNo equals
            ' iPos, or -1 if none matches. Hidden definitions before it still count toward that
            ' index, unlike the slot counter in ChangeListViewSize, which skips them.
            Dim nColumn As Integer = -1 'カラム番号(-1:該当項目なし)

            For i As Integer = 0 To objListColumnCollection.Count - 1
                If objListColumnCollection.Item(i).ColumnVisible = True AndAlso objListColumnCollection.Item(i).ItemNo = iPos Then
                    nColumn = i
                    Exit For
                End If
            Next i

            Return nColumn
        End Function

        Private Sub ClearUpdateCounter()
            ' Both flag arrays are reset in one pass bounded by myIsErrorNode, so myIsEditedNode
            ' must be at least as long. Afterwards every covered entry of both arrays is False.
            For i As Integer = 0 To UBound(myIsErrorNode)
                myIsErrorNode(i) = False
                myIsEditedNode(i) = False
            Next i
        End Sub
    End Class

End Namespace
