' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CHeaderFooterStamp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp</summary>
   <Serializable()>
   Public Class CHeaderFooterStamp

      Public Property Enable As String = ""
      Public Property Footer As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp.CFooter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp.CFooter()
      Public Property Header As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp.CHeader = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp.CHeader()
      Public Property HeaderFooterID As String = ""
      Public Property HeaderFooterName As String = ""
      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property


      ''' <summary>‹CHeaderFooterStamp.Footer›</summary>
      <Serializable()>
      Public Class CFooter

         Public Property StringCharacter As String = ""
      End Class

      ''' <summary>‹CHeaderFooterStamp.Header›</summary>
      <Serializable()>
      Public Class CHeader

         Public Property StringCharacter As String = ""
      End Class
   End Class

End Namespace
