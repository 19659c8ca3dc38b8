' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CWindowsNetwork.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CWindowsNetwork
      Inherits CDataObject

      Public Property Comment As String = ""
      Public Property DirectHosting As String = ""
      Public Property Host As String = ""
      Public Property IsEnableDirectHosting() As Boolean
         Get
            Return CDataModelCopy.IsOn(DirectHosting)
         End Get
         Set(ByVal value As Boolean)
            DirectHosting = CDataModelCopy.OnText(value)
         End Set
      End Property
      Public Property PrintFunction As New CPrintFunction()
      Public Property ScanFunction As New CScanFunction()
      Public Property Wins As New CWins()
      Public Property WorkGroup As String = ""

      ''' <summary>The PrintFunction part of CWindowsNetwork.</summary>
      <Serializable()>
      Public Class CPrintFunction
         Inherits CDataObject

         Public Property Enable As String = Boolean.FalseString
         Public Property SmbPrinterList As New CSmbPrinterList()

         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property

         ''' <summary>The SmbPrinterList part of PrintFunction.</summary>
         <Serializable()>
         Public Class CSmbPrinterList
            Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CSmbPrinter)
         End Class
      End Class

      ''' <summary>The ScanFunction part of CWindowsNetwork.</summary>
      <Serializable()>
      Public Class CScanFunction
         Inherits CDataObject

         Public Property DfsSetting As String = Boolean.FalseString
         Public Property Enable As String = Boolean.FalseString
         Public Property IsNtlmUserAuthentication As Boolean
         Public Property NtlmSetting As String = ""

         Public Property IsDfsSetting() As Boolean
            Get
               Return CDataModelCopy.IsOn(DfsSetting)
            End Get
            Set(ByVal value As Boolean)
               DfsSetting = CDataModelCopy.OnText(value)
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
      End Class

      ''' <summary>The Wins part of CWindowsNetwork.</summary>
      <Serializable()>
      Public Class CWins
         Inherits CDataObject

         Public Property AutoObtainSetting As String = Boolean.FalseString
         Public Property Enable As String = Boolean.FalseString
         Public Property NodeType As String = ""
         Public Property WinsServerList As New CWinsServerList()

         Public Property IsAutoObtainSetting() As Boolean
            Get
               Return CDataModelCopy.IsOn(AutoObtainSetting)
            End Get
            Set(ByVal value As Boolean)
               AutoObtainSetting = CDataModelCopy.OnText(value)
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

         ''' <summary>The WinsServerList part of Wins.</summary>
         <Serializable()>
         Public Class CWinsServerList
            Inherits CDataList(Of Device.AdminSetting.Network.Parameter.CWinsServer)

            ''' <summary>The first item whose Priority is the given value; Nothing when none is.</summary>
            Public Function GetItemByPriority(ByVal strPriority As String) As Device.AdminSetting.Network.Parameter.CWinsServer
               For Each objItem As Device.AdminSetting.Network.Parameter.CWinsServer In Me
                  If objItem.Priority = strPriority Then Return objItem
               Next
               Return Nothing
            End Function
         End Class
      End Class
   End Class

End Namespace
