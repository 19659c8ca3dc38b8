' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CLoadingOption.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.DetailInfo

   <Serializable()>
   Public Class CLoadingOption
      Inherits CDataObject

      Public Property Hdd As New CHdd()
      Public Property InputUnit As New CInputUnit()
      Public Property OutputUnit As New COutputUnit()

      ''' <summary>The Hdd part of CLoadingOption.</summary>
      <Serializable()>
      Public Class CHdd
         Inherits CDataObject

         Public Property Installed As String = Boolean.FalseString

         Public Property IsInstalled() As Boolean
            Get
               Return CDataModelCopy.IsOn(Installed)
            End Get
            Set(ByVal value As Boolean)
               Installed = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The InputUnit part of CLoadingOption.</summary>
      <Serializable()>
      Public Class CInputUnit
         Inherits CDataObject

         Public Property TrayList As New CTrayList()

         ''' <summary>The TrayList part of InputUnit.</summary>
         <Serializable()>
         Public Class CTrayList
            Inherits CDataList(Of CTrayListItem)

            ''' <summary>The Item() part of TrayList.</summary>
            <Serializable()>
            Public Class CTrayListItem
               Inherits CDataObject

               Public Property TrayID As String = ""
               Public Property Type As String = ""
            End Class
         End Class
      End Class

      ''' <summary>The OutputUnit part of CLoadingOption.</summary>
      <Serializable()>
      Public Class COutputUnit
         Inherits CDataObject

         Public Property OutputFunction As New COutputFunction()

         ''' <summary>The OutputFunction part of OutputUnit.</summary>
         <Serializable()>
         Public Class COutputFunction
            Inherits CDataObject

            Public Property CenterStaple As String = ""
            Public Property CornerStaple As String = ""
            Public Property LetterFold As String = ""
            Public Property MagazineFolding As String = ""
            Public Property MailBin As String = ""
            Public Property Punch2Point As String = ""
            Public Property Punch3Point As String = ""
            Public Property Punch4Point As String = ""
            Public Property SaddleStich As String = ""
            Public Property Shift As String = ""
            Public Property SideStaple As String = ""
            Public Property ZFold As String = ""
         End Class
      End Class
   End Class

End Namespace
