' Returns the upper-case form of a string, treating Nothing and the empty string alike as an empty
' result.
Namespace Utility
	Public Class CStringUtil

		''' <summary>
		''' 文字列を大文字に変換して返却する
		''' </summary>
		''' <param name="target">対象文字列</param>
		''' <returns>大文字に変更した文字列　対象文字列がNULLまたは""の場合は""を返却する</returns>
		Public Shared Function ConvertToUpper(ByVal target As String) As String

			If target Is Nothing OrElse "".Equals(target) Then
				Return ""
			End If

			Return target.ToUpper()

		End Function

	End Class
End Namespace
