' Static helpers convert lengths between an integer unit of hundredths of a micrometre,
' millimetres and inches, and between decimal values and whole-plus-fraction form. Each helper
' returns the value through a ByRef argument and returns True; if an exception is caught, the
' output is zeroed and False is returned, so callers must check the Boolean.
Namespace Library
	Public Class CCalc
		''' <summary>
		''' cm,μmをmmに変換する
		''' </summary>
		''' <param name="microMeter">cm,μm単位）</param>
		''' <param name="milliMeter">＞＞mm単位に変換したもの</param>
		Public Shared Function CentMicroMeterToMilliMeter(ByVal microMeter As Integer, ByRef milliMeter As Double) As Boolean
			Try
				' Both divisions are floating-point, so 150000 becomes 1.5 mm.
				milliMeter = (microMeter / 100) / 1000
				Return True
			Catch ex As Exception
				milliMeter = 0
				Return False
			End Try
		End Function

		''' <summary>
		''' mmをcm,μmに変換する
		''' </summary>
		''' <param name="milliMeter">mm単位）</param>
		''' <param name="microMeter">＞＞cm,μm単位に変換したもの</param>
		Public Shared Function MilliMeterToCentMicroMeter(ByVal milliMeter As Double, ByRef microMeter As Integer) As Boolean
			Try
				' Convert.ToInt32 rounds to the nearest integer and throws OverflowException
				' beyond the Int32 range (above about 21474.8 mm), which the Catch turns into 0
				' and False.
				microMeter = System.Convert.ToInt32(milliMeter * 1000 * 100)
				Return True
			Catch ex As Exception
				microMeter = 0
				Return False
			End Try
		End Function

		''' <summary>
		''' cm,μmをinchに変換する
		''' </summary>
		''' <param name="microMeter">cm,μm単位</param>
		''' <param name="inch">＞＞inch単位に変換したもの</param>
		Public Shared Function CentMicroMeterToInch(ByVal microMeter As Integer, ByRef inch As Double) As Boolean
			Try
				' Dividing millimetres by 25.4 gives inches, so 2540000 gives 1.0.
				inch = microMeter / 100 / 1000 / 25.4
				Return True
			Catch ex As Exception
				inch = 0
				Return False
			End Try
		End Function

		''' <summary>
		''' inchをcm,μmに変換する
		''' </summary>
		''' <param name="inch">inch単位）</param>
		''' <param name="microMeter">＞＞cm,μm単位に変換したもの</param>
		Public Shared Function InchToCentMicroMeter(ByVal inch As Double, ByRef microMeter As Integer, ByVal fractionMode As Boolean) As Boolean
			Try
				' One inch gives 2540000, so the Int32 limit is reached near 845 inches.
				microMeter = System.Convert.ToInt32(inch * 25.4 * 1000 * 100)
				Return True
			Catch ex As Exception
				microMeter = 0
				Return False
			End Try
		End Function

		''' <summary>
		''' 浮動小数点を分数に変換する
		''' </summary>
		''' <param name="float">浮動小数点</param>
		''' <param name="denominator">分母</param>
		''' <param name="Seisubu">整数部</param>
		''' <param name="numerator">分子</param>
		Public Shared Function FloatToFraction(ByVal float As Double, ByVal denominator As Integer, ByRef Seisubu As Integer, ByRef numerator As Integer) As Boolean
			Try
				' Dividing by 1/denominator expresses the value as a count of 1/denominator steps,
				' and ToString("0") rounds that count to a whole number: 1.3 with denominator 8
				' gives 10.4, then 10, so the whole part is 1 and the numerator is 2. A zero
				' denominator makes the count 0, and the integer division below then throws.
				Dim targetFloat As Double = float / (1 / denominator)
				Dim jisu As Integer = System.Convert.ToInt32(targetFloat.ToString("0"))
				' The \ operator truncates toward zero and Mod keeps the sign of the count, so
				' -1.3 with denominator 8 gives a whole part of -1 and a numerator of -2.
				Seisubu = jisu \ denominator
				numerator = jisu Mod denominator
				Return True
			Catch ex As Exception
				Seisubu = 0
				numerator = 0
				Return False
			End Try
		End Function

		''' <summary>
		''' 分数を浮動小数点に変換する
		''' </summary>
		''' <param name="intnum">整数部</param>
		''' <param name="numerator">分子</param>
		''' <param name="denominator">分母</param>
		''' <param name="float">浮動小数点</param>
		Public Shared Function FractionToFloat(ByVal intnum As Integer, ByVal numerator As Integer, ByVal denominator As Integer, ByRef float As Double) As Boolean
			Try
				' The division is done in Double, so a zero denominator yields Infinity or NaN
				' instead of an exception and the function still returns True. For example, 1, 2
				' and 8 give 1.25.
				float = CType(intnum + CType(numerator, Double) / CType(denominator, Double), Double)
				Return True
			Catch ex As Exception
				float = 0
				Return False
			End Try
		End Function
	End Class
End Namespace
