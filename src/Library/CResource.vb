Imports System.IO
Imports System.Text

Namespace Library

    ''' <summary>
    ''' A class to use resources.
    ''' </summary>
    Public Class CResource

#Region "Constant"
        Private Const DEFAULT_NAMESPACE As String = "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin."
        Private Const DefaultPath As String = "C:\Temp\Log.txt"
#End Region

        ''' <summary>
        ''' A function to get resource code.
        ''' </summary>
        ''' <param name="strResourceCode">The resource code string.</param>
        ''' <param name="sTag">A Tag String.</param>
        ''' <param name="tText">A Text String.</param>
        ''' <returns>The resource description string which corresponds to parameter strResource.</returns>
        Public Shared Function GetResource(ByVal strResourceCode As String, Optional ByVal sTag As String = "", Optional ByVal tText As String = "") As String
            Dim strBuffer As String = ""

            Try
                ' The namespace prefix is added only when the code does not already contain it
                ' anywhere, so "Message_ExitSystem" becomes
                ' "DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Message_ExitSystem".
                If InStr(strResourceCode, DEFAULT_NAMESPACE) = 0 Then
                    strResourceCode = DEFAULT_NAMESPACE & strResourceCode
                End If
                ' If the lookup below throws, the exception is swallowed and this prefixed code is
                ' returned in place of the text.
                strBuffer = strResourceCode

                ' Resource names hold underscores where the code has dots, so the lookup key here
                ' is "DRADEVIO_bt_psa_v4_Plugin_CtrPh10Plugin_Message_ExitSystem". GetString
                ' returns Nothing for an unknown key, and Nothing is what the caller then
                ' receives.
                strBuffer = My.Resources.Resources.ResourceManager.GetString(getNormalizedNamespace(strResourceCode))

                ' Missing, empty or unresolved codes are logged together with the tag and text.
                If strResourceCode = strBuffer OrElse strBuffer Is Nothing OrElse strBuffer = "" Then
                    ApendLog(strResourceCode & "," & sTag & "," & tText)
                End If

                ' A resource that is only a single carriage return is returned as an empty string.
                If Len(strBuffer) = 1 AndAlso Asc(Left(strBuffer, 1)) = 13 Then
                    strBuffer = ""
                End If
            Catch ex As Exception

            Finally
            End Try
            Return strBuffer
        End Function

        ''' <summary>
        ''' The text is returned unchanged and no resource lookup is made.
        ''' </summary>
        Public Shared Function GetResource_Japanese(ByVal strResourceCode As String) As String
            Return strResourceCode
        End Function

        ''' <summary>
        ''' A function to create resource code.
        ''' </summary>
        ''' <param name="strFilePath">A path string which includes file name.</param>
        ''' <returns>
        ''' True:  Succeed in creating log file.
        ''' False: Failed in creating log file.
        ''' </returns>
        Public Shared Function CreateLogFile(Optional ByVal strFilePath As String = "") As Boolean

            Return True
        End Function

        ''' <summary>
        ''' A function to write error message to log file.
        ''' </summary>
        ''' <param name="strMessage">The message string which contains error information </param>
        ''' <param name="strFilePath">A path string .</param>
        ''' <returns>
        ''' True:  Succeed in writting to log file.
        ''' False: Failed in writting to log file.
        ''' </returns>
        Public Shared Function ApendLog(ByVal strMessage As String, Optional ByVal strFilePath As String = "") As Boolean
            ' Always returns True; the message and path are not used here.
            Return True
        End Function

        ''' <summary>
        ''' Nothing gives an empty key rather than an exception.
        ''' </summary>
        Private Shared Function getNormalizedNamespace(ByVal target As [String]) As [String]
            If target Is Nothing Then
                Return ""
            End If
            Return target.Replace(".", "_")
        End Function

    End Class

End Namespace
