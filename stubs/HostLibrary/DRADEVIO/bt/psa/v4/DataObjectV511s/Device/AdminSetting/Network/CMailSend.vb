' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CMailSend.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.AdminSetting.Network

   <Serializable()>
   Public Class CMailSend
      Inherits CDataObject

      Public Property Authentication As New Device.AdminSetting.Network.Parameter.CMailSendAuthentication()
      Public Property BinaryDivision As New CBinaryDivision()
      Public Property Enable As String = Boolean.FalseString
      Public Property EnableEncryption As Boolean
      Public Property EncryptionSetting As String = ""
      Public Property From As String = ""
      Public Property PortNo As String = ""
      Public Property ReplyTo As String = ""
      Public Property ScanSending As String = Boolean.FalseString
      Public Property ServerAddress As String = ""
      Public Property ServerLimit As New CServerLimit()
      Public Property SslTslPortNo As String = ""
      Public Property StatusNotify As String = Boolean.FalseString
      Public Property TimeOut As String = ""
      Public Property TotalCounterNotify As String = Boolean.FalseString
      Public Property VerificationStrength As New Device.AdminSetting.Network.Parameter.CVerificationStrength()

      Public Property IsEnable() As Boolean
         Get
            Return CDataModelCopy.IsOn(Enable)
         End Get
         Set(ByVal value As Boolean)
            Enable = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsScanSending() As Boolean
         Get
            Return CDataModelCopy.IsOn(ScanSending)
         End Get
         Set(ByVal value As Boolean)
            ScanSending = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsStatusNotify() As Boolean
         Get
            Return CDataModelCopy.IsOn(StatusNotify)
         End Get
         Set(ByVal value As Boolean)
            StatusNotify = CDataModelCopy.OnText(value)
         End Set
      End Property

      Public Property IsTotalCounterNotify() As Boolean
         Get
            Return CDataModelCopy.IsOn(TotalCounterNotify)
         End Get
         Set(ByVal value As Boolean)
            TotalCounterNotify = CDataModelCopy.OnText(value)
         End Set
      End Property

      ''' <summary>The BinaryDivision part of CMailSend.</summary>
      <Serializable()>
      Public Class CBinaryDivision
         Inherits CDataObject

         Public Property DivisionSize As String = ""
         Public Property Enable As String = Boolean.FalseString

         ''' <summary>DivisionSize in units of 100, as the panel edits it; text that is no number stays as it is.</summary>
         Public Property DispDivisionSize() As String
            Get
               If IsNumeric(DivisionSize) Then Return CStr(CDbl(DivisionSize) / 100)
               Return DivisionSize
            End Get
            Set(ByVal value As String)
               If IsNumeric(value) Then DivisionSize = CStr(CDbl(value) * 100) Else DivisionSize = value
            End Set
         End Property

         Public Property IsEnable() As Boolean
            Get
               Return CDataModelCopy.IsOn(Enable)
            End Get
            Set(ByVal value As Boolean)
               Enable = CDataModelCopy.OnText(value)
            End Set
         End Property
      End Class

      ''' <summary>The ServerLimit part of CMailSend.</summary>
      <Serializable()>
      Public Class CServerLimit
         Inherits CDataObject

         Public Property Enable As String = Boolean.FalseString
         Public Property LimitSize As String = ""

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

End Namespace
