' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CProgramKey.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address

   <Serializable()>
   Public Class CProgramKey
      Inherits CDataObject

      Public Property EditFlag As Device.Common.CEnumDefine.EEditFlag
      Public Property EnableCommunicationSetting As String = Boolean.FalseString
      Public Property EnableScanSetting As String = Boolean.FalseString
      Public Property FaxConfiguration As New CFaxConfiguration()
      Public Property JobCommonConfiguration As New CJobCommonConfiguration()
      Public Property KeyNo As String = ""
      Public Property Name As String = ""
      Public Property PrintConfiguration As New CPrintConfiguration()
      Public Property ReferLicence As New Device.Address.Parameter.CReferLicence()
      Public Property ScanConfiguration As New CScanConfiguration()
      Public Property SendConfiguration As New CSendConfiguration()

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CProgramKey
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      Public Property IsEnableCommunicationSetting() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableCommunicationSetting)
         End Get
         Set(ByVal value As Boolean)
            EnableCommunicationSetting = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsEnableScanSetting() As Boolean
         Get
            Return CDataModelCopy.IsOn(EnableScanSetting)
         End Get
         Set(ByVal value As Boolean)
            EnableScanSetting = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public ReadOnly Property DispKeyNo() As String
         Get
            Return KeyNo
         End Get
      End Property

      ''' <summary>True when the key holds data (a name or a destination) and its slot is not empty or deleted.</summary>
      Public Function IsExist() As Boolean
         If Device.Common.CEnumDefine.IsEmptyFlag(EditFlag) Then Return False
         Return Name <> "" OrElse SendConfiguration.AddressInfo.SendMode <> ""
      End Function

      ''' <summary>A registered key: it holds data and is not in error.</summary>
      Public ReadOnly Property IsEntry() As Boolean
         Get
            Return IsExist() AndAlso Not IsError
         End Get
      End Property

      Public ReadOnly Property IsError() As Boolean
         Get
            Return Device.Common.CEnumDefine.IsErrorFlag(EditFlag)
         End Get
      End Property

      ''' <summary>Clears the key back to the state of a new one; the number and the edit flag stay.</summary>
      Public Sub SetDefault(ByVal blnIsEntry As Boolean)
         Dim objNew As New CProgramKey()
         Name = objNew.Name
         EnableCommunicationSetting = objNew.EnableCommunicationSetting
         EnableScanSetting = objNew.EnableScanSetting
         FaxConfiguration = objNew.FaxConfiguration
         JobCommonConfiguration = objNew.JobCommonConfiguration
         PrintConfiguration = objNew.PrintConfiguration
         ScanConfiguration = objNew.ScanConfiguration
         SendConfiguration = objNew.SendConfiguration
         ReferLicence = objNew.ReferLicence
      End Sub

      Public ReadOnly Property WhatIsMySendGroup() As Device.Common.CEnumDefine.SendGroupType
         Get
            Return Device.Common.CEnumDefine.ToSendGroupType(SendConfiguration.SendGroup)
         End Get
      End Property

      Public Function WhatIsMySendMode() As Device.Common.CEnumDefine.SendModeType
         Return Device.Common.CEnumDefine.ToSendModeType(SendConfiguration.AddressInfo.SendMode)
      End Function

      Public ReadOnly Property WhatIsMyTargetModel() As Device.Common.CEnumDefine.TargetModelType
         Get
            Return Device.Common.CEnumDefine.ToTargetModelType(FaxConfiguration.NetworkFaxMode.Model)
         End Get
      End Property

      ''' <summary>The FaxConfiguration part of CProgramKey.</summary>
      <Serializable()>
      Public Class CFaxConfiguration
         Inherits CDataObject

         Public Property FaxCommonMode As New Device.Address.Parameter.CFaxCommonMode()
         Public Property FaxSendMode As New CFaxSendMode()
         Public Property IfaxMode As New CIfaxMode()
         Public Property NetworkFaxMode As New CNetworkFaxMode()

         ''' <summary>The FaxSendMode part of FaxConfiguration.</summary>
         <Serializable()>
         Public Class CFaxSendMode
            Inherits CDataObject

            Public Property FCode As String = ""
            Public Property PasswordSend As String = ""
            Public Property PollingSend As String = ""
            Public Property QuickSend As String = ""
            Public Property Timer As New CTimer()
            Public Property TxPWD As String = ""
            Public Property TxSUB As String = ""

            ''' <summary>The Timer part of FaxSendMode.</summary>
            <Serializable()>
            Public Class CTimer
               Inherits CDataObject

               Public Property Enable As String = ""
               Public Property TimeAccessValue As New CTimeAccessValue()

               ''' <summary>The TimeAccessValue part of Timer.</summary>
               <Serializable()>
               Public Class CTimeAccessValue
                  Inherits CDataObject

                  Public Property Hour As String = ""
                  Public Property Minute As String = ""
               End Class
            End Class
         End Class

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

      ''' <summary>The JobCommonConfiguration part of CProgramKey.</summary>
      <Serializable()>
      Public Class CJobCommonConfiguration
         Inherits CDataObject

         Public Property ColorInfo As New CColorInfo()
         Public Property ImageAdjust As New CImageAdjust()
         Public Property JobInfo As New CJobInfo()

         ''' <summary>The ColorInfo part of JobCommonConfiguration.</summary>
         <Serializable()>
         Public Class CColorInfo
            Inherits CDataObject

            Public Property AutoInfo As String = Boolean.FalseString
            Public Property BaseColor As New CBaseColor()
            Public Property BiColor As String = ""
            Public Property GlossMode As String = ""
            Public Property Mode As String = ""
            Public Property MonoColor As New CMonoColor()
            Public Property TextLevel As String = ""

            ''' <summary>A deep copy: it shares no object with this one.</summary>
            Public Function Copy() As CColorInfo
               Return CDataModelCopy.DeepCopy(Me)
            End Function

            Public Property IsAutoInfo() As Boolean
               Get
                  Return CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = CDataModelCopy.OnText(value)
               End Set
            End Property

            ''' <summary>The BaseColor part of ColorInfo.</summary>
            <Serializable()>
            Public Class CBaseColor
               Inherits CDataObject

               Public Property Color As String = ""
               Public Property Enable As String = ""
            End Class

            ''' <summary>The MonoColor part of ColorInfo.</summary>
            <Serializable()>
            Public Class CMonoColor
               Inherits CDataObject

               Public Property Color As String = ""
               Public Property Mode As String = ""
            End Class
         End Class

         ''' <summary>The ImageAdjust part of JobCommonConfiguration.</summary>
         <Serializable()>
         Public Class CImageAdjust
            Inherits CDataObject

            Public Property AutoExpo As String = Boolean.FalseString
            Public Property BackGroundDensity As String = ""
            Public Property Balance As New CBalance()
            Public Property Blue As String = ""
            Public Property Brightness As String = ""
            Public Property Contrast As String = ""
            Public Property CreateMode As String = ""
            Public Property Density As String = ""
            Public Property Green As String = ""
            Public Property GroundAdjustmentMode As String = ""
            Public Property Hue As String = ""
            Public Property MonochromeDensity As String = ""
            Public Property Red As String = ""
            Public Property Saturation As String = ""
            Public Property Sharpness As String = ""

            Public Property IsAutoExpo() As Boolean
               Get
                  Return CDataModelCopy.IsOn(AutoExpo)
               End Get
               Set(ByVal value As Boolean)
                  AutoExpo = CDataModelCopy.OnText(value)
               End Set
            End Property

            ''' <summary>The Balance part of ImageAdjust.</summary>
            <Serializable()>
            Public Class CBalance
               Inherits CDataObject

               Public Property Black As String = ""
               Public Property Cyan As String = ""
               Public Property Magenta As String = ""
               Public Property Yellow As String = ""
            End Class
         End Class

         ''' <summary>The JobInfo part of JobCommonConfiguration.</summary>
         <Serializable()>
         Public Class CJobInfo
            Inherits CDataObject

            Public Property BoxAttribute As New CBoxAttribute()
            Public Property BoxID As String = ""
            Public Property BoxJobIDList As New CBoxJobIDList()
            Public Property JobName As String = ""
            Public Property JobType As String = ""
            Public Property LockJobInfo As New CLockJobInfo()
            Public Property Password As String = ""
            Public Property ProofPrint As String = ""
            Public Property TrackInfo As New CTrackInfo()

            ''' <summary>The BoxAttribute part of JobInfo.</summary>
            <Serializable()>
            Public Class CBoxAttribute
               Inherits CDataObject

               Public Property Attribute As String = ""
               Public Property Category As String = ""
               Public Property Type As String = ""
            End Class

            ''' <summary>The BoxJobIDList part of JobInfo.</summary>
            <Serializable()>
            Public Class CBoxJobIDList
               Inherits CDataList(Of String)
            End Class

            ''' <summary>The LockJobInfo part of JobInfo.</summary>
            <Serializable()>
            Public Class CLockJobInfo
               Inherits CDataObject

               Public Property LockJobID As String = ""
               Public Property LockPassword As String = ""
            End Class

            ''' <summary>The TrackInfo part of JobInfo.</summary>
            <Serializable()>
            Public Class CTrackInfo
               Inherits CDataObject

               Public Property TrackName As String = ""
               Public Property TrackPassword As String = ""
            End Class
         End Class
      End Class

      ''' <summary>The PrintConfiguration part of CProgramKey.</summary>
      <Serializable()>
      Public Class CPrintConfiguration
         Inherits CDataObject

         Public Property TextPrintInfo As New CTextPrintInfo()

         ''' <summary>The TextPrintInfo part of PrintConfiguration.</summary>
         <Serializable()>
         Public Class CTextPrintInfo
            Inherits CDataObject

            Public Property DateStamp As New CDateStamp()
            Public Property HeaderFooterStamp As New Device.AdminSetting.Permanent.Parameter.CHeaderFooterStamp()
            Public Property PageStamp As New CPageStamp()
            Public Property Stamp As New CStamp()

            ''' <summary>The DateStamp part of TextPrintInfo.</summary>
            <Serializable()>
            Public Class CDateStamp
               Inherits CDataObject

               Public Property CharacterPoint As String = ""
               Public Property CharacterSize As String = ""
               Public Property CharacterType As String = ""
               Public Property Color As String = ""
               Public Property DateType As String = ""
               Public Property Enable As String = Boolean.FalseString
               Public Property Only1stPage As String = ""
               Public Property Position As String = ""
               Public Property PositionAdjust As New CPositionAdjust()
               Public Property TimeType As String = ""

               Public Property IsEnable() As Boolean
                  Get
                     Return CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = CDataModelCopy.OnText(value)
                  End Set
               End Property
            End Class

            ''' <summary>The PageStamp part of TextPrintInfo.</summary>
            <Serializable()>
            Public Class CPageStamp
               Inherits CDataObject

               Public Property CharacterPoint As String = ""
               Public Property CharacterType As String = ""
               Public Property Color As String = ""
               Public Property Enable As String = Boolean.FalseString
               Public Property Position As String = ""
               Public Property PositionAdjust As New CPositionAdjust()
               Public Property StampCopyInsert As String = ""
               Public Property StampCover As String = ""
               Public Property StartChapter As String = ""
               Public Property StartPage As String = ""
               Public Property Type As String = ""

               Public Property IsEnable() As Boolean
                  Get
                     Return CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = CDataModelCopy.OnText(value)
                  End Set
               End Property
            End Class

            ''' <summary>The Stamp part of TextPrintInfo.</summary>
            <Serializable()>
            Public Class CStamp
               Inherits CDataObject

               Public Property CharacterSize As String = ""
               Public Property Color As String = ""
               Public Property DownloadFileID As String = ""
               Public Property Enable As String = Boolean.FalseString
               Public Property Only1stPage As String = ""
               Public Property Position As String = ""
               Public Property PositionAdjust As New CPositionAdjust()
               Public Property Type As String = ""
               Public Property TypeSelect As String = ""

               Public Property IsEnable() As Boolean
                  Get
                     Return CDataModelCopy.IsOn(Enable)
                  End Get
                  Set(ByVal value As Boolean)
                     Enable = CDataModelCopy.OnText(value)
                  End Set
               End Property
            End Class

            ''' <summary>The PositionAdjust part of DateStamp, PageStamp and Stamp.</summary>
            <Serializable()>
            Public Class CPositionAdjust
               Inherits CDataObject

               Public Property Horizontal As New CHorizontal()
               Public Property Vertical As New CVertical()

               ''' <summary>The Horizontal part of PositionAdjust.</summary>
               <Serializable()>
               Public Class CHorizontal
                  Inherits CDataObject

                  Public Property Direction As String = ""
                  Public Property Enable As String = Boolean.FalseString
                  Public Property Value As String = ""

                  Public Property IsEnable() As Boolean
                     Get
                        Return CDataModelCopy.IsOn(Enable)
                     End Get
                     Set(ByVal value As Boolean)
                        Enable = CDataModelCopy.OnText(value)
                     End Set
                  End Property
               End Class

               ''' <summary>The Vertical part of PositionAdjust.</summary>
               <Serializable()>
               Public Class CVertical
                  Inherits CDataObject

                  Public Property Direction As String = ""
                  Public Property Enable As String = Boolean.FalseString
                  Public Property Value As String = ""

                  Public Property IsEnable() As Boolean
                     Get
                        Return CDataModelCopy.IsOn(Enable)
                     End Get
                     Set(ByVal value As Boolean)
                        Enable = CDataModelCopy.OnText(value)
                     End Set
                  End Property
               End Class
            End Class
         End Class
      End Class

      ''' <summary>The ScanConfiguration part of CProgramKey.</summary>
      <Serializable()>
      Public Class CScanConfiguration
         Inherits CDataObject

         Public Property Bind As New CBind()
         Public Property BookCopy As New CBookCopy()
         Public Property CatalogShot As String = ""
         Public Property CoverAndDuplex As String = Boolean.FalseString
         Public Property DividedReading As String = Boolean.FalseString
         Public Property DoneStamp As String = Boolean.FalseString
         Public Property DuplexMode As String = Boolean.FalseString
         Public Property EncipherPdfSetting As New CEncipherPdfSetting()
         Public Property FileFormat As String = ""
         Public Property IsOutlinePdf As Boolean
         Public Property Mirror As String = ""
         Public Property NegPosReverse As String = Boolean.FalseString
         Public Property NoImageAreaErase As String = Boolean.FalseString
         Public Property OriginalErase As New Device.Address.Parameter.COriginalErase()
         Public Property OriginalImage As New COriginalImage()
         Public Property OriginalOrientation As New COriginalOrientation()
         Public Property OriginalSize As New Device.Address.Parameter.COriginalSize()
         Public Property OutputPageMode As String = ""
         Public Property PageUnit As String = ""
         Public Property PdfMergeType As String = ""
         Public Property Resolution As New CResolution()
         Public Property SearchablePdf As New CSearchablePdf()
         Public Property Smime As New Device.AdminSetting.Network.CSmimeSetting()
         Public Property SpecialOriginModeType As String = ""
         Public Property Thick As String = Boolean.FalseString
         Public Property Zoom As New CZoom()

         ''' <summary>A deep copy: it shares no object with this one.</summary>
         Public Function Copy() As CScanConfiguration
            Return CDataModelCopy.DeepCopy(Me)
         End Function

         Public Property IsCoverAndDuplex() As Boolean
            Get
               Return CDataModelCopy.IsOn(CoverAndDuplex)
            End Get
            Set(ByVal value As Boolean)
               CoverAndDuplex = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDividedReading() As Boolean
            Get
               Return CDataModelCopy.IsOn(DividedReading)
            End Get
            Set(ByVal value As Boolean)
               DividedReading = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDoneStamp() As Boolean
            Get
               Return CDataModelCopy.IsOn(DoneStamp)
            End Get
            Set(ByVal value As Boolean)
               DoneStamp = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsDuplexMode() As Boolean
            Get
               Return CDataModelCopy.IsOn(DuplexMode)
            End Get
            Set(ByVal value As Boolean)
               DuplexMode = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNegPosReverse() As Boolean
            Get
               Return CDataModelCopy.IsOn(NegPosReverse)
            End Get
            Set(ByVal value As Boolean)
               NegPosReverse = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsNoImageAreaErase() As Boolean
            Get
               Return CDataModelCopy.IsOn(NoImageAreaErase)
            End Get
            Set(ByVal value As Boolean)
               NoImageAreaErase = CDataModelCopy.OnText(value)
            End Set
         End Property

         Public Property IsThick() As Boolean
            Get
               Return CDataModelCopy.IsOn(Thick)
            End Get
            Set(ByVal value As Boolean)
               Thick = CDataModelCopy.OnText(value)
            End Set
         End Property

         ''' <summary>The Bind part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CBind
            Inherits CDataObject

            Public Property AutoInfo As String = Boolean.FalseString
            Public Property Direction As String = ""
            Public Property IsEnable As Boolean
            Public Property Value As String = ""

            Public Property IsAutoInfo() As Boolean
               Get
                  Return CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = CDataModelCopy.OnText(value)
               End Set
            End Property
         End Class

         ''' <summary>The BookCopy part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CBookCopy
            Inherits CDataObject

            Public Property Bind As String = ""
            Public Property BookCopyType As String = ""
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

         ''' <summary>The EncipherPdfSetting part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CEncipherPdfSetting
            Inherits CDataObject

            Public Property AuthorizeSetting As New CAuthorizeSetting()
            Public Property EncipherLevel As String = ""
            Public Property OpenPassword As String = ""

            ''' <summary>The AuthorizeSetting part of EncipherPdfSetting.</summary>
            <Serializable()>
            Public Class CAuthorizeSetting
               Inherits CDataObject

               Public Property ChangeAuthorizePassword As String = ""
               Public Property EnableAuthority As String = ""
               Public Property ExtractImage As String = ""
               Public Property PermitChangeLevel As String = ""
               Public Property PermitPrintLevel As String = ""
            End Class
         End Class

         ''' <summary>The OriginalImage part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class COriginalImage
            Inherits CDataObject

            Public Property Type As String = ""
         End Class

         ''' <summary>The OriginalOrientation part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class COriginalOrientation
            Inherits CDataObject

            Public Property Direction As String = ""
         End Class

         ''' <summary>The Resolution part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CResolution
            Inherits CDataObject

            Public Property Dpi As New CDpi()
            Public Property Type As String = ""

            ''' <summary>The Dpi part of Resolution.</summary>
            <Serializable()>
            Public Class CDpi
               Inherits CDataObject

               Public Property X As String = ""
               Public Property Y As String = ""
            End Class
         End Class

         ''' <summary>The SearchablePdf part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CSearchablePdf
            Inherits CDataObject

            Public Property IsDirectionCorrectionSetting As Boolean
            Public Property IsEnable As Boolean
            Public Property SelectLanguage As String = ""
         End Class

         ''' <summary>The Zoom part of ScanConfiguration.</summary>
         <Serializable()>
         Public Class CZoom
            Inherits CDataObject

            Public Property AutoInfo As String = Boolean.FalseString
            Public Property XYZoom As New CXYZoom()

            Public Property IsAutoInfo() As Boolean
               Get
                  Return CDataModelCopy.IsOn(AutoInfo)
               End Get
               Set(ByVal value As Boolean)
                  AutoInfo = CDataModelCopy.OnText(value)
               End Set
            End Property

            ''' <summary>The XYZoom part of Zoom.</summary>
            <Serializable()>
            Public Class CXYZoom
               Inherits CDataObject

               Public Property X As String = ""
               Public Property Y As String = ""
            End Class
         End Class
      End Class

      ''' <summary>The SendConfiguration part of CProgramKey.</summary>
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
