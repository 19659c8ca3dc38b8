' Holds the shared helper routines behind a device's administrator-settings editor. They fill in
' default values and missing rows, validate the settings section by section, look for duplicate
' entries, and build the value/label lists shown in drop-downs. A full check goes from
' AllValidator to Validator, which picks the sections to check from the tree node type and calls
' the external Define.Validater for each one. For every failing check, Validator appends
' Define.Validater.ErrorLists.Clone() to the caller's list, which AllValidator then hands to the
' error-list control. Define.Validater.ErrorLists is a shared scratch list: the duplicate checks
' clear it before they start, while the IPsec and WebDAV password checks only add to it, so the
' order of calls decides what each appended entry holds. The single-item validators used by
' dialogs return a resource key through a ByRef string instead, and some of them also set
' Define.Validater error-item fields that the caller reads afterwards.
Option Strict Off
Option Explicit On
Imports DRADEVIO.bt.psa.v4.Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Library
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
''' <summary>
''' Every member is Shared and the class keeps no instance state; the only class-level data is the
''' identifier table that Sys_BSearch searches.
''' </summary>
Public Class CAdmin
    ''' <summary>
    ''' Three-way result of the IP range checks: NoSetting when both bounds of a row are blank (each
    ''' converts to 0), ItsIn when the host value falls inside the range or matches it, and ItsOut
    ''' otherwise. IpFilteringValidator acts only on ItsIn, so NoSetting and ItsOut behave alike
    ''' there.
    ''' </summary>
    Private Enum CheckType
        NoSetting = 0
        ItsIn = 1
        ItsOut = 2
    End Enum

    ''' <summary>
    ''' モデル一覧（Donau：enterprise series 3)
    ''' </summary>
    ''' <remarks>TCPIPの定義が独自</remarks>
    Private Shared mySysOidTblIsDonau() As String = { _
        "1.3.6.1.4.1.18334.1.1.1.2.1.44.2", _
        "1.3.6.1.4.1.18334.1.1.1.2.1.44.3", _
        "1.3.6.1.4.1.18334.1.1.1.2.1.45.2", _
        "1.3.6.1.4.1.18334.1.1.1.2.1.45.3", _
        "1.3.6.1.4.1.18334.1.1.1.2.1.48.2", _
        "1.3.6.1.4.1.18334.1.1.1.2.1.48.3", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.44.2", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.44.3", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.45.2", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.45.3", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.48.2", _
        "1.3.6.1.4.1.18334.1.2.1.2.1.48.3"}


    ''' <summary>
    ''' デフォルトコレクションをセットするためのメソッド
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">対象となる装置設定</param>
    ''' <remarks></remarks>
    Public Shared Sub SettingDefaultCollection(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting)
        ' Replaces missing or unusable values with fixed defaults in place. A value that already
        ' holds a non-zero number is left untouched, so a second call changes nothing.
        With objDeviceAdminSetting
            'PermanentSetting-Fax-CircuitParameter-OuterTelephone
            With .PermanentSetting.Fax.CircuitParameter.OuterTelephone
                ' IsNumeric is tested first because CType on non-numeric text would throw, and an
                ' empty string fails IsNumeric, so it also gets "20". Numeric text converts with
                ' rounding: "0.4" becomes 0 and is replaced, while "7" stays as written.
                If Not IsNumeric(.CallTime) Then
                    ' The default "20" is one of the values GetCallTimeItemList offers, so the
                    ' combo box can show it.
                    .CallTime = "20"
                ElseIf CType(.CallTime, Integer) = 0 Then
                    .CallTime = "20"
                End If
            End With

            'NetworkSetting-MailSend-BinaryDivision
            With .NetworkSetting.MailSend.BinaryDivision
                ' Same rule for the binary-division size: non-numeric or zero text becomes "1000",
                ' and any other number is kept.
                If Not IsNumeric(.DivisionSize) Then
                    .DivisionSize = "1000"
                ElseIf CType(.DivisionSize, Integer) = 0 Then
                    .DivisionSize = "1000"
                End If
            End With

        End With
    End Sub

    ''' <summary>
    ''' デフォルトコレクションをセットするためのメソッド
    ''' CONTAIN、MODIFY、READの３行しかないため
    ''' コレクションに追加を行う処理
    ''' </summary>
    ''' <param name="objCommunityList">対象としているコミュニティ一覧</param>
    ''' <param name="intIndex">対象のインデクス番号</param>
    ''' <param name="strAccessRight">取得するアクセス条件</param>
    ''' <remarks></remarks>
    Public Shared Sub SettingDefaultCommunity(ByRef objCommunityList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CCommunityList _
    , ByVal intIndex As Integer, ByVal strAccessRight As String)
        ' Adds a community row only when no row with this access right exists yet. Repeated calls
        ' for the same access right therefore add at most one row and never change an existing
        ' row's index.
        With objCommunityList
            If .GetItemByAccessRight(strAccessRight) Is Nothing Then
                'コレクションに追加
                Dim obj As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CCommunity
                With obj
                    ' The index is stored in text form; for example, intIndex 2 gives Index "2".
                    .Index = intIndex.ToString
                    .AccessRight = strAccessRight
                End With
                .Add(obj)
            End If
        End With
    End Sub

    ''' <summary>
    ''' デフォルトコレクションをセットするためのメソッド
    ''' Discovery、ReadOnly、ReadWriteの３行しかないため
    ''' コレクションに追加を行う処理
    ''' </summary>
    ''' <param name="objUserList"></param>
    ''' <param name="intIndex"></param>
    ''' <param name="strAccessType"></param>
    ''' <remarks></remarks>
    Public Shared Sub SettingDefaultUser(ByRef objUserList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CUserList _
    , ByVal intIndex As Integer, ByVal strAccessType As String)
        ' Same pattern for SNMP users, keyed by access type. The duplicate-name checks further
        ' down read .UserName directly from the rows for "Discovery", "ReadOnly" and "ReadWrite",
        ' so those rows must exist; this method is one way to add a missing one.
        With objUserList
            If .GetItemByAccessType(strAccessType) Is Nothing Then
                'コレクションに追加
                Dim obj As New DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CSnmpUser
                With obj
                    .Index = intIndex.ToString
                    .AccessType = strAccessType
                End With
                .Add(obj)
            End If
        End With
    End Sub


#Region " IPアドレスフィルタ "


    ''' <summary>
    ''' IPアドレスの小さいか大きいかチェックを行う
    ''' </summary>
    ''' <param name="lngMyIP"></param>
    ''' <param name="lngFromIP"></param>
    ''' <param name="lngTillIP"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CheckIpRange(ByVal lngMyIP As Long, ByVal lngFromIP As Long, ByVal lngTillIP As Long) As CheckType
        ' Both bounds at 0 means the row was left blank, because IpToLong turns an empty string
        ' into 0.
        If lngFromIP = 0 And lngTillIP = 0 Then
            Return CheckType.NoSetting
        End If
        ' Inclusive range test on the values from IpToLong. With bounds 1000000000 and 1000000255,
        ' a host value of 1000000010 is ItsIn and 1000001000 is ItsOut. If the start bound is
        ' greater than the end bound, no value fits and the result is always ItsOut.
        If lngMyIP < lngFromIP Or lngMyIP > lngTillIP Then
            Return CheckType.ItsOut
        End If
        Return CheckType.ItsIn
    End Function

    ''' <summary>
    ''' IPアドレスの小さいか大きいかチェックを行う for 許可
    ''' </summary>
    ''' <param name="lngMyIP"></param>
    ''' <param name="lngFromIP"></param>
    ''' <param name="lngTillIP"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CheckAdmissionZeroIpRange(ByVal lngMyIP As Long, ByVal lngFromIP As Long, ByVal lngTillIP As Long) As CheckType
        ' Handles rows where only one bound was entered: the filled bound then acts as a single
        ' address that the host must equal.
        If lngFromIP = 0 And lngTillIP = 0 Then
            Return CheckType.NoSetting
        End If
        ' Start bound empty: only a host equal to the end bound counts as inside. For example, an
        ' end bound of 1000000010 admits a host of 1000000010 and nothing else.
        If lngFromIP = 0 AndAlso lngTillIP <> lngMyIP Then
            Return CheckType.ItsOut
        End If
        ' End bound empty: the start bound is the only address that matches. If both bounds are
        ' non-zero, this method returns ItsIn without comparing anything, which is why
        ' IpFilteringValidator calls it only when a bound is 0.
        If lngTillIP = 0 AndAlso lngFromIP <> lngMyIP Then
            Return CheckType.ItsOut
        End If
        Return CheckType.ItsIn
    End Function

    ''' <summary>
    ''' IPアドレスの小さいか大きいかチェックを行う for 拒否 
    ''' </summary>
    ''' <param name="lngMyIP"></param>
    ''' <param name="lngFromIP"></param>
    ''' <param name="lngTillIP"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function CheckRejectionZeroIpRange(ByVal lngMyIP As Long, ByVal lngFromIP As Long, ByVal lngTillIP As Long) As CheckType
        ' Rejection counterpart. For a row with one empty bound it gives the same results as
        ' CheckAdmissionZeroIpRange, written as explicit branches.
        If lngFromIP = 0 And lngTillIP = 0 Then
            Return CheckType.NoSetting
        End If
        ' Start bound empty: the host is inside only when it equals the end bound.
        If lngFromIP = 0 Then
            If lngTillIP = lngMyIP Then
                Return CheckType.ItsIn
            Else
                Return CheckType.ItsOut
            End If
        End If
        ' End bound empty: the host is inside only when it equals the start bound.
        If lngTillIP = 0 Then
            If lngFromIP = lngMyIP Then
                Return CheckType.ItsIn
            Else
                Return CheckType.ItsOut
            End If
        End If
        ' Reached only when both bounds are non-zero, a case IpFilteringValidator sends to
        ' CheckIpRange instead.
        Return CheckType.ItsIn
    End Function

    ''' <summary>
    ''' "."区切りのIPアドレスを"00"埋めの数字に変換
    ''' </summary>
    ''' <param name="strIpAddress"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IpToLong(ByVal strIpAddress As String) As Long
        ' Empty input maps to 0, which the range checks read as "bound not set".
        If strIpAddress = "" Then
            Return 0
        End If

        ' Each dot-separated part is left-padded to three digits and the parts are joined. When
        ' every part has at most three digits, numeric order of the result follows part-by-part
        ' order. For example, parts 1, 23, 4 and 56 give "001023004056", which is 1023004056.
        Dim strArray() As String = strIpAddress.Split(".")
        Dim ret As String = ""
        For i As Integer = 0 To UBound(strArray)
            ret &= strArray(i).PadLeft(3, "0")
        Next
        ' CLng parses the joined digits; a part containing non-digit text makes this conversion
        ' throw.
        Return CLng(ret)
    End Function

#End Region

#Region "入力チェック"
    ''' <summary>
    ''' 管理者設定のIPアドレスフィルタ項目の入力チェックを行う
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">対象を指定する</param>
    ''' <returns>false:if error</returns>
    ''' <remarks></remarks>
    Public Shared Function IpFilteringValidator(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting) As Boolean

        'プラグインサーバーのIPをつかんで比較
        Dim strHostAddress As String = ""

        ' Resolves the addresses of the machine this code runs on from its own host name. The
        ' filter is then judged against that machine, not against the device being configured.
        Dim ipEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName())
        Dim myAddress As System.Net.IPAddress
        For Each myAddress In ipEntry.AddressList
            strHostAddress = myAddress.ToString()
            ' Takes the first address whose text has a dot after index 1 and no colon after the
            ' first character, which rules out the colon form of IPv6. strHostAddress is reset to
            ' empty for each address that fails the test, so after the loop it holds either the
            ' chosen address or nothing.
            If strHostAddress.IndexOf(".") > 1 And strHostAddress.IndexOf(":") <= 0 Then
                Exit For
            End If
            strHostAddress = ""
        Next myAddress

        ' When no address qualifies, the filter is not evaluated and the settings are accepted.
        If strHostAddress.Length = 0 Then
            Return True 'チェックの厳密さ優先
        End If

        ' The host address goes through the same IpToLong conversion as the range bounds, so the
        ' numeric comparisons line up.
        Dim myIP As Long = IpToLong(strHostAddress)
        Dim blnOkAdmission As Boolean
        Dim blnOkRejection As Boolean

        'まず許可にてチェック
        Dim FromIP1 As Long
        Dim TillIP1 As Long
        ' bln1 is True and bln2 is its inverse, False. Both flags below are assigned only from
        ' these two, so bln1 means "allowed" and bln2 means "not allowed".
        Dim bln1 As Boolean = True
        Dim bln2 As Boolean = Not bln1 '値を反転しておく
        Dim i As Integer

        'with設定
        With objDeviceAdminSetting.NetworkSetting.IPFiltering
            With .Admission
                ' With admission filtering on, the host starts as not admitted and becomes
                ' admitted at the first row that contains it. An enabled list with no rows, or
                ' with only blank rows, therefore leaves the host not admitted.
                If .IsEnable Then
                    blnOkAdmission = bln2
                    ' Count is converted with CInt so the loop bound is an Integer; a list with
                    ' zero rows skips the loop entirely.
                    For i = 0 To CInt(.AddressRangeList.Count) - 1
                        With .AddressRangeList.Item(i)
                            FromIP1 = IpToLong(.StartAddress)
                            TillIP1 = IpToLong(.EndAddress)

                            ' Rows with one or both bounds blank go to the single-address check,
                            ' where a row with both bounds blank returns NoSetting and admits
                            ' nothing. Rows with both bounds filled go to the inclusive range
                            ' check.
                            If (FromIP1 = 0 Or TillIP1 = 0) Then
                                If CheckAdmissionZeroIpRange(myIP, FromIP1, TillIP1) = CheckType.ItsIn Then
                                    '許可されている
                                    blnOkAdmission = bln1
                                    Exit For
                                End If
                            ElseIf CheckIpRange(myIP, FromIP1, TillIP1) = CheckType.ItsIn Then
                                '許可されている
                                blnOkAdmission = bln1
                                Exit For
                            End If

                        End With
                    Next
                Else
                    ' With admission filtering disabled, every host is admitted.
                    blnOkAdmission = bln1 '強制的に許可
                End If
            End With
            With .Rejection
                ' Rejection works the other way round: the host starts as not rejected, and the
                ' first row that contains it marks it rejected and ends the scan.
                If .IsEnable Then
                    blnOkRejection = bln1
                    For i = 0 To CInt(.AddressRangeList.Count) - 1
                        With .AddressRangeList.Item(i)
                            FromIP1 = IpToLong(.StartAddress)
                            TillIP1 = IpToLong(.EndAddress)

                            ' Blank-bound rows use the rejection variant of the single-address
                            ' check, and full rows use the same inclusive range check as
                            ' admission.
                            If (FromIP1 = 0 Or TillIP1 = 0) Then
                                If CheckRejectionZeroIpRange(myIP, FromIP1, TillIP1) = CheckType.ItsIn Then
                                    '拒否されている
                                    blnOkRejection = bln2
                                    Exit For
                                End If
                            ElseIf CheckIpRange(myIP, FromIP1, TillIP1) = CheckType.ItsIn Then
                                '拒否されている
                                blnOkRejection = bln2
                                Exit For
                            End If
                        End With
                    Next
                Else
                    ' With rejection filtering disabled, no host is rejected.
                    blnOkRejection = bln1 '強制的に許可
                End If
            End With
        End With

        '結果をまとめる
        If blnOkRejection = bln2 Then Return False 'まず拒否
        ' Rejection wins over admission: a host that matches both an admission row and a rejection
        ' row gives False. Worked case: admission on with the host in range and rejection off
        ' leaves blnOkRejection True and blnOkAdmission True, so the result is True.
        If blnOkAdmission = bln1 Then Return True   '次に許可
        Return False

    End Function

#End Region

    ''' <summary>
    ''' 管理者設定の全入力チェックを行う
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">チェックを行いたい管理者設定</param>
    ''' <param name="objParameterInfo">チェックエラーをおさめるためのオブジェクト</param>
    ''' <param name="objFunctionTreeNodeType">チェックをかけたい設定項目</param>
    ''' <param name="objDeviceInfo">チェック対象装置オブジェクト</param>
    ''' <remarks></remarks>
    Public Shared Sub AllValidator(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting _
    , ByRef objParameterInfo As GUI.CParameterInfo _
    , ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType _
    , ByVal objDeviceInfo As DataObjectV511s.CDevice)

        ' A fresh list is made for each run so errors from earlier runs are not carried into this
        ' one.
        Dim objErrorCategoryList As New ArrayList
        ' The previous error list on the parameter object is emptied before validating, so when
        ' every check passes the caller sees no errors at all.
        objParameterInfo.AdminErrorList.Clear()
        If Not Validator(objDeviceAdminSetting, objErrorCategoryList, objFunctionTreeNodeType, objDeviceInfo) Then
            ' Only on failure are the collected error categories turned into error items on
            ' objParameterInfo by the error-list control.
            GUI.MdiChild.AdminSetting.Common.ErrorList.CErrorControl.setErrorItems(objDeviceAdminSetting, objErrorCategoryList, objParameterInfo)
        End If
    End Sub

    ''' <summary>
    ''' 設定値のバリデートを行う
    ''' </summary>
    ''' <param name="objDeviceAdminSetting">バリデート対象の設定値を含む装置管理者設定</param>
    ''' <param name="objErrorCategoryList">返される引数;エラー項目一覧</param>
    ''' <param name="objFunctionTreeNodeType">バリデートを行う項目を指定</param>
    ''' <returns>true:全項目制約チェックOK; false:制約チェックNG</returns>
    ''' <remarks></remarks>
    Public Shared Function Validator(ByVal objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CDeviceAdminSetting _
    , ByRef objErrorCategoryList As ArrayList _
    , ByVal objFunctionTreeNodeType As CCtrPh10PluginTypes.FunctionTreeNodeType _
    , ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean

        '入力チェックを行う
        Dim strErrorValue As String
        If objErrorCategoryList Is Nothing Then
            strErrorValue = ""
        End If

        ' Used only by the WebDAV server password check below, which builds its own error item.
        Dim errorItem As Define.ErrorListItem

        'NetworkSetting
        With objDeviceAdminSetting.NetworkSetting
            'Appletalk
            Select Case objFunctionTreeNodeType
                ' Every block below follows one rule: a section is checked when the node type is
                ' AdminAll or one of the node types listed for it. Each failing check appends
                ' Define.Validater.ErrorLists.Clone() to objErrorCategoryList, so the list holds
                ' one entry per failing check and its length decides the result.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAppleTalkType
                    If Not Define.Validater.Executes(.AppleTalk) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Bonjour
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminBonjourType
                    If Not Define.Validater.Executes(.Bonjour) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'IPFiltering
            Select Case objFunctionTreeNodeType
                ' Both the admission node and the rejection node validate the whole IPFiltering
                ' object, not just their own half.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType
                    If Not Define.Validater.Executes(.IPFiltering) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'FtpClient
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFtpType
                    If Not Define.Validater.Executes(.FtpClient) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Ipp
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIppType
                    If Not Define.Validater.Executes(.Ipp) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If

            End Select

            'Ldap
            Select Case objFunctionTreeNodeType
                ' Selecting the LDAP node or any of its five server nodes validates the whole Ldap
                ' section.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapType, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer1Type, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer2Type, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer3Type, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer4Type, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminLdapServer5Type, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll
                    If Not Define.Validater.Executes(.Ldap) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If

            End Select

            'MailReceive
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailPopType, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll
                    If Not Define.Validater.Executes(.MailReceive) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'MailSend
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEMailSmtpType, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll
                    If Not Define.Validater.Executes(.MailSend) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'NetWare
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminNetWareType
                    If Not Define.Validater.Executes(.NetWare) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Ntp
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTimeCompensationType, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll
                    If Not Define.Validater.Executes(.Ntp) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'RawPort
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    If Not Define.Validater.Executes(.RawPort) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Snmp
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                    ' The SNMP user-name duplicate check runs only when the SNMP section itself
                    ' passed. A section failure and duplicate-name errors are therefore never
                    ' reported from the same run.
                    If Not Define.Validater.Executes(.Snmp) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())

                    Else
                        'エラーがない場合だけSNMPの重複チェック
                        Select Case objFunctionTreeNodeType
                            Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSnmpType
                                ' disCombinationSnmpDup clears Define.Validater.ErrorLists and
                                ' refills it with its own duplicate items before the clone is
                                ' taken here.
                                If Not disCombinationSnmpDup(objDeviceAdminSetting.NetworkSetting, objDeviceInfo) Then
                                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                                End If
                        End Select

                    End If
            End Select

            'DeviceDetailInfo
            Select Case objFunctionTreeNodeType
                ' DeviceGeneralInfo sits outside NetworkSetting, so it is reached through
                ' objDeviceAdminSetting. The root node and the online-support node both trigger
                ' this check.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOnLineSupportType, _
                CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    If Not Define.Validater.Executes(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'TcpipGeneral
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    If Not Define.Validater.Executes(.TcpipGeneral) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'ipv6
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType
                    ' The IPv6 address settings are validated on their own, apart from the
                    ' TcpipGeneral check above, and AdminAll runs both.
                    If Not Define.Validater.Executes(.TcpipGeneral.Ipv6Address) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'TcpipGeneral-Ipsec
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminIpSecSettingType
                    ' The cross-list IPsec rule runs only after the IPsec object passes its own
                    ' field checks.
                    If Not Define.Validater.Executes(.TcpipGeneral.Ipsec) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    Else
                        'IpsecがEnableの状態でそれぞれリストの一番上がDisableになっていた場合チェック
                        If Not IsAllEnableIpSecSettingList(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec) Then
                            ' IsAllEnableIpSecSettingList adds its error item to
                            ' Define.Validater.ErrorLists without clearing the list first. The
                            ' clone appended here therefore holds whatever the list contained
                            ' after the Executes call, plus that item.
                            objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                        End If
                    End If
            End Select

            'TcpSocket
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll
                    ' TcpSocket is the only section validated with objDeviceInfo as a second
                    ' argument.
                    If Not Define.Validater.Executes(.TcpSocket, objDeviceInfo) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'WindowsNetwork
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll _
                , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmbType
                    If Not Define.Validater.Executes(.WindowsNetwork) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Smime
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSmimeSettingType
                    If Not Define.Validater.Executes(.Smime) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'SMTPサーバー
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType
                    If Not Define.Validater.Executes(.MailReceiveSmtp) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'WebDAVサーバー(ソフトサーバー)
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType
                    ' The WebDAV server section gets two independent checks, the general Executes
                    ' check and the counter-password rule, and both can fail in the same run. The
                    ' password rule reads the security settings from objDeviceInfo's stored admin
                    ' setting, not from objDeviceAdminSetting.
                    If Not Define.Validater.Executes(.WebDavSever) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
                    'パスワード一致チェック
                    If Not SecurityValidator(.WebDavSever, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security) Then
                        'エラーがあれば項目名を保存
                        Define.Validater.ErrorItem_WEBDAVSERVER = Define.Constant.Fixed.WEBDAVSERVER.CounterPassword
                        errorItem = New Define.ErrorListItem
                        errorItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.WEBDAVSERVER
                        errorItem.ErrorItem_WEBDAVSERVER = Define.Constant.Fixed.WEBDAVSERVER.CounterPassword
                        errorItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.PasswordAgreement
                        Define.Validater.ErrorLists.Add(errorItem)
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'WebDAV設定(クライント)
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebDavSettingType
                    If Not Define.Validater.Executes(.WebDav) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Web Service機能の制限
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType
                    ' The three Web Service restrictions are separate sub-objects of WebService,
                    ' each with its own node type.
                    If Not Define.Validater.Executes(.WebService.WebService) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'プリントサービス機能の制限
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType
                    If Not Define.Validater.Executes(.WebService.PrintService) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'スキャンサービス機能の制限
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType
                    If Not Define.Validater.Executes(.WebService.ScanService) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

        End With

        'PermanentSetting
        With objDeviceAdminSetting.PermanentSetting
            'Admin
            Select Case objFunctionTreeNodeType
                ' The root node validates both the device general information above and the Admin
                ' part of the permanent settings.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRootType
                    If Not Define.Validater.Executes(.Admin) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Fax
            Select Case objFunctionTreeNodeType
                ' Both Fax nodes, as well as AdminAll, validate the whole Fax object.
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll _
                , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxMultiLineType _
                , CCtrPh10PluginTypes.FunctionTreeNodeType.AdminFaxRootType
                    If Not Define.Validater.Executes(.Fax) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Power
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminSleepSettingType
                    If Not Define.Validater.Executes(.Power) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'Scan
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminScanType
                    If Not Define.Validater.Executes(.Scan) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'WeeklyTimer
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminWeeklySettingType
                    If Not Define.Validater.Executes(.WeeklyTimer) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'WorkingDaySetting
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType
                    If Not Define.Validater.Executes(.WorkingDaySetting) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'ReferLicenceSetting
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType
                    If Not Define.Validater.Executes(.ReferLicenceSetting) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select


        End With

        'Duplicate Port No
        With objDeviceAdminSetting
            ' The port-number duplicate check across the six raw ports runs for the TCP socket
            ' node as well as the raw-port node. It runs even when the RawPort section above
            ' failed, so one run can add entries from both checks.
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminTcpSocketType, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminRawType
                    If Not disCombinationPortNoDup(.NetworkSetting, objDeviceInfo) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If
            End Select

            'TCPIP固有の項目チェック
            Select Case objFunctionTreeNodeType
                Case CCtrPh10PluginTypes.FunctionTreeNodeType.AdminAll, CCtrPh10PluginTypes.FunctionTreeNodeType.AdminDnsType
                    ' The combined host-name plus domain-name length rule runs only for AdminAll
                    ' and the DNS node.
                    If Not disCombinationNetworkSetting(.NetworkSetting.TcpipGeneral) Then
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone())
                    End If

            End Select

        End With

        ' True only when no check appended anything; a list that is Nothing also counts as passing
        ' here.
        Validator = (objErrorCategoryList Is Nothing OrElse objErrorCategoryList.Count = 0)

    End Function

#Region "重複チェック"

    ''' <summary>
    ''' Checks the three SNMP user names against each other and returns True when no non-empty name
    ''' is shared. Example: Discovery "abc", ReadOnly "abc" and ReadWrite "" give two error items
    ''' and a result of False. The Discovery item names the read-only field, the ReadOnly item names
    ''' the discovery field, and the empty ReadWrite name is not checked.
    ''' </summary>
    Private Shared Function disCombinationSnmpDup(ByVal objNetworkSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting, ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean
        ' The shared list is cleared first, so what Validator appends afterwards holds only SNMP
        ' duplicate items.
        Define.Validater.ErrorLists.Clear()
        Dim retResult As Boolean = False

        With objNetworkSetting
            '機器情報設定-SNMP-ディスカバリーユーザー名
            If .Snmp.UserList.GetItemByAccessType("Discovery").UserName <> "" Then
                Dim err As New Define.ErrorListItem
                With err
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                    .ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    ' ErrorArrayPoint records which row of the user list the error belongs to, as
                    ' reported by GetIndexByAccessTypeIndex.
                    .ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("Discovery")
                End With

                ' The item is built beforehand but added only when setDuplicateItemSnmp finds
                ' another field with the same name; that call also fills in the list of clashing
                ' fields.
                If setDuplicateItemSnmp(.Snmp.UserList.GetItemByAccessType("Discovery").UserName, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName, objNetworkSetting, err, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err)
                    retResult = True
                End If
            End If

            '機器情報設定-SNMP-Read-Onlyユーザー名
            If .Snmp.UserList.GetItemByAccessType("ReadOnly").UserName <> "" Then
                Dim err As New Define.ErrorListItem
                With err
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                    .ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("ReadOnly")
                End With

                If setDuplicateItemSnmp(.Snmp.UserList.GetItemByAccessType("ReadOnly").UserName, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName, objNetworkSetting, err, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err)
                    retResult = True
                End If
            End If


            '機器情報設定-SNMP-Read/Writeユーザー名
            If .Snmp.UserList.GetItemByAccessType("ReadWrite").UserName <> "" Then
                Dim err As New Define.ErrorListItem
                With err
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.SNMP
                    .ErrorItem_SNMP = Define.Constant.Fixed.SNMP.UserList_User_UserName
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = objNetworkSetting.Snmp.UserList.GetIndexByAccessTypeIndex("ReadWrite")
                End With

                If setDuplicateItemSnmp(.Snmp.UserList.GetItemByAccessType("ReadWrite").UserName, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName, objNetworkSetting, err, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err)
                    retResult = True
                End If
            End If

        End With

        ' Inverted so that True means no duplicates, matching the pass/fail sense of the other
        ' checks.
        Return Not retResult

    End Function

    ''' <summary>
    ''' Compares strUserName with each of the three SNMP user names, skipping the field named by
    ''' enuTypeAdminSetting so a name never clashes with itself. Every clashing field is recorded in
    ''' objErrorListItem.ErrorDuplicateItem, and the result is True when at least one clash is
    ''' found.
    ''' </summary>
    Private Shared Function setDuplicateItemSnmp(ByVal strUserName As String, ByVal enuTypeAdminSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting, ByVal objNetworkSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting, ByVal objErrorListItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ErrorListItem, ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean

        Dim retResult As Boolean = False

        With objNetworkSetting

            ' With all three names set to "x", a call for the discovery field adds both the
            ' read-only and the read-write fields and returns True.
            If strUserName = .Snmp.UserList.GetItemByAccessType("Discovery").UserName And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpDiscoveryUserName)
                retResult = True
            End If

            If strUserName = .Snmp.UserList.GetItemByAccessType("ReadOnly").UserName And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpReadUserName)
                retResult = True
            End If

            If strUserName = .Snmp.UserList.GetItemByAccessType("ReadWrite").UserName And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlSnmpWriteUserName)
                retResult = True
            End If
        End With

        Return retResult

    End Function

    ''' <summary>
    ''' ポート番号の重複チェック
    ''' </summary>
    ''' <param name="objNetworkSetting"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function disCombinationPortNoDup(ByVal objNetworkSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting, ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean
        ' Checks the six raw-port entries for equal port numbers. It reads items 0 through 5 by
        ' position, so PortSettingList needs at least six entries. Each non-empty entry gets its
        ' own error item whose ErrorArrayPoint is its position, and the result is True when no
        ' entry clashes.
        Define.Validater.ErrorLists.Clear()
        Dim retResult As Boolean = False

        With objNetworkSetting
            'RowPort
            'RowPort1に設定があれば、RowPort2からRowPort6までとの重複をチェック
            If .RawPort.PortSettingList.Item(0).PortNo <> "" Then
                Dim err0 As New Define.ErrorListItem
                With err0
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 0
                End With

                ' Example: port 1 "9100" and port 3 "09100" both normalize to "9100" in
                ' setDuplicateItem. Port 1's item then lists ctlRawPort3, port 3's item lists
                ' ctlRawPort1, and the method returns False.
                If setDuplicateItem(.RawPort.PortSettingList.Item(0).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1, objNetworkSetting, err0, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err0)
                    retResult = True
                End If
            End If

            'ポート番号重複チェック
            If .RawPort.PortSettingList.Item(1).PortNo <> "" Then
                ' Ports 2 to 6 repeat the same steps with their own position and control id. An
                ' empty entry gets no item of its own, and as a comparison partner it never equals
                ' a non-empty port number.
                Dim err1 As New Define.ErrorListItem
                With err1
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 1
                End With
                If setDuplicateItem(.RawPort.PortSettingList.Item(1).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2, objNetworkSetting, err1, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err1)
                    retResult = True
                End If
            End If

            'ポート番号重複チェック
            If .RawPort.PortSettingList.Item(2).PortNo <> "" Then
                Dim err2 As New Define.ErrorListItem
                With err2
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 2
                End With
                If setDuplicateItem(.RawPort.PortSettingList.Item(2).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3, objNetworkSetting, err2, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err2)
                    retResult = True
                End If
            End If

            'ポート番号重複チェック
            If .RawPort.PortSettingList.Item(3).PortNo <> "" Then
                Dim err3 As New Define.ErrorListItem
                With err3
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 3
                End With
                If setDuplicateItem(.RawPort.PortSettingList.Item(3).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4, objNetworkSetting, err3, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err3)
                    retResult = True
                End If
            End If

            'ポート番号重複チェック
            If .RawPort.PortSettingList.Item(4).PortNo <> "" Then
                Dim err4 As New Define.ErrorListItem
                With err4
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 4
                End With
                If setDuplicateItem(.RawPort.PortSettingList.Item(4).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5, objNetworkSetting, err4, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err4)
                    retResult = True
                End If
            End If

            'ポート番号重複チェック
            If .RawPort.PortSettingList.Item(5).PortNo <> "" Then
                Dim err5 As New Define.ErrorListItem
                With err5
                    .ErrorCatecory = Define.Constant.Fixed.CATEGORY.ROW_PORT
                    .ErrorItem_ROW_PORT = Define.Constant.Fixed.ROW_PORT.PortInfoList_PortInfo_PortNo
                    .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.Duplicat
                    .ErrorArrayPoint = 5
                End With
                If setDuplicateItem(.RawPort.PortSettingList.Item(5).PortNo, DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6, objNetworkSetting, err5, objDeviceInfo) Then
                    Define.Validater.ErrorLists.Add(err5)
                    retResult = True
                End If
            End If

        End With

        Return Not retResult

    End Function

    ''' <summary>
    ''' Normalizes the target and every entry through getPortNoValue before comparing. Numeric port
    ''' numbers therefore match regardless of leading zeros, while other text must match exactly.
    ''' The entry named by enuTypeAdminSetting is skipped so an entry never matches itself.
    ''' </summary>
    Private Shared Function setDuplicateItem(ByVal strTargetPortNo As String, ByVal enuTypeAdminSetting As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting, ByVal objNetworkSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.CDeviceNetworkSetting, ByVal objErrorListItem As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ErrorListItem, ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean
        Dim retResult As Boolean = False

        ' The ByVal parameter is overwritten with its normalized form; the caller's string is not
        ' changed.
        strTargetPortNo = getPortNoValue(strTargetPortNo)

        'コレクションに現在あるポートNo番号と比較
        With objNetworkSetting
            ' Each clashing entry's control id is added, so one item can list several entries when
            ' three or more ports share a number.
            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(0).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort1)
                retResult = True
            End If

            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(1).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort2)
                retResult = True
            End If

            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(2).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort3)
                retResult = True
            End If

            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(3).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort4)
                retResult = True
            End If

            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(4).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort5)
                retResult = True
            End If

            If strTargetPortNo = getPortNoValue(.RawPort.PortSettingList.Item(5).PortNo) And enuTypeAdminSetting <> DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6 Then
                objErrorListItem.ErrorDuplicateItem.Add(DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlRawPort6)
                retResult = True
            End If

        End With

        Return retResult
    End Function

    ''' <summary>
    ''' Normalizes a port number for comparison: empty stays empty, an all-digit string is rewritten
    ''' as its Long value, and anything else is returned unchanged. For example, "08080" becomes
    ''' "8080", "000" becomes "0", and "80a" stays "80a".
    ''' </summary>
    Private Shared Function getPortNoValue(ByVal strPortNo As String) As String
        '数字なのか文字なのかで値変換。

        If strPortNo = "" Then
            Return ""
        End If

        Dim Object_Match As System.Text.RegularExpressions.Match

        ' The pattern accepts only ASCII digits from start to end. Because empty input has already
        ' returned, a match here means at least one digit. A digit string too large for Long makes
        ' CLng throw.
        Object_Match = System.Text.RegularExpressions.Regex.Match(strPortNo, "^[0-9]*$")

        '比較 Object_Matchのプロパティを使って、マッチしているか確認します。
        If Object_Match.Success Then
            'マッチしている場合は文字列の値を数値に変換
            Return CLng(strPortNo).ToString()
        Else
            'マッチしていない場合は文字列そのまま
            Return strPortNo
        End If

    End Function

    ''' <summary>
    ''' Checks that the host name, a dot and the domain name fit together in 255 characters when
    ''' both names are set. Returns True when they fit, or when either name is empty.
    ''' </summary>
    Private Shared Function disCombinationNetworkSetting(ByVal objTcpipGeneral As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CTcpipGeneral) As Boolean
        ' Cleared first, so the clone Validator takes holds only these length errors.
        Define.Validater.ErrorLists.Clear()
        Dim retResult As Boolean = False

        With objTcpipGeneral
            'TcpipGeneral
            If .Dns.HostName <> "" Then
                '255byteチェック
                If .Dns.DomainName <> "" Then
                    ' Example: a 200-character host name and a 60-character domain give 200 + 60 +
                    ' 1 = 261, which is over 255 and so an error. A 200-character host with a
                    ' 54-character domain gives exactly 255 and is accepted.
                    If (.Dns.HostName.Length + .Dns.DomainName.Length) + ".".Length > 255 Then
                        Dim err0 As New Define.ErrorListItem
                        With err0
                            .ErrorCatecory = Define.Constant.Fixed.CATEGORY.TCPIP_GENERAL
                            .ErrorItem_TCPIP_GENERAL = Define.Constant.Fixed.TCPIP_GENERAL.Dns_DomainName
                            .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.MaxLength
                        End With
                        Define.Validater.ErrorLists.Add(err0)
                        retResult = True
                    End If
                End If

                ' retResult can only be True here through the domain error above, so the host-name
                ' error is added only alongside it. Both fields are then flagged with the same
                ' MaxLength status.
                If retResult Then
                    Dim err0 As New Define.ErrorListItem
                    With err0
                        .ErrorCatecory = Define.Constant.Fixed.CATEGORY.TCPIP_GENERAL
                        .ErrorItem_TCPIP_GENERAL = Define.Constant.Fixed.TCPIP_GENERAL.Dns_HostName
                        .ErrorStatus = Define.Constant.Fixed.ERR_STATUS.MaxLength
                    End With
                    Define.Validater.ErrorLists.Add(err0)
                    retResult = True
                End If

            End If


        End With

        Return Not retResult

    End Function

#End Region

#Region "ヘルパーメソッド"

    ''' <summary>
    ''' Each Get...ItemList builds a new ArrayList on every call, so callers may change the returned
    ''' list freely. Each CComboBoxListItem pairs the stored setting value with a label fetched from
    ''' CResource by key, and the order of the Add calls is the display order. This list offers the
    ''' two mono compression values.
    ''' </summary>
    Public Shared Function GetCompressMonoItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Mmr", CResource.GetResource("CompressMono_Mmr", "", "")))
            .Add(New CComboBoxListItem("Mh", CResource.GetResource("CompressMono_Mh", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' The JPEG compression values run from Low to High, while the compact-PDF list below uses the
    ''' same value names in the opposite order, High first.
    ''' </summary>
    Public Shared Function GetCompressJpegItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Low", CResource.GetResource("CompressJpeg_Low", "", "")))
            .Add(New CComboBoxListItem("Standard", CResource.GetResource("CompressJpeg_Standard", "", "")))
            .Add(New CComboBoxListItem("High", CResource.GetResource("CompressJpeg_High", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' The values match the JPEG list's names, but the labels come from the CompactPdfQuality_
    ''' keys.
    ''' </summary>
    Public Shared Function GetCompressCompactPDFItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("High", CResource.GetResource("CompactPdfQuality_High", "", "")))
            .Add(New CComboBoxListItem("Standard", CResource.GetResource("CompactPdfQuality_Standard", "", "")))
            .Add(New CComboBoxListItem("Low", CResource.GetResource("CompactPdfQuality_Low", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' OCR preference, either Speed or Precision.
    ''' </summary>
    Public Shared Function GetOcrSettingItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Speed", CResource.GetResource("OcrSetting_Speed", "", "")))
            .Add(New CComboBoxListItem("Precision", CResource.GetResource("OcrSetting_Precision", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Four outline levels, with Off first.
    ''' </summary>
    Public Shared Function GetGraphicOutlineItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("GraphicOutline_Off", "", "")))
            .Add(New CComboBoxListItem("Low", CResource.GetResource("GraphicOutline_Low", "", "")))
            .Add(New CComboBoxListItem("Middle", CResource.GetResource("GraphicOutline_Middle", "", "")))
            .Add(New CComboBoxListItem("High", CResource.GetResource("GraphicOutline_High", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' SNMP v3 authentication values. The stored value "Sha_1" is spelled differently from the
    ''' "Sha1" used in the IKE and IPsec lists below, so values from one list cannot be used in the
    ''' other.
    ''' </summary>
    Public Shared Function GetV3AuthTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Md5", CResource.GetResource("SnmpV3AuthType_Md5", "", "")))
            .Add(New CComboBoxListItem("Sha_1", CResource.GetResource("SnmpV3AuthType_Sha_1", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' SNMP v3 encryption values, Des and Aes128.
    ''' </summary>
    Public Shared Function GetV3EncryptionItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Des", CResource.GetResource("SnmpV3Encryption_Des", "", "")))
            .Add(New CComboBoxListItem("Aes128", CResource.GetResource("SnmpV3Encryption_Aes128", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' The first argument is the stored value and is kept exactly as written, for example
    ''' "UserSslTsl"; the label comes from the matching resource key.
    ''' </summary>
    Public Shared Function GetEmailEncryptionItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("UserSslTsl", CResource.GetResource("MailSendEncryption_UserSslTsl", "", "")))
            .Add(New CComboBoxListItem("StartTls", CResource.GetResource("MailSendEncryption_StartTls", "", "")))

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Character-set choice, either Utf8 or Other.
    ''' </summary>
    Public Shared Function GetCertificationCharSetItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Utf8", CResource.GetResource("CertificationCharSet_Utf8", "", "")))
            .Add(New CComboBoxListItem("Other", CResource.GetResource("CertificationCharSet_Other", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Three modes for the second fax line: send and receive, receive only, and send only.
    ''' </summary>
    Public Shared Function GetLine2SettingItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("TxRx", CResource.GetResource("Line2Setting_TxRx", "", "")))
            .Add(New CComboBoxListItem("ReceiveOnly", CResource.GetResource("Line2Setting_ReceiveOnly", "", "")))
            .Add(New CComboBoxListItem("SendOnly", CResource.GetResource("Line2Setting_SendOnly", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' With no device, all three TTI choices are offered. With a device whose fax market area is
    ''' TextGermany or TextGermanyS, the empty Case leaves out "Off", so only Inside and Outside
    ''' remain. Any other area gets all three values in the same order.
    ''' </summary>
    Public Shared Function GetTtiInfoItemList(ByVal objDevice As DataObjectV511s.CDevice) As ArrayList
        Dim retObj As New ArrayList
        With retObj
            If objDevice Is Nothing Then
                .Add(New CComboBoxListItem("Off", CResource.GetResource("Tti_Off", "", "")))
                .Add(New CComboBoxListItem("Inside", CResource.GetResource("Tti_InSide", "", "")))
                .Add(New CComboBoxListItem("Outside", CResource.GetResource("Tti_OutSide", "", "")))
            Else
                Select Case objDevice.WhatIsMyFaxMarketArea()
                    Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextGermany, DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextGermanyS
                    Case Else

                        .Add(New CComboBoxListItem("Off", CResource.GetResource("Tti_Off", "", "")))

                End Select
                .Add(New CComboBoxListItem("Inside", CResource.GetResource("Tti_InSide", "", "")))
                .Add(New CComboBoxListItem("Outside", CResource.GetResource("Tti_OutSide", "", "")))
            End If

        End With

        Return retObj
    End Function


    ''' <summary>
    ''' Unlike the TTI list, the RTI list ignores objDevice and always offers the same three values.
    ''' </summary>
    Public Shared Function GetRtiInfoItemList(ByVal objDevice As DataObjectV511s.CDevice) As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("Rti_Off", "", "")))
            .Add(New CComboBoxListItem("Inside", CResource.GetResource("Rti_InSide", "", "")))
            .Add(New CComboBoxListItem("Outside", CResource.GetResource("Rti_OutSide", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' With no device object, the full set Pb, Pps10 and Pps20 is returned early. With a device, Pb
    ''' always comes first, and the market area decides what follows.
    ''' </summary>
    Public Shared Function GetDialTypeItemList(ByVal objDevice As DataObjectV511s.CDevice) As ArrayList
        '2920を含む各機種が受け入れる値はモデル、仕向けによって異なっている。但し、2920の仕向け分けは考慮していない。

        Dim retObj As New ArrayList

        'ドナウモデルの場合
        If objDevice Is Nothing Then
            With retObj
                .Add(New CComboBoxListItem("Pb", CResource.GetResource("DialType_Pb", "", "")))
                .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
                .Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "")))
            End With
            Return retObj
        End If

        '現世代機の場合
        With retObj
            .Add(New CComboBoxListItem("Pb", CResource.GetResource("DialType_Pb", "", "")))
            Select Case objDevice.WhatIsMyFaxMarketArea()
                ' TextSwednish adds both pulse rates, giving three choices.
                Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextSwednish '実際は相違あり。(台湾EU,FR,DE)
                    .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
                    .Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "")))

                ' This empty Case leaves Pb as the only entry for both North America areas.
                Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextNorthAmerica, DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextNorthAmericaS


                ' Every other area adds Pps10 only, giving two choices.
                Case Else
                    .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
            End Select

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Fax reception, either Auto or Manual.
    ''' </summary>
    Public Shared Function GetReceiveTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Auto", CResource.GetResource("ReceiveType_Auto", "", "")))
            .Add(New CComboBoxListItem("Manual", CResource.GetResource("ReceiveType_Manual", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Thirteen ring-time values from 5 to 240 seconds in ascending order; "20", the default
    ''' written by SettingDefaultCollection, is among them.
    ''' </summary>
    Public Shared Function GetCallTimeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("5", CResource.GetResource("CallTime_5sec", "", "")))
            .Add(New CComboBoxListItem("10", CResource.GetResource("CallTime_10sec", "", "")))
            .Add(New CComboBoxListItem("15", CResource.GetResource("CallTime_15sec", "", "")))
            .Add(New CComboBoxListItem("20", CResource.GetResource("CallTime_20sec", "", "")))
            .Add(New CComboBoxListItem("25", CResource.GetResource("CallTime_25sec", "", "")))
            .Add(New CComboBoxListItem("30", CResource.GetResource("CallTime_30sec", "", "")))
            .Add(New CComboBoxListItem("60", CResource.GetResource("CallTime_60sec", "", "")))
            .Add(New CComboBoxListItem("90", CResource.GetResource("CallTime_90sec", "", "")))
            .Add(New CComboBoxListItem("120", CResource.GetResource("CallTime_120sec", "", "")))
            .Add(New CComboBoxListItem("150", CResource.GetResource("CallTime_150sec", "", "")))
            .Add(New CComboBoxListItem("180", CResource.GetResource("CallTime_180sec", "", "")))
            .Add(New CComboBoxListItem("210", CResource.GetResource("CallTime_210sec", "", "")))
            .Add(New CComboBoxListItem("240", CResource.GetResource("CallTime_240sec", "", "")))
        End With
        Return retObj
    End Function


    ''' <summary>
    ''' Builds exactly the same lists as GetDialTypeItemList under the same market-area rules. A
    ''' change to one needs the same change here to keep the two dial-type choices in step.
    ''' </summary>
    Public Shared Function GetDialType2ndItemList(ByVal objDevice As DataObjectV511s.CDevice) As ArrayList
        '2920を含む各機種が受け入れる値はモデル、仕向けによって異なっている。但し、2920の仕向け分けは考慮していない。

        Dim retObj As New ArrayList

        'ドナウモデルの場合
        If objDevice Is Nothing Then
            With retObj
                .Add(New CComboBoxListItem("Pb", CResource.GetResource("DialType_Pb", "", "")))
                .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
                .Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "")))
            End With
            Return retObj
        End If

        '現世代機の場合
        With retObj
            .Add(New CComboBoxListItem("Pb", CResource.GetResource("DialType_Pb", "", "")))
            Select Case objDevice.WhatIsMyFaxMarketArea()
                Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextSwednish '実際は相違あり。(台湾EU,FR,DE)
                    .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
                    .Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "")))

                Case DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextNorthAmerica, DataObjectV511s.Device.Common.CEnumDefine.FaxMarketAreaType.TextNorthAmericaS


                Case Else
                    .Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "")))
            End Select

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Power-save key behaviour, either LowPower or SleepMode.
    ''' </summary>
    Public Shared Function GetPowerSaveKeyItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("LowPower", CResource.GetResource("SavePowerKey_LowPower", "", "")))
            .Add(New CComboBoxListItem("SleepMode", CResource.GetResource("SavePowerKey_SleepMode", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Three IPP authentication values in display order.
    ''' </summary>
    Public Shared Function GetIppAuthTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("RequestUserName", CResource.GetResource("IppAuthType_RequestUserName", "", "")))
            .Add(New CComboBoxListItem("Basic", CResource.GetResource("IppAuthType_Basic", "", "")))
            .Add(New CComboBoxListItem("Digest", CResource.GetResource("IppAuthType_Digest", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Five frame types, with Auto first.
    ''' </summary>
    Public Shared Function GetNetworkSettingFrameTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Auto", CResource.GetResource("FrameType_Auto", "", "")))
            .Add(New CComboBoxListItem("Ethernet802_3", CResource.GetResource("FrameType_Ethernet802_3", "", "")))
            .Add(New CComboBoxListItem("EthernetII", CResource.GetResource("FrameType_EthernetII", "", "")))
            .Add(New CComboBoxListItem("Ethernet802_2", CResource.GetResource("FrameType_Ethernet802_2", "", "")))
            .Add(New CComboBoxListItem("EthernetSnap", CResource.GetResource("FrameType_EthernetSnap", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' NetWare print mode, either PServer or NPrinter.
    ''' </summary>
    Public Shared Function GetNetWarePrintModeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("PServer", CResource.GetResource("PrintMode_PServer", "", "")))
            .Add(New CComboBoxListItem("NPrinter", CResource.GetResource("PrintMode_NPrinter", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' PServer mode values, Nds and Both.
    ''' </summary>
    Public Shared Function GetPServerModeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Nds", CResource.GetResource("Mode_Nds", "", "")))
            .Add(New CComboBoxListItem("Both", CResource.GetResource("Mode_Both", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Three NTLM values, with V1V2 last.
    ''' </summary>
    Public Shared Function GetNtlmSettingItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("V1", CResource.GetResource("Mode_V1", "", "")))
            .Add(New CComboBoxListItem("V2", CResource.GetResource("Mode_V2", "", "")))
            .Add(New CComboBoxListItem("V1V2", CResource.GetResource("Mode_V1V2", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Ten time-out values from 30 to 300 seconds in 30-second steps. The labels share the Mode_
    ''' keys with the mail-send list, which builds the same ten items.
    ''' </summary>
    Public Shared Function GetMailReceiveTimeOutItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("30", CResource.GetResource("Mode_30sec", "", "")))
            .Add(New CComboBoxListItem("60", CResource.GetResource("Mode_60sec", "", "")))
            .Add(New CComboBoxListItem("90", CResource.GetResource("Mode_90sec", "", "")))
            .Add(New CComboBoxListItem("120", CResource.GetResource("Mode_120sec", "", "")))
            .Add(New CComboBoxListItem("150", CResource.GetResource("Mode_150sec", "", "")))
            .Add(New CComboBoxListItem("180", CResource.GetResource("Mode_180sec", "", "")))
            .Add(New CComboBoxListItem("210", CResource.GetResource("Mode_210sec", "", "")))
            .Add(New CComboBoxListItem("240", CResource.GetResource("Mode_240sec", "", "")))
            .Add(New CComboBoxListItem("270", CResource.GetResource("Mode_270sec", "", "")))
            .Add(New CComboBoxListItem("300", CResource.GetResource("Mode_300sec", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Read-user security levels always include None, unlike the write-user list below.
    ''' </summary>
    Public Shared Function GetSnmpReadUserSecurityLevelItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("None", CResource.GetResource("ReadUserSecurityLevel_None", "", "")))
            .Add(New CComboBoxListItem("AuthPassword", CResource.GetResource("ReadUserSecurityLevel_AuthPassword", "", "")))
            .Add(New CComboBoxListItem("AuthPrivPassword", CResource.GetResource("ReadUserSecurityLevel_AuthPrivPassword", "", "")))
        End With
        Return retObj
    End Function

    ''' <summary>
    ''' None is offered only when IsSecurtyLvHigh is False. With True, the list starts at
    ''' AuthPassword, so a stored "None" has no matching entry.
    ''' </summary>
    Public Shared Function GetSnmpWriteUserSecurityLevelItemList(ByVal IsSecurtyLvHigh As Boolean) As ArrayList
        Dim retObj As New ArrayList
        With retObj
            '上位がNONE、下位NONE以外（ドナウからNONEは廃止）
            '上位が選択できない場合
            If Not IsSecurtyLvHigh Then
                .Add(New CComboBoxListItem("None", CResource.GetResource("WriteUserSecurityLevel_None", "", "")))
            End If

            '次に下位の項目
            .Add(New CComboBoxListItem("AuthPassword", CResource.GetResource("WriteUserSecurityLevel_AuthPassword", "", "")))
            .Add(New CComboBoxListItem("AuthPrivPassword", CResource.GetResource("WriteUserSecurityLevel_AuthPrivPassword", "", "")))
        End With
        Return retObj
    End Function

    ''' <summary>
    ''' Same ten values and resource keys as GetMailReceiveTimeOutItemList.
    ''' </summary>
    Public Shared Function GetMailSendTimeOutItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("30", CResource.GetResource("Mode_30sec", "", "")))
            .Add(New CComboBoxListItem("60", CResource.GetResource("Mode_60sec", "", "")))
            .Add(New CComboBoxListItem("90", CResource.GetResource("Mode_90sec", "", "")))
            .Add(New CComboBoxListItem("120", CResource.GetResource("Mode_120sec", "", "")))
            .Add(New CComboBoxListItem("150", CResource.GetResource("Mode_150sec", "", "")))
            .Add(New CComboBoxListItem("180", CResource.GetResource("Mode_180sec", "", "")))
            .Add(New CComboBoxListItem("210", CResource.GetResource("Mode_210sec", "", "")))
            .Add(New CComboBoxListItem("240", CResource.GetResource("Mode_240sec", "", "")))
            .Add(New CComboBoxListItem("270", CResource.GetResource("Mode_270sec", "", "")))
            .Add(New CComboBoxListItem("300", CResource.GetResource("Mode_300sec", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' SMTP send authentication values, with Off first and Both last.
    ''' </summary>
    Public Shared Function GetMailSendAuthTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("SendMode_Off", "", "")))
            .Add(New CComboBoxListItem("PopBeforeSmtp", CResource.GetResource("SendMode_PopBeforeSmtp", "", "")))
            .Add(New CComboBoxListItem("SmtpAuthentication", CResource.GetResource("SendMode_SmtpAuthentication", "", "")))
            .Add(New CComboBoxListItem("Both", CResource.GetResource("SendMode_Both", "", "")))

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Default LDAP server choices "1" to "5", matching the five server node types that Validator
    ''' accepts for the LDAP section.
    ''' </summary>
    Public Shared Function GetLdapDefaultServerItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("1", CResource.GetResource("LdapServer1", "", "")))
            .Add(New CComboBoxListItem("2", CResource.GetResource("LdapServer2", "", "")))
            .Add(New CComboBoxListItem("3", CResource.GetResource("LdapServer3", "", "")))
            .Add(New CComboBoxListItem("4", CResource.GetResource("LdapServer4", "", "")))
            .Add(New CComboBoxListItem("5", CResource.GetResource("LdapServer5", "", "")))

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Six LDAP authentication methods in display order.
    ''' </summary>
    Public Shared Function GetLdapAuthMethodItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Anonymous", CResource.GetResource("AuthenticationMethod_Anonymous", "", "")))
            .Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthenticationMethod_Simple", "", "")))
            .Add(New CComboBoxListItem("Sasl", CResource.GetResource("AuthenticationMethod_Sasl", "", "")))
            .Add(New CComboBoxListItem("ActiveDirectory", CResource.GetResource("AuthenticationMethod_ActiveDirectory", "", "")))
            .Add(New CComboBoxListItem("Ntlmv1", CResource.GetResource("AuthenticationMethod_Ntlmv1", "", "")))
            .Add(New CComboBoxListItem("Ntlmv2", CResource.GetResource("AuthenticationMethod_Ntlmv2", "", "")))

        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Three server authentication method values.
    ''' </summary>
    Public Shared Function GetLdapServerAuthMethodItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("SetValue", CResource.GetResource("ServerAuthenticationMethod_SetValue", "", "")))
            .Add(New CComboBoxListItem("UserAuth", CResource.GetResource("ServerAuthenticationMethod_UserAuth", "", "")))
            .Add(New CComboBoxListItem("DynamicAuth", CResource.GetResource("ServerAuthenticationMethod_DynamicAuth", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' LDAP search attribute choice; the labels come from the resource keys exactly as written.
    ''' </summary>
    Public Shared Function GetLdapSearchItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Uid", CResource.GetResource("LdapSearch_Uid", "", "")))
            .Add(New CComboBoxListItem("DisplayName", CResource.GetResource("LdapSLdapSearch_DisplayName", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Upper-cases the SMB host name, the work group and the first SMB printer's name in place; any
    ''' further printers in the list keep their case.
    ''' </summary>
    Public Shared Sub UpdateSmbData(ByVal oTarget As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork)
        'v511仕様（SMB）
        With oTarget
            .Host = CStringUtil.ConvertToUpper(.Host)
            .WorkGroup = CStringUtil.ConvertToUpper(.WorkGroup)

            ' The printer list may be Nothing or empty, so the first entry is changed only when it
            ' exists.
            If Not .PrintFunction.SmbPrinterList Is Nothing AndAlso .PrintFunction.SmbPrinterList.Count > 0 Then
                .PrintFunction.SmbPrinterList(0).Name = CStringUtil.ConvertToUpper(.PrintFunction.SmbPrinterList(0).Name)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Refer levels "0" to "5" in ascending order.
    ''' </summary>
    Public Shared Function GetReferLevelItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("0", CResource.GetResource("UserReferLevel_0", "", "")))
            .Add(New CComboBoxListItem("1", CResource.GetResource("UserReferLevel_1", "", "")))
            .Add(New CComboBoxListItem("2", CResource.GetResource("UserReferLevel_2", "", "")))
            .Add(New CComboBoxListItem("3", CResource.GetResource("UserReferLevel_3", "", "")))
            .Add(New CComboBoxListItem("4", CResource.GetResource("UserReferLevel_4", "", "")))
            .Add(New CComboBoxListItem("5", CResource.GetResource("UserReferLevel_5", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' Security levels are listed from highest to lowest, and the stored values run down from "5"
    ''' to "1". List position and value therefore move in opposite directions.
    ''' </summary>
    Public Shared Function GetSecurityLevelItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("5", CResource.GetResource("SecurityLevel_Highest", "", "")))
            .Add(New CComboBoxListItem("4", CResource.GetResource("SecurityLevel_High", "", "")))
            .Add(New CComboBoxListItem("3", CResource.GetResource("SecurityLevel_Middle", "", "")))
            .Add(New CComboBoxListItem("2", CResource.GetResource("SecurityLevel_Low", "", "")))
            .Add(New CComboBoxListItem("1", CResource.GetResource("SecurityLevel_Lowest", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' Device authentication methods. Values such as "Au101" pair with labels under BiometricAuth
    ''' keys, so value names and resource keys do not share a stem.
    ''' </summary>
    Public Shared Function GetDeviceAuthMethodItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("None", CResource.GetResource("DeviceAuthMethod_None", "", "")))
            .Add(New CComboBoxListItem("Au101", CResource.GetResource("DeviceAuthMethod_BiometricAuth101", "", "")))
            .Add(New CComboBoxListItem("Au102", CResource.GetResource("DeviceAuthMethod_BiometricAuth102", "", "")))
            .Add(New CComboBoxListItem("Felica", CResource.GetResource("DeviceAuthMethod_CardTypeFelica", "", "")))
            .Add(New CComboBoxListItem("Mifare", CResource.GetResource("DeviceAuthMethod_CardTypeMifare", "", "")))
            .Add(New CComboBoxListItem("Hid", CResource.GetResource("DeviceAuthMethod_CardTypeHid", "", "")))
            .Add(New CComboBoxListItem("HidIClass", CResource.GetResource("DeviceAuthMethod_CardTypeHidiClass", "", "")))
            .Add(New CComboBoxListItem("FcfGeneral", CResource.GetResource("DeviceAuthMethod_CardTypeFcfGeneral", "", "")))
            .Add(New CComboBoxListItem("FcfCampus", CResource.GetResource("DeviceAuthMethod_CardTypeFcfCampus", "", "")))
            .Add(New CComboBoxListItem("Ssfc", CResource.GetResource("DeviceAuthMethod_CardTypeSsfc", "", "")))
            .Add(New CComboBoxListItem("MifarePid", CResource.GetResource("DeviceAuthMethod_CardTypeMifare_PID", "", "")))
            .Add(New CComboBoxListItem("LegicPid", CResource.GetResource("DeviceAuthMethod_CardTypeLegic_PID", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' WebDAV server SSL modes: Off, SslOnly and SslBoth.
    ''' </summary>
    Public Shared Function GetWebDavSslItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("WebDavServerSetting_SSL_None", "", "")))
            .Add(New CComboBoxListItem("SslOnly", CResource.GetResource("WebDavServerSetting_SSL_Only", "", "")))
            .Add(New CComboBoxListItem("SslBoth", CResource.GetResource("WebDavServerSetting_SSL_Both", "", "")))
        End With
        Return retObj
    End Function

    ''' <summary>
    ''' Three S/MIME signature behaviours in display order.
    ''' </summary>
    Public Shared Function GetSmimeSignatureItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("NotSign", CResource.GetResource("SmimeSignature_NotSign", "", "")))
            .Add(New CComboBoxListItem("Sign", CResource.GetResource("SmimeSignature_Sign", "", "")))
            .Add(New CComboBoxListItem("SelectWhenSending", CResource.GetResource("SmimeSignature_SelectWhenSending", "", "")))
        End With
        Return retObj
    End Function


    ''' <summary>
    ''' Reads SecurityLevel from objDevice's stored admin setting, so objDevice must not be Nothing.
    ''' When the level is "High", only 3DES and the three AES sizes are offered. Any other level
    ''' also offers the RC2 and DES values, eight choices in all, with the four shared ones at the
    ''' end in the same order.
    ''' </summary>
    Public Shared Function GetSmimeEncryptionItemList(ByVal objDevice As DataObjectV511s.CDevice) As ArrayList
        Dim retObj As New ArrayList
        With retObj
            If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                .Add(New CComboBoxListItem("3DES", CResource.GetResource("SmimeEncryption_Item3DES", "", "")))
                .Add(New CComboBoxListItem("AES_128", CResource.GetResource("SmimeEncryption_AES_128", "", "")))
                .Add(New CComboBoxListItem("AES_192", CResource.GetResource("SmimeEncryption_AES_192", "", "")))
                .Add(New CComboBoxListItem("AES_256", CResource.GetResource("SmimeEncryption_AES_256", "", "")))
            Else
                .Add(New CComboBoxListItem("RC2_40", CResource.GetResource("SmimeEncryption_RC2_40", "", "")))
                .Add(New CComboBoxListItem("RC2_64", CResource.GetResource("SmimeEncryption_RC2_64", "", "")))
                .Add(New CComboBoxListItem("RC2_128", CResource.GetResource("SmimeEncryption_RC2_128", "", "")))
                .Add(New CComboBoxListItem("DES", CResource.GetResource("SmimeEncryption_DES", "", "")))
                .Add(New CComboBoxListItem("3DES", CResource.GetResource("SmimeEncryption_Item3DES", "", "")))
                .Add(New CComboBoxListItem("AES_128", CResource.GetResource("SmimeEncryption_AES_128", "", "")))
                .Add(New CComboBoxListItem("AES_192", CResource.GetResource("SmimeEncryption_AES_192", "", "")))
                .Add(New CComboBoxListItem("AES_256", CResource.GetResource("SmimeEncryption_AES_256", "", "")))
            End If
        End With
        Return retObj
    End Function

    ''' <summary>
    ''' SSL modes for the SMTP receive server.
    ''' </summary>
    Public Shared Function GetMailRcvSmtpSslTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("MailReceiveSmtp_SslTypeOff", "", "")))
            .Add(New CComboBoxListItem("SslOnly", CResource.GetResource("MailReceiveSmtp_SslTypeSslOnly", "", "")))
            .Add(New CComboBoxListItem("SslBoth", CResource.GetResource("MailReceiveSmtp_SslTypeSslBoth", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' SMTP receive authentication, either Off or SmtpAuthentication.
    ''' </summary>
    Public Shared Function GetMailRcvSmtpAuthTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("MailReceiveSmtp_AuthTypeOff", "", "")))
            .Add(New CComboBoxListItem("SmtpAuthentication", CResource.GetResource("MailReceiveSmtp_SmtpAuth", "", "")))
        End With

        Return retObj
    End Function

    ''' <summary>
    ''' MAIL受信サーバーSMTP認証設定入力チェック
    ''' </summary>
    ''' <param name="objMailReceiveSmtpAuthSetting">検査対象を指定する</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    Public Shared Function SmtpAuthValidator(ByVal objMailReceiveSmtpAuthSetting As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting, _
    ByRef strErrorResource As String) As Boolean
        ' The output key is reset first, so a True return always leaves it empty.
        strErrorResource = ""

        ' On failure, CValidateError.ToResource turns the status and format pattern then held by
        ' Define.Validater into the resource key of the message.
        If Not Define.Validater.Execute(objMailReceiveSmtpAuthSetting) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' MAIL受信サーバー-SMTP-ドメイン（WIN.）入力チェック
    ''' </summary>
    ''' <param name="objMailReceiveSmtpDomainInfo">検査対象を指定する</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    ''' <remarks>Win.仕様</remarks>
    Public Shared Function SmtpDomainInfoValidator(ByVal objMailReceiveSmtpDomainInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo,
    ByRef strErrorResource As String) As Boolean

        strErrorResource = ""

        ' Same validate-then-translate pattern as SmtpAuthValidator, applied to the SMTP domain
        ' info.
        If Not Define.Validater.Execute(objMailReceiveSmtpDomainInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' IKE入力チェック
    ''' </summary>
    ''' <param name="objIkeInfo">検査対象を指定する</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    Public Shared Function IkeValidator(ByVal objIkeInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo, _
    ByRef strErrorResource As String) As Boolean
        strErrorResource = ""

        ' Same pattern, applied to one IKE entry.
        If Not Define.Validater.Execute(objIkeInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' IPsec-SA入力チェック
    ''' </summary>
    ''' <param name="objIpsecSaInfo">検査対象を指定する</param>
    ''' <param name="objIpsecSaInfoList">比較対象を指定する（SecurityProtocol=Esp_Ahのチェック）</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    Public Shared Function IpsecSaValidator(ByVal objIpsecSaInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo, _
    ByVal objIpsecSaInfoList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList, _
    ByRef strErrorResource As String) As Boolean
        ' Validates one IPsec SA row, then enforces that at most one row in the whole list uses
        ' the Esp_Ah protocol.
        strErrorResource = ""

        ' Field-level errors end the method here, before the cross-row count is made.
        If Not Define.Validater.Execute(objIpsecSaInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        'SecurityProtocol=Esp_Ah は一件まで

        Dim count As Integer = 0
        Dim i As Object
        ' The list entry with the same Index as the edited row is left out, and the edited value
        ' is counted instead. Index must convert to Integer for every row.
        For Each i In objIpsecSaInfoList
            With CType(i, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfo)
                If CInt(.Index) <> CInt(objIpsecSaInfo.Index) Then
                    If .SecurityProtocol = "Esp_Ah" Then
                        count += 1
                    End If
                End If

            End With
        Next
        If objIpsecSaInfo.SecurityProtocol = "Esp_Ah" Then count += 1
        ' Example: the edited row set to Esp_Ah while one other row already uses Esp_Ah gives a
        ' count of 2 and a duplicate error. With no other Esp_Ah row the count is 1 and the row
        ' passes.
        If count > 1 Then
            strErrorResource = "ValidateError_Duplicate"
            Return False
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' PFS入力チェック（互いの値）
    ''' </summary>
    ''' <param name="objPfsInfo">検査対象（アドレス）を指定する（次の検査でリストの中身をひとつずつ取得するのでそのリストのアイテム）</param>
    ''' <param name="objPfsInfoList">比較対象を指定する（アドレス重複のチェック）</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    Public Shared Function PfsInfoValidator(ByVal objPfsInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo, _
    ByVal objPfsInfoList As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfoList, _
    ByRef strErrorResource As String, ByVal IsIpsecEnable As Boolean) As Boolean
        ' The output key is cleared so that passing leaves it empty.
        strErrorResource = ""

        ' Field-level checks come first; the cross-field and cross-row rules below apply only when
        ' they pass.
        If Not Define.Validater.Execute(objPfsInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False

            '全てのフィールドがに値が入力されている、もしくは空欄　であればOK、どちらでもない場合NG
        Else
            ' With PFS on, all three parts must be set: a non-empty address, a non-empty
            ' pre-shared key, and a capsule mode other than "Off". The error names only the first
            ' missing part, checked in the order address, key, mode.
            If objPfsInfo.IsPerfectForwardSecrecy Then
                If objPfsInfo.Address = "" Or objPfsInfo.PreSharedKey = "" Or objPfsInfo.CapsuleMode = "Off" Then
                    strErrorResource = "ValidateError_UnselectBool"

                    ' bln is always True, so each comparison just tests whether that field is
                    ' unset.
                    Dim bln As Boolean = True
                    If bln = (objPfsInfo.Address = "") Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    ElseIf bln = (objPfsInfo.PreSharedKey = "") Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                    ElseIf bln = (objPfsInfo.CapsuleMode = "Off") Then
                        Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                    End If
                    Return False
                End If

            Else
                ' With PFS off, a row must be either fully set or fully blank, where blank means
                ' an empty address, an empty key and mode "Off". Example: address set, key empty
                ' and mode "Tunnel" is partial, so it fails and names the key.
                If objPfsInfo.Address = "" Or objPfsInfo.PreSharedKey = "" Or objPfsInfo.CapsuleMode = "Off" Then
                    If Not (objPfsInfo.Address = "" And objPfsInfo.PreSharedKey = "" And objPfsInfo.CapsuleMode = "Off") Then
                        strErrorResource = "ValidateError_UnselectBool"
                        Dim bln As Boolean = True
                        If bln = (objPfsInfo.Address = "") Then
                            Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                        ElseIf bln = (objPfsInfo.PreSharedKey = "") Then
                            Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
                        ElseIf bln = (objPfsInfo.CapsuleMode = "Off") Then
                            Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
                        End If
                        Return False

                    End If

                End If


            End If

        End If

        '全てのリストが無効となっている場合NG
        If (IsIpsecEnable = True) Then
            ' Applies only when IPsec is enabled. Blank rows are counted using the edited value in
            ' place of the list entry with the same Index. If the count equals the list size,
            ' every row is blank and the check fails without setting an error-item field; for
            ' example, three rows that are all blank give 3 = 3.
            Dim disableCnt As Integer = 0
            Dim i As Object
            For Each i In objPfsInfoList
                With CType(i, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo)
                    If CInt(.Index) <> CInt(objPfsInfo.Index) Then
                        If .Address = "" And .PreSharedKey = "" And .CapsuleMode = "Off" Then
                            disableCnt = disableCnt + 1
                        End If
                    End If

                End With
            Next
            If objPfsInfo.Address = "" And objPfsInfo.PreSharedKey = "" And objPfsInfo.CapsuleMode = "Off" Then
                disableCnt = disableCnt + 1
            End If
            If disableCnt = objPfsInfoList.Count Then
                strErrorResource = "ValidateError_UnselectBool"
                Return False
            End If
        End If

        ' Duplicate-address check; it runs only when the edited row has an address.
        Dim idxNum As Integer = 0
        Dim idxAryAddress() As String = Nothing 'インデックス-
        Dim strAddress As String = ""
        Dim compareAddress As String = ""

        '比較用アドレス取得処理
        If (objPfsInfo.Address <> "") Then

            '自分と自分以外のレコードのアドレスを比較し
            '同一のデータがみつかったらfalseを返す
            Dim i As Object
            ' Collects the addresses of every other row, blanks included; a blank can never equal
            ' the non-empty address being checked.
            For Each i In objPfsInfoList

                With CType(i, DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfo)
                    '自分以外なら比較対象に追加する
                    If CInt(.Index) <> CInt(objPfsInfo.Index) Then

                        '配列の初期化
                        ReDim Preserve idxAryAddress(idxNum)

                        'アドレスの取得
                        idxAryAddress(idxNum) = .Address

                        idxNum = idxNum + 1
                    End If
                End With
            Next

            '比較するアドレスを取得
            strAddress = objPfsInfo.Address
            ' Addresses are compared as text after "::" is expanded by convertIPV6String, so
            ' "a:b::c" is compared as "a:b:0000:0000:0000:0000:0000:c". Expansion applies only
            ' when "::" starts after the first character.
            If (objPfsInfo.Address.IndexOf("::")) > 0 Then
                strAddress = convertIPV6String(strAddress)
            End If

            For idxNum = 0 To UBound(idxAryAddress)
                compareAddress = idxAryAddress(idxNum)
                If (idxAryAddress(idxNum).IndexOf("::")) > 0 Then
                    compareAddress = convertIPV6String(compareAddress)
                End If

                '比較
                If strAddress = compareAddress Then
                    ' The duplicate error also names the address field through the shared
                    ' Define.Validater marker.
                    strErrorResource = "ValidateError_Duplicate"
                    Define.Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                    Return False
                End If
            Next
            Return True
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' Fax送信設定入力チェック
    ''' </summary>
    ''' <param name="objFaxSenderInfo">検査対象を指定する</param>
    ''' <param name="strErrorResource">エラーに応じたメッセージを返す</param>
    ''' <returns>true:if no error; false:if error</returns>
    Public Shared Function FaxSenderInfoValidator(ByVal objFaxSenderInfo As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo, _
    ByRef strErrorResource As String) As Boolean
        strErrorResource = ""

        ' Same validate-then-translate pattern, applied to the fax sender info.
        If Not Define.Validater.Execute(objFaxSenderInfo) Then
            strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
            Return False
        End If

        Return True 'no error

    End Function

    ''' <summary>
    ''' IPsec-Diffie-Hellman-Groupプルダウンを作成
    ''' </summary>
    Public Shared Function GetIpsecDiffieHellmanGroupItemList() As ArrayList
        ' Diffie-Hellman group values, Group1 and Group2, for IPsec.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Group1", CResource.GetResource("Ipsec_DiffieHellmanGroup1", "", "")))
            .Add(New CComboBoxListItem("Group2", CResource.GetResource("Ipsec_DiffieHellmanGroup2", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IkeのEncryption-Algorithmプルダウンを作成
    ''' </summary>
    Public Shared Function GetIkeEncryptionAlgorithmItemList() As ArrayList
        ' IKE encryption values, with Off first.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("Ike_EncryptionAlgorithm_Off", "", "")))
            .Add(New CComboBoxListItem("Des_Cbc", CResource.GetResource("Ike_EncryptionAlgorithm_DesCbc", "", "")))
            .Add(New CComboBoxListItem("3Des_Cbc", CResource.GetResource("Ike_EncryptionAlgorithm_3DesCbc", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IkeのAuthentication-Algorithmプルダウンを作成
    ''' </summary>
    Public Shared Function GetIkeAuthenticationAlgorithmItemList() As ArrayList
        ' IKE authentication values, using the spelling "Sha1".
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("Ike_AuthenticationAlgorithm_Off", "", "")))
            .Add(New CComboBoxListItem("Md5", CResource.GetResource("Ike_AuthenticationAlgorithm_Md5", "", "")))
            .Add(New CComboBoxListItem("Sha1", CResource.GetResource("Ike_AuthenticationAlgorithm_Sha1", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IpsecSaのSecurity-Protocolプルダウンを作成
    ''' </summary>
    Public Shared Function GetIpsecSaSecurityProtocolItemList() As ArrayList
        ' SA security protocols. "Esp_Ah" here is the exact value IpsecSaValidator counts, so the
        ' two must stay spelled the same.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("IpsecSa_SecurityProtocol_Off", "", "")))
            .Add(New CComboBoxListItem("Ah", CResource.GetResource("IpsecSa_SecurityProtocol_Ah", "", "")))
            .Add(New CComboBoxListItem("Esp", CResource.GetResource("IpsecSa_SecurityProtocol_Esp", "", "")))
            .Add(New CComboBoxListItem("Esp_Ah", CResource.GetResource("IpsecSa_SecurityProtocol_EspAh", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IpsecSaのEsp-Encryption-Algorithmプルダウンを作成
    ''' </summary>
    Public Shared Function GetIpsecSaEspEncryptionAlgorithmItemList() As ArrayList
        ' ESP encryption algorithm values, six in all, with Off first.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_Off", "", "")))
            .Add(New CComboBoxListItem("Des_Cbc", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_DesCbc", "", "")))
            .Add(New CComboBoxListItem("3Des_Cbc", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_3DesCbc", "", "")))
            .Add(New CComboBoxListItem("Aes_Cbc", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCbc", "", "")))
            .Add(New CComboBoxListItem("Aes_Ctr", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_AesCtr", "", "")))
            .Add(New CComboBoxListItem("Esp_Null", CResource.GetResource("IpsecSa_EspEncryptionAlgorithm_EspNull", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IpsecSaのEsp-Auth-Algorithmプルダウンを作成
    ''' </summary>
    Public Shared Function GetIpsecSaEspAuthAlgorithmItemList() As ArrayList
        ' ESP authentication values: Off, Md5 and Sha1.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("IpsecSa_EspAuthAlgorithm_Off", "", "")))
            .Add(New CComboBoxListItem("Md5", CResource.GetResource("IpsecSa_EspAuthAlgorithm_Md5", "", "")))
            .Add(New CComboBoxListItem("Sha1", CResource.GetResource("IpsecSa_EspAuthAlgorithm_Sha1", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IpsecSaのAh-Auth-Algorithmプルダウンを作成
    ''' </summary>
    Public Shared Function GetIpsecSaAhAuthAlgorithmItemList() As ArrayList
        ' AH authentication values: the same three as the ESP list, but under their own resource
        ' keys.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Off", "", "")))
            .Add(New CComboBoxListItem("Md5", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Md5", "", "")))
            .Add(New CComboBoxListItem("Sha1", CResource.GetResource("IpsecSa_AhAuthAlgorithm_Sha1", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' PfsのCapsule-Modeプルダウンを作成
    ''' </summary>
    Public Shared Function GetPfsCapsuleModeItemList() As ArrayList
        ' Capsule modes. "Off" is the value PfsInfoValidator treats as an unset mode, so a PFS row
        ' counts as blank only with this value.
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("Off", CResource.GetResource("Pfs_CapsuleMode_Off", "", "")))
            .Add(New CComboBoxListItem("Tunnel", CResource.GetResource("Pfs_CapsuleMode_Tunnel", "", "")))
            .Add(New CComboBoxListItem("TransPort", CResource.GetResource("Pfs_CapsuleMode_TransPort", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' IPsecの設定項目全てがOK（trueを返すと全てOK）
    ''' </summary>
    ''' <param name="objIpsec">検査対象</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function IsAllEnableIpSecSettingList(ByVal objIpsec As DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec) As Boolean
        ' The rule applies only when IPsec itself is enabled; otherwise it passes without looking
        ' at the sub-lists.
        Dim eneFlag As Boolean = objIpsec.IsEnable

        ' The enable and duplicate states come from the list objects' own methods, and all five
        ' are read up front even when IPsec is off.
        Dim ikeEnableFlag As Boolean = objIpsec.Ike.IkeInfoList.IsEnable()
        Dim ipsecSaEnableFlag As Boolean = objIpsec.IpsecSa.IpsecSaInfoList.IsEnable()
        Dim CorrespondencePartAddressFlag As Boolean = objIpsec.CorrespondencePartAddress.PfsInfoList.IsEnable()

        Dim ipsecSaDupFlag As Boolean = objIpsec.IpsecSa.IpsecSaInfoList.IsDuplicateEspAh()
        Dim CorrespondencePartAddressDupFlag As Boolean = objIpsec.CorrespondencePartAddress.PfsInfoList.IsFoundDuplicateAddress()

        Dim retValue As Boolean

        If eneFlag Then
            ' To pass, the IKE, SA and PFS lists must all report enabled, and neither the SA list
            ' nor the PFS list may report a duplicate.
            retValue = ikeEnableFlag And ipsecSaEnableFlag And CorrespondencePartAddressFlag And Not ipsecSaDupFlag And Not CorrespondencePartAddressDupFlag
        Else
            retValue = True
        End If

        ' On failure, one item with Necessary status is added to the shared
        ' Define.Validater.ErrorLists without clearing it. Its ErrorDuplicateItem names each part
        ' that failed: the IKE control, the SA control for a disabled list or an Esp_Ah duplicate,
        ' and the PFS control for a disabled list or a duplicate address.
        If retValue = False Then
            Dim em As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ErrorListItem = New DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.ErrorListItem
            With em
                .ErrorCatecory = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.CATEGORY.TCPIP_GENERAL_IPSEC
                .ErrorItem_TCPIP_GENERAL_IPSEC = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Enable
                .ErrorStatus = DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.Necessary

                If Not ikeEnableFlag Then .ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlIpsecIke)
                If Not ipsecSaEnableFlag Then
                    .ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlIpsecSa)
                ElseIf ipsecSaDupFlag Then
                    .ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlIpsecSa)
                End If
                If Not CorrespondencePartAddressFlag Then
                    .ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlIpsecPfs)
                ElseIf CorrespondencePartAddressDupFlag Then
                    .ErrorDuplicateItem.Add(GUI.MdiChild.AdminSetting.Common.CConst.TypeAdminSetting.ctlIpsecPfs)
                End If
            End With
            Define.Validater.ErrorLists.Add(em)
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' WINSのノードタイププルダウンを作成
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Function GetWinsNodeTypeItemList() As ArrayList
        Dim retObj As New ArrayList
        With retObj
            .Add(New CComboBoxListItem("BNode", CResource.GetResource("WinsNodeType_B", "", "")))
            .Add(New CComboBoxListItem("PNode", CResource.GetResource("WinsNodeType_P", "", "")))
            .Add(New CComboBoxListItem("MNode", CResource.GetResource("WinsNodeType_M", "", "")))
            .Add(New CComboBoxListItem("HNode", CResource.GetResource("WinsNodeType_H", "", "")))
        End With

        Return retObj

    End Function

    ''' <summary>
    ''' webdav,web-print,web-scan の設定可能ならtrue
    ''' (1)SSL bothが表示されていない場合。但し、表示とは、サーバーSSLセキュリティレベルが高であることを示す。
    ''' または　（2)WebPrintとWebServiceの両方がOFFの場合
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function chkEnableSetWebService(ByVal IsSslOn As Boolean, _
    ByVal IsWebServiceSslOn As Boolean, _
    ByVal IsWebPrintOn As Boolean, _
    ByVal IsWebScanOn As Boolean _
    ) As Boolean

        ' Packs the four switches into a 4-bit number. CInt(True) is -1, so multiplying by -1
        ' gives 1, which is shifted to bit 3 for IsSslOn, bit 2 for IsWebServiceSslOn, bit 1 for
        ' IsWebPrintOn and bit 0 for IsWebScanOn. Example: False, True, True, False gives 0 + 4 +
        ' 2 + 0 = 6.
        Dim flag As Integer = ((CInt(IsSslOn) * -1) << 3 And &HF) _
        + ((CInt(IsWebServiceSslOn) * -1) << 2 And &HF) _
        + ((CInt(IsWebPrintOn) * -1) << 1 And &HF) _
        + ((CInt(IsWebScanOn) * -1) << 0 And &HF)
        ' Returns False for 12 (IsSslOn and IsWebServiceSslOn on, print and scan off) and for 4 to
        ' 7 (IsWebServiceSslOn on with IsSslOn off, print and scan in any state). Every other
        ' combination gives True, including all off (0) and all on (15); the example value 6
        ' returns False.
        If flag = 12 Then
            Return False
        ElseIf flag > 3 And flag < 8 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' IpV6の圧縮表現を解除
    ''' </summary>
    ''' <param name="tgtAddr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function convertIPV6String(ByVal tgtAddr As String) As String
        ' Fills the gap marked by "::" with enough zero groups to reach eight groups; callers pass
        ' only text that contains "::".
        Dim add As Integer = 0
        Dim convString As String = ":"

        Dim strArray() As String = tgtAddr.Split(":")
        ' Splitting on ":" turns "::" into one empty part, so the written groups number Length -
        ' 1, and the loop runs add + 1 times to supply 8 - (Length - 1) zero groups. Example:
        ' "a:b::c" splits into 4 parts and add is 4, so five "0000:" groups are built and the
        ' result is "a:b:0000:0000:0000:0000:0000:c", eight groups.
        add = 8 - CInt(strArray.Length)
        For i As Integer = 0 To add

            convString &= "0000:"

        Next

        Return tgtAddr.Replace("::", convString)

    End Function

    ''' <summary>
    ''' セキュリティベルがHigh かUSerAuth+OpenAPIにパスワード一致をしている場合　が前提条件
    ''' </summary>
    ''' <param name="objWebDAVServer"></param>
    ''' <param name="objSecurity"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SecurityValidator(ByVal objWebDAVServer As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting, _
    ByVal objSecurity As DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CSecurity) As Boolean

        ' The rule applies only when a counter password is being written, and then only if
        ' IsSerurityLevelHigh or IsPasswordAgreement on objSecurity returns True. Otherwise the
        ' password is not inspected and the result is True.
        If objWebDAVServer.IsCounterPasswordWrite Then
            '前提条件チェック
            If objSecurity.IsSerurityLevelHigh() OrElse objSecurity.IsPasswordAgreement() Then
                Dim strPassWord As String = objWebDAVServer.CounterPassword
                If PasswordAgreementOk(strPassWord) = False Then
                    Return False
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' パスワードチェック
    ''' </summary>
    ''' <param name="_Password"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function PasswordAgreementOk(ByVal _Password As String) As Boolean
        ' Password rule: at least eight characters, and not a single character repeated
        ' throughout. Examples: "abc" fails on length, "aaaaaaaa" fails as one repeated character,
        ' and "aaaaaaab" passes.
        Dim ret As Boolean = True

        ' Nothing fails outright rather than being treated as empty.
        If _Password Is Nothing Then
            Return False
        End If

        'Length >= 8チェック
        If _Password.Length < 8 Then
            ' Returning here also guarantees that Chars(0) below has a character to read, since an
            ' empty string stops at this length test.
            ret = False
            Return ret
        End If

        '全てのパスワード文字列が同じかチェック
        Dim input_first_char As Char = _Password.Chars(0)
        ' The password is compared with a string built by repeating its first character to the
        ' same length; equal means every character is the same.
        If _Password.Equals(New String(input_first_char, _Password.Length)) Then
            ret = False
            Return ret
        End If

        Return True

    End Function

    ''' <summary>
    ''' Donauモデルかどうかチェックするための定義
    ''' </summary>
    ''' <param name="key"></param>
    ''' <returns></returns>
    Private Shared Function Sys_BSearch(ByVal key As String) As Integer
        ' Binary search over mySysOidTblIsDonau that returns the matching index or -1. The search
        ' is only correct while the table stays in ascending order under String.Compare, so new
        ' entries must be inserted in that order.
        Dim lb As Integer = 0 'bottom of area
        Dim mp As Integer 'middle of area
        Dim ub As Integer  'top of area
        Dim result As Integer

        ' The function value starts at -1, so both early exits, for Nothing and for empty keys,
        ' report not found.
        Sys_BSearch = -1

        If key Is Nothing Then
            Exit Function
        End If
        If key = "" Then
            Exit Function
        End If

        ' The search covers the whole table, from index 0 to its last index.
        ub = mySysOidTblIsDonau.Length - 1

        Do While lb <= ub
            ' With Option Strict Off the division gives a Double that is rounded to Integer, with
            ' halves going to the even number, so for lb 0 and ub 11 the first probe is 6, not 5.
            ' mp still stays between lb and ub, so the loop ends.
            mp = (ub + lb) / 2

            ' String.Compare here is the culture-sensitive comparison, and the table order must
            ' agree with it. A positive result moves the lower bound up; a negative one moves the
            ' upper bound down.
            result = String.Compare(key, mySysOidTblIsDonau(mp))
            If result = 0 Then
                'result is 0 when each string value is same 
                Sys_BSearch = mp
                Exit Function
            ElseIf result > 0 Then 'E.G. string "m" is greater than "a"
                lb = mp + 1 'if search string is greater than mp, it is changed.
            Else
                ub = mp - 1 'if search string is smaller than mp, it is changed.
            End If

        Loop
        Return -1
    End Function

    ''' <summary>
    ''' Decides from a dotted system identifier whether it belongs to the table by dropping the last
    ''' part and looking up the rest. Example: "1.3.6.1.4.1.18334.1.1.1.2.1.44.2.5" trims to
    ''' "1.3.6.1.4.1.18334.1.1.1.2.1.44.2", the table's first entry, so the result is True.
    ''' </summary>
    Private Shared Function IsDonauDevice(ByVal sSysOid As String) As Boolean

        Dim lngID As Integer
        Dim savID As String = ""
        Dim s() As String

        s = Split(sSysOid, ".")
        ' Text with fewer than three parts is reported as True without a lookup; this includes an
        ' empty string, which splits into one part.
        If s.Length < 3 Then
            '拡張SysOidの時
            IsDonauDevice = True
            Exit Function
        End If

        ' Joins parts 0 through Length - 2 with dots, rebuilding the identifier without its last
        ' part.
        For lngID = 0 To s.Length - 2 '後ろ一つをカットしてsearch
            If savID = "" Then
                savID = savID & s(lngID)
            Else
                savID = savID & "." & s(lngID)
            End If
        Next

        ' Only the found or not-found outcome matters here; the index Sys_BSearch returns is not
        ' used.
        If Sys_BSearch(savID) = -1 Then
            IsDonauDevice = False
        Else
            IsDonauDevice = True
        End If
    End Function

#End Region

End Class
End Namespace
