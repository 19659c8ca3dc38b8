' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSupportFunction.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   <Serializable()>
   Public Class CSupportFunction
      Inherits CDataObject

      Public Property CopyInfo As String = ""
      Public Property Fax As String = ""
      Public Property Fax2 As String = ""
      Public Property IsSupportIfax As Boolean
      Public Property IsSupportSipAdapter As Boolean
      Public Property Print As String = ""
      Public Property Scan As String = ""

      Public ReadOnly Property IsSupportFax() As Boolean
         Get
            Return CDataModelCopy.IsOn(Fax)
         End Get
      End Property

      Public ReadOnly Property IsSupportFax2nd() As Boolean
         Get
            Return CDataModelCopy.IsOn(Fax2)
         End Get
      End Property

      Public ReadOnly Property IsSupportScan() As Boolean
         Get
            Return CDataModelCopy.IsOn(Scan)
         End Get
      End Property
   End Class

End Namespace
