' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Template.CTemplate.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

   ''' <summary>
   ''' The host's templates for authentication settings, users and tracks, which a plug-in
   ''' applies to the entries it creates.
   ''' </summary>
   <Serializable()> _
   Public Class CTemplate

      Public Property AuthSettingTemplateList As New CAuthSettingCollection
      Public Property UserTemplateList As New CUserTemplateCollection
      Public Property TrackTemplateList As New CTrackTemplateCollection
      ''' <summary>When True, the default user template is applied without asking.</summary>
      Public Property UserTemplateAutoApply As Boolean
      ''' <summary>When True, the default track template is applied without asking.</summary>
      Public Property TrackTemplateAutoApply As Boolean

      ''' <summary>
      ''' A deep copy: nothing is shared with this object.
      ''' </summary>
      Public Function Copy() As CTemplate
         Using stream As New MemoryStream()
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, Me)
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), CTemplate)
         End Using
      End Function

      ''' <summary>
      ''' The user templates; DefaultIndex is the position of the default one.
      ''' </summary>
      <Serializable()> _
      Public Class CUserTemplateCollection
         Inherits List(Of CUserSettingTemplate)
         Public Property DefaultIndex As Integer
      End Class

      ''' <summary>
      ''' The track templates; DefaultIndex is the position of the default one.
      ''' </summary>
      <Serializable()> _
      Public Class CTrackTemplateCollection
         Inherits List(Of CTrackSettingTemplate)
         Public Property DefaultIndex As Integer
      End Class

   End Class

End Namespace
