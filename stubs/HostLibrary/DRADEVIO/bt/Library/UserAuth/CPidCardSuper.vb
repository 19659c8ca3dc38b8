' Stand-in for the host library DRADEVIO.bt.Library.UserAuth (card readers): CPidCardSuper, the PID card readers' base.
Namespace DRADEVIO.bt.Library.UserAuth

   ''' <summary>PID card readers: the card id is typed into FCardIDInput.</summary>
   Public MustInherit Class CPidCardSuper

      Public Enum ReadResultEnum
         Success
         Cancel
         ReadCardError
      End Enum

      Public Property CardID As String = ""
      Public Property ReadResult As ReadResultEnum = ReadResultEnum.Cancel

      Protected MustOverride ReadOnly Property Caption() As String

      ''' <summary>The stand-in reader is always there.</summary>
      Public Function IsInstalled() As Boolean
         Return True
      End Function

      ''' <summary>True when an id was read; an empty id is a read error.</summary>
      Public Function ShowDialog(ByVal owner As Object) As Boolean
         Dim id As String = FCardIDInput.Read(owner, Caption)
         If id Is Nothing Then
            ReadResult = ReadResultEnum.Cancel
         ElseIf id = "" Then
            ReadResult = ReadResultEnum.ReadCardError
         Else
            CardID = id
            ReadResult = ReadResultEnum.Success
         End If
         Return ReadResult = ReadResultEnum.Success
      End Function
   End Class

End Namespace
