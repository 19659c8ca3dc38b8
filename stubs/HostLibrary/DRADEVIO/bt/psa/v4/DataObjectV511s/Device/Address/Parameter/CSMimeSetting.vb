' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSMimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CSMimeSetting</summary>
   <Serializable()>
   Public Class CSMimeSetting

      Public Property AddressNo As String = ""
      Public Property AddressType As String = ""
      Public Property CertData As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting.CCertData = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting.CCertData()
      Public Property CertSize As String = ""
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CSMimeSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function


      ''' <summary>‹Parameter.CSMimeSetting.CertData›</summary>
      <Serializable()>
      Public Class CCertData

         Public Property Length As Integer
      End Class
   End Class

End Namespace
