' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAppleTalk.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CAppleTalk
      Inherits CDataObject

      Public Property Enable As String = Boolean.FalseString
      Public Property PrinterName As String = ""
      Public Property Zone As New CZone()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The Zone part of CAppleTalk.</summary>
      <Serializable()>
      Public Class CZone
         Inherits CDataObject

         Public Property Desired As String = ""
      End Class
   End Class

End Namespace
