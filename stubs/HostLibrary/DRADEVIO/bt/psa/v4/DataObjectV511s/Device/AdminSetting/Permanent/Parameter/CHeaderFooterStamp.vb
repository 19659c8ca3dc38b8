' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CHeaderFooterStamp.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CHeaderFooterStamp
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property Footer As New CFooter()
      Public Property Header As New CHeader()
      Public Property HeaderFooterID As String = ""
      Public Property HeaderFooterName As String = ""

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Footer part of CHeaderFooterStamp.</summary>
      <Serializable()>
      Public Class CFooter
         Inherits CDataObject

         Public Property StringCharacter As String = ""
      End Class

      ''' <summary>The Header part of CHeaderFooterStamp.</summary>
      <Serializable()>
      Public Class CHeader
         Inherits CDataObject

         Public Property StringCharacter As String = ""
      End Class
   End Class

End Namespace
