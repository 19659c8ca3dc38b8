' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPfsInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CPfsInfo
      Inherits CDataObject

      Public Property Address As String = ""
      Public Property CapsuleMode As String = ""
      Public Property Entry As String = Boolean.FalseString
      Public Property Index As String = ""
      Public Property PerfectForwardSecrecy As String = Boolean.FalseString
      Public Property PreSharedKey As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CPfsInfo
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

      Public Property IsPerfectForwardSecrecy() As Boolean
         Get
            Return CDataModelCopy.IsOn(PerfectForwardSecrecy)
         End Get
         Set(ByVal value As Boolean)
            PerfectForwardSecrecy = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
