' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (card readers): CFcfGenericCardPlugin.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>The FCF general card reader: the card id is typed into FCardIDInput; ResultCode 0 means read.</summary>
   Public Class CFcfGenericCardPlugin

      Public Property CardID As String = ""
      Public Property ResultCode As Integer = -1
      Public Property ResultMessage As String = ""

      ''' <summary>The stand-in reader is always there.</summary>
      Public Function IsInstalled() As Boolean
         Return True
      End Function

      Public Sub ShowDialog(ByVal owner As Object)
         Dim id As String = FCardIDInput.Read(owner, "FCF general card")
         If String.IsNullOrEmpty(id) Then
            ResultCode = 1
            ResultMessage = "No card was read."
         Else
            CardID = id
            ResultCode = 0
            ResultMessage = ""
         End If
      End Sub

      ''' <summary>The id in the form the device stores: the typed id has no other form, so it is kept as typed.</summary>
      Public Shared Function GetGeneralCardDataDAFormat(ByVal cardData As String) As String
         Return cardData
      End Function
   End Class

End Namespace
