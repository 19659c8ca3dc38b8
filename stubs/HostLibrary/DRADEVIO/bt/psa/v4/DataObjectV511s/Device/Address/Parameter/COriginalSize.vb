' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COriginalSize.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class COriginalSize
      Inherits CDataObject

      Public Property AutoInfo As String = Boolean.FalseString
      Public Property Dimension As New CDimension()
      Public Property FeedDirection As String = ""
      Public Property SizeCode As String = ""

      Public Property IsAutoInfo() As Boolean
         Get
            Return CDataModelCopy.IsOn(AutoInfo)
         End Get
         Set(ByVal value As Boolean)
            AutoInfo = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Dimension part of COriginalSize.</summary>
      <Serializable()>
      Public Class CDimension
         Inherits CDataObject

         Public Property X As String = ""
         Public Property Y As String = ""
      End Class
   End Class

End Namespace
