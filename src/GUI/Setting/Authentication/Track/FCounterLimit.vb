Namespace GUI.Setting.Authentication.Track
    ''' <summary>Bulk upper limits for departments: User.FCounterLimit with the departments' texts.</summary>
    Public Class FCounterLimit
        Inherits User.FCounterLimit

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDefine As Object, ByVal intSelectedCount As Integer)
            MyBase.New(objParameterInfo, objDefine, intSelectedCount)
        End Sub
    End Class
End Namespace
