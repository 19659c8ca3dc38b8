' Stand-in for the host library DRADEVIO.bt.psa.v4.SdkLibV511s (device access; here a printer stand-in kept in files, no network): ComSequence.IComExecutable.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV511s

Namespace DRADEVIO.bt.psa.v4.SdkLibV511s.ComSequence

   ''' <summary>
   ''' A write sequence a wizard runs on a worker thread: Execute, progress through
   ''' OnNextProgress, the end (success or not) through OnTaskEnd, then the results. Device is the
   ''' device the sequence was given until a write succeeds.
   ''' </summary>
   Public Interface IComExecutable

      Property DeviceManagementInfo() As CDeviceManagementInfo
      ReadOnly Property Device() As CDevice
      ReadOnly Property ExecuteResult() As Boolean
      ReadOnly Property LastErrorInfo() As CSdkSequence.ESDKLIBERROR
      ReadOnly Property LastOpenAPIErrorDetail() As String
      ReadOnly Property LogFileName() As String

      Sub Execute()

      Event OnNextProgress(ByVal percent As Double)
      Event OnTaskEnd()

   End Interface

End Namespace
