' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV322 (device data model, format v3.2.2): Device.UserAuth.CUserInfoCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV322.Device.UserAuth

   ''' <summary>
   ''' The users in the v3.2.2 format.
   ''' </summary>
   <Serializable()> _
   Public Class CUserInfoCollection
      Inherits List(Of CUserInfo)

      ''' <summary>
      ''' The key under which the clipboard keeps this list.
      ''' </summary>
      Public ReadOnly Property VersionKey As String
         Get
            Return CDevice.VERSION_KEY & ".CUserInfoCollection"
         End Get
      End Property

      Public Function Copy() As CUserInfoCollection
         Dim ret As New CUserInfoCollection
         For Each item As CUserInfo In Me
            ret.Add(item.Copy())
         Next
         Return ret
      End Function

   End Class

End Namespace
