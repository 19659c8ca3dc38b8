' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSuffixSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   <Serializable()>
   Public Class CSuffixSetting
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property Index As String = ""
      Public Property Suffix As String = ""

      ''' <summary>Clears the suffix; the index and the edit flag stay.</summary>
      Public Sub ClearData()
         Suffix = New CSuffixSetting().Suffix
      End Sub
   End Class

End Namespace
