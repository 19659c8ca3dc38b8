' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COriginalSize.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.COriginalSize</summary>
   <Serializable()>
   Public Class COriginalSize

      Public Property AutoInfo As String = ""
      Public Property Dimension As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalSize.CDimension = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalSize.CDimension()
      Public Property FeedDirection As String = ""
      Public Property IsAutoInfo() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoInfo)
         End Get
         Set(ByVal value As Boolean)
            AutoInfo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property SizeCode As String = ""

      ''' <summary>‹COriginalSize.Dimension›</summary>
      <Serializable()>
      Public Class CDimension

         Public Property X As String = ""
         Public Property Y As String = ""
      End Class
   End Class

End Namespace
