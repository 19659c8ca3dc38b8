' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CTrackCounter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   ''' <summary>Device.UserAuth.Parameter.CTrackCounter</summary>
   <Serializable()>
   Public Class CTrackCounter

      Public Function BwCounter(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack) As String
         Throw New NotImplementedException()
      End Function

      Public Function ColorCounter(ByVal arg1 As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CUserAndTrack) As String
         Throw New NotImplementedException()
      End Function

      Public Property CopyCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CCopyCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CCopyCounterList()
      Public Property PrintCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CPrintCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CPrintCounterList()
      Public Property ScanFaxCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CScanFaxCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CScanFaxCounterList()
      Public Property TotalCounter As String = ""
      Public Property TotalCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CTotalCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CTotalCounterList()
      Public Property TotalSizeCounterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CTotalSizeCounterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTrackCounter.CTotalSizeCounterList()
      Public Property TrackID As String = ""
      Public Property TrackType As String = ""

      ''' <summary>‹CTrackCounter.CopyCounterList›</summary>
      <Serializable()>
      Public Class CCopyCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹CTrackCounter.PrintCounterList›</summary>
      <Serializable()>
      Public Class CPrintCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹CTrackCounter.ScanFaxCounterList›</summary>
      <Serializable()>
      Public Class CScanFaxCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹CTrackCounter.TotalCounterList›</summary>
      <Serializable()>
      Public Class CTotalCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

         Public Function GetCounterValue(ByVal arg1 As String) As String
            Throw New NotImplementedException()
         End Function

      End Class

      ''' <summary>‹CTrackCounter.TotalSizeCounterList›</summary>
      <Serializable()>
      Public Class CTotalSizeCounterList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CTypeCounter)

      End Class
   End Class

End Namespace
