' Base class that gives derived utility classes a mapping from a validation error status to the
' resource key of its message.
Namespace Utility
	Public Class CommonBase
		''' <summary>
		''' Every listed status, FormatPattern included, maps to the key "ValidateError_Neccesary",
		''' whether or not strFormatPatternValue is empty. Any status outside the listed cases
		''' returns an empty string. Being Protected Shared, it is reachable only from derived
		''' classes.
		''' </summary>
		Protected Shared Function getResource(ByVal enumErrorStatus As DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS, ByVal strFormatPatternValue As String) As String
			Select Case enumErrorStatus
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.EnumValue
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.FormatPattern
					If strFormatPatternValue = "" Then
						Return "ValidateError_Neccesary"
					Else
						Return "ValidateError_Neccesary"
					End If
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.MaxLength
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.MaxValue
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.MinLength
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.MinValue
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.Necessary
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.Numeric
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.System
					Return "ValidateError_Neccesary"
				Case DRADEVIO.bt.psa.v4.Plugin.CtrPh10Plugin.Define.Constant.Fixed.ERR_STATUS.Type
					Return "ValidateError_Neccesary"
				Case Else
					Return ""
			End Select
		End Function
	End Class
End Namespace
