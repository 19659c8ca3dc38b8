' Stand-in for the host library DRADEVIO.bt.psda.Core (host application core): PluginAppInterface.pluginEvent.EditLockEventArgs.
Namespace DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

   ''' <summary>
   ''' A plug-in takes (IsUnlock False) or releases (IsUnlock True) the edit lock on a device, so
   ''' the host keeps other actions off it meanwhile.
   ''' </summary>
   Public Class EditLockEventArgs
      Inherits EventArgs

      Private m_Key As String
      Private m_PluginId As String
      Private m_ExtensionId As String
      Private m_ActionId As String
      Private m_IsUnlock As Boolean

      Public Sub New(ByVal key As String, ByVal pluginId As String, ByVal extensionId As String, ByVal actionId As String, ByVal isUnlock As Boolean)
         m_Key = key
         m_PluginId = pluginId
         m_ExtensionId = extensionId
         m_ActionId = actionId
         m_IsUnlock = isUnlock
      End Sub

      Public ReadOnly Property Key() As String
         Get
            Return m_Key
         End Get
      End Property

      Public ReadOnly Property PluginId() As String
         Get
            Return m_PluginId
         End Get
      End Property

      Public ReadOnly Property ExtensionId() As String
         Get
            Return m_ExtensionId
         End Get
      End Property

      Public ReadOnly Property ActionId() As String
         Get
            Return m_ActionId
         End Get
      End Property

      Public ReadOnly Property IsUnlock() As Boolean
         Get
            Return m_IsUnlock
         End Get
      End Property

   End Class

End Namespace
