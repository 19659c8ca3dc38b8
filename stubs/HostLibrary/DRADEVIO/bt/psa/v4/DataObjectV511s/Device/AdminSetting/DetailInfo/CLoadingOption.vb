' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLoadingOption.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   ''' <summary>Device.AdminSetting.DetailInfo.CLoadingOption</summary>
   <Serializable()>
   Public Class CLoadingOption

      Public Property Hdd As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CHdd = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CHdd()
      Public Property InputUnit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CInputUnit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CInputUnit()
      Public Property OutputUnit As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit()

      ''' <summary>‹CLoadingOption.Hdd›</summary>
      <Serializable()>
      Public Class CHdd

         Public Property Installed As String = ""
         Public Property IsInstalled() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Installed)
            End Get
            Set(ByVal value As Boolean)
               Installed = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

      End Class

      ''' <summary>‹CLoadingOption.InputUnit›</summary>
      <Serializable()>
      Public Class CInputUnit

         Public Property TrayList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CInputUnit.CTrayList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CInputUnit.CTrayList()

         ''' <summary>‹CLoadingOption.InputUnit.TrayList›</summary>
         <Serializable()>
         Public Class CTrayList
            Inherits Global.System.Collections.Generic.List(Of Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.CInputUnit.CTrayList.CTrayListItem)


            ''' <summary>‹CLoadingOption.InputUnit.TrayList.Item()›</summary>
            <Serializable()>
            Public Class CTrayListItem

               Public Property TrayID As String = ""
               Public Property Type As String = ""
            End Class
         End Class
      End Class

      ''' <summary>‹CLoadingOption.OutputUnit›</summary>
      <Serializable()>
      Public Class COutputUnit

         Public Property OutputFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction()

         ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction›</summary>
         <Serializable()>
         Public Class COutputFunction

            Public Property CenterStaple As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CCenterStaple = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CCenterStaple()
            Public Property CornerStaple As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CCornerStaple = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CCornerStaple()
            Public Property LetterFold As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CLetterFold = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CLetterFold()
            Public Property MagazineFolding As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CMagazineFolding = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CMagazineFolding()
            Public Property MailBin As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CMailBin = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CMailBin()
            Public Property Punch2Point As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch2Point = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch2Point()
            Public Property Punch3Point As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch3Point = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch3Point()
            Public Property Punch4Point As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch4Point = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CPunch4Point()
            Public Property SaddleStich As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CSaddleStich = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CSaddleStich()
            Public Property Shift As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CShift = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CShift()
            Public Property SideStaple As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CSideStaple = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CSideStaple()
            Public Property ZFold As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CZFold = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo.CLoadingOption.COutputUnit.COutputFunction.CZFold()

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.CenterStaple›</summary>
            <Serializable()>
            Public Class CCenterStaple

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.CornerStaple›</summary>
            <Serializable()>
            Public Class CCornerStaple

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.LetterFold›</summary>
            <Serializable()>
            Public Class CLetterFold

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.MagazineFolding›</summary>
            <Serializable()>
            Public Class CMagazineFolding

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.MailBin›</summary>
            <Serializable()>
            Public Class CMailBin

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.Punch2Point›</summary>
            <Serializable()>
            Public Class CPunch2Point

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.Punch3Point›</summary>
            <Serializable()>
            Public Class CPunch3Point

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.Punch4Point›</summary>
            <Serializable()>
            Public Class CPunch4Point

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.SaddleStich›</summary>
            <Serializable()>
            Public Class CSaddleStich

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.Shift›</summary>
            <Serializable()>
            Public Class CShift

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.SideStaple›</summary>
            <Serializable()>
            Public Class CSideStaple

               Public Property ToUpper As String = ""
            End Class

            ''' <summary>‹CLoadingOption.OutputUnit.OutputFunction.ZFold›</summary>
            <Serializable()>
            Public Class CZFold

               Public Property ToUpper As String = ""
            End Class
         End Class
      End Class
   End Class

End Namespace
