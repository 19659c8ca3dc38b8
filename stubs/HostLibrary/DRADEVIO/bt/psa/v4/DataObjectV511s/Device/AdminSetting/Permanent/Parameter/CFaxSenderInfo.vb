' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxSenderInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CFaxSenderInfo
      Inherits CDataObject

      Public Property Entry As String = Boolean.FalseString
      Public Property Index As String = ""
      Public Property Name As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CFaxSenderInfo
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

      ''' <summary>True when this is the entry the given default index names.</summary>
      Public Function IsDefault(ByVal strDefaultIndex As String) As Boolean
         Return Index <> "" AndAlso Index = strDefaultIndex
      End Function

      ''' <summary>Clears the sender name and the registration; the index stays.</summary>
      Public Sub SetDefault()
         Dim objNew As New CFaxSenderInfo()
         Name = objNew.Name
         Entry = objNew.Entry
      End Sub
   End Class

End Namespace
