' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CPower.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CPower
      Inherits CDataObject

      Public Property LowPower As New CLowPower()
      Public Property SavePowerKey As String = ""
      Public Property SleepMode As New CSleepMode()

      ''' <summary>The LowPower part of CPower.</summary>
      <Serializable()>
      Public Class CLowPower
         Inherits CDataObject

         Public Property Value As String = ""
      End Class

      ''' <summary>The SleepMode part of CPower.</summary>
      <Serializable()>
      Public Class CSleepMode
         Inherits CDataObject

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property
         Public Property Value As String = ""
      End Class
   End Class

End Namespace
