Namespace DisableCombination
''' <summary>
''' One combination of two settings that may not be set at the same time: each setting is a
''' property path of the program key (for example "ScanConfiguration.FileFormat") with the value
''' that takes part in the combination.
''' </summary>
Public Class CDisableDefineItem

    Public Property Item1 As String = ""
    Public Property Value1 As String = ""
    Public Property Item2 As String = ""
    Public Property Value2 As String = ""

End Class
End Namespace
