' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CGroupAbbr.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CGroupAbbr</summary>
   <Serializable()>
   Public Class CGroupAbbr

      Public Property AbbrNoList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr.CAbbrNoList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr.CAbbrNoList()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CGroupAbbr
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DispGroupAbbrNo As String = ""
      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property GroupAbbrNo As String = ""
      Public Property IsEntry As Boolean
      Public Property IsError As Boolean
      Public Property Name As String = ""
      Public Property SendGroup As String = ""
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

      Public Property WhatIsMySendGroup As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendGroupType

      ''' <summary>‹CGroupAbbr.AbbrNoList›</summary>
      <Serializable()>
      Public Class CAbbrNoList
         Inherits Global.System.Collections.Generic.List(Of String)

      End Class
   End Class

End Namespace
