' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWindowsNetwork.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   ''' <summary>Device.AdminSetting.Network.CWindowsNetwork</summary>
   <Serializable()>
   Public Class CWindowsNetwork

      Public Property Comment As String = ""
      Public Property DirectHosting As String = ""
      Public Property Host As String = ""
      Public Property IsEnableDirectHosting As String = ""
      Public Property PrintFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CPrintFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CPrintFunction()
      Public Property ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CScanFunction()
      Public Property Wins As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CWins = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CWins()
      Public Property WorkGroup As String = ""

      ''' <summary>‹CWindowsNetwork.PrintFunction›</summary>
      <Serializable()>
      Public Class CPrintFunction

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property SmbPrinterList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CPrintFunction.CSmbPrinterList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CPrintFunction.CSmbPrinterList()

         ''' <summary>‹CWindowsNetwork.PrintFunction.SmbPrinterList›</summary>
         <Serializable()>
         Public Class CSmbPrinterList
            Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CSmbPrinter)

         End Class
      End Class

      ''' <summary>‹CWindowsNetwork.ScanFunction›</summary>
      <Serializable()>
      Public Class CScanFunction

         Public Property DfsSetting As String = ""
         Public Property Enable As String = ""
         Public Property IsDfsSetting() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DfsSetting)
            End Get
            Set(ByVal value As Boolean)
               DfsSetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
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

         Public Property IsNtlmUserAuthentication As Boolean
         Public Property NtlmSetting As String = ""
      End Class

      ''' <summary>‹CWindowsNetwork.Wins›</summary>
      <Serializable()>
      Public Class CWins

         Public Property AutoObtainSetting As String = ""
         Public Property Enable As String = ""
         Public Property IsAutoObtainSetting() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoObtainSetting)
            End Get
            Set(ByVal value As Boolean)
               AutoObtainSetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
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

         Public Property NodeType As String = ""
         Public Property WinsServerList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CWins.CWinsServerList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CWindowsNetwork.CWins.CWinsServerList()

         ''' <summary>‹CWindowsNetwork.Wins.WinsServerList›</summary>
         <Serializable()>
         Public Class CWinsServerList
            Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWinsServer)

            Public Function GetItemByPriority(ByVal arg1 As String) As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.Parameter.CWinsServer
               Throw New NotImplementedException()
            End Function

         End Class
      End Class
   End Class

End Namespace
