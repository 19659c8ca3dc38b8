' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIkeInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CIkeInfo
      Inherits CDataObject

      Public Property AuthenticationAlgorithm As String = "Off"
      Public Property EncryptionAlgorithm As String = "Off"
      Public Property Entry As String = Boolean.FalseString
      Public Property Index As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CIkeInfo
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
