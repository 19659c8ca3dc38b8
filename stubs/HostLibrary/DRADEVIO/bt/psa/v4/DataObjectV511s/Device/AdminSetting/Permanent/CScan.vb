' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CScan.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   ''' <summary>Device.AdminSetting.Permanent.CScan</summary>
   <Serializable()>
   Public Class CScan

      Public Property CompactPdfQuality As String = ""
      Public Property CompressJpeg As String = ""
      Public Property CompressMono As String = ""
      Public Property ContentSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CContentSettingCollection()
      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property GraphicOutline As String = ""
      Public Property OcrSetting As String = ""
      Public Property PrefixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection()
      Public Property ScanDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault()
      Public Property ScanFunction As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanFunction = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanFunction()
      Public Property ScanToUsb As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanToUsb = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanToUsb()
      Public Property SearchablePdfLanguageList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CSearchablePdfLanguageList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CSearchablePdfLanguageList()
      Public Property SubjectSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection()
      Public Property SuffixSettingList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection()

      ''' <summary>‹CScan.ScanDefault›</summary>
      <Serializable()>
      Public Class CScanDefault

         Public Property SendDetailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault.CSendDetailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault.CSendDetailMode()

         ''' <summary>‹CScan.ScanDefault.SendDetailMode›</summary>
         <Serializable()>
         Public Class CSendDetailMode

            Public Property Email As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault.CSendDetailMode.CEmail = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanDefault.CSendDetailMode.CEmail()

            ''' <summary>‹CScan.ScanDefault.SendDetailMode.Email›</summary>
            <Serializable()>
            Public Class CEmail

               Public Property ContentNo As String = ""
               Public Property SubjectNo As String = ""
            End Class
         End Class
      End Class

      ''' <summary>‹CScan.ScanFunction›</summary>
      <Serializable()>
      Public Class CScanFunction

         Public Property RealTwainDefault As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanFunction.CRealTwainDefault = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.CScan.CScanFunction.CRealTwainDefault()

         ''' <summary>‹CScan.ScanFunction.RealTwainDefault›</summary>
         <Serializable()>
         Public Class CRealTwainDefault

            Public Property PanelLockTimeOut As String = ""
         End Class
      End Class

      ''' <summary>‹CScan.ScanToUsb›</summary>
      <Serializable()>
      Public Class CScanToUsb

         Public Property Enable As String = ""
         Public Property IsEnable() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

      End Class

      ''' <summary>‹CScan.SearchablePdfLanguageList›</summary>
      <Serializable()>
      Public Class CSearchablePdfLanguageList

         Public Property Count As Integer
      End Class
   End Class

End Namespace
