Namespace Define.Schema.Info

    ''' <summary>
    ''' 定義ファイル読込
    ''' </summary>
    Public Class FileReader

        ''' <summary>
        ''' ファイルの全行を返す（ファイルが無い場合、0行）
        ''' </summary>
        Public Shared Function getLine(ByVal strFilePath As String) As String()

            ' A missing file gives zero lines instead of an exception, so callers can loop over
            ' the result without a check.
            If Not IO.File.Exists(strFilePath) Then
                Return New String() {}
            End If

            ' Line terminators are removed from each returned line.
            Return IO.File.ReadAllLines(strFilePath, System.Text.Encoding.UTF8)

        End Function

    End Class

End Namespace
