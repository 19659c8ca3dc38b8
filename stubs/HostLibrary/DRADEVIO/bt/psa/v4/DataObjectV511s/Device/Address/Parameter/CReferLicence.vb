' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CReferLicence.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CReferLicence
      Inherits CDataObject

      Public Property ReferGroupNo As String = ""
      Public Property ReferPossibleLevel As String = ""
      Public Property UseReferLicence As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CReferLicence
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>Clears the reference licence back to the state of a new object.</summary>
      Public Sub SetDefault()
         Dim objNew As New CReferLicence()
         ReferGroupNo = objNew.ReferGroupNo
         ReferPossibleLevel = objNew.ReferPossibleLevel
         UseReferLicence = objNew.UseReferLicence
      End Sub
   End Class

End Namespace
