' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CSmimeSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CSmimeSetting
      Inherits CDataObject

      Public Property AutomaticObtain As String = Boolean.FalseString
      Public Property Condition As String = Boolean.FalseString
      Public Property Enable As String = Boolean.FalseString
      Public Property Encryption As String = ""
      Public Property PrintInfomation As String = Boolean.FalseString
      Public Property Signature As String = ""
      Public Property UntrustedMail As String = Boolean.FalseString
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsAutomaticObtain() As Boolean
         Get
            Return CDataModelCopy.IsOn(AutomaticObtain)
         End Get
         Set(ByVal value As Boolean)
            AutomaticObtain = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsCondition() As Boolean
         Get
            Return CDataModelCopy.IsOn(Condition)
         End Get
         Set(ByVal value As Boolean)
            Condition = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPrintInfomation() As Boolean
         Get
            Return CDataModelCopy.IsOn(PrintInfomation)
         End Get
         Set(ByVal value As Boolean)
            PrintInfomation = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsUntrustedMail() As Boolean
         Get
            Return CDataModelCopy.IsOn(UntrustedMail)
         End Get
         Set(ByVal value As Boolean)
            UntrustedMail = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
