' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAbbr.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   <Serializable()>
   Public Class CAbbr
      Inherits CDataObject

      Public Property AbbrNo As String = ""
      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property FaxConfiguration As New CFaxConfiguration()
      Public Property Name As String = ""
      Public Property ReferLicence As New Device.Address.Parameter.CReferLicence()
      Public Property SearchKey As String = ""
      Public Property SendConfiguration As New CSendConfiguration()
      Public Property WellUse As String = Boolean.FalseString

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAbbr
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public ReadOnly Property DispAbbrNo() As String
         Get
            Return AbbrNo
         End Get
      End Property

      ''' <summary>True when the entry holds data (a name or a destination) and its slot is not empty or deleted.</summary>
      Public Function IsExist() As Boolean
         If Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then Return False
         Return Name <> "" OrElse SendConfiguration.AddressInfo.SendMode <> ""
      End Function

      ''' <summary>A registered entry: it holds data and is not in error.</summary>
      Public Property IsEntry() As Boolean
         Get
            Return IsExist() AndAlso Not IsError
         End Get
         Set(ByVal value As Boolean)
            ' Marks the slot as holding an entry (None) or as empty (AddDelete); other flags stay.
            If value AndAlso Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then
               EditFlag = Device.Common.CEnumDefine.EEditFlag.None
            ElseIf Not value AndAlso Not Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then
               EditFlag = Device.Common.CEnumDefine.EEditFlag.AddDelete
            End If
         End Set
      End Property

      Public ReadOnly Property IsError() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
         End Get
      End Property

      Public ReadOnly Property IsSendModeTypeBox() As Boolean
         Get
            Return WhatIsMySendMode = Device.Common.CEnumDefine.SendModeType.Box
         End Get
      End Property

      ''' <summary>Clears the entry back to the state of a new one; the number and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         Dim objNew As New CAbbr()
         Name = objNew.Name
         SearchKey = objNew.SearchKey
         WellUse = objNew.WellUse
         FaxConfiguration = objNew.FaxConfiguration
         SendConfiguration = objNew.SendConfiguration
         ReferLicence = objNew.ReferLicence
      End Sub

      Public ReadOnly Property WhatIsMySendMode() As Device.Common.CEnumDefine.SendModeType
         Get
            Return Device.Common.CEnumDefine.ToSendModeType(SendConfiguration.AddressInfo.SendMode)
         End Get
      End Property

      Public Function WhatIsMyTargetModel() As Device.Common.CEnumDefine.TargetModelType
         Return Device.Common.CEnumDefine.ToTargetModelType(FaxConfiguration.NetworkFaxMode.Model)
      End Function

      ''' <summary>The FaxConfiguration part of CAbbr.</summary>
      <Serializable()>
      Public Class CFaxConfiguration
         Inherits CDataObject

         Public Property FaxCommonMode As New Device.Address.Parameter.CFaxCommonMode()
         Public Property IfaxMode As New CIfaxMode()
         Public Property NetworkFaxMode As New CNetworkFaxMode()

         ''' <summary>The IfaxMode part of FaxConfiguration.</summary>
         <Serializable()>
         Public Class CIfaxMode
            Inherits CDataObject

            Public Property Capability As New Device.Address.Parameter.CCapability()
         End Class

         ''' <summary>The NetworkFaxMode part of FaxConfiguration.</summary>
         <Serializable()>
         Public Class CNetworkFaxMode
            Inherits CDataObject

            Public Property Model As String = ""
         End Class
      End Class

      ''' <summary>The SendConfiguration part of CAbbr.</summary>
      <Serializable()>
      Public Class CSendConfiguration
         Inherits CDataObject

         Public Property AddressInfo As New Device.Address.Parameter.CAddressInfo()
         Public Property EmailInfo As New CEmailInfo()
         Public Property NotificationMode As New CNotificationMode()
         Public Property SendGroup As String = ""

         ''' <summary>The EmailInfo part of SendConfiguration.</summary>
         <Serializable()>
         Public Class CEmailInfo
            Inherits CDataObject

            Public Property ContentsNo As String = ""
            Public Property SubjectNo As String = ""
         End Class

         ''' <summary>The NotificationMode part of SendConfiguration.</summary>
         <Serializable()>
         Public Class CNotificationMode
            Inherits CDataObject

            Public Property EmailMode As New Device.Address.Parameter.CEmailMode()
            Public Property Notification As String = ""
         End Class
      End Class
   End Class

End Namespace
