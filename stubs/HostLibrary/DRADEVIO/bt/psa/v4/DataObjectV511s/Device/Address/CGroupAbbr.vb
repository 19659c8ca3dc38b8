' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CGroupAbbr.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   <Serializable()>
   Public Class CGroupAbbr
      Inherits CDataObject

      Public Property AbbrNoList As New CAbbrNoList()
      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property GroupAbbrNo As String = ""
      Public Property Name As String = ""
      Public Property SendGroup As String = ""

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CGroupAbbr
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public ReadOnly Property DispGroupAbbrNo() As String
         Get
            Return GroupAbbrNo
         End Get
      End Property

      ''' <summary>A registered group: it holds a name or members, its slot is not empty or deleted and it is not in error.</summary>
      Public ReadOnly Property IsEntry() As Boolean
         Get
            If Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) OrElse IsError Then Return False
            Return Name <> "" OrElse AbbrNoList.Count > 0
         End Get
      End Property

      Public ReadOnly Property IsError() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
         End Get
      End Property

      ''' <summary>Clears the group back to the state of a new one; the number and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         Dim objNew As New CGroupAbbr()
         Name = objNew.Name
         SendGroup = objNew.SendGroup
         AbbrNoList = objNew.AbbrNoList
      End Sub

      Public ReadOnly Property WhatIsMySendGroup() As Device.Common.CEnumDefine.SendGroupType
         Get
            Return Device.Common.CEnumDefine.ToSendGroupType(SendGroup)
         End Get
      End Property

      ''' <summary>The AbbrNoList part of CGroupAbbr.</summary>
      <Serializable()>
      Public Class CAbbrNoList
         Inherits CDataList(Of String)
      End Class
   End Class

End Namespace
