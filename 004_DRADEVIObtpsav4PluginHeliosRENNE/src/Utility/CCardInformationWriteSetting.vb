Option Strict On
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter

Namespace Utility
    ''' <summary>
    ''' Shared helpers for the card information write setting that is held in user authentication
    ''' search data.
    ''' </summary>
    Public Class CCardInformationWriteSetting


        ''' <summary>
        ''' Check data is edit by checking IsEditFlag of objCardInformationWriteSetting
        ''' </summary>
        ''' <param name="objCardInformationWriteSetting">objCardInformationWriteSetting</param>
        ''' <returns>True: if data is edited; False: if data is not edited </returns>
        ''' <remarks></remarks>
        Public Shared Function IsEdited(objCardInformationWriteSetting As DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting) As Boolean

            Dim isEditFlag As Boolean = False

            ' Passes the call straight through, so the argument must not be Nothing.
            isEditFlag = objCardInformationWriteSetting.IsEdited()

            Return isEditFlag

        End Function

        ''' <summary>
        ''' Check data is error by checking IsError of objCardInformationWriteSetting
        ''' </summary>
        ''' <param name="objCardInformationWriteSetting">objCardInformationWriteSetting</param>
        ''' <returns>True: if data is error; False: if data is not error </returns>
        ''' <remarks></remarks>
        Public Shared Function IsError(objCardInformationWriteSetting As DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting) As Boolean

            Dim isErrorFlag As Boolean = False

            isErrorFlag = objCardInformationWriteSetting.IsError()

            Return isErrorFlag

        End Function

        ''' <summary>
        ''' Check validate [Card Information Write Setting] item
        ''' </summary>
        ''' <param name="objCAuthDataSearch"></param>
        ''' <param name="strErrorResource"></param>
        ''' <returns>True: if is valid; False: if is invalid</returns>
        ''' <remarks></remarks>
        Public Shared Function Validator(objCAuthDataSearch As CAuthDataSearch, ByRef strErrorResource As String) As Boolean

            strErrorResource = ""
            ' The setting is validated together with its owning CAuthDataSearch. The error values
            ' read below are the ones left by this Executes call.
            If Not Define.Validater.Executes(
                objCAuthDataSearch.CardInformationWriteSetting,
                objCAuthDataSearch
            ) Then
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function

    End Class
End Namespace
