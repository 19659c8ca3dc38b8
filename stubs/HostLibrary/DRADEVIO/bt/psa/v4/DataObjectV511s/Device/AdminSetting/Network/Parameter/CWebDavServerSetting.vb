' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWebDavServerSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CWebDavServerSetting
      Inherits CDataObject

      Public Property CounterPassword As String = ""
      Public Property CurrentCounterPassword As String = ""
      Public Property Enable As String = Boolean.FalseString
      Public Property IsInitialPasswordCheck As Boolean
      Public Property ReinputPass As String = ""
      Public Property Ssl As String = ""

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>True when a new counter password is to be written: one is entered and it differs from the current one.</summary>
      Public Function IsCounterPasswordWrite() As Boolean
         Return CounterPassword <> "" AndAlso CounterPassword <> CurrentCounterPassword
      End Function
   End Class

End Namespace
