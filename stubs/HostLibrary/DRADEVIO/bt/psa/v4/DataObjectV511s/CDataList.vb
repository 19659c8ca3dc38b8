' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDataList, the base of the lists.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   ''' <summary>
   ''' Base of the lists of the data model: a List that compares equal to another list holding the
   ''' same data.
   ''' </summary>
   <Serializable()>
   Public Class CDataList(Of T)
      Inherits List(Of T)

      Public Overrides Function Equals(ByVal obj As Object) As Boolean
         Return CDataModelCopy.SameData(Me, obj)
      End Function

      Public Overrides Function GetHashCode() As Integer
         Return CDataModelCopy.DataHash(Me)
      End Function

   End Class

End Namespace
