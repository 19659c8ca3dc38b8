Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace Define.Valid.DeviceInfoDetail
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     WebDavServer Valid Class</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Class WebDavServer
        Inherits Check.CommonCheck

        ''' --------------------------------------------------------------------------------
        ''' <summary>
        '''     Valids in process</summary>
        ''' <param name="objCheckObject">Check object</param>
        ''' <param name="objDefObject">Device information value object</param>
        ''' <returns>
        ''' True when no error was found
        ''' </returns>
        ''' <remarks>
        ''' </remarks>
        ''' <history>
        ''' </history>
        ''' --------------------------------------------------------------------------------
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.Parameter.CWebDavServerSetting, _
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CWebDavServerSetting) As Boolean
            ' The shared list is cleared, so only this call's errors count.
            Validater.ErrorLists.Clear()

            With objCheckObject
                If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.Enable) Then Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.Enable)
                ' SSL and password items are skipped while the server is disabled.
                If .IsEnable Then
                    'SSL設定チェック
                    If Not Check.CommonCheck.chkDefineItem(.Ssl, objDefObject.Ssl) Then Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.SSL)
                    If Not Check.CommonCheck.chkDefineItem(.CounterPassword, objDefObject.CounterPassword) Then Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPassword)

                    '現在のパスワードのチェック
                    If .IsInitialPasswordCheck = False Then
                        ' The current password is checked against the same allowed-value rule as
                        ' the new one. The re-input below is checked against it too. This check is
                        ' skipped when IsInitialPasswordCheck is set.
                        If Not Check.CommonCheck.chkDefineItem(.CurrentCounterPassword, objDefObject.CounterPassword) Then Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.CurrentCounterPassword)
                    End If

                    '再入力のパスワードのチェック
                    If Not Check.CommonCheck.chkDefineItem(.ReinputPass, objDefObject.CounterPassword) Then Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPasswordRe)

                    '新しいパスワード、再入力のパスワードが違う場合
                    If Not String.Equals(.CounterPassword, .ReinputPass) Then
                        ' String.Equals is an ordinal, case-sensitive comparison, and
                        ' either value may be Nothing. A mismatch sets ErrorStatus and
                        ' records the error against the new password, not against the re-input
                        ' field.
                        Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.CheckPassword
                        Check.CommonCheck.setErrorItem(Constant.Fixed.WEBDAVSERVER.CounterPassword)
                    End If
                End If
            End With

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
