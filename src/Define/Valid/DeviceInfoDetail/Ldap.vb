Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail
    ''' <summary>
    ''' LDAP有効チェッククラス
    ''' </summary>
    Public Class Ldap
        Inherits CommonCheck

        ''' <summary>
        ''' 指定されたLDAPオブジェクトに設定された値が定義に適合するかをチェックします。
        ''' </summary>
        ''' <param name="objCheckObject">LDAPオブジェクト「Device.AdminSetting.Network.CLdap」</param>
        ''' <param name="objDefObject">LDAP定義</param>
        ''' <returns>適合すればTrue。そうでなければFalse</returns>
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CLdap, ByVal objDefObject As Objects.DeviceInfoDetail.CLdap) As Boolean

            '初期化
            Validater.ErrorLists.Clear()

            ' Every check below runs whatever the earlier results were, so one call records all
            ' mismatching items instead of stopping at the first one. The error list was emptied
            ' just above, so it holds only this call's results.
            With objCheckObject
                '有効
                If chkDefineItem(.IsEnable.ToString, objDefObject.Enable) = False Then
                    ' IsEnable is compared as its Boolean text, so the definition is checked
                    ' against "True" or "False".
                    setErrorItem(Constant.Fixed.LDAP.Enable)
                End If
                '既定のサーバー
                If chkDefineItem(.DefaultServer, objDefObject.DefaultServer) = False Then
                    setErrorItem(Constant.Fixed.LDAP.DefaultServer)
                End If

                'サーバー一覧（サーバーごとに同じ定義で検査する）
                If chkDefineItem(.ServerList.Count.ToString, objDefObject.ServerList.ArraySize) = False Then
                    ' The per-server checks run only when the server count matches the
                    ' definition's ArraySize. On a mismatch only this one error is recorded and no
                    ' server is inspected. With a matching count of zero, the loop below runs no
                    ' times.
                    setErrorItem(Constant.Fixed.LDAP.ServerList_ArraySize)
                Else
                    ' All entries share one server definition, so every server in the list is held
                    ' to the same rules. For example, with three servers, each of the three is
                    ' checked against this one definition.
                    Dim objDefServer As Objects.DeviceInfoDetail.Parameter.Ldap.CServer = objDefObject.ServerList.Server
                    For i As Integer = 0 To .ServerList.Count - 1
                        Dim objCheck As DataObjectV511s.Device.AdminSetting.Network.Parameter.CLdapServer = .ServerList(i)
                        ' ErrorArrayPoint is set to the current index before this server's checks,
                        ' so any setErrorItem call in this pass runs while it holds that server's
                        ' position. It is not reset after the loop and keeps the last index.
                        Validater.ErrorArrayPoint = i
                        If chkDefineItem(objCheck.ServerName, objDefServer.ServerName) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_ServerName)
                        End If
                        If chkDefineItem(objCheck.ServerAddress, objDefServer.ServerAddress) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_ServerAddress)
                        End If
                        ' IsSslOn is compared as its Boolean text, like IsEnable above.
                        If chkDefineItem(objCheck.IsSslOn.ToString, objDefServer.SslOn) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_SslOn)
                        End If
                        If chkDefineItem(objCheck.PortNo, objDefServer.PortNo) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_PortNo)
                        End If
                        ' PortNo and SslPortNo are both checked for every server, whatever the SSL
                        ' setting is.
                        If chkDefineItem(objCheck.SslPortNo, objDefServer.SslPortNo) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_SslPortNo)
                        End If
                        If chkDefineItem(objCheck.AuthenticationMethod, objDefServer.AuthenticationMethod) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_AuthenticationMethod)
                        End If
                        If chkDefineItem(objCheck.ServerAuthenticationMethod, objDefServer.ServerAuthenticationMethod) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_ServerAuthenticationMethod)
                        End If
                        If chkDefineItem(objCheck.Referral, objDefServer.Referral) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_Referral)
                        End If
                        If chkDefineItem(objCheck.LdapSearch, objDefServer.LdapSearch) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_LdapSearch)
                        End If
                        If chkDefineItem(objCheck.TimeOut, objDefServer.TimeOut) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_TimeOut)
                        End If
                        If chkDefineItem(objCheck.SearchBase, objDefServer.SearchBase) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_SearchBase)
                        End If
                        If chkDefineItem(objCheck.MaxResult, objDefServer.MaxResult) = False Then
                            setErrorItem(Constant.Fixed.LDAP.ServerList_Server_MaxResult)
                        End If
                    Next
                End If
            End With

            'エラーリストの有無でTrueかFalseを返す
            If Validater.ErrorLists.Count > 0 Then
                ' A single recorded mismatch, from a top-level item or from any one server, makes
                ' the whole result False.
                Return False
            Else
                Return True
            End If
        End Function

    End Class
End Namespace
