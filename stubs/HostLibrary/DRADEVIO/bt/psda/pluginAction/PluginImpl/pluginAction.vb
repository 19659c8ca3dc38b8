' Stand-in for the host library DRADEVIO.bt.psda.pluginAction (host application's plug-in actions): PluginImpl.pluginAction.
Imports System.Collections.Specialized
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginEvent

Namespace DRADEVIO.bt.psda.pluginAction.PluginImpl

   ''' <summary>
   ''' An action window the host drives: SetTargetDevice, Init, Execute, then ConfirmQuit and
   ''' DoQuit; the window reports its accesses, edit locks, changed device values and its exit
   ''' through the events.
   ''' </summary>
   Public Interface pluginAction

      Function Init(ByVal AppContext As Bean, ByVal accessInfoBean As Bean) As Boolean
      Sub SetTargetDevice(ByVal device As Bean)
      Sub ChangeAppContext(ByVal AppContext As Bean)
      Sub ChangeWindowState(ByVal WindowState As String)
      Function ConfirmQuit() As Boolean
      Sub DoQuit()
      Function Execute(ByVal parentForm As Form) As Boolean
      Function GetLastErrorLevel() As String
      Function GetLastErrorMessage() As String
      Function IsAlive() As Boolean
      Sub SetMenuEnabled()
      Sub SetButtonsEnabled()
      Sub OnPauseProgress(ByVal onOff As Boolean)
      Sub OnNextProgress(ByVal percent As Double)
      Sub TaskEnd()

      ReadOnly Property TargetDeviceList() As StringCollection
      ReadOnly Property ActionId() As String
      ReadOnly Property ExtensionId() As String
      ReadOnly Property PluginId() As String
      ReadOnly Property CloseCancel() As Boolean
      Property KeyIndex() As Integer

      Event OnAccess As EventHandler(Of DeviceAccessEventArgs)
      Event OnExit As EventHandler(Of DeviceAccessEventArgs)
      Event OnDeviceInfoEditLock As EventHandler(Of EditLockEventArgs)
      Event OnDeviceInfoChanged As EventHandler(Of DeviceInfoChangedEventArgs)

   End Interface

End Namespace
