' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicence.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CReferLicence</summary>
   <Serializable()>
   Public Class CReferLicence

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CReferLicence
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property ReferGroupNo As String = ""
      Public Property ReferPossibleLevel As String = ""
      Public Sub SetDefault()
         Throw New NotImplementedException()
      End Sub

      Public Property UseReferLicence As String = ""
   End Class

End Namespace
