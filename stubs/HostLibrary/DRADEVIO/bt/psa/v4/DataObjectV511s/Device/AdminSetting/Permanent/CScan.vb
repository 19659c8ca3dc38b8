' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CScan.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent

   <Serializable()>
   Public Class CScan
      Inherits CDataObject

      Public Property CompactPdfQuality As String = ""
      Public Property CompressJpeg As String = ""
      Public Property CompressMono As String = ""
      Public Property ContentSettingList As New Device.AdminSetting.Permanent.Parameter.CContentSettingCollection()
      Public Property GraphicOutline As String = ""
      Public Property OcrSetting As String = ""
      Public Property PrefixSettingList As New Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection()
      Public Property ScanDefault As New CScanDefault()
      Public Property ScanFunction As New CScanFunction()
      Public Property ScanToUsb As New CScanToUsb()
      Public Property SearchablePdfLanguageList As New CSearchablePdfLanguageList()
      Public Property SubjectSettingList As New Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection()
      Public Property SuffixSettingList As New Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CScan
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>The ScanDefault part of CScan.</summary>
      <Serializable()>
      Public Class CScanDefault
         Inherits CDataObject

         Public Property SendDetailMode As New CSendDetailMode()

         ''' <summary>The SendDetailMode part of ScanDefault.</summary>
         <Serializable()>
         Public Class CSendDetailMode
            Inherits CDataObject

            Public Property Email As New CEmail()

            ''' <summary>The Email part of SendDetailMode.</summary>
            <Serializable()>
            Public Class CEmail
               Inherits CDataObject

               Public Property ContentNo As String = ""
               Public Property SubjectNo As String = ""
            End Class
         End Class
      End Class

      ''' <summary>The ScanFunction part of CScan.</summary>
      <Serializable()>
      Public Class CScanFunction
         Inherits CDataObject

         Public Property RealTwainDefault As New CRealTwainDefault()

         ''' <summary>The RealTwainDefault part of ScanFunction.</summary>
         <Serializable()>
         Public Class CRealTwainDefault
            Inherits CDataObject

            Public Property PanelLockTimeOut As String = ""
         End Class
      End Class

      ''' <summary>The ScanToUsb part of CScan.</summary>
      <Serializable()>
      Public Class CScanToUsb
         Inherits CDataObject

         Public Property Enable As String = Boolean.FalseString

         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The SearchablePdfLanguageList part of CScan.</summary>
      <Serializable()>
      Public Class CSearchablePdfLanguageList
         Inherits CDataObject

         Public Property Count As Integer
      End Class
   End Class

End Namespace
