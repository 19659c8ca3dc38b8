' Stand-in for the host library DRADEVIO.bt.psda.Core (host application core): PluginAppInterface.pluginEvent.DeviceInfoChangedEventArgs.
Imports System.Collections.Specialized
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine

Namespace DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

   ''' <summary>
   ''' A plug-in changed values of the device Bean (saved credentials); ChangedItems names them.
   ''' </summary>
   Public Class DeviceInfoChangedEventArgs
      Inherits EventArgs

      Private m_Device As Bean
      Private m_ChangedItems As StringCollection

      Public Sub New(ByVal device As Bean, ByVal changedItems As StringCollection)
         m_Device = device
         m_ChangedItems = changedItems
      End Sub

      Public ReadOnly Property Device() As Bean
         Get
            Return m_Device
         End Get
      End Property

      Public ReadOnly Property ChangedItems() As StringCollection
         Get
            Return m_ChangedItems
         End Get
      End Property

   End Class

End Namespace
