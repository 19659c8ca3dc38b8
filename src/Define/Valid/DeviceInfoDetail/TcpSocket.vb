' Checks a device's TCP socket network settings against a definition object and returns True only
' when no field fails. Each failing field's constant is recorded through setErrorItem into the
' shared Validater.ErrorLists, and the return value is read back from that list. Enable is always
' checked. The port, SSL/TLS and ASCII-mode fields are checked only when the socket is enabled,
' and each sub-port is checked only when its own switch is on.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace Define.Valid.DeviceInfoDetail

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     TcpSocket Valid Class</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Public Class TcpSocket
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
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Network.CTcpSocket, _
                                      ByVal objDefObject As Objects.DeviceInfoDetail.CTcpSocket, _
                                      ByVal objDeviceInfo As DataObjectV511s.CDevice) As Boolean
            ' ErrorLists is shared across validators, so clearing it first keeps errors left by an
            ' earlier Valids call from making this call return False.
            Validater.ErrorLists.Clear()

            With objCheckObject
                If Not Check.CommonCheck.chkDefineItem(.Enable, objDefObject.Enable) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.Enable)
                ' When IsEnable is False, the remaining fields are skipped, so an
                ' out-of-definition PortNo on a disabled socket still yields True.
                If .IsEnable Then
                    If Not Check.CommonCheck.chkDefineItem(.PortNo, objDefObject.PortNo) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.PortNo)
                    If Not Check.CommonCheck.chkDefineItem(.UserSslTsl, objDefObject.UserSslTsl) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.UserSslTsl)
                    ' AndAlso short-circuits, so SslPortNo is compared only when IsUserSslTsl is
                    ' True; the same pattern gates AsciiModePortNo below.
                    If .IsUserSslTsl AndAlso Not Check.CommonCheck.chkDefineItem(.SslPortNo, objDefObject.SslPortNo) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.SslPortNo)
                    If Not Check.CommonCheck.chkDefineItem(.AsciiMode, objDefObject.AsciiMode) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.AsciiMode)
                    If .IsAsciiMode AndAlso Not Check.CommonCheck.chkDefineItem(.AsciiModePortNo, objDefObject.AsciiModePortNo) Then Check.CommonCheck.setErrorItem(Constant.Fixed.TCP_SOCKET.AsciiModePortNo)
                End If
            End With

            ' The result comes only from the list count, so any item recorded by the calls above
            ' makes this return False.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
