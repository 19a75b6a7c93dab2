' Builds the combo-box item lists for an authentication server settings screen and wraps edit,
' error and validation checks on a print authentication parameter object. The authentication
' method list depends on FIPS mode, and the synchronized-server list is a fixed run of numbers.
' Validator depends on shared state in Define.Validater: after Executes fails, it reads that
' validator's ErrorStatus and ErrorFormatPatternValue to build the error resource.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace Utility
    Public Class CPrintEasyAuthServerSetting
        ''' -----------------------------------------------------------------------------
        ''' <summary>
        ''' Get Authentication Method Item List depend on FIPS mode
        ''' </summary>
        ''' -----------------------------------------------------------------------------
        Public Shared Function GetAuthenticationMethodItemList(ByVal IsFipsMode As Boolean) As ArrayList
            ' Items keep the order they are added. With FIPS off the list is DigestMd5, Ntlmv1,
            ' Ntlmv2, Simple, GssSpnego (five items). With FIPS on it is only Simple and
            ' GssSpnego.
            Dim rtnAuthenticationMethodItemList As New ArrayList
            If (IsFipsMode = False) Then
                ' The FIPS mode disable
                ' Add value Digest md5
                rtnAuthenticationMethodItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("DigestMd5", _
                                                                            CResource.GetResource("AuthDataSearch_AuthenticationMethod_DigestMd5", "", "")))


                ' The FIPS mode disable
                ' Add ntlmv1
                rtnAuthenticationMethodItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Ntlmv1", _
                                                                            CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv1", "", "")))


                ' The FIPS mode disable
                ' Add value ntlmv2
                rtnAuthenticationMethodItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Ntlmv2", _
                                                                            CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv2", "", "")))

            End If

            ' regardless of FIPS mode value is simple
            rtnAuthenticationMethodItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Simple", _
                                                                        CResource.GetResource("AuthDataSearch_AuthenticationMethod_Simple", "", "")))

            ' regardless of FIPS mode value is GssSpnego
            rtnAuthenticationMethodItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("GssSpnego", _
                                                                        CResource.GetResource("AuthDataSearch_AuthenticationMethod_GssSpnego", "", "")))

            Return rtnAuthenticationMethodItemList
        End Function
        Public Shared Function GetSynchronizedServerItemList() As ArrayList
            Dim arrSynchronizedServerComboItems As New ArrayList
            ' The bound is inclusive, so this yields 21 items, 0 through 20, each using the same
            ' string as value and display text.
            For nValue As Integer = 0 To 20
                arrSynchronizedServerComboItems.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(nValue), Convert.ToString(nValue)))
            Next
            Return arrSynchronizedServerComboItems
        End Function

        ''' <summary>
        ''' Delegates directly to the parameter object, so a Nothing argument fails here rather than
        ''' returning False.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objPrintEasyAuth As DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication) As Boolean
            Return objPrintEasyAuth.IsEdited()
        End Function

        Public Shared Function IsError(ByVal objPrintEasyAuth As DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication) As Boolean
            Return objPrintEasyAuth.IsError()
        End Function

        Public Shared Function Validator(ByVal objPrintEasyAuth As DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication, ByRef strErrorResource As String) As Boolean
            ' Cleared first so a successful check leaves the caller with an empty string.
            strErrorResource = ""
            'Required Check
            If Not Define.Validater.Executes(objPrintEasyAuth) Then
                Dim ret(1) As String
                ' The array holds the shared pattern value, which is turned into an error resource
                ' together with the validator's status.
                ret = {Define.Validater.ErrorFormatPatternValue}
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, ret(0))
                ' Writes the same pattern value back to the shared validator.
                Define.Validater.ErrorFormatPatternValue = ret(0)
                ' On failure strErrorResource holds the resource built above. On success the
                ' function returns True and the string stays empty.
                Return False
            End If
            Return True
        End Function
    End Class

End Namespace
