' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSecurity.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CSecurity
      Inherits CDataObject

      Public Property IsSslCertificate As Boolean
      Public Property SecurityLevel As String = ""

      ''' <summary>On when the device requires passwords to agree with its password rules.</summary>
      Public Property PasswordAgreement As String = ""

      Public Function IsPasswordAgreement() As Boolean
         Return CDataModelCopy.IsOn(PasswordAgreement)
      End Function

      Public Function IsSerurityLevelHigh() As Boolean
         Return String.Equals(SecurityLevel, "High", StringComparison.OrdinalIgnoreCase)
      End Function
   End Class

End Namespace
