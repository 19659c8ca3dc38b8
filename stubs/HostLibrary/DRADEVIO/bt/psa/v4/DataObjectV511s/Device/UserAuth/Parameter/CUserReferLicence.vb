' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserReferLicence.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CUserReferLicence
      Inherits CDataObject

      Public Property ReferGroupSetting As New CReferGroupSetting()
      Public Property ReferLevelSetting As New CReferLevelSetting()

      ''' <summary>The ReferGroupSetting part of CUserReferLicence.</summary>
      <Serializable()>
      Public Class CReferGroupSetting
         Inherits CDataObject

         Public Property EnableReferGroup As String = Boolean.FalseString
         Public Property ReferGroupList As New Device.UserAuth.Parameter.CUserReferGroupCollection()

         Public Property IsEnableReferGroup() As Boolean
            Get
               Return CDataModelCopy.IsOn(EnableReferGroup)
            End Get
            Set(ByVal value As Boolean)
               EnableReferGroup = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The ReferLevelSetting part of CUserReferLicence.</summary>
      <Serializable()>
      Public Class CReferLevelSetting
         Inherits CDataObject

         Public Property EnableReferLevel As String = Boolean.FalseString
         Public Property ReferLevel As String = "0"

         Public Property IsEnableReferLevel() As Boolean
            Get
               Return CDataModelCopy.IsOn(EnableReferLevel)
            End Get
            Set(ByVal value As Boolean)
               EnableReferLevel = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class
   End Class

End Namespace
