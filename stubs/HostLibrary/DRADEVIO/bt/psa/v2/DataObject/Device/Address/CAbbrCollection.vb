' Stand-in for the host library DRADEVIO.bt.psa.v2.DataObject (device data model, format v2.0): Device.Address.CAbbrCollection.
Namespace DRADEVIO.bt.psa.v2.DataObject.Device.Address

   ''' <summary>
   ''' The speed dials in the v2.0 format.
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
