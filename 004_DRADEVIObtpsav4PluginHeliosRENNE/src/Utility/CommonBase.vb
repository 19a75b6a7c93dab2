' Maps a validation error status to the name of a resource key for its message. Each status listed
' in the Select returns the same key. A status not listed returns an empty string.
Namespace Utility
    Public Class CommonBase
        ''' <summary>
        ''' get resource
        ''' </summary>
        ''' <param name="enumErrorStatus"></param>
        ''' <param name="strFormatPatternValue"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Shared Function getResource(ByVal enumErrorStatus As Define.Constant.Fixed.ERR_STATUS _
                                            , ByVal strFormatPatternValue As String) As String

            ' FormatPattern gives the same key whether or not a pattern value is supplied, so
            ' strFormatPatternValue has no effect on the result.
            Select Case enumErrorStatus
                Case Define.Constant.Fixed.ERR_STATUS.EnumValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.FormatPattern
                    If strFormatPatternValue = "" Then
                        Return "ValidateError_Neccesary"

                    Else
                        Return "ValidateError_Neccesary"
                    End If

                Case Define.Constant.Fixed.ERR_STATUS.MaxLength
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MaxValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MinLength
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.MinValue
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Necessary
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Numeric
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.System
                    Return "ValidateError_Neccesary"

                Case Define.Constant.Fixed.ERR_STATUS.Type
                    Return "ValidateError_Neccesary"

                ' Any status not listed, including one added to the enum later, returns an empty
                ' string instead of a key.
                Case Else
                    Return ""
            End Select

        End Function

    End Class
End Namespace
