' Builds the combo-box item lists for a print-easy authentication server settings screen and wraps
' the edit, error and validation checks on a CPrintEasyAuthentication object. All members are
' shared and keep no state of their own. Validator calls Validater.Executes and, when it fails,
' reads the error details from Validater, so it relies on Executes having set them first.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DataObject = DRADEVIO.bt.psa.v4.DataObjectV751

Namespace Utility
Public Class CPrintEasyAuthServerSetting

    ''' <summary>
    ''' 認証方式リストを取得します。
    ''' </summary>
    Public Shared Function GetAuthenticationMethodItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim lstUI As ArrayList = New ArrayList

        ' In FIPS mode the DigestMd5, Ntlmv1 and Ntlmv2 items are left out, so the list holds only
        ' Simple and GssSpnego. Otherwise it holds five items, with those three first.
        If Not IsFipsMode Then
            lstUI.Add(New CComboBoxListItem("DigestMd5", CResource.GetResource("AuthDataSearch_AuthenticationMethod_DigestMd5", "", "")))
            lstUI.Add(New CComboBoxListItem("Ntlmv1", CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv1", "", "")))
            lstUI.Add(New CComboBoxListItem("Ntlmv2", CResource.GetResource("AuthDataSearch_AuthenticationMethod_Ntlmv2", "", "")))
        End If

        lstUI.Add(New CComboBoxListItem("Simple", CResource.GetResource("AuthDataSearch_AuthenticationMethod_Simple", "", "")))
        lstUI.Add(New CComboBoxListItem("GssSpnego", CResource.GetResource("AuthDataSearch_AuthenticationMethod_GssSpnego", "", "")))

        Return lstUI
    End Function

    ''' <summary>
    ''' 同期サーバーのリストを取得します。
    ''' </summary>
    Public Shared Function GetSynchronizedServerItemList() As ArrayList
        Dim lstUI As ArrayList = New ArrayList

        ' The range is inclusive, so this gives 21 items, "0" through "20", each with the same
        ' value and display text.
        For index As Integer = 0 To 20
            lstUI.Add(New CComboBoxListItem(Convert.ToString(index), Convert.ToString(index)))
        Next

        Return lstUI
    End Function

    ''' <summary>
    ''' 編集有無の確認
    ''' </summary>
    Public Shared Function IsEdited(ByVal objPrintEasyAuth As DataObject.Device.UserAuth.Parameter.CPrintEasyAuthentication) As Boolean
        Return objPrintEasyAuth.IsEdited()
    End Function

    ''' <summary>
    ''' エラー有無の確認
    ''' </summary>
    Public Shared Function IsError(ByVal objPrintEasyAuth As DataObject.Device.UserAuth.Parameter.CPrintEasyAuthentication) As Boolean
        Return objPrintEasyAuth.IsError()
    End Function

    ''' <summary>
    ''' バリデートします。エラーの場合、エラーリソースが返ります。
    ''' </summary>
    Public Shared Function Validator(ByVal objPrintEasyAuth As DataObject.Device.UserAuth.Parameter.CPrintEasyAuthentication, _
                                     ByRef strErrorResource As String) As Boolean

        ' The string is cleared first, so a caller that gets True always sees an empty string.
        strErrorResource = ""

        If Not Validater.Executes(objPrintEasyAuth) Then
            ' The status and format pattern Validater reports are turned into the resource text
            ' the caller shows.
            strErrorResource = CValidateError.ToResource( _
                                    Validater.ErrorStatus, _
                                    Validater.ErrorFormatPatternValue)

            Return False

        End If

        Return True
    End Function

End Class
End Namespace
