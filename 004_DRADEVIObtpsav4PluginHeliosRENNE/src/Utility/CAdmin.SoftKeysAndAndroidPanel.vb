' Builds the option lists for the admin-setting combo boxes. Each function returns a new ArrayList
' of CComboBoxListItem pairs: a stored value, plus display text that is usually looked up from
' CResource by key. Some lists are fixed. Others filter on the device data reached through
' CDevice, such as the installed hard disk, fax support, ubiquitous print settings, authentication
' mode, and the panel's top-menu and OpenAPI app-group lists. The functions share no state, so
' they can be called in any order and each caller owns the list it receives. Four Boolean helpers
' read device data to report whether voice guidance or OpenAPI application entries are available.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.CFacsimile
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Login
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports System.DirectoryServices.Protocols
Imports PSLibrary = DRADEVIO.bt.psa.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.System
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.SwitchPanel
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace Utility
    Partial Public Class CAdmin

        ''' <summary>
        ''' Returns the soft key choices in a fixed order. Copy, FaxScan, Menu, TenKey, Interrupt,
        ''' Preview and DoNotUse are always present, and the rest depend on the flags and the
        ''' device. For example, with IsSlid True, IsWebBrowser and IsOpenapiAppli False, no fax and
        ''' no hard disk, the list is Copy, FaxScan, Menu, TenKey, Interrupt, Preview, DoNotUse,
        ''' plus UbiquitousPrint only if its device checks pass.
        ''' </summary>
        Public Shared Function GetSoftKeyItemList(ByVal IsWebBrowser As Boolean, ByVal IsVoice As Boolean, ByVal IsOpenapiAppli As Boolean, ByVal StrOpenAppName As String, ByVal IsSlid As Boolean, ByVal objDevice As CDevice) As ArrayList
            Dim alSoftKeyItemList As New ArrayList

            alSoftKeyItemList.Add(New CComboBoxListItem("Copy", CResource.GetResource("SoftKey_Copy", "", "")))
            alSoftKeyItemList.Add(New CComboBoxListItem("FaxScan", CResource.GetResource("SoftKey_FaxScan", "", "")))

            ' Fax depends on the device's fax function, while Box below depends on the hard disk's
            ' Installed text matching "True" in any letter case.
            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True Then
                alSoftKeyItemList.Add(New CComboBoxListItem("Fax", CResource.GetResource("SoftKey_Fax", "", "")))
            End If

            ' Installed is a string, not a Boolean, so ToUpper is called on it directly; a Nothing
            ' value there raises NullReferenceException rather than hiding the key.
            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
                alSoftKeyItemList.Add(New CComboBoxListItem("Box", CResource.GetResource("SoftKey_Box", "", "")))
            End If

            If IsWebBrowser = True Then
                alSoftKeyItemList.Add(New CComboBoxListItem("Browser", CResource.GetResource("SoftKey_Browser", "", "")))
            End If

            alSoftKeyItemList.Add(New CComboBoxListItem("Menu", CResource.GetResource("SoftKey_Menu", "", "")))

            ' The stored value is "OpenApiApplication" in both branches, so a saved selection is
            ' unaffected by which label is shown. Only the label switches from the resource text
            ' to the caller's application name when one is given.
            If IsOpenapiAppli = True Then
                If String.IsNullOrEmpty(StrOpenAppName) = True Then
                    alSoftKeyItemList.Add(New CComboBoxListItem("OpenApiApplication", CResource.GetResource("SoftKey_OpenApiApplication", "", "")))
                Else
                    alSoftKeyItemList.Add(New CComboBoxListItem("OpenApiApplication", StrOpenAppName))
                End If
            End If

            alSoftKeyItemList.Add(New CComboBoxListItem("TenKey", CResource.GetResource("SoftKey_TenKey", "", "")))

            ' A True IsSlid hides EnlargeDisplay and Help here, and also VoiceGuidance further
            ' down.
            If IsSlid = False Then
                alSoftKeyItemList.Add(New CComboBoxListItem("EnlargeDisplay", CResource.GetResource("SoftKey_EnlargeDisplay", "", "")))
                alSoftKeyItemList.Add(New CComboBoxListItem("Help", CResource.GetResource("SoftKey_Help", "", "")))
            End If

            ' OpenapiAppliAndIws is gated by the same IsOpenapiAppli flag as the
            ' OpenApiApplication key above, but it is added after TenKey and Help, so the two
            ' OpenAPI entries are not adjacent in the list.
            If IsOpenapiAppli = True Then
                alSoftKeyItemList.Add(New CComboBoxListItem("OpenapiAppliAndIws", CResource.GetResource("SoftKey_OpenapiAppliAndIws", "", "")))
            End If
            ' VoiceGuidance needs all three: IsSlid False, IsVoice True, and the hard disk's
            ' Installed text equal to "True" in any case.
            If IsSlid = False Then
                If IsVoice = True Then
                    If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.Installed.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
                        alSoftKeyItemList.Add(New CComboBoxListItem("VoiceGuidance", CResource.GetResource("SoftKey_VoiceGuidance", "", "")))
                    End If
                End If
            End If

            ' UbiquitousPrint is offered only when at least one of the client or storage functions
            ' is enabled, the security level is not high, AuthType is any string other than
            ' "None", and the device supports the ubiquitous client option. For example, client
            ' enabled, storage disabled, normal security and a non-"None" auth mode on a
            ' supporting device adds it. The non-short-circuit Or reads both IsEnable properties
            ' every time.
            If (objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.ClientFuncSetting.IsEnable Or
                objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.UbiquitousPrintSetting.StorageFuncSetting.IsEnable) AndAlso
        Not objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh() AndAlso
        Not (objDevice.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "None") AndAlso
        objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsSupportUbiquitousClient Then

                alSoftKeyItemList.Add(New CComboBoxListItem("UbiquitousPrint", CResource.GetResource("SoftKey_UbiquitousPrint", "", "")))
            End If

            ' These three closing keys are appended unconditionally, so DoNotUse is always the
            ' last item.
            alSoftKeyItemList.Add(New CComboBoxListItem("Interrupt", CResource.GetResource("SoftKey_Interrupt", "", "")))
            alSoftKeyItemList.Add(New CComboBoxListItem("Preview", CResource.GetResource("SoftKey_Preview", "", "")))
            alSoftKeyItemList.Add(New CComboBoxListItem("DoNotUse", CResource.GetResource("SoftKey_DoNotUse", "", "")))

            Return alSoftKeyItemList
        End Function

        ''' <summary>
        ''' Returns True only when the voice guidance function bit and the voice data extension flag
        ''' are both set. The admin setting is a separate argument rather than being read from
        ''' objDeviceInfo, and the non-short-circuit And evaluates both properties. The body matches
        ''' IsSoftKey_VoiceGuidance.
        ''' </summary>
        Public Shared Function IsApplicationKey_VoiceGuidance(ByVal objDeviceAdminSetting As CDeviceAdminSetting, ByVal objDeviceInfo As CDevice) As Boolean

            If objDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsVoiceGuidance And objDeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsVoiceData Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' True as soon as the panel holds at least one OpenAPI application entry; an empty list
        ''' gives False. The body matches IsSoftKey_OpenApiAppli.
        ''' </summary>
        Public Shared Function IsApplicationKey_OpenApiAppli(ByVal objDeviceInfo As CDevice) As Boolean

            If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' Uses the same two-flag test as IsApplicationKey_VoiceGuidance: both the function bit and
        ''' the voice data flag must be True.
        ''' </summary>
        Public Shared Function IsSoftKey_VoiceGuidance(ByVal objDeviceAdminSetting As CDeviceAdminSetting, ByVal objDeviceInfo As CDevice) As Boolean

            If objDeviceInfo.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsVoiceGuidance And objDeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsVoiceData Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' Uses the same entry-count test as IsApplicationKey_OpenApiAppli, with a zero count
        ''' giving False.
        ''' </summary>
        Public Shared Function IsSoftKey_OpenApiAppli(ByVal objDeviceInfo As CDevice) As Boolean

            If objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
                Return True
            End If

            Return False
        End Function

        ''' <summary>
        ''' The three display methods are returned in the order Speed, Standard, Quality. The
        ''' English keys are the stored values, and only the labels come from resources.
        ''' </summary>
        Public Shared Function GetAndroidPanelDisplayMethodItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("Speed", CResource.GetResource("DisplayMethod_Speed", "", "")))
            alItemList.Add(New CComboBoxListItem("Standard", CResource.GetResource("DisplayMethod_Standard", "", "")))
            alItemList.Add(New CComboBoxListItem("Quality", CResource.GetResource("DisplayMethod_Quality", "", "")))
            Return alItemList
        End Function

        ''' <summary>
        ''' In this and the following On/Off lists, the stored value is always "On" or "Off" while
        ''' the label comes from a list-specific resource. Here "On" is labelled with the Allow text
        ''' and "Off" with the Disallow text.
        ''' </summary>
        Public Shared Function GetAndroidPanelAllowConnectionItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("AllowConnection_Allow", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("AllowConnection_Disallow", "", "")))
            Return alItemList
        End Function

        ''' <summary>
        ''' "On" and "Off" are stored under the Allow and Disallow labels of the continued-operation
        ''' check display resources.
        ''' </summary>
        Public Shared Function GetAndroidPanelContinuedOperationCheckDisplayItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("ContinuedOperationCheckDisplay_Allow", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("ContinuedOperationCheckDisplay_Disallow", "", "")))
            Return alItemList
        End Function

        Public Shared Function GetAndroidPanelRemoteKeyboardItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("RemoteKeyboard_On", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("RemoteKeyboard_Off", "", "")))
            Return alItemList
        End Function

        Public Shared Function GetAndroidPanelConnectConfirmationScreenItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("ConnectConfirmationScreen_On", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("ConnectConfirmationScreen_Off", "", "")))
            Return alItemList
        End Function

        Public Shared Function GetAndroidPanelAddressBookCollaborationItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("AddressBookCollaboration_On", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("AddressBookCollaboration_Off", "", "")))
            Return alItemList
        End Function

        Public Shared Function GetAndroidPanelScanToAndroidItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("On", CResource.GetResource("ScanToAndroid_On", "", "")))
            alItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("ScanToAndroid_Off", "", "")))
            Return alItemList
        End Function

        ''' <summary>
        ''' The three boot modes use the same string for the stored value and for the suffix of the
        ''' resource key.
        ''' </summary>
        Public Shared Function GetAndroidPanelPreferredBootModeItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("RemoteAccessMode", CResource.GetResource("PreferredBootMode_RemoteAccessMode", "", "")))
            alItemList.Add(New CComboBoxListItem("RemoteKeyboardOperationMode", CResource.GetResource("PreferredBootMode_RemoteKeyboardOperationMode", "", "")))
            alItemList.Add(New CComboBoxListItem("AddressBookLinkedMode", CResource.GetResource("PreferredBootMode_AddressBookLinkedMode", "", "")))
            Return alItemList
        End Function

        ''' <summary>
        ''' Four link restriction choices. The address-book list below uses the identical values and
        ''' Link_ resource keys, so the keyboard and address-book combos always show the same
        ''' labels.
        ''' </summary>
        Public Shared Function GetAndroidPanelKeyboardLinkNfcRestrictionItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("AllowAll", CResource.GetResource("Link_AllowAll", "", "")))
            alItemList.Add(New CComboBoxListItem("OnlyNfc", CResource.GetResource("Link_OnlyNfc", "", "")))
            alItemList.Add(New CComboBoxListItem("OnlyBluetoothLE", CResource.GetResource("Link_OnlyBluetoothLE", "", "")))
            alItemList.Add(New CComboBoxListItem("AllowBoth", CResource.GetResource("Link_AllowBoth", "", "")))
            Return alItemList
        End Function

        Public Shared Function GetAndroidPanelAddressLinkNfcRestrictionItemList() As ArrayList
            Dim alItemList As New ArrayList
            alItemList.Add(New CComboBoxListItem("AllowAll", CResource.GetResource("Link_AllowAll", "", "")))
            alItemList.Add(New CComboBoxListItem("OnlyNfc", CResource.GetResource("Link_OnlyNfc", "", "")))
            alItemList.Add(New CComboBoxListItem("OnlyBluetoothLE", CResource.GetResource("Link_OnlyBluetoothLE", "", "")))
            alItemList.Add(New CComboBoxListItem("AllowBoth", CResource.GetResource("Link_AllowBoth", "", "")))
            Return alItemList
        End Function


        ''' <summary>
        ''' An optional leading blank item has value "0" and empty text. Each group then follows in
        ''' list order, with value Index and label Index &amp; ":" &amp; GroupName; for example,
        ''' Index 3 and GroupName "Scan" give the label "3:Scan". An empty group list yields only
        ''' the blank item, or nothing at all.
        ''' </summary>
        Public Shared Function GetAppGroupItemList(ByVal blnAddBlank As Boolean, ByVal appGroupList As COpenapiAppGroupList) As ArrayList
            Dim alAppGroupList As New ArrayList

            If blnAddBlank = True Then
                alAppGroupList.Add(New CComboBoxListItem("0", ""))
            End If

            For i As Integer = 0 To appGroupList.Count - 1 Step 1
                alAppGroupList.Add(New CComboBoxListItem(appGroupList(i).Index, appGroupList(i).Index & ":" & appGroupList(i).GroupName))
            Next


            Return alAppGroupList
        End Function

        ''' <summary>
        ''' Staple設定数 ArrayList取得
        ''' </summary>
        ''' <returns> ArrayList </returns>
        ''' <remarks></remarks>
        Public Shared Function GetManualStapleSettingList() As ArrayList
            ' Values and labels are the same literal digits 1 to 5, with no resource lookup, so
            ' they are not localized.
            Dim listStaple As New ArrayList
            listStaple.Add(New CComboBoxListItem("1", "1"))
            listStaple.Add(New CComboBoxListItem("2", "2"))
            listStaple.Add(New CComboBoxListItem("3", "3"))
            listStaple.Add(New CComboBoxListItem("4", "4"))
            listStaple.Add(New CComboBoxListItem("5", "5"))
            Return listStaple
        End Function

        ''' <summary>
        ''' Lists the panel top-menu slots that can host an app group: free slots ("None") and slots
        ''' already assigned to the group found at position intMenuNo in OpenapiAppGroupList. The
        ''' optional blank item has value "0", with resource text or a literal fallback.
        ''' </summary>
        Public Shared Function GetAppGroupMenuList(ByVal blnAddBlank As Boolean, ByVal intMenuNo As Integer, ByRef objDevice As CDevice) As ArrayList
            Dim alAppGroupMenuList As New ArrayList
            Dim AppgroupId As String = "0"
            Dim Appgroup As String = ""
            If blnAddBlank = True Then
                Appgroup = CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_grpSetting_ctlAppGroupEnable_cmbSelectNone", "", "")
                ' The literal fallback replaces only a Nothing result; an empty resource string is
                ' kept as it is.
                If Appgroup Is Nothing Then Appgroup = "(設定しない)"
                alAppGroupMenuList.Add(New CComboBoxListItem("0", Appgroup))
            End If

            ' When intMenuNo is not below the group count, AppgroupId stays "0", so only free
            ' slots and slots whose OpenapiAppGroupId is "0" with SelectFunction "OpenapiAppGroup"
            ' pass the filter below.
            If intMenuNo < objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count Then
                AppgroupId = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(intMenuNo).Index
            End If

            For i As Integer = 0 To objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList.Count - 1 Step 1
                ' A slot passes if it is unassigned, or if it is assigned to an app group whose id
                ' equals AppgroupId. For example, with AppgroupId "5", a slot holding "None"
                ' passes, an "OpenapiAppGroup" slot with id "5" passes, and the same slot with id
                ' "2" or any other function is skipped.
                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).SelectFunction = "None" _
                OrElse (objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).OpenapiAppGroupId = AppgroupId _
                    AndAlso
                        objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).SelectFunction = "OpenapiAppGroup") Then
                    ' The label is the resource prefix joined to the slot Index, such as the
                    ' prefix followed by "2". If the resource returns Nothing, the bare Index is
                    ' used as the label. The lookup is repeated on every matching slot.
                    Appgroup = CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_TopMenuName", "", "")
                    If Appgroup Is Nothing Then
                        alAppGroupMenuList.Add(New CComboBoxListItem(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index))
                    Else
                        alAppGroupMenuList.Add(New CComboBoxListItem(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index, Appgroup & objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index))
                    End If
                End If
            Next

            Return alAppGroupMenuList
        End Function


        ''' <summary>
        ''' The Function GetAppGroupMenuList return list ComboItem of the input strAppGroupId
        ''' </summary>
        ''' <param name="blnAddBlank">If blnAddBlank = True then Component is added like a None item. </param>
        ''' <param name="strAppGroupId">AppGroupID is selected</param>
        ''' <param name="objDevice" >device contain list component </param>
        ''' <returns>list ComboItem of Component </returns>
        ''' <remarks></remarks>
        Public Shared Function GetAppGroupMenuList(ByVal blnAddBlank As Boolean, ByVal strAppGroupId As String, ByRef objDevice As CDevice) As ArrayList
            ' Applies the same filter and labelling as the intMenuNo overload, but compares
            ' against the given group id directly, so there is no position lookup and no range
            ' guard.
            Dim alAppGroupMenuList As New ArrayList
            Dim Appgroup As String = ""
            If blnAddBlank = True Then
                Appgroup = CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_grpSetting_ctlAppGroupEnable_cmbSelectNone", "", "")
                If Appgroup Is Nothing Then Appgroup = "(設定しない)"
                alAppGroupMenuList.Add(New CComboBoxListItem("0", Appgroup))
            End If

            For i As Integer = 0 To objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList.Count - 1 Step 1
                If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).SelectFunction = "None" _
                OrElse (objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).OpenapiAppGroupId = strAppGroupId _
                    AndAlso
                        objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).SelectFunction = "OpenapiAppGroup") Then


                    Appgroup = CResource.GetResource("GUI_MdiChild_AdminSetting_MfpAppGroupSetting_pnlDetail_grpSetting_ctlAppGroupEnable_TopMenuName", "", "")
                    If Appgroup Is Nothing Then
                        alAppGroupMenuList.Add(New CComboBoxListItem(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index))
                    Else
                        alAppGroupMenuList.Add(New CComboBoxListItem(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index, Appgroup & objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.PanelTopMenuList(i).Index))
                    End If
                End If
            Next

            Return alAppGroupMenuList
        End Function


        ''' <summary>
        ''' The fax send circuit choice stores "On" or "Off" under localized labels.
        ''' </summary>
        Public Shared Function GetFaxSendCircuitItemList() As ArrayList
            Dim alSendCircuitItemList As New ArrayList

            alSendCircuitItemList.Add(New CComboBoxListItem("On", CResource.GetResource("FaxSendCircuit_On", "", "")))
            alSendCircuitItemList.Add(New CComboBoxListItem("Off", CResource.GetResource("FaxSendCircuit_Off", "", "")))

            Return alSendCircuitItemList
        End Function

        ''' <summary>
        ''' Only entries whose IsEntry is True are listed, in the order the list enumerates them,
        ''' with the label formatted as "Index:Name". For example, Index 2 and Name "Main" give
        ''' "2:Main".
        ''' </summary>
        Public Shared Function GetFaxIdNameItemList(ByVal FaxSenderInfoList As CFaxSenderInfoList) As ArrayList
            Dim alSenderInfoList As New ArrayList

            For Each objFaxSenderInfo As CFaxSenderInfo In FaxSenderInfoList
                If objFaxSenderInfo.IsEntry = True Then
                    alSenderInfoList.Add(New CComboBoxListItem(objFaxSenderInfo.Index, String.Format("{0}:{1}", objFaxSenderInfo.Index, objFaxSenderInfo.Name)))
                End If
            Next
            ' When no sender entry is registered, a single placeholder with value "0" and empty
            ' text is returned, so the combo is never bound to an empty list.
            If alSenderInfoList.Count = 0 Then
                alSenderInfoList.Add(New CComboBoxListItem("0", ""))
            End If
            Return alSenderInfoList
        End Function

        ''' <summary>
        ''' This private helper hides Visual Basic's IsNumeric inside this class. It accepts
        ''' whatever Double.TryParse accepts under the current culture: "12.5" returns True, while
        ''' "abc", an empty string and Nothing return False.
        ''' </summary>
        Private Shared Function IsNumeric(ByVal sCheck As String) As Boolean
            Dim nNumber As Double
            Return Double.TryParse(sCheck, nNumber)
        End Function

        ''' <summary>
        ''' The explicit Integer values let each member be stored or compared as 0, 1 or 2.
        ''' </summary>
        Private Enum CheckType As Integer
            NoSetting = 0
            ItsIn = 1
            ItsOut = 2
        End Enum

    End Class
End Namespace
