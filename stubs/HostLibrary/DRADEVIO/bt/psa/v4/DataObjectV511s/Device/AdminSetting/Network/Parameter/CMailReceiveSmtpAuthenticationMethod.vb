' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailReceiveSmtpAuthenticationMethod.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CMailReceiveSmtpAuthenticationMethod
      Inherits CDataObject

      Public Property CramMd5Use As String = Boolean.FalseString
      Public Property DigestMd5Use As String = Boolean.FalseString
      Public Property LoginUse As String = Boolean.FalseString
      Public Property PlainUse As String = Boolean.FalseString

      Public Property IsCramMd5Use() As Boolean
         Get
            Return CDataModelCopy.IsOn(CramMd5Use)
         End Get
         Set(ByVal value As Boolean)
            CramMd5Use = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsDigestMd5Use() As Boolean
         Get
            Return CDataModelCopy.IsOn(DigestMd5Use)
         End Get
         Set(ByVal value As Boolean)
            DigestMd5Use = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsLoginUse() As Boolean
         Get
            Return CDataModelCopy.IsOn(LoginUse)
         End Get
         Set(ByVal value As Boolean)
            LoginUse = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsPlainUse() As Boolean
         Get
            Return CDataModelCopy.IsOn(PlainUse)
         End Get
         Set(ByVal value As Boolean)
            PlainUse = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
