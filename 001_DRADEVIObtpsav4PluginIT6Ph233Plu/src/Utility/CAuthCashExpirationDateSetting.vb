' Static checks for one authentication-mode setting. IsEdited and IsError return False for any
' input. Validator runs the shared Define.Validater over the mode and, on failure, turns
' Validater's recorded status into a resource key for the caller.
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter
Namespace Utility
    Public Class CAuthCashExpirationDateSetting

        ''' <summary>
        ''' [【userdate.xml】スマートリモートログインユーザ情報引継ぎ機能]
        ''' </summary>
        ''' <param name="objPrintEasyAuth"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objPrintEasyAuth As CAuthMode) As Boolean
            ' The argument is not read, so the setting never counts as edited.
            Return False
        End Function


        ''' <summary>
        '''[【userdate.xml】スマートリモートログインユーザ情報引継ぎ機能]
        ''' </summary>
        ''' <param name="objPrintEasyAuth"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(ByVal objPrintEasyAuth As CAuthMode) As Boolean
            ' The argument is not read, so the setting never counts as being in error.
            Return False
        End Function

        ''' <summary>
        ''' [【userdate.xml】スマートリモートログインユーザ情報引継ぎ機能]
        ''' </summary>
        ''' <param name="objAuthMode">Object Authentication</param>
        ''' <returns>True if validate not error</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(ByVal objAuthMode As CAuthMode, _
                                         ByRef strErrorResource As String) As Boolean
            ' Cleared first so that a passing validation hands back an empty resource key.
            strErrorResource = ""
            If Not Define.Validater.Executes(objAuthMode) Then
                ' The pattern goes to ToResource by reference, which may overwrite it. One example
                ' is the reserved-word list for name errors. It is then written back to Validater
                ' so later message formatting uses the updated text.
                Dim strFormatPattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = Utility.CValidateError.ToResource(Define.Validater.ErrorStatus, strFormatPattern)
                Define.Validater.ErrorFormatPatternValue = strFormatPattern
                Return False
            End If
            Return True
        End Function
    End Class
End Namespace
