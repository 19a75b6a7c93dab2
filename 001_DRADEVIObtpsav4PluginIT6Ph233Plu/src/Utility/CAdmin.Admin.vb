' Counterpart of plugin 004's Utility.CAdmin, on V751: the choice lists of the fax, multi-line
' fax, SMTP send and sleep settings (Common.Process.CFaxSetting, CMultiLineSetting2, CEmailSmtpSetting,
' CSleepSetting). The V751 fax areas name no USA, Canada or Israel, so the choices that 004 limits for
' those areas are offered as for every other area here.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>時間項目用ComboBoxの選択肢作成 (0 to 23)</summary>
        Public Shared Function GetHourLevelItemList() As ArrayList
            ' Builds 24 items, "0" to "23", whose value and shown text are the same decimal string
            ' with no zero padding, so hour 7 is held and shown as "7", not "07".
            Dim itemList As New ArrayList()
            For cnt As Integer = 0 To 23
                itemList.Add(New CComboBoxListItem(Convert.ToString(cnt), Convert.ToString(cnt)))
            Next
            Return itemList
        End Function

        ''' <summary>時間（分）項目用ComboBoxの選択肢作成 (0 to 59)</summary>
        Public Shared Function GetMinuteLevelItemList() As ArrayList
            ' Same shape as GetHourLevelItemList over 0 to 59: 60 items with identical value and
            ' text, for example minute 5 is "5".
            Dim itemList As New ArrayList()
            For cnt As Integer = 0 To 59
                itemList.Add(New CComboBoxListItem(Convert.ToString(cnt), Convert.ToString(cnt)))
            Next
            Return itemList
        End Function

        ''' <summary>フォントハイト種別のComboBox選択肢作成</summary>
        Public Shared Function GetTTIFontHeightTypeItemList() As ArrayList
            ' Two items in a fixed order, Normal then Half. The value codes are literal strings,
            ' and only the shown text goes through CResource, with the English word as the third
            ' argument.
            Return New ArrayList() From { _
                New CComboBoxListItem("Normal", CResource.GetResource("FontHeight_Normal", String.Empty, "Normal")), _
                New CComboBoxListItem("Half", CResource.GetResource("FontHeight_Half", String.Empty, "Half"))}
        End Function

        ''' <summary>
        ''' On comes first, then Off. Each value is the fixed code, and the text is looked up under
        ''' a FaxSendCircuit_ key.
        ''' </summary>
        Public Shared Function GetFaxSendCircuitItemList() As ArrayList
            Dim alSendCircuitItemList As New ArrayList
            alSendCircuitItemList.Add(New CComboBoxListItem("On", CResource.GetResource("FaxSendCircuit_On", "", "On")))
            alSendCircuitItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("FaxSendCircuit_Off", "", "Off")))
            Return alSendCircuitItemList
        End Function

        ''' <summary>The registered senders ("Index:Name"); a single empty item "0" when none is registered.</summary>
        Public Shared Function GetFaxIdNameItemList(ByVal FaxSenderInfoList As CFaxSenderInfoList) As ArrayList
            ' Senders are taken in the order the list enumerates them. Those whose IsEntry is
            ' False are skipped, so the indexes in the result can have gaps.
            Dim alSenderInfoList As New ArrayList
            For Each objFaxSenderInfo As CFaxSenderInfo In FaxSenderInfoList
                If objFaxSenderInfo.IsEntry = True Then
                    ' The value is the sender's Index, and the text joins Index and Name with a
                    ' colon; for example, Index 3 with Name "Sales" shows "3:Sales".
                    alSenderInfoList.Add(New CComboBoxListItem(objFaxSenderInfo.Index, String.Format("{0}:{1}", objFaxSenderInfo.Index, objFaxSenderInfo.Name)))
                End If
            Next
            ' With no registered sender at all, the result still holds one item with value "0" and
            ' empty text, so callers never receive an empty list from here.
            If alSenderInfoList.Count = 0 Then
                alSenderInfoList.Add(New CComboBoxListItem("0", ""))
            End If
            Return alSenderInfoList
        End Function

        ''' <summary>
        ''' The two codes UserSslTsl and StartTls differ from their default texts "SSL/TLS" and
        ''' "STARTTLS", so a selection must be compared against the code, not the shown text.
        ''' </summary>
        Public Shared Function GetEmailEncryptionItemList() As ArrayList
            Dim objEmailEncryption As New ArrayList
            objEmailEncryption.Add(New CComboBoxListItem("UserSslTsl", CResource.GetResource("MailSendEncryption_UserSslTsl", "", "SSL/TLS")))
            objEmailEncryption.Add(New CComboBoxListItem("StartTls", CResource.GetResource("MailSendEncryption_StartTls", "", "STARTTLS")))
            Return objEmailEncryption
        End Function

        ''' <summary>
        ''' Three codes in the order TxRx, ReceiveOnly, SendOnly. Each code differs from its
        ''' resource key only by the Line2Setting_ prefix.
        ''' </summary>
        Public Shared Function GetLine2SettingItemList() As ArrayList
            Dim objLine2Setting As New ArrayList
            objLine2Setting.Add(New CComboBoxListItem("TxRx", CResource.GetResource("Line2Setting_TxRx", "", "Send/Receive")))
            objLine2Setting.Add(New CComboBoxListItem("ReceiveOnly", CResource.GetResource("Line2Setting_ReceiveOnly", "", "Receive only")))
            objLine2Setting.Add(New CComboBoxListItem("SendOnly", CResource.GetResource("Line2Setting_SendOnly", "", "Send only")))
            Return objLine2Setting
        End Function

        ''' <summary>TTI: Off, Inside, Outside (every V751 fax area offers Off).</summary>
        Public Shared Function GetTtiInfoItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList
            ' The codes are Inside and Outside, while their resource keys are spelt Tti_InSide and
            ' Tti_OutSide with a capital S, so a renamed code needs its key checked separately.
            Dim objTtiInfo As New ArrayList
            objTtiInfo.Add(New CComboBoxListItem("Off", CResource.GetResource("Tti_Off", "", "Off")))
            objTtiInfo.Add(New CComboBoxListItem("Inside", CResource.GetResource("Tti_InSide", "", "Inside")))
            objTtiInfo.Add(New CComboBoxListItem("Outside", CResource.GetResource("Tti_OutSide", "", "Outside")))
            Return objTtiInfo
        End Function

        ''' <summary>
        ''' Same three codes and order as GetTtiInfoItemList, with the text taken from the Rti_ keys
        ''' instead.
        ''' </summary>
        Public Shared Function GetRtiInfoItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList
            Dim objRtiInfo As New ArrayList
            objRtiInfo.Add(New CComboBoxListItem("Off", CResource.GetResource("Rti_Off", "", "Off")))
            objRtiInfo.Add(New CComboBoxListItem("Inside", CResource.GetResource("Rti_InSide", "", "Inside")))
            objRtiInfo.Add(New CComboBoxListItem("Outside", CResource.GetResource("Rti_OutSide", "", "Outside")))
            Return objRtiInfo
        End Function

        ''' <summary>Pb first; pulse dialling: none in the UK, Pps10 and Pps20 in Japan, Pps10 elsewhere; all three without a device.</summary>
        Public Shared Function GetDialTypeItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList
            ' Pb is added before any branch, so it is the first item in every result, with or
            ' without a device.
            Dim objDialType As New ArrayList
            objDialType.Add(New CComboBoxListItem("Pb", CResource.GetResource("DialType_Pb", "", "Tone")))
            ' Without a device no area can be read, so all three dial types are returned at once;
            ' this early return also keeps WhatIsMyFaxMarketArea from being called on Nothing.
            If objDevice Is Nothing Then
                objDialType.Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "Pulse 10pps")))
                objDialType.Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "Pulse 20pps")))
                Return objDialType
            End If
            ' Example: a Japan device gives Pb, Pps10, Pps20; a UK device gives only Pb; a device
            ' in any other area gives Pb and Pps10.
            Select Case objDevice.WhatIsMyFaxMarketArea()
                ' The empty UK case is what leaves the UK with tone dialling only. Removing it
                ' would send the UK into Case Else and add Pps10.
                Case DataObjectV751.Device.Common.CEnumDefine.FaxMarketAreaType.UK
                Case DataObjectV751.Device.Common.CEnumDefine.FaxMarketAreaType.Japan
                    objDialType.Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "Pulse 10pps")))
                    objDialType.Add(New CComboBoxListItem("Pps20", CResource.GetResource("DialType_Pps20", "", "Pulse 20pps")))
                Case Else
                    objDialType.Add(New CComboBoxListItem("Pps10", CResource.GetResource("DialType_Pps10", "", "Pulse 10pps")))
            End Select
            Return objDialType
        End Function

        ''' <summary>The second line's dial types, by the same rules as GetDialTypeItemList.</summary>
        Public Shared Function GetDialType2ndItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList
            ' Delegates, so any change to the area rules in GetDialTypeItemList changes the second
            ' line's list too, including the three-item result for Nothing.
            Return GetDialTypeItemList(objDevice)
        End Function

        ''' <summary>
        ''' Auto comes first, then Manual, each code matching its ReceiveType_ key suffix.
        ''' </summary>
        Public Shared Function GetReceiveTypeItemList() As ArrayList
            Dim objReceiveType As New ArrayList
            objReceiveType.Add(New CComboBoxListItem("Auto", CResource.GetResource("ReceiveType_Auto", "", "Auto")))
            objReceiveType.Add(New CComboBoxListItem("Manual", CResource.GetResource("ReceiveType_Manual", "", "Manual")))
            Return objReceiveType
        End Function

        Public Shared Function GetRingPatternItemList() As ArrayList
            Dim objRingPattern As New ArrayList
            ' Each pattern string serves as the value, as the suffix of the resource key and as
            ' the third argument. For example, "DA2" looks up RingPattern_DA2, giving nine items
            ' in this fixed order.
            For Each strPattern As String In New String() {"Normal", "Single", "Double", "Triple", "Triple2", "DA1", "DA2", "DA3", "DA4"}
                objRingPattern.Add(New CComboBoxListItem(strPattern, CResource.GetResource("RingPattern_" & strPattern, "", strPattern)))
            Next
            Return objRingPattern
        End Function

        ''' <summary>
        ''' LowPower first, then SleepMode; the resource keys use the prefix SavePowerKey_ rather
        ''' than the PowerSaveKey of the method name.
        ''' </summary>
        Public Shared Function GetPowerSaveKeyItemList() As ArrayList
            Dim objPowerSaveKey As New ArrayList
            objPowerSaveKey.Add(New CComboBoxListItem("LowPower", CResource.GetResource("SavePowerKey_LowPower", "", "Low power")))
            objPowerSaveKey.Add(New CComboBoxListItem("SleepMode", CResource.GetResource("SavePowerKey_SleepMode", "", "Sleep mode")))
            Return objPowerSaveKey
        End Function

        ''' <summary>
        ''' The codes High, Normal and Off differ from the key suffixes InhibitHigh, InhibitNormal
        ''' and DoesNotInhibit, so adding or renaming an item needs both names kept in step.
        ''' </summary>
        Public Shared Function GetDeepSleepItemList() As ArrayList
            Dim objDeepSleep As New ArrayList
            objDeepSleep.Add(New CComboBoxListItem("High", CResource.GetResource("DeepSleep_InhibitHigh", "", "Inhibit (high)")))
            objDeepSleep.Add(New CComboBoxListItem("Normal", CResource.GetResource("DeepSleep_InhibitNormal", "", "Inhibit (normal)")))
            objDeepSleep.Add(New CComboBoxListItem("Off", CResource.GetResource("DeepSleep_DoesNotInhibit", "", "Do not inhibit")))
            Return objDeepSleep
        End Function

        ''' <summary>
        ''' Ten items from 30 to 300 seconds in 30-second steps. For 90 the value is "90", the key
        ''' is "Mode_90sec" and the third argument is "90 sec".
        ''' </summary>
        Public Shared Function GetMailSendTimeOutItemList() As ArrayList
            Dim List As New ArrayList
            For intSecond As Integer = 30 To 300 Step 30
                List.Add(New CComboBoxListItem(Convert.ToString(intSecond), CResource.GetResource("Mode_" & intSecond & "sec", "", intSecond & " sec")))
            Next
            Return List
        End Function

        ''' <summary>Without a hard disk the two download-URL choices are left out.</summary>
        Public Shared Function GetSMTPServerLoadReductionSettingList(ByVal _HDDInstalled As Boolean) As ArrayList
            ' ServerSendAfterBinaryDivision and ServerCapacityLimitSendStop always come first and
            ' ServerLoadReductionUseNone always last. The result has 5 items when _HDDInstalled is
            ' True and 3 when it is False.
            Dim List As New ArrayList
            List.Add(New CComboBoxListItem("ServerSendAfterBinaryDivision", CResource.GetResource("SMTPServerLoadReductionSetting_ServerSendAfterBinaryDivision", "", "Send after binary division")))
            List.Add(New CComboBoxListItem("ServerCapacityLimitSendStop", CResource.GetResource("SMTPServerLoadReductionSetting_ServerCapacityLimitSendStop", "", "Stop sending over the limit")))
            ' The two URL codes sit between the fixed items, so with a hard disk they appear third
            ' and fourth rather than at the end.
            If _HDDInstalled Then
                List.Add(New CComboBoxListItem("ServerCapacityLimitDownURL", CResource.GetResource("SMTPServerLoadReductionSetting_ServerCapacityLimitDownURL", "", "Download URL over the limit")))
                List.Add(New CComboBoxListItem("ServerAlwaysSendDownURL", CResource.GetResource("SMTPServerLoadReductionSetting_ServerAlwaysSendDownURL", "", "Always send a download URL")))
            End If
            List.Add(New CComboBoxListItem("ServerLoadReductionUseNone", CResource.GetResource("SMTPServerLoadReductionSetting_ServerLoadReductionUseNone", "", "Do not reduce")))
            Return List
        End Function

        ''' <summary>The SMTP authentication types UCtlAdminSmtpAuthSetting handles (Off, POP before SMTP, SMTP AUTH, both, OAuth 2.0).</summary>
        Public Shared Function GetMailSendAuthTypeItemList() As ArrayList
            ' Five codes in this order: Off, PopBeforeSmtp, SmtpAuthentication, Both, Oauth. Each
            ' code matches the suffix of its SendMode_ key.
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("Off", CResource.GetResource("SendMode_Off", "", "Off")))
            list.Add(New CComboBoxListItem("PopBeforeSmtp", CResource.GetResource("SendMode_PopBeforeSmtp", "", "POP before SMTP")))
            list.Add(New CComboBoxListItem("SmtpAuthentication", CResource.GetResource("SendMode_SmtpAuthentication", "", "SMTP authentication")))
            list.Add(New CComboBoxListItem("Both", CResource.GetResource("SendMode_Both", "", "Both")))
            list.Add(New CComboBoxListItem("Oauth", CResource.GetResource("SendMode_Oauth", "", "OAuth 2.0")))
            Return list
        End Function

        ''' <summary>
        ''' On comes first, then Off, under UseUserAuthentication_ keys.
        ''' </summary>
        Public Shared Function GetMailSendAuthUseUserAuthenticationItemList() As ArrayList
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("On", CResource.GetResource("UseUserAuthentication_On", "", "On")))
            list.Add(New CComboBoxListItem("Off", CResource.GetResource("UseUserAuthentication_Off", "", "Off")))
            Return list
        End Function

        ''' <summary>
        ''' Sender comes first, then MailFromAddress, each code matching its MailFromSettingType_
        ''' key suffix.
        ''' </summary>
        Public Shared Function GetMailFromSettingTypeItemList() As ArrayList
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("Sender", CResource.GetResource("MailFromSettingType_Sender", "", "Sender")))
            list.Add(New CComboBoxListItem("MailFromAddress", CResource.GetResource("MailFromSettingType_MailFromAddress", "", "Mail from address")))
            Return list
        End Function

        ''' <summary>
        ''' Who may change the From address. The user's own address takes priority only where users
        ''' log in: without authentication (AuthType None) that choice is not offered, as
        ''' UCtlAdminSmtpAuthSetting.SetData shows it as AllowUserToChange then.
        ''' </summary>
        Public Shared Function GetFromAddressChangeItemList(ByVal objDevice As DataObjectV751.CDevice) As ArrayList
            ' FixedAdminAddress is always first, and AllowUserToChange and Specify always follow.
            ' The result has 4 items, or 3 when UserAddressPriority is left out.
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("FixedAdminAddress", CResource.GetResource("FromAddressChange_FixedAdminAddress", "", "Fixed administrator address")))
            ' OrElse stops before the device chain is read when objDevice is Nothing, so a missing
            ' device gets all four items. With a device, only an AuthType equal to "None" drops
            ' the second item.
            If objDevice Is Nothing OrElse objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
                list.Add(New CComboBoxListItem("UserAddressPriority", CResource.GetResource("FromAddressChange_UserAddressPriority", "", "User address first")))
            End If
            list.Add(New CComboBoxListItem("AllowUserToChange", CResource.GetResource("FromAddressChange_AllowUserToChange", "", "Allow user to change")))
            list.Add(New CComboBoxListItem("Specify", CResource.GetResource("FromAddressChange_Specify", "", "Specify")))
            Return list
        End Function

        ''' <summary>OAuth 2.0 providers; only Microsoft takes a client ID, URLs and scope (UCtlAdminSmtpAuthSetting).</summary>
        Public Shared Function GetOAuthProviderTypeItemList() As ArrayList
            ' Two provider codes, each used unchanged as the key suffix and as the third argument.
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("Google", CResource.GetResource("OAuthProviderType_Google", "", "Google")))
            list.Add(New CComboBoxListItem("Microsoft", CResource.GetResource("OAuthProviderType_Microsoft", "", "Microsoft")))
            Return list
        End Function

        ''' <summary>
        ''' On comes first, then Off, under EnableTokenAutoDelete_ keys.
        ''' </summary>
        Public Shared Function GetEnableTokenAutoDeleteItemList() As ArrayList
            Dim list As New ArrayList
            list.Add(New CComboBoxListItem("On", CResource.GetResource("EnableTokenAutoDelete_On", "", "On")))
            list.Add(New CComboBoxListItem("Off", CResource.GetResource("EnableTokenAutoDelete_Off", "", "Off")))
            Return list
        End Function

    End Class
End Namespace
