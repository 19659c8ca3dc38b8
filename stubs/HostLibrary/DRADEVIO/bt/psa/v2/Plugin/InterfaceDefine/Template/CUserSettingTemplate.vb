' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Template.CUserSettingTemplate.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

   ''' <summary>
   ''' A named user template.
   ''' </summary>
   <Serializable()> _
   Public Class CUserSettingTemplate

      Public Property TemplateName As String = ""
      Public Property IsDefault As Boolean
      ''' <summary>The user the template creates.</summary>
      Public Property Template As New DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CUserInfo

      Public Function Copy() As CUserSettingTemplate
         Dim holder As New CTemplate
         holder.UserTemplateList.Add(Me)
         Return holder.Copy().UserTemplateList(0)
      End Function

   End Class

End Namespace
