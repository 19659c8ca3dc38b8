' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsecSaInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CIpsecSaInfo
      Inherits CDataObject

      Public Property AhAuthAlgorithm As String = ""
      Public Function Copy() As CIpsecSaInfo
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property Entry As String = ""
      Public Property EspAuthAlgorithm As String = ""
      Public Property EspEncryptionAlgorithm As String = ""
      Public Property Index As String = ""
      Public Property IsEntry() As Boolean
         Get
            Return CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property SecurityProtocol As String = ""
   End Class

End Namespace
