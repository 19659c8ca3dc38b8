' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Template.CAuthSettingTemplate.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

   ''' <summary>
   ''' An authentication setting template. System templates come with the host.
   ''' </summary>
   <Serializable()> _
   Public Class CAuthSettingTemplate

      Public Property IsSystemTemplate As Boolean
      Public Property Template As New DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CAuthSetting

   End Class

End Namespace
