' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CIpsec.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CIpsec</summary>
   <Serializable()>
   Public Class CIpsec

      Public Property CorrespondencePartAddress As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CCorrespondencePartAddress = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CCorrespondencePartAddress()
      Public Property Enable As String = ""
      Public Property Ike As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIke = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIke()
      Public Property IpsecSa As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIpsecSa = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIpsecSa()
      Public Function IsEnable() As Boolean
         Throw New NotImplementedException()
      End Function


      ''' <summary>‹Parameter.CIpsec.CorrespondencePartAddress›</summary>
      <Serializable()>
      Public Class CCorrespondencePartAddress

         Public Property PfsInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CPfsInfoList()
      End Class

      ''' <summary>‹Parameter.CIpsec.Ike›</summary>
      <Serializable()>
      Public Class CIke

         Public Property DiffieHellmanGroup As String = ""
         Public Property EffectiveTime As String = ""
         Public Property IkeInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIke.CIkeInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsec.CIke.CIkeInfoList()

         ''' <summary>‹Parameter.CIpsec.Ike.IkeInfoList›</summary>
         <Serializable()>
         Public Class CIkeInfoList
            Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIkeInfo)

            Public Function IsEnable() As Boolean
               Throw New NotImplementedException()
            End Function

         End Class
      End Class

      ''' <summary>‹Parameter.CIpsec.IpsecSa›</summary>
      <Serializable()>
      Public Class CIpsecSa

         Public Property IpsecSaInfoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList()
         Public Property ScrapTime As String = ""
      End Class
   End Class

End Namespace
