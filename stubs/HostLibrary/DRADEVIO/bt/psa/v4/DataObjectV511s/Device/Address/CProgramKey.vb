' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramKey.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   ''' <summary>Device.Address.CProgramKey</summary>
   <Serializable()>
   Public Class CProgramKey

      Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey
         Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property DispKeyNo As String = ""
      Public Property EditFlag As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.EEditFlag
      Public Property EnableCommunicationSetting As String = ""
      Public Property EnableScanSetting As String = ""
      Public Property FaxConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration()
      Public Property IsEnableCommunicationSetting() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableCommunicationSetting)
         End Get
         Set(ByVal value As Boolean)
            EnableCommunicationSetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScanSetting() As Boolean
         Get
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(EnableScanSetting)
         End Get
         Set(ByVal value As Boolean)
            EnableScanSetting = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEntry As Boolean
      Public Property IsError As Boolean
      Public Function IsExist() As Boolean
         Throw New NotImplementedException()
      End Function

      Public Property JobCommonConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration()
      Public Property KeyNo As String = ""
      Public Property Name As String = ""
      Public Property PrintConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration()
      Public Property ReferLicence As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CReferLicence = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CReferLicence()
      Public Property ScanConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration()
      Public Property SendConfiguration As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration()
      Public Sub SetDefault(ByVal arg1 As Boolean)
         Throw New NotImplementedException()
      End Sub

      Public Property WhatIsMySendGroup As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendGroupType
      Public Function WhatIsMySendMode() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.SendModeType
         Throw New NotImplementedException()
      End Function

      Public Property WhatIsMyTargetModel As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Common.CEnumDefine.TargetModelType

      ''' <summary>‹CProgramKey.FaxConfiguration›</summary>
      <Serializable()>
      Public Class CFaxConfiguration

         Public Property FaxCommonMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CFaxCommonMode()
         Public Property FaxSendMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode()
         Public Property IfaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CIfaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CIfaxMode()
         Public Property NetworkFaxMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CNetworkFaxMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CNetworkFaxMode()

         ''' <summary>‹CProgramKey.FaxConfiguration.FaxSendMode›</summary>
         <Serializable()>
         Public Class CFaxSendMode

            Public Property FCode As String = ""
            Public Property PasswordSend As String = ""
            Public Property PollingSend As String = ""
            Public Property QuickSend As String = ""
            Public Property Timer As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode.CTimer = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode.CTimer()
            Public Property TxPWD As String = ""
            Public Property TxSUB As String = ""

            ''' <summary>‹CProgramKey.FaxConfiguration.FaxSendMode.Timer›</summary>
            <Serializable()>
            Public Class CTimer

               Public Property Enable As String = ""
               Public Property TimeAccessValue As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode.CTimer.CTimeAccessValue = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CFaxConfiguration.CFaxSendMode.CTimer.CTimeAccessValue()

               ''' <summary>‹CProgramKey.FaxConfiguration.FaxSendMode.Timer.TimeAccessValue›</summary>
               <Serializable()>
               Public Class CTimeAccessValue

                  Public Property Hour As String = ""
                  Public Property Minute As String = ""
               End Class
            End Class
         End Class

         ''' <summary>‹CProgramKey.FaxConfiguration.IfaxMode›</summary>
         <Serializable()>
         Public Class CIfaxMode

            Public Property Capability As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCapability = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CCapability()
         End Class

         ''' <summary>‹CProgramKey.FaxConfiguration.NetworkFaxMode›</summary>
         <Serializable()>
         Public Class CNetworkFaxMode

            Public Property Model As String = ""
         End Class
      End Class

      ''' <summary>‹CProgramKey.JobCommonConfiguration›</summary>
      <Serializable()>
      Public Class CJobCommonConfiguration

         Public Property ColorInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo()
         Public Property ImageAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CImageAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CImageAdjust()
         Public Property JobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo()

         ''' <summary>‹CProgramKey.JobCommonConfiguration.ColorInfo›</summary>
         <Serializable()>
         Public Class CColorInfo

            Public Property AutoInfo As String = ""
            Public Property BaseColor As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo.CBaseColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo.CBaseColor()
            Public Property BiColor As String = ""
            Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
            End Function

            Public Property GlossMode As String = ""
            Public Property IsAutoInfo() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property Mode As String = ""
            Public Property MonoColor As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo.CMonoColor = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CColorInfo.CMonoColor()
            Public Property TextLevel As String = ""

            ''' <summary>‹CProgramKey.JobCommonConfiguration.ColorInfo.BaseColor›</summary>
            <Serializable()>
            Public Class CBaseColor

               Public Property Color As String = ""
               Public Property Enable As String = ""
            End Class

            ''' <summary>‹CProgramKey.JobCommonConfiguration.ColorInfo.MonoColor›</summary>
            <Serializable()>
            Public Class CMonoColor

               Public Property Color As String = ""
               Public Property Mode As String = ""
            End Class
         End Class

         ''' <summary>‹CProgramKey.JobCommonConfiguration.ImageAdjust›</summary>
         <Serializable()>
         Public Class CImageAdjust

            Public Property AutoExpo As String = ""
            Public Property BackGroundDensity As String = ""
            Public Property Balance As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CImageAdjust.CBalance = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CImageAdjust.CBalance()
            Public Property Blue As String = ""
            Public Property Brightness As String = ""
            Public Property Contrast As String = ""
            Public Property CreateMode As String = ""
            Public Property Density As String = ""
            Public Property Green As String = ""
            Public Property GroundAdjustmentMode As String = ""
            Public Property Hue As String = ""
            Public Property IsAutoExpo() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoExpo)
               End Get
               Set(ByVal value As Boolean)
                  AutoExpo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property MonochromeDensity As String = ""
            Public Property Red As String = ""
            Public Property Saturation As String = ""
            Public Property Sharpness As String = ""

            ''' <summary>‹CProgramKey.JobCommonConfiguration.ImageAdjust.Balance›</summary>
            <Serializable()>
            Public Class CBalance

               Public Property Black As String = ""
               Public Property Cyan As String = ""
               Public Property Magenta As String = ""
               Public Property Yellow As String = ""
            End Class
         End Class

         ''' <summary>‹CProgramKey.JobCommonConfiguration.JobInfo›</summary>
         <Serializable()>
         Public Class CJobInfo

            Public Property BoxAttribute As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CBoxAttribute = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CBoxAttribute()
            Public Property BoxID As String = ""
            Public Property BoxJobIDList As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CBoxJobIDList = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CBoxJobIDList()
            Public Property JobName As String = ""
            Public Property JobType As String = ""
            Public Property LockJobInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CLockJobInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CLockJobInfo()
            Public Property Password As String = ""
            Public Property ProofPrint As String = ""
            Public Property TrackInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CTrackInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CJobCommonConfiguration.CJobInfo.CTrackInfo()

            ''' <summary>‹CProgramKey.JobCommonConfiguration.JobInfo.BoxAttribute›</summary>
            <Serializable()>
            Public Class CBoxAttribute

               Public Property Attribute As String = ""
               Public Property Category As String = ""
               Public Property Type As String = ""
            End Class

            ''' <summary>‹CProgramKey.JobCommonConfiguration.JobInfo.BoxJobIDList›</summary>
            <Serializable()>
            Public Class CBoxJobIDList
               Inherits Global.System.Collections.Generic.List(Of String)

            End Class

            ''' <summary>‹CProgramKey.JobCommonConfiguration.JobInfo.LockJobInfo›</summary>
            <Serializable()>
            Public Class CLockJobInfo

               Public Property LockJobID As String = ""
               Public Property LockPassword As String = ""
            End Class

            ''' <summary>‹CProgramKey.JobCommonConfiguration.JobInfo.TrackInfo›</summary>
            <Serializable()>
            Public Class CTrackInfo

               Public Property TrackName As String = ""
               Public Property TrackPassword As String = ""
            End Class
         End Class
      End Class

      ''' <summary>‹CProgramKey.PrintConfiguration›</summary>
      <Serializable()>
      Public Class CPrintConfiguration

         Public Property TextPrintInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo()

         ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo›</summary>
         <Serializable()>
         Public Class CTextPrintInfo

            Public Property DateStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp()
            Public Property HeaderFooterStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp()
            Public Property PageStamp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp()
            Public Property Stamp As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp()

            ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.DateStamp›</summary>
            <Serializable()>
            Public Class CDateStamp

               Public Property CharacterPoint As String = ""
               Public Property CharacterSize As String = ""
               Public Property CharacterType As String = ""
               Public Property Color As String = ""
               Public Property DateType As String = ""
               Public Property Enable As String = ""
               Public Property IsEnable() As Boolean
                  Get
                     Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                  End Set
               End Property

               Public Property Only1stPage As String = ""
               Public Property Position As String = ""
               Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust()
               Public Property TimeType As String = ""

               ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust›</summary>
               <Serializable()>
               Public Class CPositionAdjust

                  Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust.CHorizontal()
                  Public Property Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CDateStamp.CPositionAdjust.CVertical()

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Horizontal›</summary>
                  <Serializable()>
                  Public Class CHorizontal

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.DateStamp.PositionAdjust.Vertical›</summary>
                  <Serializable()>
                  Public Class CVertical

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class
               End Class
            End Class

            ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.PageStamp›</summary>
            <Serializable()>
            Public Class CPageStamp

               Public Property CharacterPoint As String = ""
               Public Property CharacterType As String = ""
               Public Property Color As String = ""
               Public Property Enable As String = ""
               Public Property IsEnable() As Boolean
                  Get
                     Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                  End Set
               End Property

               Public Property Position As String = ""
               Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust()
               Public Property StampCopyInsert As String = ""
               Public Property StampCover As String = ""
               Public Property StartChapter As String = ""
               Public Property StartPage As String = ""
               Public Property Type As String = ""

               ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust›</summary>
               <Serializable()>
               Public Class CPositionAdjust

                  Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust.CHorizontal()
                  Public Property Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CPageStamp.CPositionAdjust.CVertical()

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Horizontal›</summary>
                  <Serializable()>
                  Public Class CHorizontal

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.PageStamp.PositionAdjust.Vertical›</summary>
                  <Serializable()>
                  Public Class CVertical

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class
               End Class
            End Class

            ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.Stamp›</summary>
            <Serializable()>
            Public Class CStamp

               Public Property CharacterSize As String = ""
               Public Property Color As String = ""
               Public Property DownloadFileID As String = ""
               Public Property Enable As String = ""
               Public Property IsEnable() As Boolean
                  Get
                     Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                  End Set
               End Property

               Public Property Only1stPage As String = ""
               Public Property Position As String = ""
               Public Property PositionAdjust As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust()
               Public Property Type As String = ""
               Public Property TypeSelect As String = ""

               ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust›</summary>
               <Serializable()>
               Public Class CPositionAdjust

                  Public Property Horizontal As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust.CHorizontal = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust.CHorizontal()
                  Public Property Vertical As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust.CVertical = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CPrintConfiguration.CTextPrintInfo.CStamp.CPositionAdjust.CVertical()

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Horizontal›</summary>
                  <Serializable()>
                  Public Class CHorizontal

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class

                  ''' <summary>‹CProgramKey.PrintConfiguration.TextPrintInfo.Stamp.PositionAdjust.Vertical›</summary>
                  <Serializable()>
                  Public Class CVertical

                     Public Property Direction As String = ""
                     Public Property Enable As String = ""
                     Public Property IsEnable() As Boolean
                        Get
                           Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Enable)
                        End Get
                        Set(ByVal value As Boolean)
                           Enable = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
                        End Set
                     End Property

                     Public Property Value As String = ""
                  End Class
               End Class
            End Class
         End Class
      End Class

      ''' <summary>‹CProgramKey.ScanConfiguration›</summary>
      <Serializable()>
      Public Class CScanConfiguration

         Public Property Bind As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CBind = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CBind()
         Public Property BookCopy As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CBookCopy = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CBookCopy()
         Public Property CatalogShot As String = ""
         Public Function Copy() As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration
            Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.DeepCopy(Me)
         End Function

         Public Property CoverAndDuplex As String = ""
         Public Property DividedReading As String = ""
         Public Property DoneStamp As String = ""
         Public Property DuplexMode As String = ""
         Public Property EncipherPdfSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CEncipherPdfSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CEncipherPdfSetting()
         Public Property FileFormat As String = ""
         Public Property IsCoverAndDuplex() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(CoverAndDuplex)
            End Get
            Set(ByVal value As Boolean)
               CoverAndDuplex = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDividedReading() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DividedReading)
            End Get
            Set(ByVal value As Boolean)
               DividedReading = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDoneStamp() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DoneStamp)
            End Get
            Set(ByVal value As Boolean)
               DoneStamp = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDuplexMode() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(DuplexMode)
            End Get
            Set(ByVal value As Boolean)
               DuplexMode = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNegPosReverse() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(NegPosReverse)
            End Get
            Set(ByVal value As Boolean)
               NegPosReverse = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNoImageAreaErase() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(NoImageAreaErase)
            End Get
            Set(ByVal value As Boolean)
               NoImageAreaErase = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsOutlinePdf As Boolean
         Public Property IsThick() As Boolean
            Get
               Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(Thick)
            End Get
            Set(ByVal value As Boolean)
               Thick = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property Mirror As String = ""
         Public Property NegPosReverse As String = ""
         Public Property NoImageAreaErase As String = ""
         Public Property OriginalErase As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalErase = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalErase()
         Public Property OriginalImage As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.COriginalImage = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.COriginalImage()
         Public Property OriginalOrientation As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.COriginalOrientation = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.COriginalOrientation()
         Public Property OriginalSize As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalSize = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.COriginalSize()
         Public Property OutputPageMode As String = ""
         Public Property PageUnit As String = ""
         Public Property PdfMergeType As String = ""
         Public Property Resolution As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CResolution = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CResolution()
         Public Property SearchablePdf As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CSearchablePdf = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CSearchablePdf()
         Public Property Smime As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network.CSmimeSetting()
         Public Property SpecialOriginModeType As String = ""
         Public Property Thick As String = ""
         Public Property Zoom As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CZoom()

         ''' <summary>‹CProgramKey.ScanConfiguration.Bind›</summary>
         <Serializable()>
         Public Class CBind

            Public Property AutoInfo As String = ""
            Public Property Direction As String = ""
            Public Property IsAutoInfo() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property IsEnable As Boolean
            Public Property Value As String = ""
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.BookCopy›</summary>
         <Serializable()>
         Public Class CBookCopy

            Public Property Bind As String = ""
            Public Property BookCopyType As String = ""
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

         ''' <summary>‹CProgramKey.ScanConfiguration.EncipherPdfSetting›</summary>
         <Serializable()>
         Public Class CEncipherPdfSetting

            Public Property AuthorizeSetting As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CEncipherPdfSetting.CAuthorizeSetting = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CEncipherPdfSetting.CAuthorizeSetting()
            Public Property EncipherLevel As String = ""
            Public Property OpenPassword As String = ""

            ''' <summary>‹CProgramKey.ScanConfiguration.EncipherPdfSetting.AuthorizeSetting›</summary>
            <Serializable()>
            Public Class CAuthorizeSetting

               Public Property ChangeAuthorizePassword As String = ""
               Public Property EnableAuthority As String = ""
               Public Property ExtractImage As String = ""
               Public Property PermitChangeLevel As String = ""
               Public Property PermitPrintLevel As String = ""
            End Class
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.OriginalImage›</summary>
         <Serializable()>
         Public Class COriginalImage

            Public Property Type As String = ""
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.OriginalOrientation›</summary>
         <Serializable()>
         Public Class COriginalOrientation

            Public Property Direction As String = ""
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.Resolution›</summary>
         <Serializable()>
         Public Class CResolution

            Public Property Dpi As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CResolution.CDpi = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CResolution.CDpi()
            Public Property Type As String = ""

            ''' <summary>‹CProgramKey.ScanConfiguration.Resolution.Dpi›</summary>
            <Serializable()>
            Public Class CDpi

               Public Property X As String = ""
               Public Property Y As String = ""
            End Class
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.SearchablePdf›</summary>
         <Serializable()>
         Public Class CSearchablePdf

            Public Property IsDirectionCorrectionSetting As Boolean
            Public Property IsEnable As Boolean
            Public Property SelectLanguage As String = ""
         End Class

         ''' <summary>‹CProgramKey.ScanConfiguration.Zoom›</summary>
         <Serializable()>
         Public Class CZoom

            Public Property AutoInfo As String = ""
            Public Property IsAutoInfo() As Boolean
               Get
                  Return Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = Global.DRADEVIO.bt.psa.v4.DataObjectV511s.CDataModelCopy.OnText(value)
               End Set
            End Property

            Public Property XYZoom As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CZoom.CXYZoom = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CScanConfiguration.CZoom.CXYZoom()

            ''' <summary>‹CProgramKey.ScanConfiguration.Zoom.XYZoom›</summary>
            <Serializable()>
            Public Class CXYZoom

               Public Property X As String = ""
               Public Property Y As String = ""
            End Class
         End Class
      End Class

      ''' <summary>‹CProgramKey.SendConfiguration›</summary>
      <Serializable()>
      Public Class CSendConfiguration

         Public Property AddressInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CAddressInfo()
         Public Property EmailInfo As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration.CEmailInfo = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration.CEmailInfo()
         Public Property NotificationMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration.CNotificationMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.CProgramKey.CSendConfiguration.CNotificationMode()
         Public Property SendGroup As String = ""

         ''' <summary>‹CProgramKey.SendConfiguration.EmailInfo›</summary>
         <Serializable()>
         Public Class CEmailInfo

            Public Property ContentsNo As String = ""
            Public Property SubjectNo As String = ""
         End Class

         ''' <summary>‹CProgramKey.SendConfiguration.NotificationMode›</summary>
         <Serializable()>
         Public Class CNotificationMode

            Public Property EmailMode As Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode = New Global.DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter.CEmailMode()
            Public Property Notification As String = ""
         End Class
      End Class
   End Class

End Namespace
