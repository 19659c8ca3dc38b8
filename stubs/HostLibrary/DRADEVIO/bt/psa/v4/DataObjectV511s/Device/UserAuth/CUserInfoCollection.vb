' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserInfoCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CUserInfoCollection</summary>
   <Serializable()>
   Public Class CUserInfoCollection
      Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo)

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfoCollection
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Function GetEntryCount() As Integer
         Throw New NotImplementedException()
      End Function

      Public Function IsCardIdDuplicate(ByVal arg1 As Integer, ByVal arg2 As String) As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsEdited() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsError As Boolean
      Public Property VersionKey As String = ""
   End Class

End Namespace
