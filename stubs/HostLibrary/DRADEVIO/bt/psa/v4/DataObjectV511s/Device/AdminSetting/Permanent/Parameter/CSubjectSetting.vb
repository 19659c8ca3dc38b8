' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSubjectSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter

   ''' <summary>Device.AdminSetting.Permanent.Parameter.CSubjectSetting</summary>
   <Serializable()>
   Public Class CSubjectSetting

      Public Sub ClearData()
         Throw New NotImplementedException()
      End Sub

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property Entry As String = ""
      Public Function IsDefault(ByVal arg1 As String) As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsEntry() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Entry)
         End Get
         Set(ByVal value As Boolean)
            Entry = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsExist As Boolean
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

      Public Property SubjectNo As String = ""
      Public Property SubjectTitle As String = ""
   End Class

End Namespace
