Namespace DisableCombination
''' <summary>
''' The definition of the setting combinations a device refuses, read from the tab separated file
''' Define\CtrPh10Plugin\DisableCombination.txt of the data folder. Each line holds the function,
''' the send group, and two "item=value" settings that may not be set together. Without the file
''' no combination is refused.
''' </summary>
Public Class CDisableDefines

    Private Const DEFINE_FILE As String = "Define\CtrPh10Plugin\DisableCombination.txt"

    ''' <summary>The data folder of the last instance; CreateDisableDefine reads from it when passed "".</summary>
    Private Shared myDataFolderPath As String = ""

    Public Sub New(ByVal strDataFolderPath As String)
        myDataFolderPath = strDataFolderPath
    End Sub

    ''' <summary>
    ''' The combinations for one function (for example "ProgramKey") and send group. An empty
    ''' strDataFolderPath means the folder given to the last CDisableDefines.
    ''' </summary>
    Public Shared Function CreateDisableDefine(ByVal strDataFolderPath As String, ByVal strFunction As String, ByVal strSendGroup As String) As CDisableDefine
        Dim objDefine As New CDisableDefine
        If strDataFolderPath = "" Then strDataFolderPath = myDataFolderPath
        Dim strFile As String = strDataFolderPath & DEFINE_FILE
        If Not System.IO.File.Exists(strFile) Then Return objDefine

        For Each strLine As String In System.IO.File.ReadAllLines(strFile)
            Dim strFields() As String = strLine.Split(ControlChars.Tab)
            If strFields.Length < 4 OrElse strFields(0) <> strFunction OrElse strFields(1) <> strSendGroup Then Continue For
            Dim strSetting1() As String = strFields(2).Split("="c)
            Dim strSetting2() As String = strFields(3).Split("="c)
            If strSetting1.Length <> 2 OrElse strSetting2.Length <> 2 Then Continue For
            Dim objItem As New CDisableDefineItem
            With objItem
                .Item1 = strSetting1(0)
                .Value1 = strSetting1(1)
                .Item2 = strSetting2(0)
                .Value2 = strSetting2(1)
            End With
            objDefine.Items.Add(objItem)
        Next
        Return objDefine
    End Function

    ''' <summary>
    ''' The message for one refused combination, naming both settings.
    ''' </summary>
    Public Function GetErrorMessage(ByVal objItem As CDisableDefineItem) As String
        Return Library.CResource.GetResource("DisableCombination_Sametime", "", "") & " (" & _
               objItem.Item1 & "=" & objItem.Value1 & ", " & objItem.Item2 & "=" & objItem.Value2 & ")"
    End Function

End Class
End Namespace
