' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserInfo.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>Device.UserAuth.CUserInfo</summary>
   <Serializable()>
   Public Class CUserInfo

      Public Property AuthCounter As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthCounter()
      Public Property AuthUserSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.Parameter.CAuthUserSetting()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property ExecuteCounterClear As String = ""
      Public Property IsDeleted As Boolean
      Public Property IsDisplayValue As Boolean
      Public Property IsEntry As Boolean
      Public Property IsError As Boolean
      Public Property IsExecuteCounterClear() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(ExecuteCounterClear)
         End Get
         Set(ByVal value As Boolean)
            ExecuteCounterClear = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property UserAuthData As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo.CUserAuthData = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth.CUserInfo.CUserAuthData()

      ''' <summary>‹CUserInfo.UserAuthData›</summary>
      <Serializable()>
      Public Class CUserAuthData

         Public Property AuthData As String = ""
         Public Property AuthDataSize As String = ""
         Public Property AuthDataType As String = ""
         Public Property AuthNo As String = ""
         Public Property BiometricAuthDeviceType As String = ""
         Public Property CardType As String = ""
         Public Property DeviceAuthMethod As String = ""
      End Class
   End Class

End Namespace
