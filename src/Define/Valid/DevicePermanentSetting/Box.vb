' Checks the three USB-related items of a Box permanent setting against a definition object,
' flagging each failing item through shared Validater state.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define

Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' Summary of Box.
    ''' </summary>
    Public Class Box
        Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck

        Public Shared Function Valid(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CBox, ByVal objDefObject As Define.Objects.DevicePermanentSetting.CBox) As Boolean
            ' Clearing the shared ErrorLists first keeps errors from an earlier validation from
            ' turning this result false.
            Validater.ErrorLists.Clear()
            With objCheckObject
                ' CUsbListクラス
                With .UsbList

                    ' Each check runs regardless of earlier failures, so every failing USB item is
                    ' flagged in one pass.
                    If Not (chkDefineItem(.ScanToUsb, objDefObject.UsbList.ScanToUsb)) Then
                        setErrorItem(Constant.Fixed.BOX.BoxScanToUsb)
                    End If

                    If Not (chkDefineItem(.UsbToBox, objDefObject.UsbList.UsbToBox)) Then
                        setErrorItem(Constant.Fixed.BOX.UsbToBox)
                    End If

                    If Not (chkDefineItem(.UsbPrint, objDefObject.UsbList.UsbPrint)) Then
                        setErrorItem(Constant.Fixed.BOX.UsbPrint)
                    End If

                End With
            End With

            ' The result is true only when ErrorLists is still empty after all three checks.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
