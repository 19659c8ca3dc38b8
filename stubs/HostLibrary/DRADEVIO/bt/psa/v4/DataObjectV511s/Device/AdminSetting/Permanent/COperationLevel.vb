' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): COperationLevel.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class COperationLevel
      Inherits CDataObject

      Public Property AddressLock As String = Boolean.FalseString
      Public Property AuthDataRegisterLock As String = Boolean.FalseString
      Public Property DeleteJobLock As String = Boolean.FalseString
      Public Property FromAddressLock2 As String = ""
      Public Property MagnificationLock As String = Boolean.FalseString
      Public Property OverlayLock As String = Boolean.FalseString
      Public Property PriorityJobChangeLock As String = Boolean.FalseString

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
