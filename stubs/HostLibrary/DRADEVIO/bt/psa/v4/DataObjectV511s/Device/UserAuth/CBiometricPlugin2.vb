' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CBiometricPlugin2.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CBiometricPlugin2</summary>
   <Serializable()>
   Public Class CBiometricPlugin2

      Public Property AuthData As Global.System.Collections.Hashtable
      Public Function IsInstalled() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function ShowDialog(ByVal arg1 As Object) As Boolean
         Throw New NotImplementedException()
      End Function

   End Class

End Namespace
