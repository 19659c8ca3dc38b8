Namespace DisableCombination
''' <summary>
''' The combinations that may not be set together for one function and send group.
''' </summary>
Public Class CDisableDefine

    Private myItems As New List(Of CDisableDefineItem)

    Public ReadOnly Property Items() As List(Of CDisableDefineItem)
        Get
            Return myItems
        End Get
    End Property

    ''' <summary>
    ''' Returns the combinations the object breaks: both settings hold the listed values. The
    ''' values are compared as text, without regard to case, so "True" matches a Boolean True.
    ''' </summary>
    Public Function CheckCombination(ByVal objTarget As Object) As ArrayList
        Dim objErrors As New ArrayList
        For Each objItem As CDisableDefineItem In myItems
            If String.Equals(GetValue(objTarget, objItem.Item1), objItem.Value1, StringComparison.OrdinalIgnoreCase) _
               AndAlso String.Equals(GetValue(objTarget, objItem.Item2), objItem.Value2, StringComparison.OrdinalIgnoreCase) Then
                objErrors.Add(objItem)
            End If
        Next
        Return objErrors
    End Function

    ''' <summary>
    ''' Follows a property path such as "ScanConfiguration.FileFormat" from objTarget.
    ''' </summary>
    Private Shared Function GetValue(ByVal objTarget As Object, ByVal strPath As String) As String
        Dim objValue As Object = objTarget
        For Each strName As String In strPath.Split("."c)
            If objValue Is Nothing Then Return ""
            objValue = CallByName(objValue, strName, CallType.Get)
        Next
        If objValue Is Nothing Then Return ""
        Return objValue.ToString
    End Function

End Class
End Namespace
