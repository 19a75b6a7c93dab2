' Static helpers for the card-information write setting. Two pass-throughs report the data
' object's own edited and error state. Validator runs the shared validator over a search object's
' card setting and turns a failure into an error resource key.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.MainControl
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI

Namespace Utility
	Public Class CCardInformationWriteSetting
		''' <summary>
		''' check edit
		''' </summary>
		''' <param name="objCardInformationWriteSetting"></param>
		''' <returns></returns>
		''' <remarks></remarks>
        Public Shared Function IsEdited(ByVal objCardInformationWriteSetting As DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting) As Boolean
			Return objCardInformationWriteSetting.IsEdited
		End Function
		'=========================================================================================
		''' <summary>
		''' check error
		''' </summary>
		''' <param name="objCardInformationWriteSetting"></param>
		''' <returns></returns>
		''' <remarks></remarks>
        Public Shared Function IsError(ByVal objCardInformationWriteSetting As DataObjectV751.Device.UserAuth.Parameter.CCardInformationWriteSetting) As Boolean
			Return objCardInformationWriteSetting.IsError()
		End Function

		Public Shared Function Validator(ByVal objCAuthDataSearch As DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch, ByRef strErrorResource As String) As Boolean
			strErrorResource = ""

			' The card setting is validated together with its parent search object. On failure the
			' validator's last status and format pattern become the resource key; on success
			' strErrorResource stays empty.
			If Not Define.Validater.Executes(objCAuthDataSearch.CardInformationWriteSetting, objCAuthDataSearch) Then
				strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, Define.Validater.ErrorFormatPatternValue)
				Return False
			End If

			Return True
		End Function
	End Class
End Namespace
