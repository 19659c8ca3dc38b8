' Uppercases a string with the current culture, returning an empty string for Nothing or empty
' input so callers never get Nothing back.
Option Strict On

Namespace Utility
    Public Class CStringUtil
        ''' <summary>
        ''' 文字列操作（大文字）
        ''' </summary>
        ''' <param name="target">ターゲット</param>
        ''' <returns>大文字に変換した文字列を返す</returns>
        Public Shared Function ConvertToUpper(ByVal target As String) As String
            If target Is Nothing OrElse "".Equals(target) Then
                Return ""
            End If
            Return target.ToUpper()
        End Function
    End Class

End Namespace
