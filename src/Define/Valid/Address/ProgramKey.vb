' Validates a program-key data object field by field against a matching definition object that
' holds the rule for each field, and collects every failure in the shared Validater.ErrorLists.
' Valid clears that list, walks the data tree through nested With blocks, and passes each field
' with its definition entry to chkDefineItem. When a check fails, errorItemSetting turns the
' current Validater error state into one list entry tagged with a PROGRAM_KEY member naming the
' field. Many fields are checked only when a flag or mode value elsewhere in the same data makes
' them relevant. Valid returns True only when no entry was added, and callers read the details
' from Validater.ErrorLists afterwards.
Imports System.Text

Namespace Define.Valid.Address
    ''' <summary>
    ''' The class has only shared members and keeps no state of its own. All error state lives on
    ''' Validater and is shared by every call to Valid. Each per-field comparison goes to
    ''' chkDefineItem, which takes the data value and its definition entry and returns False when
    ''' the value breaks that entry's rule.
    ''' </summary>
    Public Class ProgramKey
        Inherits Check.CommonCheck

#Region "String定数"

#End Region

#Region "メソッド"

        ''' <summary>
        ''' エラー情報の設定
        ''' </summary>
        ''' <param name="enm_PROGRAM_KEY"></param>
        ''' <remarks></remarks>
        Private Shared Sub errorItemSetting(ByVal enm_PROGRAM_KEY As Constant.Fixed.PROGRAM_KEY)
            ' Builds one error entry from the PROGRAM_KEY member naming the failed field, plus
            ' Validater's ErrorStatus, ErrorFormatPatternValue and ErrorArrayPoint as they stand
            ' at this moment. Because those values are read when this runs, it must be called
            ' straight after the failing check, before another check can change them.
            ' chkUTF8MaxLength, for instance, sets ErrorStatus to MaxLength just before it returns
            ' False, so the entry built here picks that status up.
            Dim objEl As New ErrorListItem
            objEl.ErrorItem_PROGRAM_KEY = enm_PROGRAM_KEY
            objEl.ErrorStatus = Validater.ErrorStatus
            objEl.ErrorFormatPatternValue = Validater.ErrorFormatPatternValue
            objEl.ErrorArrayPoint = Validater.ErrorArrayPoint
            ' Entries are appended in the order the checks run, and one field can appear more than
            ' once. JobName, for example, can fail both its definition check and its byte-length
            ' check, which adds two entries with the same key.
            Validater.ErrorLists.Add(objEl)

        End Sub

        ''' <summary>
        ''' プログラムキー(チェックオブジェクト用)の定義チェックを行います
        ''' 【引数】入力データクラス、定義チェッククラス
        ''' 【戻値】True:正規データ、False:不正データ
        ''' </summary>
        ''' <param name="objCheckObject">プログラムキーデータクラス</param>
        ''' <param name="objDefObject">プログラムキーの定義情報（このクラスで定義している情報）</param>
        ''' <param name="IsPrefixSuffix">Prefix/Suffix設定の有無</param>
        ''' <returns>True:正規データ、False:不正データ</returns>
        ''' <remarks></remarks>
        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.Address.CProgramKey _
                                   , ByVal objDefObject As Plugin.CtrPh10Plugin.Define.Objects.Address.CProgramKey _
                                   , ByVal IsPrefixSuffix As Boolean) As Boolean

            ' Clearing first makes the list describe only this call, so a caller must read
            ' Validater.ErrorLists before it calls Valid again. The list count also decides the
            ' return value at the end, so nothing from an earlier run may be left in it.
            Validater.ErrorLists.Clear()

            ' Inside the nested With blocks a leading dot refers to the innermost data object,
            ' while every definition entry is written out in full from objDefObject. When you add
            ' a field, keep both paths pointing at the same node, or the value is compared with
            ' the wrong rule. Checks do not stop at the first failure, so one call reports every
            ' bad field it reaches.
            With objCheckObject

                ' KeyNo and Name are checked on every call, whatever the send mode or the enable
                ' flags hold.
                If Not (chkDefineItem(.KeyNo, objDefObject.KeyNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.KeyNo)
                If Not (chkDefineItem(.Name, objDefObject.Name)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.Name)

                ' The two enable flags are checked here, and their values also gate the whole scan
                ' block and the whole communication block further down.
                If Not (chkDefineItem(.EnableScanSetting, objDefObject.EnableScanSetting)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.EnableScanSetting)
                If Not (chkDefineItem(.EnableCommunicationSetting, objDefObject.EnableCommunicationSetting)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.EnableCommunicationSetting)

                '送信設定
                With .SendConfiguration
                    ' SendGroup is checked here and read again later, when the minimum size for a
                    ' custom original is chosen.
                    If Not (chkDefineItem(.SendGroup, objDefObject.SendConfiguration.SendGroup)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_SendGroup)

                    With .AddressInfo
                        ' SendMode is checked first and then picks the one destination sub-object
                        ' to validate. The other modes' fields are never examined and may hold
                        ' anything. A SendMode value that matches no Case, including one that just
                        ' failed its own check, skips every destination check.
                        If Not (chkDefineItem(.SendMode, objDefObject.SendConfiguration.AddressInfo.SendMode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SendMode)

                        Select Case .SendMode
                            ' None has no destination fields, so nothing more is checked for it.
                            Case "None"
                            Case "Email"
                                ' For email the only destination field is the recipient
                                ' information; the notification email address further down is a
                                ' separate node.
                                With .EmailMode
                                    If Not (chkDefineItem(.ToInfo, objDefObject.SendConfiguration.AddressInfo.EmailMode.ToInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_EmailMode_ToInfo)
                                End With
                            Case "Ftp"
                                ' For an FTP destination, Address, Folder, PortNo, Anonymous and
                                ' User are each checked against their definition entries
                                ' unchanged.
                                With .FtpServerMode
                                    If Not (chkDefineItem(.Address, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Address)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Address)
                                    If Not (chkDefineItem(.Folder, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Folder)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Folder)
                                    If Not (chkDefineItem(.PortNo, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.PortNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_PortNo)
                                    'Anonymous=trueの場合、指定されない場合がある
                                    If Not (chkDefineItem(.Anonymous, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Anonymous)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Anonymous)
                                    If Not (chkDefineItem(.User, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.User)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_User)

                                    '[1_7_17]Anonymous=trueの場合は、Necessaryに関わらずパスワードをnullにしても良い。
                                    Dim bl_pass_necessary As Boolean
                                    ' Saves the definition's Password.Necessary so it can be put
                                    ' back after the password check. The definition object belongs
                                    ' to the caller, so the override made below must not stay on
                                    ' it after this single check.
                                    bl_pass_necessary = objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary
                                    ' Anonymous is compared without regard to case, so "true",
                                    ' "True" and "TRUE" all turn the requirement off. An empty
                                    ' value, Nothing (which VB string comparison treats as equal
                                    ' to ""), and any other text such as "false" force Necessary
                                    ' to True, whatever the definition held before.
                                    If Not .Anonymous = "" AndAlso .Anonymous.ToUpper() = "true".ToUpper() Then
                                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = False
                                    Else
                                        objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = True
                                    End If

                                    ' Runs while the override is in place, so only this check sees
                                    ' the relaxed or forced rule. For example, with a definition
                                    ' Necessary of True and Anonymous "TRUE", the check runs with
                                    ' Necessary False, and the saved True is written back on the
                                    ' next line.
                                    If Not (chkDefineItem(.Password, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Password)
                                    '[1_7_17]Anonymous=trueの場合は、Necessaryに関わらずパスワードをnullにしても良い。Package設定のNecessaryを変えた場合に備え、リストアする。
                                    objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Password.Necessary = bl_pass_necessary

                                    ' Passive and Proxy are checked after the restore, so they see
                                    ' the definition exactly as the caller supplied it.
                                    If Not (chkDefineItem(.Passive, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Passive)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Passive)
                                    If Not (chkDefineItem(.Proxy, objDefObject.SendConfiguration.AddressInfo.FtpServerMode.Proxy)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Proxy)

                                End With
                            Case "Smb"
                                ' For SMB, Host, User, Password and Folder are checked against the
                                ' definition as given. Unlike FTP there is no anonymous
                                ' relaxation, so Password follows its definition's Necessary
                                ' unchanged.
                                With .SmbMode
                                    If Not (chkDefineItem(.Host, objDefObject.SendConfiguration.AddressInfo.SmbMode.Host)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Host)
                                    If Not (chkDefineItem(.User, objDefObject.SendConfiguration.AddressInfo.SmbMode.User)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_User)
                                    If Not (chkDefineItem(.Password, objDefObject.SendConfiguration.AddressInfo.SmbMode.Password)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Password)
                                    If Not (chkDefineItem(.Folder, objDefObject.SendConfiguration.AddressInfo.SmbMode.Folder)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Folder)
                                End With
                            Case "Box"
                                ' A box destination is identified by its name and BoxID, and both
                                ' are checked.
                                With .BoxMode
                                    If Not (chkDefineItem(.Name, objDefObject.SendConfiguration.AddressInfo.BoxMode.Name)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Name)
                                    If Not (chkDefineItem(.BoxID, objDefObject.SendConfiguration.AddressInfo.BoxMode.BoxID)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_BoxID)
                                End With
                            Case "Fax"
                                With .FaxMode
                                    ' The phone-number rule depends on IsPrefixSuffix, so each Fax
                                    ' call rebuilds the definition's FormatPattern list: it is
                                    ' cleared and given exactly one pattern. The change stays on
                                    ' objDefObject after Valid returns, and whichever branch ran
                                    ' last decides what the next reader of that list sees.
                                    If IsPrefixSuffix = True Then
                                        '電話番号情報 PrefixSuffix設定の有効
                                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
                                        ' With prefix and suffix handling on, the pattern allows
                                        ' only digits, '*' and '#', repeated. A number such as
                                        ' 0312*# is made only of those characters, while one that
                                        ' contains P, T or '-' is not.
                                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("([0-9*#])*")
                                    Else
                                        '電話番号情報 PrefixSuffix設定の無効
                                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Clear()
                                        ' With prefix and suffix handling off, the pattern allows
                                        ' an optional leading "E-", then digits, P, '*', '#' and
                                        ' '-', with at most one T among them. "E-03-1234T56"
                                        ' breaks down into parts this pattern allows, while a
                                        ' second T does not fit anywhere in it.
                                        objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber.FormatPattern.Add("(E-)?[0-9P*#-]*[T]?[0-9P*#-]*")
                                    End If
                                    ' The phone number is checked after the pattern swap, so the
                                    ' list built just above is the one applied.
                                    If Not (chkDefineItem(.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FaxMode_PhoneNumber)
                                End With
                            Case "Ifax"
                                ' Internet fax uses its own recipient node, separate from the
                                ' email mode's, and only that node is checked.
                                With .IfaxMode
                                    If Not (chkDefineItem(.ToInfo, objDefObject.SendConfiguration.AddressInfo.IfaxMode.ToInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IfaxMode_ToInfo)
                                End With
                            Case "Abbr"
                                ' Abbr and GroupAbbr keep their numbers directly on AddressInfo
                                ' rather than in a mode sub-object, so no inner With block is
                                ' opened for them.
                                If Not (chkDefineItem(.AbbrNo, objDefObject.SendConfiguration.AddressInfo.AbbrNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_AbbrNo)
                            Case "GroupAbbr"
                                If Not (chkDefineItem(.GroupAbbrNo, objDefObject.SendConfiguration.AddressInfo.GroupAbbrNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_GroupAbbrNo)
                            Case "SipFax"
                                ' SIP fax checks only the phone number. The fixed FormatPattern
                                ' swap applies to the Fax case alone, so this number follows its
                                ' definition entry unchanged.
                                With .SipFaxMode
                                    If Not (chkDefineItem(.PhoneNumber, objDefObject.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_Sipfax_TellNo)
                                End With
                            Case "IPAddressFax"
                                ' IP address fax checks the host and port pair, each against its
                                ' own definition entry.
                                With .IPAddressFaxMode
                                    If Not (chkDefineItem(.Host, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.Host)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_Host)
                                    If Not (chkDefineItem(.PortNo, objDefObject.SendConfiguration.AddressInfo.IPAddressFaxMode.PortNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_PortNo)
                                End With
                            Case "WebDav"
                                ' WebDav checks seven fields: User, Password, Folder, Address,
                                ' PortNo, Proxy and Ssl, all against the definition as given.
                                With .WebDavMode
                                    If Not (chkDefineItem(.User, objDefObject.SendConfiguration.AddressInfo.WebDavMode.User)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_User)
                                    If Not (chkDefineItem(.Password, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Password)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Password)
                                    If Not (chkDefineItem(.Folder, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Folder)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Folder)
                                    If Not (chkDefineItem(.Address, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Address)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Address)
                                    If Not (chkDefineItem(.PortNo, objDefObject.SendConfiguration.AddressInfo.WebDavMode.PortNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_PortNo)
                                    If Not (chkDefineItem(.Proxy, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Proxy)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Proxy)
                                    If Not (chkDefineItem(.Ssl, objDefObject.SendConfiguration.AddressInfo.WebDavMode.Ssl)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Ssl)
                                End With
                            Case "UniversalSend"
                                '他スキーマとの整合をとるため、devicespecifictypeに関するエラーは無視します。
                                '何も行わない
                        End Select
                    End With
                End With

                '印刷情報設定
                With .PrintConfiguration
                    ' Three stamp kinds follow one shape. The Enable flag is always checked, and
                    ' the other fields of that stamp are checked only when Enable is "true" in any
                    ' letter case.
                    With .TextPrintInfo
                        With .DateStamp
                            If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Enable)
                            ' The <> "" test also catches Nothing, so a stamp with an empty or
                            ' missing Enable skips its detail checks. A disabled stamp may
                            ' therefore carry any leftover values without error.
                            If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                If Not (chkDefineItem(.DateType, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.DateType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_DateType)
                                If Not (chkDefineItem(.TimeType, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.TimeType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_TimeType)
                                If Not (chkDefineItem(.Only1stPage, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Only1stPage)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Only1stPage)
                                If Not (chkDefineItem(.Color, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Color)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Color)
                                If Not (chkDefineItem(.CharacterSize, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.CharacterSize)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_CharacterSize)
                                If Not (chkDefineItem(.Position, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.Position)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_Position)

                                ' Position adjustment adds a second gate. Direction is checked
                                ' only when that axis is enabled, and the offset Value only when
                                ' Direction names one of the two edges for that axis. For example,
                                ' horizontal Enable "true" with Direction "Left" checks Value;
                                ' Direction "Center" or an empty Direction skips it; Enable
                                ' "false" skips both.
                                With .PositionAdjust
                                    With .Horizontal
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Direction)
                                            If .Direction = "Left" OrElse .Direction = "Right" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Horizontal_Value)
                                            End If
                                        End If
                                    End With
                                    ' The vertical axis works like the horizontal one, with Bottom
                                    ' and Top as the edges that need a Value.
                                    With .Vertical
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Direction)
                                            If .Direction = "Bottom" OrElse .Direction = "Top" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_DateStamp_PositionAdjust_Vertical_Value)
                                            End If
                                        End If
                                    End With
                                End With
                            End If
                        End With

                        With .PageStamp
                            ' Page numbering uses the same Enable gate. StartPage, StartChapter,
                            ' Type, StampCover, StampCopyInsert, Color, CharacterPoint and
                            ' Position are checked only when it is enabled.
                            If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Enable)
                            If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                If Not (chkDefineItem(.StartPage, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StartPage)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartPage)
                                If Not (chkDefineItem(.StartChapter, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StartChapter)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StartChapter)
                                If Not (chkDefineItem(.Type, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Type)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Type)
                                If Not (chkDefineItem(.StampCover, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCover)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCover)
                                If Not (chkDefineItem(.StampCopyInsert, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.StampCopyInsert)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_StampCopyInsert)
                                If Not (chkDefineItem(.Color, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Color)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Color)
                                If Not (chkDefineItem(.CharacterPoint, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.CharacterPoint)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_CharacterPoint)
                                If Not (chkDefineItem(.Position, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.Position)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_Position)

                                With .PositionAdjust
                                    ' Same horizontal and vertical gating as for the date stamp,
                                    ' applied to the page stamp's own adjustment nodes.
                                    With .Horizontal
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Direction)
                                            If .Direction = "Left" OrElse .Direction = "Right" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Horizontal_Value)
                                            End If
                                        End If
                                    End With
                                    With .Vertical
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Direction)
                                            If .Direction = "Bottom" OrElse .Direction = "Top" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_PageStamp_PositionAdjust_Vertical_Value)
                                            End If
                                        End If
                                    End With
                                End With
                            End If
                        End With

                        With .Stamp
                            ' The general stamp uses the same gate. Its Type, Color, Only1stPage,
                            ' CharacterSize and Position are checked only when enabled, and its
                            ' position adjustment below follows the same axis rules.
                            If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Enable)
                            If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                If Not (chkDefineItem(.Type, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Type)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Type)
                                If Not (chkDefineItem(.Color, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Color)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Color)
                                If Not (chkDefineItem(.Only1stPage, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Only1stPage)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Only1stPage)
                                If Not (chkDefineItem(.CharacterSize, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.CharacterSize)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_CharacterSize)
                                If Not (chkDefineItem(.Position, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.Position)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_Position)

                                With .PositionAdjust
                                    With .Horizontal
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Direction)
                                            If .Direction = "Left" OrElse .Direction = "Right" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Horizontal_Value)
                                            End If
                                        End If
                                    End With
                                    With .Vertical
                                        If Not (chkDefineItem(.Enable, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Enable)
                                        If .Enable <> "" AndAlso .Enable.ToUpper = "true".ToUpper Then
                                            If Not (chkDefineItem(.Direction, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Direction)
                                            If .Direction = "Bottom" OrElse .Direction = "Top" Then
                                                If Not (chkDefineItem(.Value, objDefObject.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_Stamp_PositionAdjust_Vertical_Value)
                                            End If
                                        End If
                                    End With
                                End With
                            End If
                        End With

                        ' The header/footer stamp is not compared with a definition entry. Its
                        ' only rule is that an enabled stamp must name a HeaderFooterID, so
                        ' IsEnable True with a zero-length ID adds an error, and a disabled stamp
                        ' is not inspected at all.
                        If (.HeaderFooterStamp.IsEnable) AndAlso (.HeaderFooterStamp.HeaderFooterID.Length = 0) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.PrintConfiguration_TextPrintInfo_HeaderFooterStamp_HeaderFooterID)
                    End With
                End With

                '読み取り設定
                If .EnableScanSetting.ToUpper = "true".ToUpper Then
                    ' Everything up to the end of the scan block runs only when EnableScanSetting
                    ' equals "true", ignoring case. With any other value none of these scan and
                    ' image-adjust fields are looked at, even if they hold values that break their
                    ' rules.
                    With .ScanConfiguration
                        With .Resolution
                            ' Only the resolution type is checked inside the scan block; the DPI
                            ' values are checked later on every call.
                            If Not (chkDefineItem(.Type, objDefObject.ScanConfiguration.Resolution.Type)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Type)
                        End With
                        ' File format, PDF merge type and output page mode are checked whenever
                        ' scanning is enabled, with no dependence on one another.
                        If Not (chkDefineItem(.FileFormat, objDefObject.ScanConfiguration.FileFormat)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_FileFormat)
                        If Not (chkDefineItem(.PdfMergeType, objDefObject.ScanConfiguration.PdfMergeType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_PdfMergeType)
                        If Not (chkDefineItem(.OutputPageMode, objDefObject.ScanConfiguration.OutputPageMode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OutputPageMode)
                        If .OutputPageMode = "SeparationPage" Then
                            ' PageUnit matters only when the output is split into parts, so it is
                            ' checked only when OutputPageMode is exactly "SeparationPage".
                            If Not (chkDefineItem(.PageUnit, objDefObject.ScanConfiguration.PageUnit)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_PageMode)
                        End If
                        If Not (chkDefineItem(.DuplexMode, objDefObject.ScanConfiguration.DuplexMode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DuplexMode)
                        With .OriginalImage
                            If Not (chkDefineItem(.Type, objDefObject.ScanConfiguration.OriginalImage.Type)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalImage_Type)
                        End With
                    End With

                    '画像調整設定
                    With .JobCommonConfiguration.ColorInfo
                        ' Automatic color detection and color mode are checked only here, inside
                        ' the scan block. The other ColorInfo fields are checked later on every
                        ' call.
                        If Not (chkDefineItem(.AutoInfo, objDefObject.JobCommonConfiguration.ColorInfo.AutoInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_AutoInfo)
                        If Not (chkDefineItem(.Mode, objDefObject.JobCommonConfiguration.ColorInfo.Mode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_Mode)
                    End With

                    With .JobCommonConfiguration.ImageAdjust
                        If Not (chkDefineItem(.AutoExpo, objDefObject.JobCommonConfiguration.ImageAdjust.AutoExpo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_AutoExpo)
                        ' Manual density values are checked only when automatic exposure is
                        ' "false", ignoring case. Brightness below is checked either way. The test
                        ' looks for "false" rather than for anything other than "true", so an
                        ' empty AutoExpo also skips the density checks.
                        If .AutoExpo.ToUpper = "false".ToUpper Then
                            If Not (chkDefineItem(.MonochromeDensity, objDefObject.JobCommonConfiguration.ImageAdjust.MonochromeDensity)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_MonochromeDensity)
                            If Not (chkDefineItem(.BackGroundDensity, objDefObject.JobCommonConfiguration.ImageAdjust.BackGroundDensity)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_BackGroundDensity)
                        End If
                        If Not (chkDefineItem(.Brightness, objDefObject.JobCommonConfiguration.ImageAdjust.Brightness)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Brightness)
                    End With

                    With .ScanConfiguration.OriginalSize
                        If Not (chkDefineItem(.AutoInfo, objDefObject.ScanConfiguration.OriginalSize.AutoInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_AutoInfo)
                        ' Size details are checked only when automatic size detection is "false",
                        ' ignoring case. SizeCode then picks the next step: "Custom" checks the X
                        ' and Y dimensions, and any other code checks FeedDirection instead, so a
                        ' custom size never has its feed direction checked here.
                        If .AutoInfo.ToUpper = "false".ToUpper Then
                            If Not (chkDefineItem(.SizeCode, objDefObject.ScanConfiguration.OriginalSize.SizeCode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_SizeCode)
                            If .SizeCode = "Custom" Then
                                '###EN1154###START####
                                If objCheckObject.SendConfiguration.SendGroup = "Scan" Then
                                    ' The minimums are written to Validater.DefAddress_ProgramKey,
                                    ' not to objDefObject. They shape the dimension checks below
                                    ' only when that is the same object the caller passed in as
                                    ' objDefObject.
                                    Validater.DefAddress_ProgramKey.ScanConfiguration.OriginalSize.Dimension2.X.Min = "1180.0"
                                    Validater.DefAddress_ProgramKey.ScanConfiguration.OriginalSize.Dimension2.Y.Min = "1180.0"

                                ElseIf objCheckObject.SendConfiguration.SendGroup = "Fax" Then
                                    Validater.DefAddress_ProgramKey.ScanConfiguration.OriginalSize.Dimension2.X.Min = "5830.0"
                                    Validater.DefAddress_ProgramKey.ScanConfiguration.OriginalSize.Dimension2.Y.Min = "5510.0"
                                End If

                                ' The data's Dimension is compared with the definition's
                                ' Dimension2 entries, which are the ones whose minimums were just
                                ' set.
                                With .Dimension
                                    If Not (chkDefineItem(.X, objDefObject.ScanConfiguration.OriginalSize.Dimension2.X)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_X)
                                    If Not (chkDefineItem(.Y, objDefObject.ScanConfiguration.OriginalSize.Dimension2.Y)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_Dimension_Y)
                                End With

                                '###EN1154###END#####
                            Else
                                If Not (chkDefineItem(.FeedDirection, objDefObject.ScanConfiguration.OriginalSize.FeedDirection)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalSize_FeedDirection)
                            End If
                        End If
                    End With
                    With .ScanConfiguration.OriginalOrientation
                        ' Original orientation is checked whenever scanning is enabled, whatever
                        ' the size settings are.
                        If Not (chkDefineItem(.Direction, objDefObject.ScanConfiguration.OriginalOrientation.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalOrientation_Direction)
                    End With
                    With .ScanConfiguration.Bind
                        If Not (chkDefineItem(.AutoInfo, objDefObject.ScanConfiguration.Bind.AutoInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_AutoInfo)
                        ' As with exposure, the binding direction is checked only for an explicit
                        ' "false". An empty AutoInfo skips it just as "true" does.
                        If .AutoInfo.ToUpper = "false".ToUpper Then
                            If Not (chkDefineItem(.Direction, objDefObject.ScanConfiguration.Bind.Direction)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_Direction)
                        End If
                    End With
                    ' Special original mode and thick-paper setting are plain checks with no
                    ' dependence on other fields.
                    If Not (chkDefineItem(.ScanConfiguration.SpecialOriginModeType, objDefObject.ScanConfiguration.SpecialOriginModeType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_SpecialOriginModeType)
                    If Not (chkDefineItem(.ScanConfiguration.Thick, objDefObject.ScanConfiguration.Thick)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Thick)
                    With .ScanConfiguration.BookCopy
                        If Not (chkDefineItem(.Enable, objDefObject.ScanConfiguration.BookCopy.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_Enable)
                        ' Book-copy type and binding are checked only when book copy is enabled,
                        ' in any letter case. Enable itself is always checked first.
                        If .Enable.ToUpper = "true".ToUpper Then
                            If Not (chkDefineItem(.BookCopyType, objDefObject.ScanConfiguration.BookCopy.BookCopyType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_BookCopyType)
                            If Not (chkDefineItem(.Bind, objDefObject.ScanConfiguration.BookCopy.Bind)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_BookCopy_Bind)
                        End If
                    End With
                    With .ScanConfiguration.Zoom.XYZoom
                        ' Both zoom ratios are checked whenever scanning is enabled. The separate
                        ' automatic-zoom flag is checked later, outside this block.
                        If Not (chkDefineItem(.X, objDefObject.ScanConfiguration.Zoom.XYZoom.X)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_X)
                        If Not (chkDefineItem(.Y, objDefObject.ScanConfiguration.Zoom.XYZoom.Y)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_XYZoom_Y)
                    End With
                    If Not (chkDefineItem(.ScanConfiguration.CoverAndDuplex, objDefObject.ScanConfiguration.CoverAndDuplex)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_CoverAndDuplex)
                    If Not (chkDefineItem(.ScanConfiguration.DividedReading, objDefObject.ScanConfiguration.DividedReading)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DividedReading)
                    If Not (chkDefineItem(.ScanConfiguration.NegPosReverse, objDefObject.ScanConfiguration.NegPosReverse)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_NegPosReverse)
                    If Not (chkDefineItem(.ScanConfiguration.NoImageAreaErase, objDefObject.ScanConfiguration.NoImageAreaErase)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_NoImageAreaErase)
                    With .ScanConfiguration.OriginalErase
                        ' FrameErase decides how many edges are checked. FrameErase, Center and
                        ' Top are always checked; Bottom, Left and Right are checked only when
                        ' FrameErase is "false". With FrameErase "true", Top is the only edge
                        ' value compared.
                        If Not (chkDefineItem(.FrameErase, objDefObject.ScanConfiguration.OriginalErase.FrameErase)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_FrameErase)
                        If Not (chkDefineItem(.Center, objDefObject.ScanConfiguration.OriginalErase.Center)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Center)
                        If Not (chkDefineItem(.Top, objDefObject.ScanConfiguration.OriginalErase.Top)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Top)
                        If .FrameErase.ToUpper = "false".ToUpper Then
                            If Not (chkDefineItem(.Bottom, objDefObject.ScanConfiguration.OriginalErase.Bottom)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Bottom)
                            If Not (chkDefineItem(.Left, objDefObject.ScanConfiguration.OriginalErase.Left)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Left)
                            If Not (chkDefineItem(.Right, objDefObject.ScanConfiguration.OriginalErase.Right)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_OriginalErase_Right)
                        End If
                    End With
                    ' DoneStamp is the last field of the scan block and, like the rest, is skipped
                    ' when scanning is disabled.
                    If Not (chkDefineItem(.ScanConfiguration.DoneStamp, objDefObject.ScanConfiguration.DoneStamp)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_DoneStamp)

                End If

                '通信設定
                If .EnableCommunicationSetting.ToUpper = "true".ToUpper Then
                    '完了通知設定
                    With .SendConfiguration.NotificationMode
                        ' The completion-notice and fax-sending checks run only when
                        ' EnableCommunicationSetting is "true" in any case. Notification is always
                        ' checked in that block, and its email recipient only when notification is
                        ' turned on.
                        If Not (chkDefineItem(.Notification, objDefObject.SendConfiguration.NotificationMode.Notification)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_Notification)
                        If .Notification.ToUpper = "true".ToUpper Then
                            With .EmailMode
                                If Not (chkDefineItem(.ToInfo, objDefObject.SendConfiguration.NotificationMode.EmailMode.ToInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo)
                            End With
                        End If
                    End With
                    '件名テンプレート設定
                    With .SendConfiguration
                        With .EmailInfo
                            ' Subject and body template numbers are checked whenever communication
                            ' is enabled, whatever SendMode holds.
                            If Not (chkDefineItem(.SubjectNo, objDefObject.SendConfiguration.EmailInfo.SubjectNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo)
                            If Not (chkDefineItem(.ContentsNo, objDefObject.SendConfiguration.EmailInfo.ContentsNo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo)
                        End With
                    End With

                    With .FaxConfiguration.FaxSendMode
                        ' QuickSend, PollingSend and FCode are always checked in the communication
                        ' block, and FCode also gates the sub-address checks just below.
                        If Not (chkDefineItem(.QuickSend, objDefObject.FaxConfiguration.FaxSendMode.QuickSend)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_QuickSend)
                        If Not (chkDefineItem(.PollingSend, objDefObject.FaxConfiguration.FaxSendMode.PollingSend)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_PollingSend)
                        If Not (chkDefineItem(.FCode, objDefObject.FaxConfiguration.FaxSendMode.FCode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_FCode)
                        ' TxSUB and TxPWD are coordinated with PasswordSend so that TxPWD is
                        ' checked at most once per call. Tracing the four cases: FCode and
                        ' PasswordSend both "true" checks TxPWD only in the password block below;
                        ' FCode "true" with PasswordSend not "true" checks it here; FCode not
                        ' "true" with PasswordSend "true" checks it below; neither "true" leaves
                        ' TxPWD unchecked.
                        If .FCode.ToUpper = "true".ToUpper Then
                            If Not (chkDefineItem(.TxSUB, objDefObject.FaxConfiguration.FaxSendMode.TxSUB)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxSUB)
                            If .PasswordSend.ToUpper <> "true".ToUpper Then
                                If Not (chkDefineItem(.TxPWD, objDefObject.FaxConfiguration.FaxSendMode.TxPWD)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
                            End If
                        End If

                        If Not (chkDefineItem(.PasswordSend, objDefObject.FaxConfiguration.FaxSendMode.PasswordSend)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_PasswordSend)
                        ' When password sending is on, TxPWD must also be non-empty even if it
                        ' passed its definition check, so an optional definition entry cannot let
                        ' an empty password through. A failed definition check and an empty value
                        ' record the same TxPWD key, and the Else keeps that key from being added
                        ' twice.
                        If .PasswordSend.ToUpper = "true".ToUpper Then
                            If Not (chkDefineItem(.TxPWD, objDefObject.FaxConfiguration.FaxSendMode.TxPWD)) Then
                                errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
                            Else
                                If .TxPWD.Length = 0 Then
                                    errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_TxPWD)
                                End If
                            End If
                        End If

                        With .Timer
                            If Not (chkDefineItem(.Enable, objDefObject.FaxConfiguration.FaxSendMode.Timer.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_Enable)
                            ' The send time's Hour and Minute are checked only when the timer is
                            ' enabled, in any letter case.
                            If .Enable.ToUpper = "true".ToUpper Then
                                With .TimeAccessValue
                                    If Not (chkDefineItem(.Hour, objDefObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Hour)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Hour)
                                    If Not (chkDefineItem(.Minute, objDefObject.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue.Minute)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxSendMode_Timer_TimeAccessValue_Minute)
                                End With
                            End If
                        End With
                    End With
                End If
                '------------no-9------------↓
                With .ScanConfiguration
                    ' The checks from here to the end are not gated by EnableScanSetting or
                    ' EnableCommunicationSetting. Mirror, DPI, PDF encryption, the automatic-zoom
                    ' flag, the bind value, catalog shot and S/MIME are checked on every call,
                    ' even when scanning is disabled.
                    If Not (chkDefineItem(.Mirror, objDefObject.ScanConfiguration.Mirror)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Mirror)

                    With .Resolution
                        With .Dpi
                            ' DPI X and Y are checked here for every key, while the resolution
                            ' type above is checked only in the scan block.
                            If Not (chkDefineItem(.X, objDefObject.ScanConfiguration.Resolution.Dpi.X)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_X)
                            If Not (chkDefineItem(.Y, objDefObject.ScanConfiguration.Resolution.Dpi.Y)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Resolution_Dpi_Y)
                        End With
                    End With
                    With .EncipherPdfSetting
                        ' The encryption level, the open password and each permission setting are
                        ' checked independently. None depends on EncipherLevel or EnableAuthority,
                        ' so an unused password field must still meet its definition entry.
                        If Not (chkDefineItem(.EncipherLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.EncipherLevel)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_EncipherLevel)
                        If Not (chkDefineItem(.OpenPassword, objDefObject.ScanConfiguration.EncipherPdfSetting.OpenPassword)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_OpenPassword)
                        With .AuthorizeSetting
                            If Not (chkDefineItem(.EnableAuthority, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.EnableAuthority)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_EnableAuthority)
                            If Not (chkDefineItem(.ChangeAuthorizePassword, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ChangeAuthorizePassword)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ChangeAuthorizePassword)
                            If Not (chkDefineItem(.PermitPrintLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitPrintLevel)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitPrintLevel)
                            If Not (chkDefineItem(.PermitChangeLevel, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.PermitChangeLevel)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_PermitChangeLevel)
                            If Not (chkDefineItem(.ExtractImage, objDefObject.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting.ExtractImage)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_EncipherPdfSetting_AuthorizeSetting_ExtractImage)
                        End With
                    End With
                    With .Zoom
                        If Not (chkDefineItem(.AutoInfo, objDefObject.ScanConfiguration.Zoom.AutoInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Zoom_AutoInfo)
                    End With
                    With .Bind
                        If Not (chkDefineItem(.Value, objDefObject.ScanConfiguration.Bind.Value)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Bind_Value)
                    End With
                    If Not (chkDefineItem(.CatalogShot, objDefObject.ScanConfiguration.CatalogShot)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_CatalogShot)
                    With .Smime
                        ' S/MIME encryption and signature flags are checked on their own, with no
                        ' dependence on SendMode being an email mode.
                        If Not (chkDefineItem(.Encryption, objDefObject.ScanConfiguration.Smime.Encryption)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Smime_Encryption)
                        If Not (chkDefineItem(.Signature, objDefObject.ScanConfiguration.Smime.Signature)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.ScanConfiguration_Smime_Signature)
                    End With

                End With

                With .JobCommonConfiguration
                    With .JobInfo
                        ' Job type and name are checked for every key. Box, track and lock details
                        ' below are checked on every call as well, with no job-type condition.
                        If Not (chkDefineItem(.JobType, objDefObject.JobCommonConfiguration.JobInfo.JobType)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobType)
                        If Not (chkDefineItem(.JobName, objDefObject.JobCommonConfiguration.JobInfo.JobName)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName)
                        ' The second JobName check is a fixed limit of 45 bytes in UTF-8, stricter
                        ' than a character count for non-ASCII text. 45 ASCII letters pass; 15
                        ' characters that each take 3 bytes (45 bytes) pass; 16 such characters
                        ' (48 bytes) fail and add an entry with status MaxLength.
                        If Not (chkUTF8MaxLength(.JobName, 45)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_JobName)
                        If Not (chkDefineItem(.BoxID, objDefObject.JobCommonConfiguration.JobInfo.BoxID)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxID)
                        With .BoxAttribute
                            If Not (chkDefineItem(.Category, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Category)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Category)
                            If Not (chkDefineItem(.Type, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Type)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Type)
                            If Not (chkDefineItem(.Attribute, objDefObject.JobCommonConfiguration.JobInfo.BoxAttribute.Attribute)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxAttribute_Attribute)
                        End With
                        If Not (chkDefineItem(.Password, objDefObject.JobCommonConfiguration.JobInfo.Password)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_Password)
                        ' A missing ID list counts as zero entries, so the definition's ArraySize
                        ' rule is applied to "0" instead of being skipped. A definition that
                        ' requires entries therefore still reports an error when the list is
                        ' absent.
                        If .BoxJobIDList Is Nothing Then
                            If Not (chkDefineItem("0", objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.ArraySize)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize)
                        Else
                            ' The count is passed as text because the ArraySize entry is checked
                            ' like any other string field. Three IDs are checked as "3".
                            Dim strBJIcount As Integer = .BoxJobIDList.Count
                            If Not (chkDefineItem(strBJIcount.ToString(), objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.ArraySize)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_ArraySize)

                            ' Each ID is checked against the single shared BoxJobID rule. On a
                            ' failure ErrorArrayPoint is set to the element's zero-based index
                            ' before the entry is built, so with IDs at positions 0, 1 and 2 where
                            ' only position 1 fails, the entry carries ErrorArrayPoint 1.
                            For i As Integer = 0 To .BoxJobIDList.Count - 1 Step 1
                                If Not (chkDefineItem(.BoxJobIDList(i), objDefObject.JobCommonConfiguration.JobInfo.BoxJobIDList.BoxJobID)) Then
                                    Validater.ErrorArrayPoint = i
                                    errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_BoxJobIDList_BoxJobID)
                                End If
                            Next
                        End If
                        ' Proof print is checked on every call, separately from the box and lock
                        ' settings around it.
                        If Not (chkDefineItem(.ProofPrint, objDefObject.JobCommonConfiguration.JobInfo.ProofPrint)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_ProofPrint)

                        With .TrackInfo
                            ' Track name and password are each checked against their own entries;
                            ' neither depends on the other being set.
                            If Not (chkDefineItem(.TrackName, objDefObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackName)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_TrackInfo_TrackName)
                            If Not (chkDefineItem(.TrackPassword, objDefObject.JobCommonConfiguration.JobInfo.TrackInfo.TrackPassword)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_TrackInfo_TrackPassword)
                        End With
                        With .LockJobInfo
                            ' Lock job ID and lock password are checked independently, the same
                            ' way as the track pair above.
                            If Not (chkDefineItem(.LockJobID, objDefObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockJobID)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_LockJobInfo_LockJobID)
                            If Not (chkDefineItem(.LockPassword, objDefObject.JobCommonConfiguration.JobInfo.LockJobInfo.LockPassword)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_JobInfo_LockJobInfo_LockPassword)
                        End With
                    End With

                    With .ColorInfo
                        ' These ColorInfo fields are checked on every call, unlike AutoInfo and
                        ' Mode, which are limited to the scan block.
                        If Not (chkDefineItem(.BiColor, objDefObject.JobCommonConfiguration.ColorInfo.BiColor)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BiColor)
                        If Not (chkDefineItem(.GlossMode, objDefObject.JobCommonConfiguration.ColorInfo.GlossMode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_GlossMode)
                        If Not (chkDefineItem(.TextLevel, objDefObject.JobCommonConfiguration.ColorInfo.TextLevel)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_TextLevel)
                        With .MonoColor
                            If Not (chkDefineItem(.Mode, objDefObject.JobCommonConfiguration.ColorInfo.MonoColor.Mode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Mode)
                            If Not (chkDefineItem(.Color, objDefObject.JobCommonConfiguration.ColorInfo.MonoColor.Color)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_MonoColor_Color)
                        End With
                        ' Base color's Color is checked even when Enable is not "true"; no gate
                        ' ties the two together.
                        With .BaseColor
                            If Not (chkDefineItem(.Enable, objDefObject.JobCommonConfiguration.ColorInfo.BaseColor.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Enable)
                            If Not (chkDefineItem(.Color, objDefObject.JobCommonConfiguration.ColorInfo.BaseColor.Color)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ColorInfo_BaseColor_Color)
                        End With
                    End With

                    With .ImageAdjust
                        ' These image-adjust fields are checked on every call. Only AutoExpo, the
                        ' two density values and Brightness are limited to the scan block, and the
                        ' densities also depend on AutoExpo.
                        If Not (chkDefineItem(.Contrast, objDefObject.JobCommonConfiguration.ImageAdjust.Contrast)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Contrast)
                        If Not (chkDefineItem(.Saturation, objDefObject.JobCommonConfiguration.ImageAdjust.Saturation)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Saturation)
                        If Not (chkDefineItem(.Red, objDefObject.JobCommonConfiguration.ImageAdjust.Red)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Red)
                        If Not (chkDefineItem(.Green, objDefObject.JobCommonConfiguration.ImageAdjust.Green)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Green)
                        If Not (chkDefineItem(.Blue, objDefObject.JobCommonConfiguration.ImageAdjust.Blue)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Blue)
                        If Not (chkDefineItem(.Hue, objDefObject.JobCommonConfiguration.ImageAdjust.Hue)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Hue)
                        If Not (chkDefineItem(.Density, objDefObject.JobCommonConfiguration.ImageAdjust.Density)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Density)
                        If Not (chkDefineItem(.Sharpness, objDefObject.JobCommonConfiguration.ImageAdjust.Sharpness)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Sharpness)
                        With .Balance
                            ' The four color balance channels are checked one by one against their
                            ' own entries.
                            If Not (chkDefineItem(.Yellow, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Yellow)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Yellow)
                            If Not (chkDefineItem(.Magenta, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Magenta)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Magenta)
                            If Not (chkDefineItem(.Cyan, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Cyan)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Cyan)
                            If Not (chkDefineItem(.Black, objDefObject.JobCommonConfiguration.ImageAdjust.Balance.Black)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_Balance_Black)
                        End With
                        If Not (chkDefineItem(.CreateMode, objDefObject.JobCommonConfiguration.ImageAdjust.CreateMode)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.JobCommonConfiguration_ImageAdjust_CreateMode)
                    End With
                End With

                With .FaxConfiguration
                    With .FaxCommonMode

                        ' Fax line and transmission options are checked only when FaxCapability is
                        ' "true" in any letter case; FaxCapability itself is always checked.
                        If Not (chkDefineItem(.FaxCapability, objDefObject.FaxConfiguration.FaxCommonMode.FaxCapability)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_FaxCapability)
                        If .FaxCapability.ToUpper = "true".ToUpper Then
                            With .CommLine
                                If Not (chkDefineItem(.AutoInfo, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.AutoInfo)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo)
                                If Not (chkDefineItem(.Line, objDefObject.FaxConfiguration.FaxCommonMode.CommLine.Line)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_Line)
                            End With
                            If Not (chkDefineItem(.Overseas, objDefObject.FaxConfiguration.FaxCommonMode.Overseas)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Overseas)
                            If Not (chkDefineItem(.Ecm, objDefObject.FaxConfiguration.FaxCommonMode.Ecm)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Ecm)
                            If Not (chkDefineItem(.V34Modem, objDefObject.FaxConfiguration.FaxCommonMode.V34Modem)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_V34Modem)
                            With .InOutSide
                                ' InOutSide's Side is checked even when its Enable is not "true",
                                ' because no gate separates them.
                                If Not (chkDefineItem(.Enable, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Enable)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Enable)
                                If Not (chkDefineItem(.Side, objDefObject.FaxConfiguration.FaxCommonMode.InOutSide.Side)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Side)
                            End With
                            If Not (chkDefineItem(.NumberOfOriginal, objDefObject.FaxConfiguration.FaxCommonMode.NumberOfOriginal)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_NumberOfOriginal)
                            If Not (chkDefineItem(.Check, objDefObject.FaxConfiguration.FaxCommonMode.Check)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Check)
                        End If
                    End With

                    With .FaxSendMode
                        '未実装 PrintConfiguration.Fax.xxx
                    End With

                    With .IfaxMode
                        With .Capability
                            ' Internet fax capabilities use the same shape. The <> "" test, which
                            ' also treats Nothing as empty, skips the resolution, paper width and
                            ' compression checks when IfaxCapability is empty or not "true".
                            If Not (chkDefineItem(.IfaxCapability, objDefObject.FaxConfiguration.IfaxMode.Capability.IfaxCapability)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_IfaxCapability)

                            If .IfaxCapability <> "" AndAlso .IfaxCapability.ToUpper = "true".ToUpper Then
                                With .ResolutionCapability
                                    ' All five resolution flags are checked when the capability is
                                    ' on, each against its own entry.
                                    If Not (chkDefineItem(.Resol200_100, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_100)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_100)
                                    If Not (chkDefineItem(.Resol200_200, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol200_200)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol200_200)
                                    If Not (chkDefineItem(.Resol300_300, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol300_300)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol300_300)
                                    If Not (chkDefineItem(.Resol400_400, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol400_400)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol400_400)
                                    If Not (chkDefineItem(.Resol600_600, objDefObject.FaxConfiguration.IfaxMode.Capability.ResolutionCapability.Resol600_600)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_ResolutionCapability_Resol600_600)
                                End With
                                With .PaperCapability
                                    ' Three width flags are checked against their definitions; the
                                    ' error keys name them A4, B4 and A3, in that order.
                                    If Not (chkDefineItem(.FaxOriginalWidth1, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth1)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA4)
                                    If Not (chkDefineItem(.FaxOriginalWidth2, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth2)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthB4)
                                    If Not (chkDefineItem(.FaxOriginalWidth3, objDefObject.FaxConfiguration.IfaxMode.Capability.PaperCapability.FaxOriginalWidth3)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_PaperCapability_FaxOriginalWidthA3)
                                End With
                                With .Compression
                                    ' Each compression flag is checked on its own; the code has no
                                    ' rule that at least one must be set.
                                    If Not (chkDefineItem(.Mh, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mh)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mh)
                                    If Not (chkDefineItem(.Mr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mr)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mr)
                                    If Not (chkDefineItem(.Mmr, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Mmr)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Mmr)
                                    If Not (chkDefineItem(.Jbig, objDefObject.FaxConfiguration.IfaxMode.Capability.Compression.Jbig)) Then errorItemSetting(Constant.Fixed.PROGRAM_KEY.FaxConfiguration_IfaxMode_Capability_Compression_Jbig)
                                End With
                            End If

                        End With

                    End With
                End With
                '------------no-9------------↑
            End With

            ' The result comes only from the list count, so any entry from any check makes Valid
            ' return False. That includes the UTF-8 length check and the empty-value checks that
            ' do not go through chkDefineItem.
            If Validater.ErrorLists.Count > 0 Then Return False
            Return True

        End Function

        ''' <summary>
        ''' UTF8の最大文字サイズを超えていないか確認します。
        ''' </summary>
        ''' <param name="strValue">文字列</param>
        ''' <param name="intCapacity">IDが保存可能な文字列サイズ</param>
        ''' <returns>[True]問題なし [False]問題あり</returns>
        ''' <remarks></remarks>
        Private Shared Function chkUTF8MaxLength(ByVal strValue As String, ByVal intCapacity As Integer) As Boolean

            ' Counts the value's UTF-8 bytes, not its characters, and fails only when the count is
            ' greater than intCapacity, so a length exactly equal to the capacity passes. Nothing
            ' and the empty string pass at once, which leaves any emptiness rule to the definition
            ' check.
            If Not strValue Is Nothing AndAlso 0 < strValue.Length Then
                Dim bytData() As Byte
                Dim objUTF As Encoding = System.Text.Encoding.GetEncoding("utf-8")
                ' GetBytes encodes the text without a byte-order mark, so the length is exactly
                ' the encoded content. ASCII characters count 1 byte each, most Japanese
                ' characters 3, and a surrogate pair 4.
                bytData = objUTF.GetBytes(strValue)

                If Not bytData Is Nothing AndAlso intCapacity < bytData.Length Then
                    ' ErrorStatus is set only on failure, and errorItemSetting copies it into the
                    ' entry. On success the status is left as it was.
                    Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.MaxLength
                    Return False
                End If
            End If

            Return True
        End Function

#End Region

    End Class
End Namespace
