' Builds the option lists for the administration combo boxes. Each shared function creates a new
' ArrayList of CComboBoxListItem entries, and nothing is shared between calls. Each entry pairs a
' fixed value key with a text looked up through CResource.GetResource. The order of the Add calls
' is the order of the entries. Most lists are fixed. The IPP authentication lists depend on the
' user-auth sync flag, FIPS mode and the authentication mode held in a CDevice. The SNMP write,
' SMTP load reduction and LDAP method lists depend on a Boolean argument.
Imports DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Utility
Partial Public Class CAdmin


    ''' <summary>
    ''' Combines the two IPP lists below in one call. With sync off it yields exactly what
    ''' GetIppAuthTypeItemListUserAuthSyncDisable returns, and with sync on exactly what
    ''' GetIppAuthTypeItemListUserAuthSyncEnable returns. A change to either rule set must be
    ''' repeated in the matching function, or the two paths will offer different choices.
    ''' </summary>
    Public Shared Function GetIppAuthTypeItemList(ByVal _DeviceData As CDevice) As ArrayList
        Dim List As New ArrayList

        ' The sync flag picks the rule set. With sync off, only FIPS mode can remove an entry.
        ' With sync on, the authentication mode can also remove Digest and DigestSha2.
        If Not _DeviceData.DeviceData.DeviceAdminSetting.NetworkSetting.Ipp.IppAuthentication.IsUserAuthSyncEnable Then
            ' Digest is left out in FIPS mode. With FIPS on and sync off, the list is
            ' RequestUserName, Basic, DigestSha2.
            If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
                List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
            End If

            ' RequestUserName and Basic are added in every case, so the list never has fewer than
            ' two entries.
            List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))
        Else
            ' Digest needs FIPS off and an authentication mode that is not server-based. AuthType
            ' must not be Server or MiddleServer. It must also not be DeviceAndServer with default
            ' Server, nor DeviceAndExtServer with default ExtentionServer. String.Equals compares
            ' ordinally and case-sensitively, and "ExtentionServer" must match the stored value
            ' exactly as written. AndAlso reads DefaultAuthType only when the paired AuthType
            ' matches. Calling Equals on a Nothing AuthType throws NullReferenceException.
            ' Example: FIPS off, AuthType DeviceAndServer, DefaultAuthType Device gives all four
            ' entries.
            If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable AndAlso _
                Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
                Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
                Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
                Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
                List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
            End If
            List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))
            ' DigestSha2 uses the same authentication-mode test but ignores FIPS mode. With FIPS
            ' on and a device-only mode, the list is RequestUserName, Basic, DigestSha2. With
            ' AuthType Server it is only RequestUserName, Basic.
            If Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
                Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
                Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
                Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
                List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))
            End If
        End If

        Return List
    End Function

    ''' <summary>
    ''' Applies the sync-on rules whatever the device's actual sync flag is. The caller decides
    ''' which rule set applies.
    ''' </summary>
    Public Shared Function GetIppAuthTypeItemListUserAuthSyncEnable(ByVal _DeviceData As CDevice) As ArrayList
        Dim List As New ArrayList

        ' Digest needs FIPS off and no server-based authentication mode, tested as in
        ' GetIppAuthTypeItemList. Example: FIPS off, AuthType MiddleServer gives RequestUserName,
        ' Basic.
        If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable AndAlso _
           Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
           Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
           Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
           Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
            List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
        End If

        List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))

        ' DigestSha2 is blocked by server-based authentication modes only, not by FIPS mode. So
        ' FIPS on with AuthType Device still lists DigestSha2 after Basic.
        If Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
          Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
          Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
          Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
            List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))
        End If

        Return List
    End Function

    ''' <summary>
    ''' Applies the sync-off rules without reading the sync flag. Only FIPS mode is consulted, and
    ''' the authentication mode is ignored.
    ''' </summary>
    Public Shared Function GetIppAuthTypeItemListUserAuthSyncDisable(ByVal _DeviceData As CDevice) As ArrayList
        Dim List As New ArrayList

        ' FIPS on removes Digest, giving three entries. FIPS off gives four, with Digest first.
        If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
            List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
        End If

        List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))

        Return List
    End Function

    ''' <summary>
    ''' Fixed two-entry list with keys Ipp and Pjl, in that order, each with its own UserAuthLogin
    ''' resource text.
    ''' </summary>
    Public Shared Function GetIppUserAuthLogin() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("Ipp", Library.CResource.GetResource("UserAuthLogin_Ipp")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("Pjl", Library.CResource.GetResource("UserAuthLogin_Pjl")))

        Return List
    End Function

    ''' <summary>
    ''' Five NTLM setting keys: V1, V2, V1V2, Kerberos, KerberosV1V2. The keys are stored exactly as
    ''' written, so code comparing against them must use the same spelling and case.
    ''' </summary>
    Public Shared Function GetNtlmSettingItemList() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("V1", Library.CResource.GetResource("Mode_V1")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("V2", Library.CResource.GetResource("Mode_V2")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("V1V2", Library.CResource.GetResource("Mode_V1V2")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("Kerberos", Library.CResource.GetResource("Mode_Kerberos")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("KerberosV1V2", Library.CResource.GetResource("Mode_KerberosV1V2")))
        Return List
    End Function

    ''' <summary>
    ''' Ten entries whose keys are seconds as strings, from "30" to "300" in steps of 30. They reuse
    ''' the generic Mode_Nsec resources, so any text change also affects the send timeout list.
    ''' </summary>
    Public Shared Function GetMailReceiveTimeOutItemList() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("30", Library.CResource.GetResource("Mode_30sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("60", Library.CResource.GetResource("Mode_60sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("90", Library.CResource.GetResource("Mode_90sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("120", Library.CResource.GetResource("Mode_120sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("150", Library.CResource.GetResource("Mode_150sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("180", Library.CResource.GetResource("Mode_180sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("210", Library.CResource.GetResource("Mode_210sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("240", Library.CResource.GetResource("Mode_240sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("270", Library.CResource.GetResource("Mode_270sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("300", Library.CResource.GetResource("Mode_300sec")))
        Return List
    End Function

    ''' <summary>
    ''' Three read-user security levels, None, AuthPassword and AuthPrivPassword, always all present
    ''' and taking no argument.
    ''' </summary>
    Public Shared Function GetSnmpReadUserSecurityLevelItemList() As ArrayList
        Dim list As New ArrayList
        list.Add(New v2.Library.Combo.CComboBoxListItem("None", Library.CResource.GetResource("ReadUserSecurityLevel_None")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("AuthPassword", Library.CResource.GetResource("ReadUserSecurityLevel_AuthPassword")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("AuthPrivPassword", Library.CResource.GetResource("ReadUserSecurityLevel_AuthPrivPassword")))
        Return list
    End Function

    ''' <summary>
    ''' Same keys as the read-user list, but drawn from the WriteUserSecurityLevel resources. The
    ''' argument can remove the None entry.
    ''' </summary>
    Public Shared Function GetSnmpWriteUserSecurityLevelItemList(ByVal IsSecurtyLvHigh As Boolean) As ArrayList
        Dim list As New ArrayList
        ' A True argument drops None, leaving AuthPassword and AuthPrivPassword. False keeps all
        ' three, with None first.
        If IsSecurtyLvHigh <> True Then
            list.Add(New v2.Library.Combo.CComboBoxListItem("None", Library.CResource.GetResource("WriteUserSecurityLevel_None")))
        End If
        list.Add(New v2.Library.Combo.CComboBoxListItem("AuthPassword", Library.CResource.GetResource("WriteUserSecurityLevel_AuthPassword")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("AuthPrivPassword", Library.CResource.GetResource("WriteUserSecurityLevel_AuthPrivPassword")))
        Return list
    End Function

    ''' <summary>
    ''' Same ten keys and resource texts as GetMailReceiveTimeOutItemList, built separately. Editing
    ''' one range does not change the other.
    ''' </summary>
    Public Shared Function GetMailSendTimeOutItemList() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("30", Library.CResource.GetResource("Mode_30sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("60", Library.CResource.GetResource("Mode_60sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("90", Library.CResource.GetResource("Mode_90sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("120", Library.CResource.GetResource("Mode_120sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("150", Library.CResource.GetResource("Mode_150sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("180", Library.CResource.GetResource("Mode_180sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("210", Library.CResource.GetResource("Mode_210sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("240", Library.CResource.GetResource("Mode_240sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("270", Library.CResource.GetResource("Mode_270sec")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("300", Library.CResource.GetResource("Mode_300sec")))
        Return List
    End Function

    ''' <summary>
    ''' Without a hard disk installed, the two entries ending in DownURL are left out. With one
    ''' installed there are five entries.
    ''' </summary>
    Public Shared Function GetSMTPServerLoadReductionSettingList(ByVal _HDDInstalled As Boolean) As ArrayList
        Dim List As New ArrayList
        ' Both branches start with ServerSendAfterBinaryDivision and ServerCapacityLimitSendStop
        ' and end with ServerLoadReductionUseNone. Index 0, 1 and the last entry therefore hold
        ' the same keys either way. Example: False gives three entries, with UseNone at index 2.
        ' True puts it at index 4.
        If (_HDDInstalled) Then
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerSendAfterBinaryDivision", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerSendAfterBinaryDivision")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerCapacityLimitSendStop", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerCapacityLimitSendStop")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerCapacityLimitDownURL", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerCapacityLimitDownURL")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerAlwaysSendDownURL", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerAlwaysSendDownURL")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerLoadReductionUseNone", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerLoadReductionUseNone")))
        Else
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerSendAfterBinaryDivision", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerSendAfterBinaryDivision")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerCapacityLimitSendStop", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerCapacityLimitSendStop")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("ServerLoadReductionUseNone", Library.CResource.GetResource("SMTPServerLoadReductionSetting_ServerLoadReductionUseNone")))
        End If
        Return List
    End Function
    ''' <summary>
    ''' Four SMTP send authentication keys in fixed order: Off, PopBeforeSmtp, SmtpAuthentication,
    ''' Both. Their texts come from the SendMode resources.
    ''' </summary>
    Public Shared Function GetMailSendAuthTypeItemList() As ArrayList
        Dim list As New ArrayList
        list.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("SendMode_Off")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("PopBeforeSmtp", Library.CResource.GetResource("SendMode_PopBeforeSmtp")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("SmtpAuthentication", Library.CResource.GetResource("SendMode_SmtpAuthentication")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("Both", Library.CResource.GetResource("SendMode_Both")))
        Return list
    End Function

    ''' <summary>
    ''' Two entries, On before Off. Off is at index 1, so index 0 is On.
    ''' </summary>
    Public Shared Function GetMailSendAuthUseUserAuthenticationItemList() As ArrayList
        Dim list As New ArrayList
        list.Add(New v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("UseUserAuthentication_On")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("UseUserAuthentication_Off")))
        Return list
    End Function

    ''' <summary>
    ''' Two sender choices, Sender then MailFromAddress, with no dependency on device state.
    ''' </summary>
    Public Shared Function GetMailFromSettingTypeItemList() As ArrayList
        Dim list As New ArrayList
        list.Add(New v2.Library.Combo.CComboBoxListItem("Sender", Library.CResource.GetResource("MailFromSettingType_Sender")))
        list.Add(New v2.Library.Combo.CComboBoxListItem("MailFromAddress", Library.CResource.GetResource("MailFromSettingType_MailFromAddress")))
        Return list
    End Function


    ''' <summary>
    ''' Keys are the strings "1" through "5", not integers, each paired with its own LdapServerN
    ''' resource. Callers matching a server number must compare text.
    ''' </summary>
    Public Shared Function GetLdapDefaultServerItemList() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("1", Library.CResource.GetResource("LdapServer1")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("2", Library.CResource.GetResource("LdapServer2")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("3", Library.CResource.GetResource("LdapServer3")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("4", Library.CResource.GetResource("LdapServer4")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("5", Library.CResource.GetResource("LdapServer5")))

        Return List
    End Function

    ''' <summary>
    ''' Anonymous, Simple and ActiveDirectory are always offered, in that order, followed by the
    ''' methods allowed only outside FIPS mode.
    ''' </summary>
    Public Shared Function GetLdapAuthMethodItemList(ByVal IsFipsMode As Boolean) As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("Anonymous", Library.CResource.GetResource("AuthenticationMethod_Anonymous")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("Simple", Library.CResource.GetResource("AuthenticationMethod_Simple")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("ActiveDirectory", Library.CResource.GetResource("AuthenticationMethod_ActiveDirectory")))
        ' FIPS mode removes Sasl, Ntlmv1 and Ntlmv2. True yields three entries, and False yields
        ' six.
        If (IsFipsMode <> True) Then
            List.Add(New v2.Library.Combo.CComboBoxListItem("Sasl", Library.CResource.GetResource("AuthenticationMethod_Sasl")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Ntlmv1", Library.CResource.GetResource("AuthenticationMethod_Ntlmv1")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Ntlmv2", Library.CResource.GetResource("AuthenticationMethod_Ntlmv2")))
        End If
        Return List
    End Function

    ''' <summary>
    ''' Three fixed keys, SetValue, UserAuth and DynamicAuth, in that order, using the
    ''' ServerAuthenticationMethod resource texts.
    ''' </summary>
    Public Shared Function GetLdapServerAuthMethodItemList() As ArrayList
        Dim List As New ArrayList
        List.Add(New v2.Library.Combo.CComboBoxListItem("SetValue", Library.CResource.GetResource("ServerAuthenticationMethod_SetValue")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("UserAuth", Library.CResource.GetResource("ServerAuthenticationMethod_UserAuth")))
        List.Add(New v2.Library.Combo.CComboBoxListItem("DynamicAuth", Library.CResource.GetResource("ServerAuthenticationMethod_DynamicAuth")))
        Return List
    End Function

End Class
End Namespace
