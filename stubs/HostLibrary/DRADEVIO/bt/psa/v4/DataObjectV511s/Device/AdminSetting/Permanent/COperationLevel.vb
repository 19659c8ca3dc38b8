' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COperationLevel.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class COperationLevel
      Inherits CDataObject

      Public Property FromAddressLock2 As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As COperationLevel
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag

      Public Function IsEdited() As Boolean
         Return Not Device.Common.CEnumDefine.IsUnchangedFlag(EditFlag)
      End Function

      Public Function IsError() As Boolean
         Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
      End Function
   End Class

End Namespace
