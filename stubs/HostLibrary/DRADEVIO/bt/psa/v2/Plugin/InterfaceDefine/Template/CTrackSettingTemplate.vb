' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Template.CTrackSettingTemplate.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

   ''' <summary>
   ''' A named track template.
   ''' </summary>
   <Serializable()> _
   Public Class CTrackSettingTemplate

      Public Property TemplateName As String = ""
      Public Property IsDefault As Boolean
      ''' <summary>The track the template creates.</summary>
      Public Property Template As New DRADEVIO.bt.psa.v2.DataObject.Device.UserAuth.CTrackInfo

      Public Function Copy() As CTrackSettingTemplate
         Dim holder As New CTemplate
         holder.TrackTemplateList.Add(Me)
         Return holder.Copy().TrackTemplateList(0)
      End Function

   End Class

End Namespace
