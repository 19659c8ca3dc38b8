' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): Template.CAuthSettingCollection.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

   ''' <summary>
   ''' The authentication setting templates.
   ''' </summary>
   <Serializable()> _
   Public Class CAuthSettingCollection
      Inherits List(Of CAuthSettingTemplate)

   End Class

End Namespace
