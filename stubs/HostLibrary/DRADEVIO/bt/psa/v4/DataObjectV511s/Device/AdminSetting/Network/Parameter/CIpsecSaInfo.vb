' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsecSaInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CIpsecSaInfo
      Inherits CDataObject

      Public Property AhAuthAlgorithm As String = "Off"
      Public Property Entry As String = Boolean.FalseString
      Public Property EspAuthAlgorithm As String = "Off"
      Public Property EspEncryptionAlgorithm As String = "Off"
      Public Property Index As String = ""
      Public Property SecurityProtocol As String = "Off"

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CIpsecSaInfo
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsEntry() As Boolean
         Get
            Return CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
