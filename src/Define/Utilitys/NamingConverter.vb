Namespace Define.Utilitys

    ''' <summary>
    ''' 名前の変換
    ''' </summary>
    Public Class NamingConverter

        ''' <summary>
        ''' OpenAPIの名前（先頭小文字）をPSDAの名前（先頭大文字）にする
        ''' </summary>
        Public Shared Function openAPIToPSDA(ByVal strName As String) As String

            ' Required because indexing position 0 of an empty string throws; Nothing also
            ' compares equal to "" here and is returned as is.
            If strName = "" Then
                Return strName
            End If

            ' For example, "operationList" becomes "OperationList". The invariant culture keeps
            ' the result the same on every system locale.
            Return Char.ToUpperInvariant(strName(0)) & strName.Substring(1)

        End Function

    End Class

End Namespace
