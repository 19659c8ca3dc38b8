' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CHeaderFooterInf.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CHeaderFooterInf</summary>
   <Serializable()>
   Public Class CHeaderFooterInf

      Public Property HeaderFooterStampList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CHeaderFooterInf.CHeaderFooterStampList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CHeaderFooterInf.CHeaderFooterStampList()

      ''' <summary>‹CHeaderFooterInf.HeaderFooterStampList›</summary>
      <Serializable()>
      Public Class CHeaderFooterStampList
         Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)

      End Class
   End Class

End Namespace
