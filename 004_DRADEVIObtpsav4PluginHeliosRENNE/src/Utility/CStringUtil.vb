' Uppercases a string, returning an empty string instead of Nothing for null or empty input.
Namespace Utility
Public Class CStringUtil
    Public Shared Function ConvertToUpper(ByVal target As String) As String
        If target Is Nothing OrElse "".Equals(target) Then
            Return ""
        End If
        Return target.ToUpper()
    End Function
End Class
End Namespace
