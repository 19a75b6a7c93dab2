' Validation hooks for an authentication mode object. IsEdited and IsError both return False
' whatever is passed in. Validator hands the object to the shared Define.Validater and, on
' failure, turns the validator's error status into a message resource key.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace Utility

    Public Class CAuthCashExpirationDateSetting

        Public Shared Function IsEdited(ByVal objPrintEasyAuth As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As Boolean
            Return False
        End Function

        Public Shared Function IsError(ByVal objPrintEasyAuth As DataObjectV719.Device.UserAuth.Parameter.CAuthMode) As Boolean
            Return False
        End Function

        'Vadate Check
        Public Shared Function Validator(ByVal objAuthMode As DataObjectV719.Device.UserAuth.Parameter.CAuthMode,
                                  ByRef strErrorResource As String) As Boolean
            ' An empty resource key together with True means the object passed validation.
            strErrorResource = ""
            If Define.Validater.Executes(objAuthMode) = False Then
                ' The pattern value goes into ToResource by reference because that method can
                ' replace it, for example with the reserved-word list. The possibly changed value
                ' is then written back so later message formatting on the shared validator sees
                ' it.
                Dim strFormatPatternValue As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, strFormatPatternValue)
                Define.Validater.ErrorFormatPatternValue = strFormatPatternValue
                Return False
            End If
            Return True
        End Function

    End Class
End Namespace
