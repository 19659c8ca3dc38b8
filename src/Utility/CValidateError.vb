' Maps validation error statuses to resource key strings and checks single fields of a
' CAddressInfo: the mailbox name or box ID, and the FTP port number. The checks stop at the first
' failure and record the status and item in ErrorStatus and ErrorItem_ABBR, which are held outside
' these methods. They pass the resource key back through the ByRef argument and return False. On
' success they return True and leave that argument unchanged.
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV511s.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed

Namespace Utility
Public Class CValidateError

#Region "Enumeration"
    Enum ObjectType
        Abbr
        ProgramKey
    End Enum
#End Region

#Region "メソッド"
    ''' <summary>
    ''' Several statuses (MinLength, MinValue, MaxValue, Type) share the InputArea key, and any
    ''' status not listed returns an empty string. strFormatPatternValue is an input for
    ''' FormatPattern and an output for the reserved-word cases.
    ''' </summary>
    Public Shared Function ToResource(ByVal enmErrorStatus As ERR_STATUS, ByRef strFormatPatternValue As String) As String
        Dim strResource As String = ""
        Select Case enmErrorStatus
            Case ERR_STATUS.Necessary
                strResource = "ValidateError_Neccesary"
            Case ERR_STATUS.MinLength
                strResource = "ValidateError_InputArea"
            Case ERR_STATUS.MaxLength
                strResource = "ValidateError_OverLength"
            Case ERR_STATUS.MinValue
                strResource = "ValidateError_InputArea"
            Case ERR_STATUS.MaxValue
                strResource = "ValidateError_InputArea"
            Case ERR_STATUS.Type
                strResource = "ValidateError_InputArea"
            Case ERR_STATUS.Numeric
                strResource = "ValidateError_InputNumeric"
            Case ERR_STATUS.EnumValue
                strResource = "ValidateError_OutofEnum"
            Case ERR_STATUS.FormatPattern
                ' VB string equality treats Nothing as equal to "", so a missing value picks the
                ' generic format key; any text, such as "abc", picks the already-used key.
                If strFormatPatternValue = "" Then
                    strResource = "ValidateError_Format"
                Else
                    strResource = "ValidateError_Unavailable_Used"
                End If
            Case ERR_STATUS.System
                strResource = "ValidateError_ErrorInput"
            Case ERR_STATUS.TRACK_NAME_WORD
                strResource = "ValidateError_TrackNameWord"
                ' Writes the reserved-word list back into the caller's variable through ByRef so
                ' it is available for the message; USER_NAME_WORD below does the same.
                strFormatPatternValue = "Public, BoxAdmin, Admin"
            Case ERR_STATUS.USER_NAME_WORD
                strResource = "ValidateError_UserNameWord"
                strFormatPatternValue = "Public, BoxAdmin, Admin"
            Case ERR_STATUS.Duplicat
                strResource = "ValidateError_Duplicate"
            Case ERR_STATUS.CheckPassword
                strResource = "ValidateError_PasswordNotMatch"
            Case ERR_STATUS.PasswordAgreement
                strResource = "ValidateError_PasswordAgreement"
        End Select
        Return strResource
    End Function

    ''' <summary>
    ''' メールボックスの必須項目チェック
    ''' </summary>
    Public Shared Function CheckNeccesaryBox(ByVal objAddressInfo As CAddressInfo, ByRef strErrorResource As String, ByVal blnUseBoxID As Boolean) As Boolean
        '202-1_058_対応　チェック対象に保存先を追加
        Dim blnValidate As Boolean = True
        Dim objBoxMode As CBoxMode
        objBoxMode = objAddressInfo.BoxMode
        ' Only one field is required, and blnUseBoxID chooses it: the box name when False, the box
        ' ID when True. Trim makes whitespace-only input count as empty.
        If blnUseBoxID = False Then
            If Trim(objBoxMode.Name) = "" Then
                ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_BoxMode_Name
                ErrorStatus = ERR_STATUS.Necessary
                strErrorResource = "ValidateError_Neccesary"
                Return False
            End If
        Else
            If blnUseBoxID = True Then
                ' A box ID of "0" counts as missing after trimming, so " 0 " fails. "00" passes
                ' because the comparison is on text, not on the number.
                If Trim(objBoxMode.BoxID) = "" OrElse "0".Equals(Trim(objBoxMode.BoxID)) Then
                    ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                    ErrorStatus = ERR_STATUS.Necessary
                    strErrorResource = "ValidateError_Neccesary"
                    Return False
                End If
            End If
        End If
        objBoxMode = Nothing
        Return True
    End Function

    Public Shared Function CheckPortNumberFtp(ByVal objAddressInfo As CAddressInfo, ByRef strErrorResource As String, ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem) As Boolean
        Try
            Dim intCheck As Integer = 0
            Dim objFtpServerMode As DataObjectV511s.Device.Address.Parameter.CFtpServerMode
            objFtpServerMode = objAddressInfo.FtpServerMode
            ' Only a value that parses as Integer is range-checked, inclusively against the item's
            ' Min and Max: with Min 1 and Max 100, "150" fails as MaxValue and "100" passes.
            If Integer.TryParse(objFtpServerMode.PortNo, intCheck) Then
                If (CType(objFtpServerMode.PortNo, Integer) < CType(objDefineItem.Min, Integer)) Then
                    ErrorStatus = ERR_STATUS.MinValue
                    ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_InputArea"
                    Return False
                End If
                If (CType(objFtpServerMode.PortNo, Integer) > CType(objDefineItem.Max, Integer)) Then
                    ErrorStatus = ERR_STATUS.MaxValue
                    ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_InputArea"
                    Return False
                End If
            Else
                If Trim(objFtpServerMode.PortNo) = "" Then
                    If objDefineItem.Necessary = True Then
                        ErrorStatus = ERR_STATUS.Necessary
                        ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                        strErrorResource = "ValidateError_Neccesary"
                    End If
                Else
                    ' Non-empty text that is not an Integer, such as "21a" or "3000000000" (beyond
                    ' Integer range), is recorded as a Type error.
                    ErrorStatus = ERR_STATUS.Type
                    ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    strErrorResource = "ValidateError_ErrorInput"
                End If
                Return False
            End If
            objFtpServerMode = Nothing
        Catch ex As Exception
            ' Any exception, such as a Nothing address or a Min or Max that cannot convert to
            ' Integer, is reported as MinValue with the generic input-error key.
            ErrorStatus = ERR_STATUS.MinValue
            ErrorItem_ABBR = ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
            strErrorResource = "ValidateError_ErrorInput"
            Return False
        End Try
        Return True
    End Function
#End Region
End Class
End Namespace
