' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSecurity.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CSecurity</summary>
   <Serializable()>
   Public Class CSecurity

      Public Function IsPasswordAgreement() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsSerurityLevelHigh() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsSslCertificate As Boolean
      Public Property SecurityLevel As String = ""
   End Class

End Namespace
