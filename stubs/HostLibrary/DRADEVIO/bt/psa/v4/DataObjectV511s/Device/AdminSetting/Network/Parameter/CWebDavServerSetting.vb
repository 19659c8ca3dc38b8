' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebDavServerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   ''' <summary>Device.AdminSetting.Network.Parameter.CWebDavServerSetting</summary>
   <Serializable()>
   Public Class CWebDavServerSetting

      Public Property CounterPassword As String = ""
      Public Property CurrentCounterPassword As String = ""
      Public Property Enable As String = ""
      Public Function IsCounterPasswordWrite() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsInitialPasswordCheck As Boolean
      Public Property ReinputPass As String = ""
      Public Property Ssl As String = ""
   End Class

End Namespace
