' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxCommonMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   <Serializable()>
   Public Class CFaxCommonMode
      Inherits CDataObject

      Public Property Check As String = Boolean.FalseString
      Public Property CommLine As New CCommLine()
      Public Property Ecm As String = Boolean.FalseString
      Public Property FaxCapability As String = Boolean.FalseString
      Public Property InOutSide As New CInOutSide()
      Public Property NumberOfOriginal As String = ""
      Public Property Overseas As String = Boolean.FalseString
      Public Property V34Modem As String = Boolean.FalseString

      Public Property IsCheck() As Boolean
         Get
            Return CDataModelCopy.IsOn(Check)
         End Get
         Set(ByVal value As Boolean)
            Check = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEcmOFF() As Boolean
         Get
            Return Not CDataModelCopy.IsOn(Ecm)
         End Get
         Set(ByVal value As Boolean)
            Ecm = CDataModelCopy.OnText(Not value)
         End Set
      End Property

      Public Property IsFaxCapability() As Boolean
         Get
            Return CDataModelCopy.IsOn(FaxCapability)
         End Get
         Set(ByVal value As Boolean)
            FaxCapability = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsOverseas() As Boolean
         Get
            Return CDataModelCopy.IsOn(Overseas)
         End Get
         Set(ByVal value As Boolean)
            Overseas = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsV34ModemOFF() As Boolean
         Get
            Return Not CDataModelCopy.IsOn(V34Modem)
         End Get
         Set(ByVal value As Boolean)
            V34Modem = CDataModelCopy.OnText(Not value)
         End Set
      End Property

      ''' <summary>Clears the fax settings back to the state of a new object.</summary>
      Public Sub SetDefault()
         Dim objNew As New CFaxCommonMode()
         Check = objNew.Check
         CommLine = objNew.CommLine
         Ecm = objNew.Ecm
         FaxCapability = objNew.FaxCapability
         InOutSide = objNew.InOutSide
         NumberOfOriginal = objNew.NumberOfOriginal
         Overseas = objNew.Overseas
         V34Modem = objNew.V34Modem
      End Sub

      ''' <summary>The CommLine part of CFaxCommonMode.</summary>
      <Serializable()>
      Public Class CCommLine
         Inherits CDataObject

         Public Property AutoInfo As String = Boolean.FalseString
         Public Property CommLine As String = ""
         Public Property Line As String = ""

         Public Property IsAutoInfo() As Boolean
            Get
               Return CDataModelCopy.IsOn(AutoInfo)
            End Get
            Set(ByVal value As Boolean)
               AutoInfo = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The InOutSide part of CFaxCommonMode.</summary>
      <Serializable()>
      Public Class CInOutSide
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property Side As String = ""
      End Class
   End Class

End Namespace
