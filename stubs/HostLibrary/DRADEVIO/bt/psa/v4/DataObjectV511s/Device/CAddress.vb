' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAddress.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device

   <Serializable()>
   Public Class CAddress
      Inherits CDataObject

      Public Property AbbrCollection As New Device.Address.CAbbrCollection()
      Public Property AbbrConfiguration As New CAbbrConfiguration()
      Public Property GroupAbbrCollection As New Device.Address.CGroupAbbrCollection()
      Public Property GroupAbbrConfiguration As New CGroupAbbrConfiguration()
      Public Property ProgramKeyCollection As New Device.Address.CProgramKeyCollection()
      Public Property ProgramKeyConfiguration As New CProgramKeyConfiguration()
      Public Property ProgramPageNameInf As New CProgramPageNameInf()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAddress
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The AbbrConfiguration part of CAddress.</summary>
      <Serializable()>
      Public Class CAbbrConfiguration
         Inherits CDataObject

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>The GroupAbbrConfiguration part of CAddress.</summary>
      <Serializable()>
      Public Class CGroupAbbrConfiguration
         Inherits CDataObject

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>The ProgramKeyConfiguration part of CAddress.</summary>
      <Serializable()>
      Public Class CProgramKeyConfiguration
         Inherits CDataObject

         Public Property MaxValue As String = ""
      End Class

      ''' <summary>The ProgramPageNameInf part of CAddress.</summary>
      <Serializable()>
      Public Class CProgramPageNameInf
         Inherits CDataObject

         Public Property ProgramKeyPerPage As String = ""
         Public Property ProgramPageNameList As New Device.Address.Parameter.CProgramPageNameList()
      End Class
   End Class

End Namespace
