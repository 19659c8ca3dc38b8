' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COriginalErase.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class COriginalErase
      Inherits CDataObject

      Public Property Bottom As String = ""
      Public Property Center As String = ""
      Public Property FrameErase As String = Boolean.FalseString
      Public Property Left As String = ""
      Public Property Right As String = ""
      Public Property Top As String = ""

      Public Property IsFrameErase() As Boolean
         Get
            Return CDataModelCopy.IsOn(FrameErase)
         End Get
         Set(ByVal value As Boolean)
            FrameErase = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
