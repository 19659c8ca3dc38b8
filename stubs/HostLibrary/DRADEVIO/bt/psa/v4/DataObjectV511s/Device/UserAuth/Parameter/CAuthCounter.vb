' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthCounter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CAuthCounter</summary>
   <Serializable()>
   Public Class CAuthCounter

      Public Property AuthNo As String = ""
      Public Function BwCounter(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack) As String
         Throw New NotImplementedException()
      End Function

      Public Function ColorCounter(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack) As String
         Throw New NotImplementedException()
      End Function

      Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CCopyCounterList()
      Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CPrintCounterList()
      Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CScanFaxCounterList()
      Public Property TotalCounter As String = ""
      Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CTotalCounterList()
      Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter.CTotalSizeCounterList()
      Public Property UserType As String = ""

      ''' <summary>‹Parameter.CAuthCounter.CopyCounterList›</summary>
      <Serializable()>
      Public Class CCopyCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹Parameter.CAuthCounter.PrintCounterList›</summary>
      <Serializable()>
      Public Class CPrintCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹Parameter.CAuthCounter.ScanFaxCounterList›</summary>
      <Serializable()>
      Public Class CScanFaxCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹Parameter.CAuthCounter.TotalCounterList›</summary>
      <Serializable()>
      Public Class CTotalCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹Parameter.CAuthCounter.TotalSizeCounterList›</summary>
      <Serializable()>
      Public Class CTotalSizeCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

      End Class
   End Class

End Namespace
