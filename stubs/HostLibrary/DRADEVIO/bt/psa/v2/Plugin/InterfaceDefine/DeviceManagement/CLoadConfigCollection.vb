' Stand-in for the host library DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine (plug-in contract): DeviceManagement.CLoadConfigCollection.
Namespace DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

   ''' <summary>
   ''' The load configuration of each function of a managed device.
   ''' </summary>
   <Serializable()> _
   Public Class CLoadConfigCollection
      Inherits List(Of CLoadConfig)

      ''' <summary>
      ''' The entry for a function, or Nothing when the list holds none.
      ''' </summary>
      Public Function ItemByFunction(ByVal func As CEnumDefine.EFunction) As CLoadConfig
         For Each item As CLoadConfig In Me
            If item.FunctionKind = func Then
               Return item
            End If
         Next
         Return Nothing
      End Function

   End Class

End Namespace
