' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPrefixSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CPrefixSetting
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property Prefix As String = ""

      ''' <summary>Clears the prefix; the index and the edit flag stay.</summary>
      Public Sub ClearData()
         Prefix = New CPrefixSetting().Prefix
      End Sub
   End Class

End Namespace
