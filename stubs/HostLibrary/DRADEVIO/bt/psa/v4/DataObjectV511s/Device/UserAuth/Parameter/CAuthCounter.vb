' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthCounter.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter

   <Serializable()>
   Public Class CAuthCounter
      Inherits CDataObject

      Public Property AuthNo As String = ""
      Public Property CopyCounterList As New CCopyCounterList()
      Public Property PrintCounterList As New CPrintCounterList()
      Public Property ScanFaxCounterList As New CScanFaxCounterList()
      Public Property TotalCounter As String = "0"
      Public Property TotalCounterList As New CTotalCounterList()
      Public Property TotalSizeCounterList As New CTotalSizeCounterList()
      Public Property UserType As String = ""

      ''' <summary>The black-and-white count: the Bw counters, and the counters of single and two colors when colors are managed as black.</summary>
      Public Function BwCounter(ByVal objColorManage As CUserAndTrack) As String
         Return SumCounters(objColorManage, False).ToString()
      End Function

      ''' <summary>The color count: the full color counters, and the counters of single and two colors unless colors are managed as black.</summary>
      Public Function ColorCounter(ByVal objColorManage As CUserAndTrack) As String
         Return SumCounters(objColorManage, True).ToString()
      End Function

      Private Function SumCounters(ByVal objColorManage As CUserAndTrack, ByVal blnColor As Boolean) As Long
         Dim blnBlack As Boolean = objColorManage IsNot Nothing AndAlso objColorManage.ColorManage = "Black"
         Dim lngSum As Long = 0
         For Each objCounter As CTypeCounter In TotalCounterList
            Dim blnIsColor As Boolean
            If objCounter.CounterType.StartsWith("Bw", StringComparison.OrdinalIgnoreCase) Then
               blnIsColor = False
            ElseIf objCounter.CounterType.StartsWith("FullColor", StringComparison.OrdinalIgnoreCase) Then
               blnIsColor = True
            Else
               blnIsColor = Not blnBlack
            End If
            If blnIsColor = blnColor Then
               Dim lngCount As Long
               Long.TryParse(objCounter.Count, lngCount)
               lngSum += lngCount
            End If
         Next
         Return lngSum
      End Function

      ''' <summary>The CopyCounterList part of CAuthCounter.</summary>
      <Serializable()>
      Public Class CCopyCounterList
         Inherits CDataList(Of Device.UserAuth.Parameter.CTypeCounter)

         ''' <summary>The count of the counter of the given type; "" when the list holds no such counter.</summary>
         Public Function GetCounterValue(ByVal strCounterType As String) As String
            For Each objCounter As CTypeCounter In Me
               If objCounter.CounterType = strCounterType Then Return objCounter.Count
            Next
            Return ""
         End Function
      End Class

      ''' <summary>The PrintCounterList part of CAuthCounter.</summary>
      <Serializable()>
      Public Class CPrintCounterList
         Inherits CDataList(Of Device.UserAuth.Parameter.CTypeCounter)

         ''' <summary>The count of the counter of the given type; "" when the list holds no such counter.</summary>
         Public Function GetCounterValue(ByVal strCounterType As String) As String
            For Each objCounter As CTypeCounter In Me
               If objCounter.CounterType = strCounterType Then Return objCounter.Count
            Next
            Return ""
         End Function
      End Class

      ''' <summary>The ScanFaxCounterList part of CAuthCounter.</summary>
      <Serializable()>
      Public Class CScanFaxCounterList
         Inherits CDataList(Of Device.UserAuth.Parameter.CTypeCounter)

         ''' <summary>The count of the counter of the given type; "" when the list holds no such counter.</summary>
         Public Function GetCounterValue(ByVal strCounterType As String) As String
            For Each objCounter As CTypeCounter In Me
               If objCounter.CounterType = strCounterType Then Return objCounter.Count
            Next
            Return ""
         End Function
      End Class

      ''' <summary>The TotalCounterList part of CAuthCounter.</summary>
      <Serializable()>
      Public Class CTotalCounterList
         Inherits CDataList(Of Device.UserAuth.Parameter.CTypeCounter)

         ''' <summary>The count of the counter of the given type; "" when the list holds no such counter.</summary>
         Public Function GetCounterValue(ByVal strCounterType As String) As String
            For Each objCounter As CTypeCounter In Me
               If objCounter.CounterType = strCounterType Then Return objCounter.Count
            Next
            Return ""
         End Function
      End Class

      ''' <summary>The TotalSizeCounterList part of CAuthCounter.</summary>
      <Serializable()>
      Public Class CTotalSizeCounterList
         Inherits CDataList(Of Device.UserAuth.Parameter.CTypeCounter)
      End Class
   End Class

End Namespace
