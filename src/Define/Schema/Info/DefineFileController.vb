Namespace Define.Schema.Info

    ''' <summary>
    ''' 定義ファイルの場所（データフォルダ\Define\CtrPh10Plugin\ の WSDL と市場別フォルダ）
    ''' </summary>
    Public Class DefineFileController

        ''' <summary>
        ''' All three paths stay empty until Init runs, so a WSDL path built before then points at
        ''' "\" plus the file name.
        ''' </summary>
        Private Shared myDefineFolderPath As String = ""
        Private Shared myWSDLFolderPath As String = ""
        Private Shared myDefineMarketAreaFolderPath As String = ""

        ''' <summary>
        ''' WSDLファイルのフォルダ
        ''' </summary>
        Public Shared ReadOnly Property WSDLFolderPath() As String
            Get
                Return myWSDLFolderPath
            End Get
        End Property

        ''' <summary>
        ''' 市場別定義ファイルのフォルダ
        ''' </summary>
        Public Shared ReadOnly Property DefineMarketAreaFolderPath() As String
            Get
                Return myDefineMarketAreaFolderPath
            End Get
        End Property

        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="strDataFolderPath">データフォルダ（末尾は\）</param>
        ''' <param name="strMarketArea">市場（Japan, NorthAmerica, Europe）</param>
        Public Shared Sub Init(ByVal strDataFolderPath As String, ByVal strMarketArea As String)

            ' The data folder must end with a backslash because it is joined directly. For
            ' example, "D:\App\" with "Japan" gives "D:\App\Define\CtrPh10Plugin\Japan".
            myDefineFolderPath = strDataFolderPath & "Define\CtrPh10Plugin\"
            ' Calling Init again resets the WSDL folder to the default, undoing an earlier
            ' SetWSDLFile.
            myWSDLFolderPath = myDefineFolderPath & "WSDL"
            myDefineMarketAreaFolderPath = myDefineFolderPath & strMarketArea

        End Sub

        ''' <summary>
        ''' 機器のWSDLを選ぶ。WSDLフォルダにその機器のフォルダ（ホストアドレス名）があれば、そのWSDLを使う。
        ''' </summary>
        Public Shared Sub SetWSDLFile(ByVal strHostAddress As String)

            ' Built from the base folder, not the current WSDL path, so repeated calls never nest
            ' host folders.
            Dim strHostFolderPath As String = myDefineFolderPath & "WSDL\" & strHostAddress
            ' An empty host or a missing folder leaves the current path unchanged, so after
            ' switching to one host, a host without its own folder keeps the previous host's WSDL
            ' folder.
            If strHostAddress <> "" AndAlso IO.Directory.Exists(strHostFolderPath) Then
                myWSDLFolderPath = strHostFolderPath
            End If

        End Sub

    End Class

End Namespace
