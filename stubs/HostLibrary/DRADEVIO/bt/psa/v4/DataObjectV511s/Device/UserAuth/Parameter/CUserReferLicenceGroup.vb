' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserReferLicenceGroup.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CUserReferLicenceGroup
      Inherits CDataObject

      Public Property ReferGroupNo As String = ""
      Public Property Enable As String = Boolean.FalseString

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
