' Checks Admin permanent settings against a definition object field by field, flagging failures
' through shared Validater state; the name also gets a byte-length limit.
Option Explicit On
Option Strict On
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' AdminのValidation項目.
    ''' </summary>
    Public Class Admin
        Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck

        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CAdmin, ByVal objDefObject As Define.Objects.DevicePermanentSetting.CAdmin) As Boolean
            ' ErrorLists is shared, so it is emptied first and the result reflects only this call.
            Validater.ErrorLists.Clear()
            With objCheckObject
                If Not (chkDefineItem(.Name, objDefObject.Name)) Then
                    setErrorItem(Constant.Fixed.ADMIN.Name)
                Else
                    ' Both an empty string and Nothing compare equal to "", so either one skips
                    ' the length check.
                    If .Name <> "" Then
                        Dim _bytedata() As Byte
                        _bytedata = System.Text.Encoding.UTF8.GetBytes(.Name)
                        ' The upper bound is the byte count minus one, so at most 30 UTF-8 bytes
                        ' pass: ten 3-byte characters give bound 29 and pass, while eleven give 33
                        ' bytes and fail.
                        If _bytedata.GetUpperBound(0) >= 30 Then
                            Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.MaxLength
                            ' Admin名
                            setErrorItem(Constant.Fixed.ADMIN.Name)
                        End If
                    End If
                End If

                If Not (chkDefineItem(.InternalTelephone, objDefObject.InternalTelephone)) Then
                    setErrorItem(Constant.Fixed.ADMIN.InternalTelephone)
                End If

                If Not (chkDefineItem(.Address, objDefObject.Address)) Then
                    setErrorItem(Constant.Fixed.ADMIN.Address)
                End If

            End With

            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
