' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAddress.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   ''' <summary>Device.CAddress</summary>
   <Serializable()>
   Public Class CAddress

      Public Property AbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CAbbrCollection()
      Public Property AbbrConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CAbbrConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CAbbrConfiguration()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property GroupAbbrCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbrCollection()
      Public Property GroupAbbrConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CGroupAbbrConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CGroupAbbrConfiguration()
      Public Property ProgramKeyCollection As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKeyCollection()
      Public Property ProgramKeyConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CProgramKeyConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CProgramKeyConfiguration()
      Public Property ProgramPageNameInf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CProgramPageNameInf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.CAddress.CProgramPageNameInf()

      ''' <summary>‹Device.CAddress.AbbrConfiguration›</summary>
      <Serializable()>
      Public Class CAbbrConfiguration

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>‹Device.CAddress.GroupAbbrConfiguration›</summary>
      <Serializable()>
      Public Class CGroupAbbrConfiguration

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>‹Device.CAddress.ProgramKeyConfiguration›</summary>
      <Serializable()>
      Public Class CProgramKeyConfiguration

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>‹Device.CAddress.ProgramPageNameInf›</summary>
      <Serializable()>
      Public Class CProgramPageNameInf

         Public Property ProgramKeyPerPage As String = ""
         Public Property ProgramPageNameList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageNameList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CProgramPageNameList()
      End Class
   End Class

End Namespace
