' Stand-in for the host library DRADEVIO.bt.psa.v4.DataObjectV511s (device data model): CUserInfoCollection.
Namespace DRADEVIO.bt.psa.v4.DataObjectV511s.Device.UserAuth

   ''' <summary>A list of CUserInfo.</summary>
   <Serializable()>
   Public Class CUserInfoCollection
      Inherits CDataList(Of Device.UserAuth.CUserInfo)

      ''' <summary>A deep copy: it shares no object with this one.</summary>
      Public Function Copy() As CUserInfoCollection
         Return CDataModelCopy.DeepCopy(Me)
      End Function

      ''' <summary>True when any item was added, edited or deleted.</summary>
      Public Function IsEdited() As Boolean
         For Each objItem As CUserInfo In Me
            If Not Device.Common.CEnumDefine.IsUnchangedFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function

      ''' <summary>True when any item is in error.</summary>
      Public Function IsError() As Boolean
         For Each objItem As CUserInfo In Me
            If Device.Common.CEnumDefine.IsErrorFlag(objItem.EditFlag) Then Return True
         Next
         Return False
      End Function

      ''' <summary>The key this list is filed under on the clipboard: its type, which names the data format.</summary>
      Public ReadOnly Property VersionKey() As String
         Get
            Return Me.GetType().FullName
         End Get
      End Property

      ''' <summary>The number of items held.</summary>
      Public ReadOnly Property DataCount() As Integer
         Get
            Return Me.Count
         End Get
      End Property

      ''' <summary>The number of registered items.</summary>
      Public Function GetEntryCount() As Integer
         Dim intCount As Integer = 0
         For Each objItem As CUserInfo In Me
            If objItem.IsEntry Then intCount += 1
         Next
         Return intCount
      End Function

      ''' <summary>
      ''' The card ID check of the user dialog: True when no registered user other than the one at
      ''' intIndex holds the card ID, False when another does.
      ''' </summary>
      Public Function IsCardIdDuplicate(ByVal intIndex As Integer, ByVal strCardId As String) As Boolean
         For i As Integer = 0 To Me.Count - 1
            If i <> intIndex AndAlso Me(i).IsEntry AndAlso Me(i).UserAuthData.AuthData = strCardId Then Return False
         Next
         Return True
      End Function
   End Class

End Namespace
