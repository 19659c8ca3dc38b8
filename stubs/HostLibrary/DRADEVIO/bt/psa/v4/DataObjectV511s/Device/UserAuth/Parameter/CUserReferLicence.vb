' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserReferLicence.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CUserReferLicence</summary>
   <Serializable()>
   Public Class CUserReferLicence

      Public Property ReferGroupSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence.CReferGroupSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence.CReferGroupSetting()
      Public Property ReferLevelSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence.CReferLevelSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferLicence.CReferLevelSetting()

      ''' <summary>‹CUserReferLicence.ReferGroupSetting›</summary>
      <Serializable()>
      Public Class CReferGroupSetting

         Public Property EnableReferGroup As String = ""
         Public Property IsEnableReferGroup() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableReferGroup)
            End Get
            Set(ByVal value As Boolean)
               EnableReferGroup = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property ReferGroupList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferGroupCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserReferGroupCollection()
      End Class

      ''' <summary>‹CUserReferLicence.ReferLevelSetting›</summary>
      <Serializable()>
      Public Class CReferLevelSetting

         Public Property EnableReferLevel As String = ""
         Public Property IsEnableReferLevel() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableReferLevel)
            End Get
            Set(ByVal value As Boolean)
               EnableReferLevel = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property ReferLevel As String = ""
      End Class
   End Class

End Namespace
