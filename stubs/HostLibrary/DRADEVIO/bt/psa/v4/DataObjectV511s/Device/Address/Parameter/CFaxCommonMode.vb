' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CFaxCommonMode.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter

   ''' <summary>Device.Address.Parameter.CFaxCommonMode</summary>
   <Serializable()>
   Public Class CFaxCommonMode

      Public Property Check As String = ""
      Public Property CommLine As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode.CCommLine = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode.CCommLine()
      Public Property Ecm As String = ""
      Public Property FaxCapability As String = ""
      Public Property InOutSide As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode.CInOutSide = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode.CInOutSide()
      Public Property IsCheck() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Check)
         End Get
         Set(ByVal value As Boolean)
            Check = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEcmOFF() As Boolean
         Get
            Return Not Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Ecm)
         End Get
         Set(ByVal value As Boolean)
            Ecm = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(Not value)
         End Set
      End Property

      Public Property IsFaxCapability() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(FaxCapability)
         End Get
         Set(ByVal value As Boolean)
            FaxCapability = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsOverseas() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Overseas)
         End Get
         Set(ByVal value As Boolean)
            Overseas = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsV34ModemOFF() As Boolean
         Get
            Return Not Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(V34Modem)
         End Get
         Set(ByVal value As Boolean)
            V34Modem = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(Not value)
         End Set
      End Property

      Public Property NumberOfOriginal As String = ""
      Public Property Overseas As String = ""
      Public Sub SetDefault()
         Throw New NotImplementedException()
      End Sub

      Public Property V34Modem As String = ""

      ''' <summary>‹CFaxCommonMode.CommLine›</summary>
      <Serializable()>
      Public Class CCommLine

         Public Property AutoInfo As String = ""
         Public Property CommLine As String = ""
         Public Property IsAutoInfo() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoInfo)
            End Get
            Set(ByVal value As Boolean)
               AutoInfo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property Line As String = ""
      End Class

      ''' <summary>‹CFaxCommonMode.InOutSide›</summary>
      <Serializable()>
      Public Class CInOutSide

         Public Property Enable As String = ""
         Public Property Side As String = ""
      End Class
   End Class

End Namespace
