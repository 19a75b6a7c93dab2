' Counterpart of plugin 004's Utility.CAdmin, on V751: the list and check members the admin
' network/fax dialogs and controls of this plugin call (IKE, IPsec, SMTP auth, fax sender, call time).
Namespace Utility
    Partial Public Class CAdmin

        '-------------------------------------------------------------------------------
        '機能：SMTP認証情報チェック処理
        '-------------------------------------------------------------------------------
        Public Shared Function SmtpAuthValidator(ByVal objMailReceiveSmtpAuthSetting As DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpAuthSetting, _
                                             ByRef strErrorResource As String) As Boolean
            ' Cleared before validation so that a True result always comes back with an empty key,
            ' and callers can test the string instead of the return value.
            strErrorResource = ""
    
            ' The shared validator checks the whole SMTP authentication object at once; its error
            ' status and format pattern stay on Define.Validater after a failed call until the
            ' next Execute.
            If Define.Validater.Execute(objMailReceiveSmtpAuthSetting) = False Then
                ' The pattern is read before ToResource is called, so the call gets the value the
                ' failed Execute left behind.
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                ' Turns the validator's status and pattern into the string handed back to the
                ' caller, which is used in the same way as the literal key set for duplicates
                ' below.
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                ' Writes pattern back to the shared validator. If ToResource changed it, the
                ' caller reads that value from ErrorFormatPatternValue, for example to show it
                ' after the message text.
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If
    
            ' Reached only when Execute passed, with strErrorResource still empty.
            Return True
    
        End Function
    
        '-------------------------------------------------------------------------------
        '機能：IKE情報チェック処理
        '-------------------------------------------------------------------------------
        Public Shared Function IkeValidator(ByVal objIkeInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIkeInfo, _
                                            ByRef strErrorResource As String) As Boolean
            strErrorResource = ""
            ' Same sequence as the SMTP check: Execute, read the pattern, map it to a key, write
            ' the pattern back, return False. Here it runs on one IKE entry.
            If Define.Validater.Execute(objIkeInfo) = False Then
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If
    
            Return True
        End Function
    
        '-------------------------------------------------------------------------------
        '機能：IPsec-SA情報チェック処理
        '-------------------------------------------------------------------------------
        Public Shared Function IpsecSaValidator(ByVal objIpsecSaInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo, _
             ByVal objIpsecSaInfoList As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfoList, _
             ByRef strErrorResource As String) As Boolean
            ' The IPsec-SA check has two stages: the validator rules for the single entry, then a
            ' rule across the whole list. The list stage runs only if the first one passes.
            strErrorResource = ""
    
            ' Field-level errors take precedence, so the duplicate rule below never reports on an
            ' entry that is invalid by itself.
            If Define.Validater.Execute(objIpsecSaInfo) = False Then
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If
    
            ' Counts entries whose security protocol is Esp_Ah, with the entry being edited
            ' counted from its new values rather than its stored copy.
            Dim Count As Integer = 0
            ' Walks every stored entry. The edited entry may be in the list under the same Index,
            ' or it may not be there at all if it is new.
            For Each objItem As DataObjectV751.Device.AdminSetting.Network.Parameter.CIpsecSaInfo In objIpsecSaInfoList
                ' Indexes are compared as integers. An entry with the same Index as objIpsecSaInfo
                ' is taken to be the old copy of the entry being edited, and it is skipped so its
                ' old protocol is not counted.
                If Convert.ToInt32(objItem.Index) <> Convert.ToInt32(objIpsecSaInfo.Index) Then
                    If objItem.SecurityProtocol = "Esp_Ah" Then
                        Count = Count + 1
                    End If
                End If
            Next
    
            ' Adds the edited entry's own protocol. Example: stored entries 1 = Esp_Ah and 2 =
            ' Esp, and entry 2 is edited to Esp_Ah; entry 1 gives 1, the edit gives 2, and the
            ' check fails. Editing entry 1 itself skips the stored 1 and counts to 1, so it
            ' passes.
            If objIpsecSaInfo.SecurityProtocol = "Esp_Ah" Then
                Count = Count + 1
            End If
    
            ' Allows at most one Esp_Ah entry across the list once the edit is applied; zero is
            ' fine.
            If Count > 1 Then
                ' A fixed key is returned here instead of one built from the validator, so
                ' ErrorFormatPatternValue is not updated for this case.
                strErrorResource = "ValidateError_Duplicate"
                Return False
            End If
    
            Return True
        End Function
    
        ''' <summary>
        ''' 送信元情報チェック
        ''' </summary>
        Public Shared Function FaxSenderInfoValidator(ByVal objFaxSenderInfo As DataObjectV751.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo, _
                                            ByRef strErrorResource As String) As Boolean
            ' Fax sender information goes through the same validator-to-key sequence as the
            ' network checks. Permanent-setting objects are validated the same way.
            strErrorResource = ""
            If Define.Validater.Execute(objFaxSenderInfo) = False Then
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If
    
            Return True
        End Function
    
            ''' <summary>
            ''' The combo items' values are call times in seconds, as strings, from 5 to 240. The
            ''' order of the Add calls is the order shown in the combo.
            ''' </summary>
            Public Shared Function GetCallTimeItemList() As ArrayList
                Dim objCallTime As New ArrayList
                ' A default of "" means a missing resource gives an item with empty text rather
                ' than the key. The missing key is still logged if CResource.CreateLogFile has
                ' been called.
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("5", Library.CResource.GetResource("CallTime_5sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("10", Library.CResource.GetResource("CallTime_10sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("15", Library.CResource.GetResource("CallTime_15sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("20", Library.CResource.GetResource("CallTime_20sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("25", Library.CResource.GetResource("CallTime_25sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("30", Library.CResource.GetResource("CallTime_30sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("60", Library.CResource.GetResource("CallTime_60sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("90", Library.CResource.GetResource("CallTime_90sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("120", Library.CResource.GetResource("CallTime_120sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("150", Library.CResource.GetResource("CallTime_150sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("180", Library.CResource.GetResource("CallTime_180sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("210", Library.CResource.GetResource("CallTime_210sec", "", "")))
                objCallTime.Add(New v2.Library.Combo.CComboBoxListItem("240", Library.CResource.GetResource("CallTime_240sec", "", "")))
                Return objCallTime
            End Function
    
            ''' <summary>
            ''' Create Ipsec_Enable ItemList
            ''' </summary>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Shared Function GetIpsecEnableItemList() As ArrayList
                ' The function name serves as the result variable, so the list is built in place
                ' and then returned. The same pattern is used by the IPsec lists below.
                GetIpsecEnableItemList = New ArrayList()
    
                ' Value "On" is shown with the Enable text and "Off" with the Disable text. The
                ' stored value is the On/Off string, not the text.
                Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("Enable", "", ""))
                GetIpsecEnableItemList.Add(oAuthItem)
                Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Disable", "", ""))
                GetIpsecEnableItemList.Add(oAuthItem1)
    
                Return GetIpsecEnableItemList
            End Function
    
            ''' <summary>
            ''' Create Ipsec Pass/Doscard ItemList
            ''' </summary>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Shared Function GetIpsecPassDoscardItemList() As ArrayList
                GetIpsecPassDoscardItemList = New ArrayList()
    
                ' "On" is shown as pass and "Off" as Doscard, so a value of On means pass here. It
                ' does not mean enabled.
                Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("On", Library.CResource.GetResource("IpsecPolicyInfo_Pass", "", ""))
                GetIpsecPassDoscardItemList.Add(oAuthItem)
                Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecPolicyInfo_Doscard", "", ""))
                GetIpsecPassDoscardItemList.Add(oAuthItem1)
    
                Return GetIpsecPassDoscardItemList
            End Function
    
            ''' <summary>
            ''' Create Ipsec PolicyAction ItemList
            ''' </summary>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Shared Function GetIpsecPolicyActionItemList() As ArrayList
                GetIpsecPolicyActionItemList = New ArrayList()
    
                ' The four policy actions each have a value equal to the word used in their
                ' resource key: Protect, Pass, Doscard, Reject.
                Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Protect", Library.CResource.GetResource("IpsecPolicy_Action_Protect", "", ""))
                GetIpsecPolicyActionItemList.Add(oAuthItem)
                Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Pass", Library.CResource.GetResource("IpsecPolicy_Action_Pass", "", ""))
                GetIpsecPolicyActionItemList.Add(oAuthItem1)
                Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Doscard", Library.CResource.GetResource("IpsecPolicy_Action_Doscard", "", ""))
                GetIpsecPolicyActionItemList.Add(oAuthItem2)
                Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Reject", Library.CResource.GetResource("IpsecPolicy_Action_Reject", "", ""))
                GetIpsecPolicyActionItemList.Add(oAuthItem3)
    
                Return GetIpsecPolicyActionItemList
            End Function
    
            ''' <summary>
            ''' Create Protocol Discrimination ItemList
            ''' </summary>
            ''' <returns></returns>
            ''' <remarks></remarks>
            Public Shared Function GetProtocolDiscrimination() As ArrayList
                GetProtocolDiscrimination = New ArrayList()
    
                ' The protocol values run from Off through the ICMP echo variants. Each resource
                ' key is the value appended to IpsecProtocolAssign_SecurityProtocol_.
                Dim oAuthItem As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Off", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem)
                Dim oAuthItem1 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Tcp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Tcp", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem1)
                Dim oAuthItem2 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Udp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Udp", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem2)
                Dim oAuthItem3 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem3)
                Dim oAuthItem4 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp6", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem4)
                Dim oAuthItem5 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp_Echo", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp_Echo", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem5)
                Dim oAuthItem6 As New DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem("Icmp6_Echo", Library.CResource.GetResource("IpsecProtocolAssign_SecurityProtocol_Icmp6_Echo", "", ""))
                GetProtocolDiscrimination.Add(oAuthItem6)
    
                Return GetProtocolDiscrimination
            End Function
        '-------------------------------------------------------------------------------
        '機能：SMTPドメイン情報チェック処理
        '-------------------------------------------------------------------------------
        Public Shared Function SmtpDomainInfoValidator(ByVal objMailReceiveSmtpDomainInfo As DataObjectV751.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo, _
                                             ByRef strErrorResource As String) As Boolean
            strErrorResource = ""

            ' Same validate, map and write-back sequence as the other checks, here for one SMTP
            ' domain entry.
            If Define.Validater.Execute(objMailReceiveSmtpDomainInfo) = False Then
                Dim pattern As String = Define.Validater.ErrorFormatPatternValue
                strErrorResource = CValidateError.ToResource(Define.Validater.ErrorStatus, pattern)
                Define.Validater.ErrorFormatPatternValue = pattern
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' Builds the IPP authentication choices offered when user authentication sync is enabled.
        ''' Which choices appear depends on FIPS mode and on the device's authentication mode and
        ''' default.
        ''' </summary>
        Public Shared Function GetIppAuthTypeItemListUserAuthSyncEnable(ByVal _DeviceData As DataObjectV751.CDevice) As ArrayList
            Dim List As New ArrayList

            ' Digest is offered only with FIPS off and an authentication mode that does not go to
            ' a server. Excluded modes are Server and MiddleServer, plus DeviceAndServer
            ' defaulting to Server and DeviceAndExtServer defaulting to ExtentionServer. Example:
            ' DeviceAndServer with default Device keeps Digest.
            If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable AndAlso _
               Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
               Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
               Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
               Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
                ' GetResource is called without a default here, so a missing key gives an empty
                ' text.
                List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
            End If

            ' RequestUserName and Basic are offered in every case, so the list is never empty.
            List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))

            ' Same authentication-mode test as for Digest, without the FIPS condition, so
            ' DigestSha2 stays available in FIPS mode. Example: DeviceAndServer defaulting to
            ' Server leaves only RequestUserName and Basic.
            If Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("Server") AndAlso _
              Not _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("MiddleServer") AndAlso _
              Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("Server")) AndAlso _
              Not (_DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") AndAlso _DeviceData.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType.Equals("ExtentionServer")) Then
                ' DigestSha2 is always last when present. When Digest is left out, the other
                ' items' positions move up by one, so a caller should select items by value rather
                ' than by index.
                List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))
            End If

            Return List
        End Function

        ''' <summary>
        ''' Builds the IPP authentication choices when sync is disabled. Here the authentication
        ''' mode is ignored and only FIPS mode removes an option.
        ''' </summary>
        Public Shared Function GetIppAuthTypeItemListUserAuthSyncDisable(ByVal _DeviceData As DataObjectV751.CDevice) As ArrayList
            Dim List As New ArrayList

            ' With FIPS on, the list is RequestUserName, Basic and DigestSha2, and each position
            ' is one lower than with FIPS off.
            If Not _DeviceData.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable Then
                List.Add(New v2.Library.Combo.CComboBoxListItem("Digest", Library.CResource.GetResource("IppAuthType_Digest")))
            End If

            List.Add(New v2.Library.Combo.CComboBoxListItem("RequestUserName", Library.CResource.GetResource("IppAuthType_RequestUserName")))
            List.Add(New v2.Library.Combo.CComboBoxListItem("Basic", Library.CResource.GetResource("IppAuthType_Basic")))
            ' DigestSha2 is offered whatever the FIPS setting.
            List.Add(New v2.Library.Combo.CComboBoxListItem("DigestSha2", Library.CResource.GetResource("IppAuthType_Digest_SHA2")))

            Return List
        End Function

    End Class
End Namespace
