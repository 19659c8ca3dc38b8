' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSMimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CSMimeSetting
      Inherits CDataObject

      Public Property AddressNo As String = ""
      Public Property AddressType As String = ""
      Public Property CertData As Byte()
      Public Property CertSize As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CSMimeSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function
   End Class

End Namespace
