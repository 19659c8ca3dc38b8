Namespace GUI.Setting.Authentication.Track
    ''' <summary>Counter clearing for departments: User.FCounterClear with the departments' texts.</summary>
    Public Class FCounterClear
        Inherits User.FCounterClear

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal intSelectedCount As Integer)
            MyBase.New(objParameterInfo, intSelectedCount)
        End Sub
    End Class
End Namespace
