' Stand-in for the host library DRADEVIO.bt.psa.v3.DataObjectV31 (device data model, format v3.1): Device.Address.CAbbr.
Namespace DRADEVIO.bt.psa.v3.DataObjectV31.Device.Address

   ''' <summary>
   ''' One speed dial in the v3.1 format. SendMode names the destination kind (Email, Fax, Ifax,
   ''' Smb, Ftp, IPAddressFax, SipFax, WebDav, Box); the fields of that kind hold its address.
   ''' </summary>
   <Serializable()> _
   Public Class CAbbr

      ''' <summary>True for a registered entry (False for an empty slot).</summary>
      Public Property IsEntry As Boolean
      Public Property AbbrNo As String = ""
      Public Property Name As String = ""
      Public Property SearchKey As String = ""
      Public Property EditFlag As DRADEVIO.bt.psa.v2.DataObject.Device.Common.CEnumDefine.EEditFlag
      Public Property SendMode As String = ""
      Public Property EmailAddress As String = ""
      Public Property FaxNumber As String = ""
      Public Property IfaxAddress As String = ""
      Public Property SmbHost As String = ""
      Public Property SmbFolder As String = ""
      Public Property SmbUser As String = ""
      Public Property SmbPassword As String = ""
      Public Property FtpAddress As String = ""
      Public Property FtpFolder As String = ""
      Public Property FtpPort As String = ""
      Public Property FtpUser As String = ""
      Public Property FtpPassword As String = ""
      Public Property IPAddressFaxHost As String = ""
      Public Property IPAddressFaxPort As String = ""
      Public Property SipFaxNumber As String = ""
      Public Property WebDavAddress As String = ""
      Public Property WebDavFolder As String = ""
      Public Property WebDavPort As String = ""
      Public Property WebDavUser As String = ""
      Public Property WebDavPassword As String = ""

      Public Function Copy() As CAbbr
         Return CType(Me.MemberwiseClone(), CAbbr)
      End Function

   End Class

End Namespace
