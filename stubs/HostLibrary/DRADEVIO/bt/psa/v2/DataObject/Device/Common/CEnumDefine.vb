' Stand-in for the host library DRADEVIO.bt.psa.v2.DataObject (device data model, format v2.0): Device.Common.CEnumDefine.
Namespace DRADEVIO.bt.psa.v2.DataObject.Device.Common

   ''' <summary>
   ''' The enumerations of the older data formats (v2.0 to v4.1 share them).
   ''' </summary>
   Public Class CEnumDefine

      ''' <summary>
      ''' 編集フラグ: how an entry differs from the device's data.
      ''' </summary>
      Public Enum EEditFlag
         None
         Add
         Update
         Delete
      End Enum

   End Class

End Namespace
