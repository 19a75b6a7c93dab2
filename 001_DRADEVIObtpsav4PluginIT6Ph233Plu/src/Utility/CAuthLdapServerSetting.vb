' Counterpart of plugin 004's Utility.CAuthLdapServerSetting.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports System.Collections

Namespace Utility
    ''' <summary>
    ''' Shared helpers for the LDAP authentication data search settings. They supply combo box
    ''' items, report edit and error state, and run validation.
    ''' </summary>
    Public Class CAuthLdapServerSetting

        ''' <summary>
        ''' Each item pairs a fixed key, such as "Simple", with display text taken from resources.
        ''' </summary>
        Public Shared Function GetAuthenticationMethodItemList(ByVal IsFipsMode As Boolean) As ArrayList
            Dim lstItemList As New ArrayList

            ' In FIPS mode the DigestMd5, Ntlmv1 and Ntlmv2 choices are left out. The list then
            ' has 2 items instead of 5, and "Simple" is always first among the items that remain.
            If Not IsFipsMode Then
                lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("DigestMd5", Library.CResource.GetResource("AuthDataSearch_AuthenticationMethod_DigestMd5")))
                lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Ntlmv1", Library.CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv1")))
                lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Ntlmv2", Library.CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv2")))
            End If

            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("Simple", Library.CResource.GetResource("AuthDataSearch_AuthenticationMethod_Simple")))
            lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem("GssSpnego", Library.CResource.GetResource("AuthDataSearch_AuthenticationMethod_GssSpnego")))

            Return lstItemList
        End Function

        ''' <summary>
        ''' Builds the choices for the synchronized server count.
        ''' </summary>
        Public Shared Function GetSynchronizedServerItemList() As ArrayList
            Dim lstItemList As New ArrayList

            ' The range is inclusive, so this gives 21 items for 0 to 20. The value and the text
            ' are both the number as a string, for example "7" and "7".
            For i As Integer = 0 To 20
                lstItemList.Add(New psa.v2.Library.Combo.CComboBoxListItem(Convert.ToString(i), Convert.ToString(i)))
            Next

            Return lstItemList
        End Function

        ''' <summary>
        ''' Passes the call through to the auth data search object's own edit flag. IsError below
        ''' works the same way.
        ''' </summary>
        Public Shared Function IsEdited(ByVal objAuthDataSearch As DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch) As Boolean
            Return objAuthDataSearch.IsEdited
        End Function

        Public Shared Function IsError(ByVal objAuthDataSearch As DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch) As Boolean
            Return objAuthDataSearch.IsError
        End Function

        ''' <summary>
        ''' Uses Validater.Executes, not Execute, on the whole auth data search object. On failure
        ''' it returns False and fills the ByRef resource from the validator's shared status.
        ''' </summary>
        Public Shared Function Validator(ByVal objAuthDataSearch As DataObjectV751.Device.UserAuth.Parameter.CAuthDataSearch, _
                                         ByRef strErrorResource As String) As Boolean

            ' Cleared first so a passing call always leaves an empty resource string.
            strErrorResource = ""

            'Checker実行
            If Not Validater.Executes(objAuthDataSearch) Then
                strErrorResource = CValidateError.ToResource(Validater.ErrorStatus, Validater.ErrorFormatPatternValue)
                Return False
            End If

            Return True
        End Function
    End Class
End Namespace
