' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CVerificationStrength.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter

   <Serializable()>
   Public Class CVerificationStrength
      Inherits CDataObject

      Public Property Chain As String = Boolean.FalseString
      Public Property CN As String = Boolean.FalseString
      Public Property ExpirationDate As String = Boolean.FalseString
      Public Property KeyDirections As String = Boolean.FalseString
      Public Property LapseConfirmation As String = Boolean.FalseString

      Public Property IsChain() As Boolean
         Get
            Return CDataModelCopy.IsOn(Chain)
         End Get
         Set(ByVal value As Boolean)
            Chain = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsCN() As Boolean
         Get
            Return CDataModelCopy.IsOn(CN)
         End Get
         Set(ByVal value As Boolean)
            CN = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsExpirationDate() As Boolean
         Get
            Return CDataModelCopy.IsOn(ExpirationDate)
         End Get
         Set(ByVal value As Boolean)
            ExpirationDate = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsKeyDirections() As Boolean
         Get
            Return CDataModelCopy.IsOn(KeyDirections)
         End Get
         Set(ByVal value As Boolean)
            KeyDirections = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsLapseConfirmation() As Boolean
         Get
            Return CDataModelCopy.IsOn(LapseConfirmation)
         End Get
         Set(ByVal value As Boolean)
            LapseConfirmation = CDataModelCopy.OnText(value)
         End Set
      End Property
   End Class

End Namespace
