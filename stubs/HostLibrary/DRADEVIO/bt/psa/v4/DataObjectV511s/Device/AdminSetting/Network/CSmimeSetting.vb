' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSmimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CSmimeSetting</summary>
   <Serializable()>
   Public Class CSmimeSetting

      Public Property AutomaticObtain As String = ""
      Public Property Condition As String = ""
      Public Property Enable As String = ""
      Public Property Encryption As String = ""
      Public Property IsAutomaticObtain() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutomaticObtain)
         End Get
         Set(ByVal value As Boolean)
            AutomaticObtain = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsCondition() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Condition)
         End Get
         Set(ByVal value As Boolean)
            Condition = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPrintInfomation() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(PrintInfomation)
         End Get
         Set(ByVal value As Boolean)
            PrintInfomation = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUntrustedMail() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(UntrustedMail)
         End Get
         Set(ByVal value As Boolean)
            UntrustedMail = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property PrintInfomation As String = ""
      Public Property Signature As String = ""
      Public Property UntrustedMail As String = ""
      Public Property VerificationStrength As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CVerificationStrength()
   End Class

End Namespace
