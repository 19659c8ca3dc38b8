' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CAuthDeviceSetting.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CAuthDeviceSetting</summary>
   <Serializable()>
   Public Class CAuthDeviceSetting

      Public Property AuthDataType As String = ""
      Public Property BiometricAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CBiometricAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CBiometricAuthSetting()
      Public Property CardAuthSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DeviceAuthMethod As String = ""
      Public Function IsBiometric() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsCard() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsCardAuth() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsFcfCampus() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Function IsFcfGeneral() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property IsFelica As Boolean
      Public Property IsHid As Boolean
      Public Property IsHidIClass As Boolean
      Public Property IsLegicPid As Boolean
      Public Property IsMifare As Boolean
      Public Property IsMifarePid As Boolean
      Public Property IsPrinterJobStoreMode As Boolean
      Public Function IsSsfc() As Boolean
         Throw New NotImplementedException()
      End Function


      ''' <summary>‹CAuthDeviceSetting.BiometricAuthSetting›</summary>
      <Serializable()>
      Public Class CBiometricAuthSetting

         Public Property BioActionSetting As String = ""
         Public Property BiometricAuthDeviceType As String = ""
         Public Property IsAlarmSound As Boolean
         Public Property SecurityLevel As String = ""
      End Class

      ''' <summary>‹CAuthDeviceSetting.CardAuthSetting›</summary>
      <Serializable()>
      Public Class CCardAuthSetting

         Public Property CardActionSetting As String = ""
         Public Property CardAuthAttributeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting()
         Public Property CardType As String = ""
         Public Property IsFcfCampus As Boolean
         Public Property IsFcfGeneral As Boolean
         Public Property IsHid As Boolean
         Public Property IsHidIClass As Boolean
         Public Property IsLegicPid As Boolean
         Public Property IsMifarePid As Boolean
         Public Property IsSsfc As Boolean

         ''' <summary>‹CAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting›</summary>
         <Serializable()>
         Public Class CCardAuthAttributeSetting

            Public Property LegicPid As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting.CLegicPid = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting.CLegicPid()
            Public Property MifarePid As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting.CMifarePid = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CAuthDeviceSetting.CCardAuthSetting.CCardAuthAttributeSetting.CMifarePid()

            ''' <summary>‹CAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid›</summary>
            <Serializable()>
            Public Class CLegicPid

               Public Property IdStamp As String = ""
               Public Property PidLength As String = ""
            End Class

            ''' <summary>‹CAuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid›</summary>
            <Serializable()>
            Public Class CMifarePid

               Public Property MifareKey1 As String = ""
               Public Property MifareKey2 As String = ""
               Public Property KeyNo As String = ""
               Public Property BlockNo As String = ""
            End Class
         End Class
      End Class
   End Class

End Namespace
