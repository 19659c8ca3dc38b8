' Validates the power permanent settings against their definition object, covering the low-power,
' sleep-mode and save-power-key fields. Each field and its definition entry go through
' chkDefineItem, and a mismatch calls setErrorItem with the matching POWER constant. The outcome
' is taken from ErrorLists, which is emptied at the start, so True means no check in this call
' recorded an error.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Namespace Define.Valid.DevicePermanentSetting
    Public Class Power : Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CPower, _
                                      ByVal objDefObject As Define.Objects.DevicePermanentSetting.CPower) As Boolean

            ' Cleared before any check so that entries from an earlier validation cannot make this
            ' call return False.
            ErrorLists.Clear()

            With objCheckObject
                '=============================================================================
                'LowPower
                '=============================================================================
                With .LowPower
                    If chkDefineItem(.Value, objDefObject.LowPower.Value) = False Then
                        ' POWER is reached through its full Define.Constant.Fixed path because
                        ' this file does not import that namespace.
                        setErrorItem(Define.Constant.Fixed.POWER.LowPower_Value)
                    End If
                End With
                '=============================================================================
                'SleepMode
                '=============================================================================
                With .SleepMode
                    ' Enable and Value are checked independently, so a failing Enable still lets
                    ' the Value check run and record its own error.
                    If chkDefineItem(.Enable, objDefObject.SleepMode.Enable) = False Then
                        setErrorItem(Define.Constant.Fixed.POWER.SleepMode_Enable)
                    End If
                    If chkDefineItem(.Value, objDefObject.SleepMode.Value) = False Then
                        setErrorItem(Define.Constant.Fixed.POWER.SleepMode_Value)
                    End If
                End With
                '=============================================================================
                'SavePowerKey
                '=============================================================================
                If chkDefineItem(.SavePowerKey, objDefObject.SavePowerKey) = False Then
                    setErrorItem(Define.Constant.Fixed.POWER.SavePowerKey)
                End If
            End With

            ' All fields are checked before this point, so a False result may stand for several
            ' recorded errors at once.
            If ErrorLists.Count > 0 Then Return False

            Return True
        End Function
    End Class
End Namespace
