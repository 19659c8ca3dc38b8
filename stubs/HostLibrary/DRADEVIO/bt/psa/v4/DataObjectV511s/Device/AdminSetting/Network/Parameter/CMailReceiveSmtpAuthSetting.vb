' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpAuthSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailReceiveSmtpAuthSetting
      Inherits CDataObject

      Public Property Entry As String = Boolean.FalseString
      Public Property Index As String = ""
      Public Property Password As String = ""
      Public Property PasswordEnable As String = Boolean.FalseString
      Public Property User As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CMailReceiveSmtpAuthSetting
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

      Public Property IsPasswordEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(PasswordEnable)
         End Get
         Set(ByVal value As Boolean)
            PasswordEnable = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
