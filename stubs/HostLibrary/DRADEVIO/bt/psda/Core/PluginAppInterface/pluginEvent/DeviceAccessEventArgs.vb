' Stand-in for the host library DRADEVIO.bt.psda.Core (host application core): PluginAppInterface.pluginEvent.DeviceAccessEventArgs.
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine

Namespace DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

   ''' <summary>
   ''' The start (IsEnd False) or the end (IsEnd True) of a plug-in's access to a device, with the
   ''' access record (Key, StartDatetime, EndDatetime, Status, ...).
   ''' </summary>
   Public Class DeviceAccessEventArgs
      Inherits EventArgs

      Private m_AccessInfo As Bean

      Public Sub New(ByVal accessInfo As Bean)
         m_AccessInfo = accessInfo
      End Sub

      Public ReadOnly Property AccessInfo() As Bean
         Get
            Return m_AccessInfo
         End Get
      End Property

      Public Property IsEnd As Boolean

   End Class

End Namespace
