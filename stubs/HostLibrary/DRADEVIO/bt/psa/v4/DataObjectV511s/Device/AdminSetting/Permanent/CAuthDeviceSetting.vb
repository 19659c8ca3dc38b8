' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthDeviceSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CAuthDeviceSetting
      Inherits CDataObject

      Public Property AuthDataType As String = ""
      Public Property BiometricAuthSetting As New CBiometricAuthSetting()
      Public Property CardAuthSetting As New CCardAuthSetting()
      Public Property DeviceAuthMethod As String = ""
      Public Property IsPrinterJobStoreMode As Boolean

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CAuthDeviceSetting
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when the device authenticates users by card.</summary>
      Public Function IsCardAuth() As Boolean
         Return DeviceAuthMethod = "CardAuth"
      End Function

      Public Function IsCard() As Boolean
         Return IsCardAuth()
      End Function

      ''' <summary>True when the device authenticates users biometrically.</summary>
      Public Function IsBiometric() As Boolean
         Return DeviceAuthMethod = "BiometricAuth"
      End Function

      Public ReadOnly Property IsFelica() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsCardType("Felica")
         End Get
      End Property

      Public ReadOnly Property IsMifare() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsCardType("Mifare")
         End Get
      End Property

      Public ReadOnly Property IsHid() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsHid
         End Get
      End Property

      Public ReadOnly Property IsHidIClass() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsHidIClass
         End Get
      End Property

      Public ReadOnly Property IsLegicPid() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsLegicPid
         End Get
      End Property

      Public ReadOnly Property IsMifarePid() As Boolean
         Get
            Return IsCardAuth() AndAlso CardAuthSetting.IsMifarePid
         End Get
      End Property

      Public Function IsFcfCampus() As Boolean
         Return IsCardAuth() AndAlso CardAuthSetting.IsFcfCampus
      End Function

      Public Function IsFcfGeneral() As Boolean
         Return IsCardAuth() AndAlso CardAuthSetting.IsFcfGeneral
      End Function

      Public Function IsSsfc() As Boolean
         Return IsCardAuth() AndAlso CardAuthSetting.IsSsfc
      End Function

      ''' <summary>The BiometricAuthSetting part of CAuthDeviceSetting.</summary>
      <Serializable()>
      Public Class CBiometricAuthSetting
         Inherits CDataObject

         Public Property BioActionSetting As String = ""
         Public Property BiometricAuthDeviceType As String = ""
         Public Property IsAlarmSound As Boolean
         Public Property SecurityLevel As String = ""
      End Class

      ''' <summary>The CardAuthSetting part of CAuthDeviceSetting.</summary>
      <Serializable()>
      Public Class CCardAuthSetting
         Inherits CDataObject

         Public Property CardActionSetting As String = ""
         Public Property CardAuthAttributeSetting As New CCardAuthAttributeSetting()
         Public Property CardType As String = ""

         ''' <summary>True when CardType names the given card type (any case).</summary>
         Friend Function IsCardType(ByVal strCardType As String) As Boolean
            Return String.Equals(CardType, strCardType, StringComparison.OrdinalIgnoreCase)
         End Function

         Public ReadOnly Property IsFcfCampus() As Boolean
            Get
               Return IsCardType("FcfCampus")
            End Get
         End Property

         Public ReadOnly Property IsFcfGeneral() As Boolean
            Get
               Return IsCardType("FcfGeneral")
            End Get
         End Property

         Public ReadOnly Property IsHid() As Boolean
            Get
               Return IsCardType("Hid")
            End Get
         End Property

         Public ReadOnly Property IsHidIClass() As Boolean
            Get
               Return IsCardType("HidIClass")
            End Get
         End Property

         Public ReadOnly Property IsLegicPid() As Boolean
            Get
               Return IsCardType("LegicPid")
            End Get
         End Property

         Public ReadOnly Property IsMifarePid() As Boolean
            Get
               Return IsCardType("MifarePid")
            End Get
         End Property

         Public ReadOnly Property IsSsfc() As Boolean
            Get
               Return IsCardType("Ssfc")
            End Get
         End Property

         ''' <summary>The CardAuthAttributeSetting part of CardAuthSetting.</summary>
         <Serializable()>
         Public Class CCardAuthAttributeSetting
            Inherits CDataObject

            Public Property LegicPid As New CLegicPid()
            Public Property MifarePid As New CMifarePid()

            ''' <summary>The LegicPid part of CardAuthAttributeSetting.</summary>
            <Serializable()>
            Public Class CLegicPid
               Inherits CDataObject

               Public Property IdStamp As String = ""
               Public Property PidLength As String = ""
            End Class

            ''' <summary>The MifarePid part of CardAuthAttributeSetting.</summary>
            <Serializable()>
            Public Class CMifarePid
               Inherits CDataObject

               Public Property MifareKey1 As String = ""
               Public Property MifareKey2 As String = ""
               Public Property KeyNo As String = ""
               Public Property BlockNo As String = ""
            End Class
         End Class
      End Class
   End Class

End Namespace
