' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CHeaderFooterInf.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CHeaderFooterInf
      Inherits CDataObject

      Public Property HeaderFooterStampList As New CHeaderFooterStampList()

      ''' <summary>The HeaderFooterStampList part of CHeaderFooterInf.</summary>
      <Serializable()>
      Public Class CHeaderFooterStampList
         Inherits CDataList(Of Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp)
      End Class
   End Class

End Namespace
