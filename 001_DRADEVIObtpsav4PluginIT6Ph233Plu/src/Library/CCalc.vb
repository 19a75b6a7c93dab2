' Shared unit conversions between millimetres, inches and an integer length unit in which 100000
' units make one millimetre, plus splitting a real value into a whole part and a numerator over a
' fixed denominator, and joining them back. Every method returns its result through a ByRef output
' and returns True on success. When an exception is caught, it sets the outputs to 0 and returns
' False, so callers must check the return value rather than trust the output alone.
Namespace Library
    ''' <summary>
    ''' 計算ライブラリ
    ''' </summary>
    ''' <remarks></remarks>
    Public Class CCalc
        ''' <summary>
        ''' 100ミクロンメートル→ミリメートル
        ''' </summary>
        ''' <param name="microMeter">実数（単位：100ミクロンメートル）</param>
        ''' <param name="milliMeter">実数（単位：ミリメートル）</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function CentMicroMeterToMilliMeter(ByVal microMeter As Integer, ByRef milliMeter As Double) As Boolean
            Try
                ' Integer divided by Integer with / gives a Double in VB, so no fraction is lost;
                ' for example 123457 becomes 1.23457 mm.
                milliMeter = microMeter / 100 / 1000
                Return True
            Catch ex As Exception
                milliMeter = 0
                Return False
            End Try
        End Function

        ''' <summary>
        ''' ミリメートル →100ミクロンメートル
        ''' </summary>
        ''' <param name="milliMeter">実数（単位：ミリメートル）</param>
        ''' <param name="microMeter">実数（単位：100ミクロンメートル）</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function MilliMeterToCentMicroMeter(ByVal milliMeter As Double, ByRef microMeter As Integer) As Boolean
            Try
                ' CInt rounds to the nearest integer, sending halves to the even neighbour, and
                ' throws OverflowException outside the Int32 range, which the Catch turns into 0
                ' and False; for example 1.234567 mm gives 123456.7 and stores 123457.
                microMeter = CInt(milliMeter * 1000 * 100)
                Return True
            Catch ex As Exception
                microMeter = 0
                Return False
            End Try
        End Function

        ''' <summary>
        ''' 100ミクロンメートル→インチ
        ''' </summary>
        ''' <param name="microMeter">実数（単位：100ミクロンメートル）</param>
        ''' <param name="inch">実数（単位：インチ）</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function CentMicroMeterToInch(ByVal microMeter As Integer, ByRef inch As Double) As Boolean
            Try
                ' Uses the same scale as the millimetre conversion, then divides by 25.4
                ' millimetres per inch; 2540000 gives 1.0 inch.
                inch = microMeter / 100 / 1000 / (25.4)
                Return True
            Catch ex As Exception
                inch = 0
                Return False
            End Try
        End Function

        ''' <summary>
        ''' インチ→100ミクロンメートル
        ''' </summary>
        ''' <param name="inch">実数（単位：インチ）</param>
        ''' <param name="fractionMode">True:分数表記モード　False:小数点表記モード</param>
        ''' <param name="microMeter">実数（単位：100ミクロンメートル）</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function InchToCentMicroMeter(ByVal inch As Double, ByRef microMeter As Integer, ByVal fractionMode As Boolean) As Boolean
            Try
                ' 1 inch gives 25.4 * 100000 = 2540000; CInt rounds as in the millimetre
                ' conversion and overflows above about 845.47 inches.
                microMeter = CInt(inch * 25.4 * 1000 * 100)
                Return True
            Catch ex As Exception
                microMeter = 0
                Return False
            End Try
        End Function

        ''' <summary>
        ''' 実数→分数
        ''' </summary>
        ''' <param name="float">実数（単位：_))</param>
        ''' <param name="denominator">実数（単位：_)</param>
        ''' <param name="Seisubu">実数（単位：_))</param>
        ''' <param name="numerator">実数（単位：_))</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function FloatToFraction(ByVal float As Double, ByVal denominator As Integer, ByRef Seisubu As Integer, ByRef numerator As Integer) As Boolean
            Try
                ' Dividing by 1/denominator expresses the value in units of 1/denominator, and the
                ' "0" format rounds that to a whole number; 2.3 with denominator 8 gives 18.4,
                ' formatted as "18".
                Dim incValue As Double = float / (1 / denominator)
                Dim value As Integer = Convert.ToInt32(String.Format("{0:0}", incValue).ToString)

                ' Integer division and Mod split the count into a whole part and a leftover
                ' numerator: 18 over 8 gives 2 and 2, i.e. 2 2/8, which is not reduced. Negative
                ' input truncates toward zero, so both parts come out negative. A denominator of 0
                ' makes incValue 0 and the \ then throws, so the method returns False with both
                ' outputs 0.
                Seisubu = value \ denominator
                numerator = value Mod denominator

                Return True
            Catch ex As Exception
                Seisubu = 0
                numerator = 0
                Return False
            End Try
        End Function

        ''' <summary>
        ''' 分数→実数
        ''' </summary>
        ''' <param name="intnum">実数（単位：_)</param>
        ''' <param name="numerator">実数（単位：_)</param>
        ''' <param name="denominator">実数（単位：_)</param>
        ''' <param name="float">実数（単位：_)</param>
        ''' <returns>True:変換成功　False:変換失敗</returns>
        ''' <remarks></remarks>
        Public Shared Function FractionToFloat(ByVal intnum As Integer, _
                                               ByVal numerator As Integer, _
                                               ByVal denominator As Integer, _
                                               ByRef float As Double) As Boolean
            Try
                ' Converting to Double before dividing keeps the fraction: 2, 3 and 8 give 2.375.
                ' A zero denominator does not throw in Double arithmetic, so the result is
                ' infinite or NaN and the method still returns True.
                float = intnum + CDbl(numerator) / CDbl(denominator)

                Return True
            Catch ex As Exception
                float = 0
                Return False
            End Try
        End Function
    End Class
End Namespace
