' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramPageName.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CProgramPageName
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property IsEntry As Boolean
      Public Property Name As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CProgramPageName
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when the page has a name.</summary>
      Public Function IsExist() As Boolean
         Return Name <> ""
      End Function

      ''' <summary>Clears the page name; IsEntry takes the given value, the index and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         Name = New CProgramPageName().Name
         IsEntry = blnIsEntry
      End Sub
   End Class

End Namespace
