' Stand-in for the host library DRADEVIO.bt.psa.v3.DataObjectV31 (device data model, format v3.1): Device.Address.CAbbrCollection.
Namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address

   ''' <summary>
   ''' The speed dials in the v3.1 format.
   ''' </summary>
   <Serializable()> _
   Public Class CAbbrCollection
      Inherits List(Of CAbbr)

      ''' <summary>
      ''' The key under which the clipboard keeps this list.
      ''' </summary>
      Public ReadOnly Property VersionKey As String
         Get
            Return CDevice.VERSION_KEY & ".CAbbrCollection"
         End Get
      End Property

      Public Function Copy() As CAbbrCollection
         Dim ret As New CAbbrCollection
         For Each item As CAbbr In Me
            ret.Add(item.Copy())
         Next
         Return ret
      End Function

   End Class

End Namespace
