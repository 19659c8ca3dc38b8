' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDataObject, the base of the data classes.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s

   ''' <summary>
   ''' Base of the data classes: two objects are equal when they hold the same data, so a copy
   ''' compares equal to its original until one of them is edited.
   ''' </summary>
   <Serializable()>
   Public MustInherit Class CDataObject

      Public Overrides Function Equals(ByVal obj As Object) As Boolean
         Return CDataModelCopy.SameData(Me, obj)
      End Function

      Public Overrides Function GetHashCode() As Integer
         Return CDataModelCopy.DataHash(Me)
      End Function

      ''' <summary>A copy of this object whose fields still share their values (Copy replaces them).</summary>
      Friend Function ShallowCopy() As Object
         Return Me.MemberwiseClone()
      End Function

   End Class

End Namespace
