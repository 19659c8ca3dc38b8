' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CDateTimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CDateTimeSetting
      Inherits CDataObject

      Public Property ComDateTime As New Device.Common.CCommonTime()
      Public Property SummerTime As New CSummerTime()

      ''' <summary>The SummerTime part of CDateTimeSetting.</summary>
      <Serializable()>
      Public Class CSummerTime
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property Value As String = ""
      End Class
   End Class

End Namespace
