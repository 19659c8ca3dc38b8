' Checks a network fax permanent-settings object against its definition object, one field at a
' time, and reports whether every field passed. Each field goes to chkDefineItem together with its
' matching definition entry. Each failure calls setErrorItem with the NETWORK_FAX constant for
' that field. ErrorLists is emptied first, and the result is True only if it is still empty after
' every check has run.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed
Namespace Define.Valid.DevicePermanentSetting
    Public Class NetworkFax : Inherits DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Valid.Check.CommonCheck
        Public Shared Function Valids(ByVal objCheckObject As DataObjectV511s.Device.AdminSetting.Permanent.CNetworkFaxPermanentInf, _
                                      ByVal objDefObject As Define.Objects.DevicePermanentSetting.CNetworkFax) As Boolean
            ' ErrorLists outlives this call, so it is cleared first; otherwise entries left from
            ' an earlier check would make this call return False.
            ErrorLists.Clear()

            With objCheckObject
                '=============================================================================
                'REPORTÀ
                '=============================================================================
                With .Report
                    ' A failing check does not stop the run: every later field is still checked,
                    ' so one call can record several errors.
                    If chkDefineItem(.NetworkFaxError, objDefObject.Report.NetworkFaxError) = False Then
                        setErrorItem(NETWORK_FAX.Report_NetworkFaxError)
                    End If

                End With
                '=============================================================================
                'ƒlƒbƒgƒ[ƒNFAXÀÝA
                '=============================================================================
                With .NetworkFaxSetting
                    ' The check object's TypeInfo is paired with the definition's Type, and the
                    ' SIP adapter fields below with IpAddress and PortNo; the names differ between
                    ' the two object models.
                    If chkDefineItem(.TypeInfo, objDefObject.NetworkFaxSetting.Type) = False Then
                        setErrorItem(NETWORK_FAX.NetworkFaxSetting_Type)
                    End If

                    With .SipFax
                        If chkDefineItem(.AdapterIPAddress, objDefObject.NetworkFaxSetting.SipFax.IpAddress) = False Then
                            setErrorItem(NETWORK_FAX.NetworkFaxSetting_SipFax_IpAddress)
                        End If

                        If chkDefineItem(.AdapterPortNo, objDefObject.NetworkFaxSetting.SipFax.PortNo) = False Then
                            setErrorItem(NETWORK_FAX.NetworkFaxSetting_SipFax_PortNo)
                        End If

                    End With

                    If chkDefineItem(.CompressMono, objDefObject.NetworkFaxSetting.CompressMono) = False Then
                        setErrorItem(NETWORK_FAX.NetworkFaxSetting_CompressMono)
                    End If

                End With
            End With

            ' Failure is read only from ErrorLists, not from the chkDefineItem results directly.
            If ErrorLists.Count > 0 Then Return False

            Return True
        End Function
    End Class
End Namespace
