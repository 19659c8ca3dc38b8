' Shared helpers that convert lengths between integer 0.01 mm counts, millimetres, inches and
' thousandths of an inch, and between decimals and whole-plus-fraction pairs. Every method except
' ToRoundValue hands its result back through a ByRef argument and returns True on success. If an
' exception is raised, these methods set the result to 0 and return False. The class keeps no
' state. InchToMicroMeter and InchToRoundInchi both round through ToRoundValue, and
' MilliMeterToRoundInchi goes through InchToRoundInchi.
Namespace Library
Public Class CCalc
    ''' <summary>
    ''' 0.01mm単位から0.001mm単位への変換
    ''' </summary>
    ''' <param name="microMeter">0.01mm単位の変換元値(0.01mm単位)</param>
    ''' <param name="milliMeter">0.001mm単位の変換結果(0.001mm単位)</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function CentMicroMeterToMilliMeter(ByVal microMeter As Integer, ByRef milliMeter As Double) As Boolean
        Try
            ' VB "/" divides as Double even for an Integer input, so the input is scaled by
            ' 1/100000 with no truncation: 12345 gives 0.12345.
            milliMeter = (microMeter / 100) / 1000
            Return True
        Catch ex As Exception
            milliMeter = 0
            Return False
        End Try
    End Function


    ''' <summary>
    ''' 0.001mm単位から0.01mm単位への変換
    ''' </summary>
    ''' <param name="milliMeter">0.001mm単位の変換元値</param>
    ''' <param name="microMeter">0.01mm単位の変換結果</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function MilliMeterToCentMicroMeter(ByVal milliMeter As Double, ByRef microMeter As Integer) As Boolean
        Try
            ' Multiplies by 100000, and CInt rounds to the nearest integer, with halves going to
            ' the even neighbour. An input above about 21474.83647 overflows Integer, so the
            ' method returns False with 0.
            microMeter = CInt((milliMeter * 1000) * 100)
            Return True
        Catch ex As Exception
            microMeter = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 0.01mm単位からインチへの変換
    ''' </summary>
    ''' <param name="microMeter">0.01mm単位の変換元値(0.01mm単位)</param>
    ''' <param name="inch">インチ単位の変換結果(0.001インチ単位)</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function CentMicroMeterToInch(ByVal microMeter As Integer, ByRef inch As Double) As Boolean
        Try
            ' Applies the same 1/100000 scaling as CentMicroMeterToMilliMeter, then divides by
            ' 25.4: 254000 gives 2.54 and then 0.1.
            inch = ((microMeter / 100) / 1000) / 25.4
            Return True
        Catch ex As Exception
            inch = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' データ上のインチ値(1/1000 of 1inch)を、実際のインチ値(1inch)に変換
    ''' </summary>
    ''' <param name="nInch">データ上のインチ値</param>
    ''' <param name="inch">実際のインチ値</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function DataInchToRealInch(ByVal nInch As Integer, ByRef inch As Double) As Boolean
        Try
            ' Divides by 1000 as Double, so 1500 becomes 1.5.
            inch = (nInch / 1000)
            Return True
        Catch ex As Exception
            inch = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' インチから0.01mmへの変換
    ''' </summary>
    ''' <param name="inch">インチ単位の変換元値(1000of1inch単位)</param>
    ''' <param name="microMeter">0.01mm単位の変換結果(0.01mm単位)</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function InchToMicroMeter(ByVal inch As Double, ByRef microMeter As Double) As Boolean
        Try
            ' Multiplying by 2.54 and then by 10 equals multiplying by 25.4. Rounding to 0 digits
            ' then leaves a whole number: 1000 gives 25400, and 1.5 gives 38.1, which rounds to
            ' 38.
            microMeter = (inch * 2.54) * 10
            microMeter = ToRoundValue(microMeter, 0)
            Return True
        Catch ex As Exception
            microMeter = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 数値処理用 四捨五入処理(負数もサポート)
    ''' </summary>
    ''' <param name="dValue">元の数値</param>
    ''' <param name="nDigits">四捨五入の位置</param>
    ''' <returns>変換後の数値</returns>
    ''' <remarks></remarks>
    Public Shared Function ToRoundValue(ByVal dValue As Double, ByVal nDigits As Integer) As Double
        Try
            Dim dCoef As Double = 1.0#
            ' A negative nDigits rounds to tens, hundreds and so on.
            dCoef = (10 ^ nDigits)

            ' Halves round away from zero on both sides. A value of 0 takes the Else branch and
            ' still gives 0. For example, -1.25 with 1 digit gives Ceiling(-12.5 - 0.5) = -13,
            ' which becomes -1.3.
            If dValue > 0 Then
                Return (Math.Floor((dValue * dCoef) + 0.5) / dCoef)
            Else
                Return (Math.Ceiling((dValue * dCoef) - 0.5) / dCoef)
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' 1/1000単位(インチは小数点第3位表示)へ変換
    ''' </summary>
    ''' <param name="inch">インチ単位の変換元値(1inch単位)</param>
    ''' <param name="roundInchi">1/1000inch単位の変換結果</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function InchToRoundInchi(ByVal inch As Double, ByRef roundInchi As Double) As Boolean
        Try
            ' Rounds to two decimals before scaling, so the result is a whole number of
            ' thousandths ending in 0: 1.236 becomes 1.24, then 1240.
            roundInchi = ToRoundValue(inch, 2) * 1000
            Return True
        Catch ex As Exception
            roundInchi = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' ミリからインチの小数点第3位四捨五入へ変換
    ''' </summary>
    ''' <param name="milliMeter">mm単位の変換元値</param>
    ''' <param name="Inchi">インチ小数点第3位四捨五入して1000倍した値</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function MilliMeterToRoundInchi(ByVal milliMeter As Double, ByRef Inchi As Double) As Boolean
        Dim inch As Double
        inch = 0
        Try
            ' 25.4 mm gives 1 inch, which InchToRoundInchi turns into 1000.
            inch = milliMeter / 25.4
            ' If the inner call fails, the result is forced to 0, but this method still returns
            ' True.
            If InchToRoundInchi(inch, Inchi) = False Then
                Inchi = 0
            End If
            Return True
        Catch ex As Exception
            Inchi = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' インチから0.01mmへの変換
    ''' </summary>
    ''' <param name="inch">インチ単位の変換元値</param>
    ''' <param name="microMeter">0.01mm単位の変換結果</param>
    ''' <returns>true:正常に変換できた false:変換エラー</returns>
    ''' <remarks></remarks>
    Public Shared Function InchToCentMicroMeter(ByVal inch As Double, ByRef microMeter As Integer, ByVal fractionMode As Boolean) As Boolean
        Try
            ' Scales by 2540000, so 0.001 inch gives 2540. Inputs above about 845.47 inches
            ' overflow Integer and return False with 0.
            microMeter = CInt((inch * 25.4) * 1000 * 100)
            Return True
        Catch ex As Exception
            microMeter = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 小数点二位表記変換
    ''' </summary>
    ''' <param name="float">変換する値</param>
    ''' <param name="denominator">分母</param>
    ''' <param name="Seisubu">整数部</param>
    ''' <param name="numerator">分子</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function FloatToFraction(ByVal float As Double, ByVal denominator As Integer, ByRef Seisubu As Integer, ByRef numerator As Integer) As Boolean
        Try
            'float*分母でシミュレートし、分母で割る
            Dim calcFloat As Integer = CInt(Format(float / (1 / denominator), "0"))
            ' Integer division and Mod split the count into a whole part and a numerator: 18 gives
            ' 2 and 2/8. A negative input makes both parts negative. A zero denominator makes the
            ' count 0, and then "\" throws, so the method returns False.
            Seisubu = calcFloat \ denominator
            numerator = calcFloat Mod denominator

            Return True
        Catch ex As Exception
            Seisubu = 0
            numerator = 0
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 分数から小数置変換
    ''' </summary>
    ''' <param name="intnum">整数数部分</param>
    ''' <param name="numerator">分子</param>
    ''' <param name="denominator">分母</param>
    ''' <param name="float">変換後の値</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function FractionToFloat(ByVal intnum As Integer, ByVal numerator As Integer, ByVal denominator As Integer, ByRef float As Double) As Boolean
        Try

            ' "/" on Integers gives a Double, so 2, 3 and 8 give 2.375. A zero denominator
            ' produces a non-finite Double instead of an exception, and the method still returns
            ' True.
            float = CDbl(intnum + (numerator / denominator))
            Return True
        Catch ex As Exception
            float = 0
            Return False
        End Try
    End Function


End Class
End Namespace
