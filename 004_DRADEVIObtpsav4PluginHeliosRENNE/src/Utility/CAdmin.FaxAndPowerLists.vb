' Builds the fixed option lists that the admin setting screens show in combo boxes for graphic
' outline, PDF/A, SNMPv3, mail encryption, certificate character set, HTTP version, fax line and
' dialing, ringing, and power saving. Every shared function creates a new ArrayList and fills it
' with CComboBoxListItem objects. Each item pairs a fixed code string with text looked up through
' CResource.GetResource by a resource key. The order of the Add calls is the order of the items in
' the returned list. There is no shared state, so a caller can change its list without affecting
' later calls. A few lists vary with a Boolean flag or with the fax market area reported by a
' device, and a Nothing device yields the full list.
Option Strict Off
Option Explicit On

Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>
        ''' Get GraphicOutline ListItem
        ''' </summary>
        ''' <returns>List of GraphicOutline</returns>
        ''' <remarks></remarks>
        Public Shared Function GetGraphicOutlineItemList() As ArrayList
            ' The list is rebuilt on every call, so it starts empty. The four items keep the order
            ' Off, Low, Middle, High. The code strings match the suffixes of their resource keys.
            Dim objGraphicOutlineType As New ArrayList
            objGraphicOutlineType.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("GraphicOutline_Off", "", "")))
            objGraphicOutlineType.Add(New v2.Library.Combo.CComboBoxListItem("Low", Library.CResource.GetResource("GraphicOutline_Low", "", "")))
            objGraphicOutlineType.Add(New v2.Library.Combo.CComboBoxListItem("Middle", Library.CResource.GetResource("GraphicOutline_Middle", "", "")))
            objGraphicOutlineType.Add(New v2.Library.Combo.CComboBoxListItem("High", Library.CResource.GetResource("GraphicOutline_High", "", "")))

            Return objGraphicOutlineType

        End Function

        ''' <summary>
        ''' Get Pdf_AList ListItem
        ''' </summary>
        ''' <returns>List of Pdf_AList</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPdf_AList() As ArrayList
            Dim objPdf_AList As New ArrayList
            ' In this list Off is added last, after the two PDF/A levels, while GraphicOutline
            ' puts Off first. Here the code string "Off" does not match its resource key
            ' "Pdf_A_Off", so the code and the key must be changed separately.
            objPdf_AList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf_A_1a", Library.CResource.GetResource("Pdf_A_1a", "", "")))
            objPdf_AList.Add(New v2.Library.Combo.CComboBoxListItem("Pdf_A_1b", Library.CResource.GetResource("Pdf_A_1b", "", "")))
            objPdf_AList.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Pdf_A_Off", "", "")))
            Return objPdf_AList

        End Function
        ''' <summary>
        ''' Get SnmpV3AuthType List
        ''' </summary>
        ''' <param name="IsFipsMode">Is Fips mode</param>
        ''' <returns>List of SnmpV3AuthType</returns>
        ''' <remarks></remarks>
        Public Shared Function GetV3AuthTypeItemList(ByVal IsFipsMode As Boolean) As ArrayList
            Dim objV3AuthType As New ArrayList

            ' When IsFipsMode is True, Md5 is never added and the list holds only Sha_1. When it
            ' is False, the list holds two items in the order Md5, Sha_1.
            If Not IsFipsMode Then
                objV3AuthType.Add(New v2.Library.Combo.CComboBoxListItem("Md5", Library.CResource.GetResource("SnmpV3AuthType_Md5", "", "")))
            End If
            objV3AuthType.Add(New v2.Library.Combo.CComboBoxListItem("Sha_1", Library.CResource.GetResource("SnmpV3AuthType_Sha_1", "", "")))
            Return objV3AuthType

        End Function

        ''' <summary>
        ''' Get SnmpV3Encryption ListItem
        ''' </summary>
        ''' <param name="IsFipsMode">Is Fips mode</param>
        ''' <returns>List of SnmpV3Encryption</returns>
        ''' <remarks></remarks>
        Public Shared Function GetV3EncryptionItemList(ByVal IsFipsMode As Boolean) As ArrayList
            Dim objV3Encryption As New ArrayList

            ' This follows the same flag rule as the SNMPv3 authentication list. True gives only
            ' Aes128, and False gives Des then Aes128, so the first entry depends on the flag.
            If Not IsFipsMode Then
                objV3Encryption.Add(New v2.Library.Combo.CComboBoxListItem("Des", Library.CResource.GetResource("SnmpV3Encryption_Des", "", "")))
            End If
            objV3Encryption.Add(New v2.Library.Combo.CComboBoxListItem("Aes128", Library.CResource.GetResource("SnmpV3Encryption_Aes128", "", "")))
            Return objV3Encryption
        End Function

        ''' <summary>
        ''' Get EmailEncryption ListItem
        ''' </summary>
        ''' <returns>List of EmailEncryption</returns>
        ''' <remarks></remarks>
        Public Shared Function GetEmailEncryptionItemList() As ArrayList
            Dim objEmailEncryption As New ArrayList
            ' The code strings are UserSslTsl and StartTls, while their resource keys carry the
            ' MailSendEncryption_ prefix. Renaming one does not rename the other.
            objEmailEncryption.Add(New v2.Library.Combo.CComboBoxListItem("UserSslTsl", Library.CResource.GetResource("MailSendEncryption_UserSslTsl", "", "")))
            objEmailEncryption.Add(New v2.Library.Combo.CComboBoxListItem("StartTls", Library.CResource.GetResource("MailSendEncryption_StartTls", "", "")))
            Return objEmailEncryption
        End Function

        ''' <summary>
        ''' Get CertificationCharSet ListItem
        ''' </summary>
        ''' <returns>List of CertificationCharSet</returns>
        ''' <remarks></remarks>
        Public Shared Function GetCertificationCharSetItemList() As ArrayList
            Dim objCertificationCharSet As New ArrayList
            ' There are two entries, Utf8 first, then Other. Each code string is the resource key
            ' with the CertificationCharSet_ prefix removed.
            objCertificationCharSet.Add(New v2.Library.Combo.CComboBoxListItem("Utf8", Library.CResource.GetResource("CertificationCharSet_Utf8", "", "")))
            objCertificationCharSet.Add(New v2.Library.Combo.CComboBoxListItem("Other", Library.CResource.GetResource("CertificationCharSet_Other", "", "")))

            Return objCertificationCharSet
        End Function

        ''' <summary>
        ''' Get HTTPVersionSetting ListItem
        ''' </summary>
        ''' <returns>List of HTTPVersionSetting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetHTTPVersionSettingItemList() As ArrayList
            Dim objHTTPVersionSetting As New ArrayList
            ' The code strings HttpV1 and HttpV2n1 differ in case and spelling from their
            ' upper-case resource keys, so they cannot be derived from each other.
            objHTTPVersionSetting.Add(New v2.Library.Combo.CComboBoxListItem("HttpV1", Library.CResource.GetResource("HTTP_VERSION_SETTING_V1", "", "")))
            objHTTPVersionSetting.Add(New v2.Library.Combo.CComboBoxListItem("HttpV2n1", Library.CResource.GetResource("HTTP_VERSION_SETTING_V2N1", "", "")))
            Return objHTTPVersionSetting
        End Function

        ''' <summary>
        ''' Get Line2Setting ListItem
        ''' </summary>
        ''' <returns>List of Line2Setting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetLine2SettingItemList() As ArrayList
            Dim objLine2Setting As New ArrayList
            ' There are three entries in a fixed order: TxRx, ReceiveOnly, SendOnly. The first
            ' item is the two-way setting.
            objLine2Setting.Add(New v2.Library.Combo.CComboBoxListItem("TxRx", Library.CResource.GetResource("Line2Setting_TxRx", "", "")))
            objLine2Setting.Add(New v2.Library.Combo.CComboBoxListItem("ReceiveOnly", Library.CResource.GetResource("Line2Setting_ReceiveOnly", "", "")))
            objLine2Setting.Add(New v2.Library.Combo.CComboBoxListItem("SendOnly", Library.CResource.GetResource("Line2Setting_SendOnly", "", "")))
            Return objLine2Setting
        End Function

        ''' <summary>
        ''' Get ListItem of TTI Setting.
        ''' </summary>
        ''' <param name="objDevice">Address of Device object</param>
        ''' <returns>List of ListItem for TTI Setting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetTtiInfoItemList(objDevice As DataObjectV719.CDevice) As ArrayList
            Dim objTtiInfo As New ArrayList
            ' With no device object, the market area cannot be asked for, so all three TTI options
            ' are offered, with Off first.
            If (objDevice Is Nothing) Then
                objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Tti_Off", "", "")))
                objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Inside", Library.CResource.GetResource("Tti_InSide", "", "")))
                objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Outside", Library.CResource.GetResource("Tti_OutSide", "", "")))
            Else
                ' The USA and Canada cases are deliberately empty, so for those areas no Off item
                ' is added. For example, a Canada device gets Inside and Outside (two items),
                ' while any other area gets Off, Inside and Outside (three items).
                Select Case objDevice.WhatIsMyFaxMarketArea()
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.USA
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.Canada
                    Case Else
                        objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Tti_Off", "", "")))
                End Select
                ' Inside and Outside are added after the Select for every non-Nothing device, so
                ' they are always the last two entries whatever the market area.
                objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Inside", Library.CResource.GetResource("Tti_InSide", "", "")))
                objTtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Outside", Library.CResource.GetResource("Tti_OutSide", "", "")))
            End If
            Return objTtiInfo
        End Function

        ''' <summary>
        ''' Get ListItem of Rti Setting.
        ''' </summary>
        ''' <param name="objDevice">Address of Device object</param>
        ''' <returns>List of ListItem for Rti setting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetRtiInfoItemList(objDevice As DataObjectV719.CDevice) As ArrayList
            ' objDevice is never read here, so the three RTI items Off, Inside, Outside come back
            ' the same for any device, including Nothing.
            Dim objRtiInfo As New ArrayList
            objRtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("Rti_Off", "", "")))
            objRtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Inside", Library.CResource.GetResource("Rti_InSide", "", "")))
            objRtiInfo.Add(New v2.Library.Combo.CComboBoxListItem("Outside", Library.CResource.GetResource("Rti_OutSide", "", "")))
            Return objRtiInfo
        End Function

        ''' <summary>
        ''' Get ListItem of DialType1st.
        ''' </summary>
        ''' <param name="objDevice">Address of Device object</param>
        ''' <returns>List of ListItem for DialType1st</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDialTypeItemList(objDevice As DataObjectV719.CDevice) As ArrayList
            Dim objDialType As New ArrayList
            ' With no device, all three dial types are returned in the order Pb, Pps10, Pps20.
            If (objDevice Is Nothing) Then
                objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pb", Library.CResource.GetResource("DialType_Pb", "", "")))
                objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pps20", Library.CResource.GetResource("DialType_Pps20", "", "")))
            Else
                ' Pb is added before the market-area check, so it is the first item for every
                ' device.
                objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pb", Library.CResource.GetResource("DialType_Pb", "", "")))
                Select Case objDevice.WhatIsMyFaxMarketArea()
                    ' The UnitedKingdom and Israel branch is empty, so devices in those areas get
                    ' a one-item list holding only Pb.
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.UnitedKingdom, DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.Israel
                    ' A Japan device gets both pulse options, giving Pb, Pps10, Pps20, which is
                    ' the same list as the Nothing case.
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.Japan
                        objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                        objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pps20", Library.CResource.GetResource("DialType_Pps20", "", "")))
                    ' Any other market area gets two items, Pb and Pps10. Pps20 is offered only
                    ' for Japan or when no device is given.
                    Case Else
                        objDialType.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                End Select
            End If
            Return objDialType
        End Function

        ''' <summary>
        ''' Get ListItem of ReceiveType.
        ''' </summary>
        ''' <returns>List of ListItem for ReceiveType</returns>
        ''' <remarks></remarks>
        Public Shared Function GetReceiveTypeItemList() As ArrayList
            Dim objReceiveType As New ArrayList
            ' There are two receive modes, Auto then Manual. The code strings equal the resource
            ' key suffixes.
            objReceiveType.Add(New v2.Library.Combo.CComboBoxListItem("Auto", Library.CResource.GetResource("ReceiveType_Auto", "", "")))
            objReceiveType.Add(New v2.Library.Combo.CComboBoxListItem("Manual", Library.CResource.GetResource("ReceiveType_Manual", "", "")))
            Return objReceiveType
        End Function

        ''' <summary>
        ''' Get ListItem of RingPattern.
        ''' </summary>
        ''' <returns>List of ListItem for RingPattern</returns>
        ''' <remarks></remarks>
        Public Shared Function GetRingPatternItemList() As ArrayList
            Dim objRingPattern As New ArrayList
            ' Normal, Single and Double come first. The Triple and DA variants follow, for nine
            ' ring patterns in all.
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("Normal", Library.CResource.GetResource("RingPattern_Normal", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("Single", Library.CResource.GetResource("RingPattern_Single", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("Double", Library.CResource.GetResource("RingPattern_Double", "", "")))

            ' The codes Triple2 and DA1 to DA4 are matched to resource keys that carry the same
            ' suffix.
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("Triple", Library.CResource.GetResource("RingPattern_Triple", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("Triple2", Library.CResource.GetResource("RingPattern_Triple2", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("DA1", Library.CResource.GetResource("RingPattern_DA1", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("DA2", Library.CResource.GetResource("RingPattern_DA2", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("DA3", Library.CResource.GetResource("RingPattern_DA3", "", "")))
            objRingPattern.Add(New v2.Library.Combo.CComboBoxListItem("DA4", Library.CResource.GetResource("RingPattern_DA4", "", "")))

            Return objRingPattern
        End Function

        ''' <summary>
        ''' The code strings are whole seconds written as text, and the resource keys end in the
        ''' same number plus "sec". There are thirteen values in ascending order: steps of 5 from 5
        ''' to 30, then steps of 30 from 60 to 240. A caller that parses the code as an integer gets
        ''' the number of seconds.
        ''' </summary>
        Public Shared Function GetCallTimeItemList() As ArrayList
            Dim objCallTime As New ArrayList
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
        ''' Get ListItem of DialType2nd.
        ''' </summary>
        ''' <param name="objDevice">Address of Device object</param>
        ''' <returns>List of ListItem for DialType2nd</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDialType2ndItemList(objDevice As DataObjectV719.CDevice) As ArrayList
            ' This repeats the area rules of GetDialTypeItemList with the same resource keys. A
            ' change to which dial types an area allows must be made in both functions, or the
            ' first and second dial type lists will differ.
            Dim objDialType2nd As New ArrayList
            If (objDevice Is Nothing) Then
                objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pb", Library.CResource.GetResource("DialType_Pb", "", "")))
                objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pps20", Library.CResource.GetResource("DialType_Pps20", "", "")))
            Else
                ' Pb is added unconditionally ahead of the Select, so it stays first for every
                ' non-Nothing device.
                objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pb", Library.CResource.GetResource("DialType_Pb", "", "")))
                Select Case objDevice.WhatIsMyFaxMarketArea()
                    ' UnitedKingdom and Israel add nothing further, which leaves Pb as the only
                    ' second dial type for those areas.
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.UnitedKingdom, DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.Israel
                    Case DataObjectV719.Device.Common.CEnumDefine.FaxMarketAreaType.Japan
                        objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                        objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pps20", Library.CResource.GetResource("DialType_Pps20", "", "")))
                    ' Areas other than UnitedKingdom, Israel and Japan get Pb and Pps10. Only
                    ' Japan adds Pps20 as well.
                    Case Else
                        objDialType2nd.Add(New v2.Library.Combo.CComboBoxListItem("Pps10", Library.CResource.GetResource("DialType_Pps10", "", "")))
                End Select
            End If
            Return objDialType2nd
        End Function

        ''' <summary>
        ''' Get ListItem of PowerSaveKey.
        ''' </summary>
        ''' <returns>List of ListItem for PowerSaveKey</returns>
        ''' <remarks></remarks>
        Public Shared Function GetPowerSaveKeyItemList() As ArrayList
            Dim objPowerSaveKey As New ArrayList
            ' There are two entries, LowPower then SleepMode. Their resource keys use the
            ' SavePowerKey_ prefix, not PowerSaveKey.
            objPowerSaveKey.Add(New v2.Library.Combo.CComboBoxListItem("LowPower", Library.CResource.GetResource("SavePowerKey_LowPower", "", "")))
            objPowerSaveKey.Add(New v2.Library.Combo.CComboBoxListItem("SleepMode", Library.CResource.GetResource("SavePowerKey_SleepMode", "", "")))
            Return objPowerSaveKey
        End Function

        ''' <summary>
        ''' Get ListItem of Deep Sleep.
        ''' </summary>
        ''' <returns>List of ListItem for Deep Sleep Setting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDeepSleepItemList() As ArrayList
            Dim objDeepSleep As New ArrayList
            ' The code strings High, Normal and Off are mapped to resource keys that describe
            ' inhibition levels. Off is paired with DeepSleep_DoesNotInhibit, so the code and key
            ' names do not line up.
            objDeepSleep.Add(New v2.Library.Combo.CComboBoxListItem("High", Library.CResource.GetResource("DeepSleep_InhibitHigh", "", "")))
            objDeepSleep.Add(New v2.Library.Combo.CComboBoxListItem("Normal", Library.CResource.GetResource("DeepSleep_InhibitNormal", "", "")))
            objDeepSleep.Add(New v2.Library.Combo.CComboBoxListItem("Off", Library.CResource.GetResource("DeepSleep_DoesNotInhibit", "", "")))
            Return objDeepSleep
        End Function

        ''' <summary>
        ''' Get ListItem of Off Power Mode.
        ''' </summary>
        ''' <returns>List of ListItem for Off Power Mode Setting</returns>
        ''' <remarks></remarks>
        Public Shared Function GetOffPowerModeItemList() As ArrayList
            Dim objOffPowerMode As New ArrayList

            'Bug 37128: Support single selection for new items in HDTune CDH Screens
            '  - PowerOff -> ErPAutoPowerOff
            '  - DeepSleep -> Sleep

            objOffPowerMode.Add(New v2.Library.Combo.CComboBoxListItem(DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer.OffPowerModeEnum.ErPAutoPowerOff.ToString, Library.CResource.GetResource("OffPowerMode_ErPAutoPowerOff", "", "")))
            ' Sleep is added second, so the list always holds exactly two items, with
            ' ErPAutoPowerOff first.
            objOffPowerMode.Add(New v2.Library.Combo.CComboBoxListItem(DataObjectV719.Device.AdminSetting.Permanent.CWeeklyTimer.OffPowerModeEnum.Sleep.ToString, Library.CResource.GetResource("OffPowerMode_Sleep", "", "")))
            Return objOffPowerMode
        End Function

    End Class
End Namespace
