' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsec.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CIpsec
      Inherits CDataObject

      Public Property CorrespondencePartAddress As New CCorrespondencePartAddress()
      Public Property Enable As String = Boolean.FalseString
      Public Property Ike As New CIke()
      Public Property IpsecSa As New CIpsecSa()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The CorrespondencePartAddress part of CIpsec.</summary>
      <Serializable()>
      Public Class CCorrespondencePartAddress
         Inherits CDataObject

         Public Property PfsInfoList As New Device.AdminSetting.Network.Parameter.CPfsInfoList()
      End Class

      ''' <summary>The Ike part of CIpsec.</summary>
      <Serializable()>
      Public Class CIke
         Inherits CDataObject

         Public Property DiffieHellmanGroup As String = ""
         Public Property EffectiveTime As String = ""
         Public Property IkeInfoList As New CIkeInfoList()

         ''' <summary>The IkeInfoList part of Ike.</summary>
         <Serializable()>
         Public Class CIkeInfoList
            Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CIkeInfo)

            ''' <summary>True when at least one IKE entry is registered.</summary>
            Public Function IsEnable() As Boolean
               For Each objItem As Device.AdminSetting.Network.Parameter.CIkeInfo In Me
                  If objItem.IsEntry Then Return True
               Next
               Return False
            End Function
         End Class
      End Class

      ''' <summary>The IpsecSa part of CIpsec.</summary>
      <Serializable()>
      Public Class CIpsecSa
         Inherits CDataObject

         Public Property IpsecSaInfoList As New Device.AdminSetting.Network.Parameter.CIpsecSaInfoList()
         Public Property ScrapTime As String = ""
      End Class
   End Class

End Namespace
