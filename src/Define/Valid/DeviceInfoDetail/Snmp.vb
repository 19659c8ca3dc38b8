' Checks an SNMP settings object against a matching definition object, field by field, and reports
' whether every check passed. Each scalar setting, each Read community entry and each SNMPv3 user
' entry is handed, with its definition, to the inherited chkDefineItem, and each failure goes to
' setErrorItem with a key from Constant.Fixed.SNMP. The shared Validater state carries the
' outcome: ErrorLists is cleared first, ErrorArrayPoint is set to the list row before a row error
' is recorded, and the verdict is read from ErrorLists.Count at the end. Which password fields are
' checked depends on each user's access type and on the Read or Write security level set at the
' top level.
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' Holds only the shared Valids routine; chkDefineItem and setErrorItem, used for every check,
    ''' are inherited from CommonCheck.
    ''' </summary>
    Public Class Snmp
        Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' 装置情報 Snmp情報 設定値チェック
        ''' </summary>
        ''' <returns>
        ''' true  : 正常な値が入力されている
        ''' false : 正常な値が入力されていない
        ''' </returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(ByVal objCheckObject As CSnmp, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Objects.DeviceInfoDetail.CSnmp) As Boolean

            ' One counter serves both the community loop and the user loop. Validater.ErrorLists
            ' is shared state and is cleared before any check, so errors left by an earlier call
            ' cannot make this call return False.
            Dim i As Integer

            'エラーリスト初期化
            Validater.ErrorLists.Clear()

            ' In this block a leading dot refers to the checked object, and the definition object
            ' is always named in full. The nested With blocks below rebind the dot to a list
            ' entry, which is why objCheckObject is spelled out inside them.
            With objCheckObject

                'Snmp
                If Not chkDefineItem(.Enable, objDefObject.Enable) Then
                    setErrorItem(Constant.Fixed.SNMP.Enable)
                End If

                ' Only the three protocol flags are gated by IsEnable. The port, the community
                ' list and all SNMPv3 settings below are checked even when SNMP is disabled.
                If .IsEnable Then

                    'SNMPv1/v2 Read/Write プロトコル 使用	最大文字数:1
                    If Not chkDefineItem(.EnableSnmpV1V2, objDefObject.EnableSnmpV1V2) Then
                        setErrorItem(Constant.Fixed.SNMP.EnableSnmpV1V2)
                    End If

                    'SNMPv3 プロトコル 使用	最大文字数:1
                    If Not chkDefineItem(.EnableSnmpV3, objDefObject.EnableSnmpV3) Then
                        setErrorItem(Constant.Fixed.SNMP.EnableSnmpV3)
                    End If

                    'SNMPv1 プロトコルを使用する	最大文字数:1
                    If Not chkDefineItem(.EnableSnmpV1, objDefObject.EnableSnmpV1) Then
                        setErrorItem(Constant.Fixed.SNMP.EnableSnmpV1)
                    End If

                End If

                'UDP ポート番号	数値 1～65535 の値のみ入力可		最大文字数:65535
                If Not chkDefineItem(.UdpPortNo, objDefObject.UdpPortNo) Then
                    ' No numeric range test is made here; whatever limit applies to the port comes
                    ' through chkDefineItem and the UdpPortNo definition.
                    setErrorItem(Constant.Fixed.SNMP.UdpPortNo)
                End If


                'SNMPv1/v2 Write コミュニティー アクセス権限 の変更許可	最大文字数:1
                If Not chkDefineItem(.WriteCommunityPermission, objDefObject.WriteCommunityPermission) Then
                    ' Besides being checked as a field, IsWriteCommunityPermission later decides
                    ' whether a ReadWrite community's name is checked.
                    setErrorItem(Constant.Fixed.SNMP.WriteCommunityPermission)
                End If

                'Readコミュニティー情報リスト 20	最大文字数:配列数1,文字数4
                If IsNothing(.CommunityList) Then
                    ' A missing list is validated as a count of "0", the same text an empty list
                    ' yields, so Nothing and an empty list are judged alike against ArraySize.
                    If Not chkDefineItem("0", objDefObject.CommunityList.ArraySize) Then
                        setErrorItem(Constant.Fixed.SNMP.CommunityList_ArraySize)
                    End If
                Else
                    ' The entry count is compared as text against ArraySize; three entries, for
                    ' example, send "3". When this check fails, the Else branch is skipped, so
                    ' only the size error is reported and no entry is examined.
                    If Not chkDefineItem(.CommunityList.Count.ToString, objDefObject.CommunityList.ArraySize) Then
                        setErrorItem(Constant.Fixed.SNMP.CommunityList_ArraySize)
                    Else
                        For i = 0 To .CommunityList.Count - 1
                            ' Within this With, a leading dot means the community entry at
                            ' position i.
                            With .CommunityList.Item(i)
                                'Index	数値 0～19	最大文字数:20
                                If Not chkDefineItem(.Index, objDefObject.CommunityList.Community.Index) Then
                                    ' ErrorArrayPoint is set before setErrorItem so the recorded
                                    ' error can be tied to row i; every row-level error below
                                    ' keeps this order.
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.SNMP.CommunityList_Community_Index)
                                End If
                                '名前	0～15 文字以内 ※最大文字数にスペースは含まれません	最大文字数:15
                                'アクセス権限	ReadOnly / ReadWrite / Disable	最大文字数:9
                                If .AccessRight = "ReadOnly" OrElse (.AccessRight = "ReadWrite" AndAlso objCheckObject.IsWriteCommunityPermission) Then
                                    ' The name is checked only for a ReadOnly community, or a
                                    ' ReadWrite one while write permission is on. A Disable entry,
                                    ' or AccessRight "ReadWrite" with IsWriteCommunityPermission
                                    ' False, skips straight to the AccessRight check.
                                    If Not chkDefineItem(.CommunityName, objDefObject.CommunityList.Community.CommunityName) Then
                                        Validater.ErrorArrayPoint = i
                                        setErrorItem(Constant.Fixed.SNMP.CommunityList_Community_CommunityName)
                                    End If
                                End If
                                ' AccessRight is checked for every entry, whatever value it holds,
                                ' after the name check, so one row can produce both errors.
                                If Not chkDefineItem(.AccessRight, objDefObject.CommunityList.Community.AccessRight) Then
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.SNMP.CommunityList_Community_AccessRight)
                                End If
                            End With
                        Next

                    End If
                End If

                'SNMPv3 の検出ユーザー を使用する	最大文字数:1
                If Not chkDefineItem(.EnableDiscoveryUser, objDefObject.EnableDiscoveryUser) Then
                    ' Besides being checked as a field, IsEnableDiscoveryUser later decides
                    ' whether a Discovery user's name is checked.
                    setErrorItem(Constant.Fixed.SNMP.EnableDiscoveryUser)
                End If

                'SNMPv3 Read ユーザー セキュリティレベル の変更許可	最大文字数:42
                If Not chkDefineItem(.ReadUserSecurityLevel, objDefObject.ReadUserSecurityLevel) Then
                    ' The Read and Write security levels are checked as fields here and reused
                    ' below to choose which password fields each ReadOnly or ReadWrite user must
                    ' pass.
                    setErrorItem(Constant.Fixed.SNMP.ReadUserSecurityLevel)
                End If
                'SNMPv3 Write ユーザー セキュリティレベル の変更許可	最大文字数:42
                If Not chkDefineItem(.WriteUserSecurityLevel, objDefObject.WriteUserSecurityLevel) Then
                    setErrorItem(Constant.Fixed.SNMP.WriteUserSecurityLevel)
                End If
                'SNMPv3 認証方式 の変更許可	最大文字数:13
                If Not chkDefineItem(.Snmpv3AuthType, objDefObject.Snmpv3AuthType) Then
                    setErrorItem(Constant.Fixed.SNMP.Snmpv3AuthType)
                End If
                'SNMPv3  暗号化アルゴリズム の変更許可	最大文字数:13
                If Not chkDefineItem(.Snmpv3Encryption, objDefObject.Snmpv3Encryption) Then
                    setErrorItem(Constant.Fixed.SNMP.Snmpv3Encryption)
                End If

                'SNMPv3  コンテキスト名
                If Not chkDefineItem(.ContextName, objDefObject.ContextName) Then
                    setErrorItem(Constant.Fixed.SNMP.ContextName)
                End If

                'SNMPv3 ユーザー情報リスト	10
                If IsNothing(.UserList) Then
                    ' As with communities, Nothing is judged as a count of "0", exactly like an
                    ' empty user list.
                    If Not chkDefineItem("0", objDefObject.UserList.ArraySize) Then
                        setErrorItem(Constant.Fixed.SNMP.UserList_ArraySize)
                    End If
                Else
                    ' A size failure here also suppresses every per-user check; ten users, for
                    ' example, send "10" to be judged against ArraySize.
                    If Not chkDefineItem(.UserList.Count.ToString, objDefObject.UserList.ArraySize) Then
                        setErrorItem(Constant.Fixed.SNMP.UserList_ArraySize)
                    Else
                        For i = 0 To .UserList.Count - 1

                            With .UserList.Item(i)
                                '種類	Discovery / ReadOnly / ReadWrite	最大文字数:9
                                Select Case .AccessType
                                    ' A Discovery user has only its name checked, and only while
                                    ' the discovery user is enabled; none of its passwords are
                                    ' checked.
                                    Case "Discovery"
                                        '名前	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                        If objCheckObject.IsEnableDiscoveryUser Then
                                            If Not chkDefineItem(.UserName, objDefObject.UserList.User.UserName) Then
                                                Validater.ErrorArrayPoint = i
                                                setErrorItem(Constant.Fixed.SNMP.UserList_User_UserName)
                                            End If
                                        End If

                                    ' A ReadOnly user always has its name checked; its password
                                    ' checks depend on both its own enable flags and
                                    ' ReadUserSecurityLevel.
                                    Case "ReadOnly"

                                        '名前	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                        If Not chkDefineItem(.UserName, objDefObject.UserList.User.UserName) Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Constant.Fixed.SNMP.UserList_User_UserName)
                                        End If

                                        '認証パスワードを使用	最大文字数:1
                                        If .IsEnableAuthPassword Then
                                            '認証パスワードは AuthPassword/AuthPrivPassword の場合に指定(*._SecurityLevel_On_OffTime_On_300sec)
                                            Select Case objCheckObject.ReadUserSecurityLevel
                                                ' The auth password is checked only when the user
                                                ' enables it and ReadUserSecurityLevel is
                                                ' AuthPassword or AuthPrivPassword; any other level
                                                ' skips it even if enabled.
                                                Case "AuthPassword", "AuthPrivPassword"
                                                    '認証パスワード	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                                    '新規入力の際にパスワードのマスクを外す処置が必要
                                                    '既存の場合はパスワードをマスク表示とし、編集の際にパスワードマスク解除後の Old 入力された場合にパスワードを検査
                                                    If Not chkDefineItem(.AuthPassword, objDefObject.UserList.User.AuthPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_AuthPassword)
                                                    End If

                                            End Select
                                        End If

                                        'セキュリティレベル AuthPrivPassword の場合は暗号化パスワードを検査
                                        If .IsEnablePrivacyPassword Then
                                            Select Case objCheckObject.ReadUserSecurityLevel
                                                ' The privacy password needs the stricter
                                                ' AuthPrivPassword level, so at AuthPassword an
                                                ' enabled privacy password goes unchecked. For
                                                ' ReadOnly users no current or retyped value is
                                                ' checked.
                                                Case "AuthPrivPassword"
                                                    '暗号化パスワード	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                                    '新規入力の際にパスワードのマスクを外す処置が必要
                                                    '既存の場合はパスワードをマスク表示とし、編集の際にパスワードマスク解除後の Old 入力された場合にパスワードを検査
                                                    If Not chkDefineItem(.PrivacyPassword, objDefObject.UserList.User.PrivacyPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_PrivacyPassword)
                                                    End If

                                            End Select
                                        End If

                                    ' A ReadWrite user follows the same pattern but against
                                    ' WriteUserSecurityLevel, and its current and retyped
                                    ' passwords are checked too.
                                    Case "ReadWrite"
                                        '名前	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                        If Not chkDefineItem(.UserName, objDefObject.UserList.User.UserName) Then
                                            Validater.ErrorArrayPoint = i
                                            setErrorItem(Constant.Fixed.SNMP.UserList_User_UserName)
                                        End If

                                        '認証パスワードを使用	最大文字数:1
                                        If .IsEnableAuthPassword Then
                                            '認証パスワードは AuthPassword/AuthPrivPassword の場合に指定(*._SecurityLevel_On_OffTime_On_300sec)
                                            Select Case objCheckObject.WriteUserSecurityLevel
                                                Case "AuthPassword", "AuthPrivPassword"
                                                    '新規入力の際に Password が２つあるので両方検査し比較する処置が必要
                                                    '認証パスワード	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                                    '新規入力の際にパスワードのマスクを外す処置が必要
                                                    '既存の場合はパスワードをマスク表示とし、編集の際にパスワードマスク解除後の New,Old,Re-type (︙)の場合に検査
                                                    If Not chkDefineItem(.AuthPassword, objDefObject.UserList.User.AuthPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_AuthPassword)
                                                    End If
                                                    ' The current and retyped values are validated
                                                    ' against the same AuthPassword definition as the
                                                    ' new value, but each failure is recorded under its
                                                    ' own key (Old, Re) so they can be told apart.
                                                    If Not chkDefineItem(.CurrentAuthPassword, objDefObject.UserList.User.AuthPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_AuthPasswordOld)
                                                    End If
                                                    If Not chkDefineItem(.AuthPasswordRe, objDefObject.UserList.User.AuthPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_AuthPasswordRe)
                                                    End If
                                                    ' After the format checks, the new and retyped
                                                    ' values must match exactly by String.Equals. For
                                                    ' example, "abc" against "abd" sets ErrorStatus to
                                                    ' CheckPassword and records a further error under
                                                    ' the AuthPassword key, in addition to any format
                                                    ' error already recorded there. AuthPassword must
                                                    ' not be Nothing at this point, since Equals is
                                                    ' called on it.
                                                    If Not .AuthPassword.Equals(.AuthPasswordRe) Then
                                                        Validater.ErrorArrayPoint = i
                                                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.CheckPassword
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_AuthPassword)
                                                    End If

                                            End Select
                                        End If

                                        'セキュリティレベル AuthPrivPassword の場合は暗号化パスワードを検査
                                        If .IsEnablePrivacyPassword Then
                                            Select Case objCheckObject.WriteUserSecurityLevel
                                                ' Privacy fields are checked only at
                                                ' AuthPrivPassword; new, current and retyped values
                                                ' each get a format check, then new and retyped must
                                                ' match.
                                                Case "AuthPrivPassword"
                                                    '新規入力の際に Password が２つあるので両方検査し比較する処置が必要
                                                    '暗号化パスワード	0～12 文字以内 ※最大文字数にスペースは含まれません	最大文字数:12
                                                    '新規入力の際にパスワードのマスクを外す処置が必要
                                                    '既存の場合はパスワードをマスク表示とし、編集の際にパスワードマスク解除後の New,Old,Re-type (︙)の場合に検査
                                                    If Not chkDefineItem(.PrivacyPassword, objDefObject.UserList.User.PrivacyPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_PrivacyPassword)
                                                    End If
                                                    If Not chkDefineItem(.CurrentPrivacyPassword, objDefObject.UserList.User.PrivacyPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_PrivacyPasswordOld)
                                                    End If
                                                    If Not chkDefineItem(.PrivacyPasswordRe, objDefObject.UserList.User.PrivacyPassword) Then
                                                        Validater.ErrorArrayPoint = i
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_PrivacyPasswordRe)
                                                    End If

                                                    ' A mismatch is recorded under the PrivacyPassword
                                                    ' key with ErrorStatus CheckPassword.
                                                    ' PrivacyPassword must not be Nothing here, because
                                                    ' Equals is called on it.
                                                    If Not .PrivacyPassword.Equals(.PrivacyPasswordRe) Then
                                                        Validater.ErrorArrayPoint = i
                                                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.CheckPassword
                                                        setErrorItem(Constant.Fixed.SNMP.UserList_User_PrivacyPassword)
                                                    End If

                                            End Select
                                        End If
                                End Select

                                '種類	Discovery / ReadOnly / ReadWrite	最大文字数:9
                                If Not chkDefineItem(.AccessType, objDefObject.UserList.User.AccessType) Then
                                    ' The access type is checked for every user, after the
                                    ' type-specific checks; a value matching none of the three
                                    ' cases skips all name and password checks and can fail only
                                    ' here.
                                    Validater.ErrorArrayPoint = i
                                    setErrorItem(Constant.Fixed.SNMP.UserList_User_AccessType)
                                End If

                            End With
                        Next
                    End If

                End If
            End With

            'エラー判定
            If Validater.ErrorLists.Count > 0 Then
                ' The verdict comes only from the shared error list, so anything recorded there
                ' during the checks above makes the result False.
                Return False
            Else
                Return True
            End If

        End Function

    End Class
End Namespace
