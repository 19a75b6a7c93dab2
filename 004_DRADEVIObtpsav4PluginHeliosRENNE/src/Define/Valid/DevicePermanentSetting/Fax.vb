' Compares a device's stored fax settings with the allowed values in a per-model definition and
' records each mismatch as a fixed id from Constant.Fixed.FAX. The checked values come from the
' DataObjectV719 object model and the limits come from the plugin's Define.Objects model, so the
' two sides are walked in parallel and sometimes use different paths for the same value. Three
' Valids overloads cover the full setting, a single sender entry and a single line's protocol
' values. All of them share Validater.ErrorLists and Validater.ErrorArrayPoint, so calls must not
' interleave, and the list must be read before the next call resets it.
Namespace Define.Valid.DevicePermanentSetting
    ''' <summary>
    ''' Checks permanent fax settings against this model's definition object. Each overload clears
    ''' the shared Validater.ErrorLists, records every failing item in it, and returns False if that
    ''' list holds any entry afterwards.
    ''' </summary>
    Public Class Fax
        Inherits DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check.CommonCheck

        ''' <summary>
        ''' Checks the whole permanent fax setting. Every item is checked in turn with no early
        ''' exit, so one call reports all unsupported items, not just the first. Shadows hides the
        ''' CommonCheck member of the same name, so a call made through the base class name does not
        ''' reach these overloads. Every nested group on both objects must be non-null, because a
        ''' missing group throws NullReferenceException instead of being recorded as an error.
        ''' </summary>
        Public Shared Shadows Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPermanentFax, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.CFax) As Boolean

            ' intIndex serves only as the position in the sender list. It is also the value copied
            ' into Validater.ErrorArrayPoint when an entry fails, so it has to remain the loop
            ' variable itself and not a separately kept counter.
            Dim intIndex As Integer
            ' The error list is shared rather than kept per call. Clearing it here drops whatever
            ' an earlier Valids call recorded, so a caller must read the errors from one call
            ' before starting the next.
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Clear()

            ' Every check below follows one pattern. chkDefineItem compares a setting with its
            ' definition entry, and a False result records that item's fixed error id through
            ' setErrorItem. A new item needs both a check here and a matching id in
            ' Constant.Fixed.FAX.
            If chkDefineItem(objCheckObject.FaxID.ID, objDefObject.FaxID.ID) = False Then
                ' No check depends on the result of another. Reordering the checks in this method
                ' changes at most the sequence in which setErrorItem is called, never the Boolean
                ' returned. Any range or list of allowed values is applied inside chkDefineItem
                ' from the definition entry, not here.
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_ID)
            End If

            ' The default sender and every sender entry report under the one FaxID_NameList id.
            ' The error list therefore shows that the name list failed, but not which field; a
            ' sender entry's error carries the entry's position.
            If chkDefineItem(objCheckObject.FaxSender.DefaultVal, objDefObject.FaxSender.DefaultVal) = False Then
                ' No position is assigned to Validater.ErrorArrayPoint before this call, unlike
                ' the entry checks below, because the default sender is a single value and not a
                ' member of the list.
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
            End If

            ' An empty sender list skips the loop and adds no error. Each entry is compared
            ' against the single FaxSenderInfo definition, which describes every entry alike. With
            ' three entries where two have a failing Name, setErrorItem is called twice with the
            ' same id.
            For intIndex = 0 To objCheckObject.FaxSender.FaxSenderInfoList.Count - 1
                ' These three checks mirror the CFaxSenderInfo overload below. A change in what is
                ' checked for a sender entry has to be made in both places.
                If chkDefineItem(objCheckObject.FaxSender.FaxSenderInfoList(intIndex).Index, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Index) = False Then
                    ' ErrorArrayPoint is set before setErrorItem so that the recorded entry is
                    ' tied to this position. For example, with entries 0, 1 and 2 where only entry
                    ' 2's Index fails, ErrorArrayPoint becomes 2 and one FaxID_NameList entry is
                    ' recorded. Setting it after the call would leave the earlier value in place
                    ' when the entry is recorded.
                    Validater.ErrorArrayPoint = intIndex
                    setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
                End If
                ' The Entry check repeats the assignment to ErrorArrayPoint rather than relying on
                ' the Index check, because the Index check may have passed and left the field
                ' holding an earlier entry's position.
                If chkDefineItem(objCheckObject.FaxSender.FaxSenderInfoList(intIndex).Entry, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Entry) = False Then
                    Validater.ErrorArrayPoint = intIndex
                    setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
                End If
                ' Name is the last of the three per-entry checks. If one entry fails all three,
                ' ErrorArrayPoint is given the same index three times and three FaxID_NameList
                ' entries with that position are recorded.
                If chkDefineItem(objCheckObject.FaxSender.FaxSenderInfoList(intIndex).Name, objDefObject.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name) = False Then
                    Validater.ErrorArrayPoint = intIndex
                    setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
                End If
            Next
            ' Tti, Rti and PrintReceiversName each map to their own Information_ id, so unlike the
            ' sender checks, a failure in this group points to exactly one field.
            If chkDefineItem(objCheckObject.Information.Tti, objDefObject.Information.Tti) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Information_Tti)
            End If
            If chkDefineItem(objCheckObject.Information.Rti, objDefObject.Information.Rti) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Information_Rti)
            End If
            If chkDefineItem(objCheckObject.Information.PrintReceiversName, objDefObject.Information.PrintReceiversName) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Information_PrintReceiversName)
            End If

            ' This top-level CircuitParameter group reports ids with no number suffix. That keeps
            ' its errors apart from the MultiLinesSetting groups further down, which reuse several
            ' of the same field names.
            If chkDefineItem(objCheckObject.CircuitParameter.DialType, objDefObject.CircuitParameter.DialType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_DialType)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.ReceiveType, objDefObject.CircuitParameter.ReceiveType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_ReceiveType)
            End If

            ' RingPattern, NumberOfReceive, TimeOfReceive and the redial values are each compared
            ' with their own definition field alone. No check here relates one field to another,
            ' so a combination whose parts are each allowed is accepted.
            If chkDefineItem(objCheckObject.CircuitParameter.RingPattern, objDefObject.CircuitParameter.RingPattern) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_RingPattern)
            End If

            If chkDefineItem(objCheckObject.CircuitParameter.NumberOfReceive, objDefObject.CircuitParameter.NumberOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_NumberOfReceive)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.TimeOfReceive, objDefObject.CircuitParameter.TimeOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_TimeOfReceive)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.NumberOfReDial, objDefObject.CircuitParameter.NumberOfReDial) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_NumberOfReDial)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.IntervalOfReDial, objDefObject.CircuitParameter.IntervalOfReDial) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_IntervalOfReDial)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.AutoCircuitChange, objDefObject.CircuitParameter.AutoCircuitChange) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_AutoCircuitChange)
            End If
            ' OuterTelephone is a nested group. Both
            ' objCheckObject.CircuitParameter.OuterTelephone and the definition's OuterTelephone
            ' must exist before Sound and CallTime can be read, and each of the two then reports
            ' under its own id.
            If chkDefineItem(objCheckObject.CircuitParameter.OuterTelephone.Sound, objDefObject.CircuitParameter.OuterTelephone.Sound) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_OuterTelephone_Sound)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.OuterTelephone.CallTime, objDefObject.CircuitParameter.OuterTelephone.CallTime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_OuterTelephone_CallTime)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.AnsweringDevice, objDefObject.CircuitParameter.AnsweringDevice) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_AnsweringDevice)
            End If
            ' CircuitMonitorSound.Enable has an id of its own, distinct from the single id shared
            ' by the two volume checks that follow.
            If chkDefineItem(objCheckObject.CircuitParameter.CircuitMonitorSound.Enable, objDefObject.CircuitParameter.CircuitMonitorSound.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_CircuitMonitorSound_Enable)
            End If
            ' Receive volume and send volume both report CircuitMonitorSound_Volume. One such
            ' entry may stand for either volume, and two entries appear when both fail.
            If chkDefineItem(objCheckObject.CircuitParameter.CircuitMonitorSound.ReceiveVolume, objDefObject.CircuitParameter.CircuitMonitorSound.ReceiveVolume) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_CircuitMonitorSound_Volume)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.CircuitMonitorSound.SendVolume, objDefObject.CircuitParameter.CircuitMonitorSound.SendVolume) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_CircuitMonitorSound_Volume)
            End If
            ' ManualReceptionV34, ExternalPhoneSeparation and Pausetime sit directly on
            ' CircuitParameter, and each reports with an id of its own.
            If chkDefineItem(objCheckObject.CircuitParameter.ManualReceptionV34, objDefObject.CircuitParameter.ManualReceptionV34) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_ManualReceptionV34)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.ExternalPhoneSeparation, objDefObject.CircuitParameter.ExternalPhoneSeparation) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_ExternalPhoneSeparation)
            End If
            If chkDefineItem(objCheckObject.CircuitParameter.Pausetime, objDefObject.CircuitParameter.Pausetime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_Pausetime)
            End If

            ' From the VoIP group only ErrorPageReDial is checked here. The per-line protocol and
            ' speed values are checked by the CLine overload, which this method does not call.
            If chkDefineItem(objCheckObject.CircuitParameter.VoIPSetting.ErrorPageReDial, objDefObject.CircuitParameter.VoIPSetting.ErrorPageReDial) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CircuitParameter_VoIPSetting_ErrorPageReDial)
            End If

            ' The SendReceiveMode block is the longest run of checks: fourteen direct members plus
            ' two in PaperSelect and two in BoxError, eighteen in all. Each of the eighteen maps
            ' to a distinct SendReceiveMode_ id.
            If chkDefineItem(objCheckObject.SendReceiveMode.SendMode, objDefObject.SendReceiveMode.SendMode) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_SendMode)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.ReceiveMode, objDefObject.SendReceiveMode.ReceiveMode) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_ReceiveMode)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.OutputTray, objDefObject.SendReceiveMode.OutputTray) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_OutputTray)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.PowerSave, objDefObject.SendReceiveMode.PowerSave) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_PowerSave)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.InchPaper, objDefObject.SendReceiveMode.InchPaper) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_InchPaper)
            End If

            ' The check object's Type is compared with the definition's TypeInfo member, because
            ' the two object models name this member differently.
            If chkDefineItem(objCheckObject.SendReceiveMode.PaperSelect.Type, objDefObject.SendReceiveMode.PaperSelect.TypeInfo) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_PaperSelect_Type)
            End If
            ' SizeCode, unlike Type above, uses the same member name on both sides.
            If chkDefineItem(objCheckObject.SendReceiveMode.PaperSelect.SizeCode, objDefObject.SendReceiveMode.PaperSelect.SizeCode) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_PaperSelect_SizeCode)
            End If

            If chkDefineItem(objCheckObject.SendReceiveMode.MinimumMagnification, objDefObject.SendReceiveMode.MinimumMagnification) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_MinimumMagnification)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.PageSplit, objDefObject.SendReceiveMode.PageSplit) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_PageSplit)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.FeedTray, objDefObject.SendReceiveMode.FeedTray) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_FeedTray)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.DeleteAfterPolling, objDefObject.SendReceiveMode.DeleteAfterPolling) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_DeleteAfterPolling)
            End If
            ' Copies is compared with its definition entry only. Whatever bounds that entry holds
            ' are applied by chkDefineItem, so changing the allowed number of copies means
            ' changing the definition object, not this method.
            If chkDefineItem(objCheckObject.SendReceiveMode.Copies, objDefObject.SendReceiveMode.Copies) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_Copies)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.Refuse, objDefObject.SendReceiveMode.Refuse) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_Refuse)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.DuplexPrint, objDefObject.SendReceiveMode.DuplexPrint) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_DuplexPrint)
            End If
            ' BoxError is another nested group whose two members report separately. If the
            ' BoxError object is missing on either side, reading Over4Digit throws before either
            ' member is recorded.
            If chkDefineItem(objCheckObject.SendReceiveMode.BoxError.Over4Digit, objDefObject.SendReceiveMode.BoxError.Over4Digit) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_BoxError_Over4Digit)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.BoxError.UnregisteredBox, objDefObject.SendReceiveMode.BoxError.UnregisteredBox) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_BoxError_UnregisteredBox)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.AddressCheckDisplay, objDefObject.SendReceiveMode.AddressCheckDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_AddressCheckDisplay)
            End If
            If chkDefineItem(objCheckObject.SendReceiveMode.ProhibitMultiSend, objDefObject.SendReceiveMode.ProhibitMultiSend) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.SendReceiveMode_ProhibitMultiSend)
            End If

            ' Pbx.Enable and Pbx.OutlineAccessCode are checked independently. The access code is
            ' compared with its definition whatever Enable holds, so a disabled PBX setting with
            ' an access code outside the definition still yields Pbx_OutlineAccessCode.
            If chkDefineItem(objCheckObject.Pbx.Enable, objDefObject.Pbx.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Pbx_Enable)
            End If
            If chkDefineItem(objCheckObject.Pbx.OutlineAccessCode, objDefObject.Pbx.OutlineAccessCode) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Pbx_OutlineAccessCode)
            End If

            ' Eleven report settings follow, from CommunicationList to ShowSendResult, and each
            ' has its own Report_ id.
            If chkDefineItem(objCheckObject.Report.CommunicationList, objDefObject.Report.CommunicationList) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_CommunicationList)
            End If
            If chkDefineItem(objCheckObject.Report.Result, objDefObject.Report.Result) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_Result)
            End If
            If chkDefineItem(objCheckObject.Report.Sequential, objDefObject.Report.Sequential) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_Sequential)
            End If
            If chkDefineItem(objCheckObject.Report.TimerReserve, objDefObject.Report.TimerReserve) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_TimerReserve)
            End If
            If chkDefineItem(objCheckObject.Report.Confidential, objDefObject.Report.Confidential) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_Confidential)
            End If
            If chkDefineItem(objCheckObject.Report.Board, objDefObject.Report.Board) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_Board)
            End If
            If chkDefineItem(objCheckObject.Report.RelayResult, objDefObject.Report.RelayResult) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_RelayResult)
            End If
            If chkDefineItem(objCheckObject.Report.RelayAccept, objDefObject.Report.RelayAccept) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_RelayAccept)
            End If
            If chkDefineItem(objCheckObject.Report.PcFaxError, objDefObject.Report.PcFaxError) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_PcFaxError)
            End If
            If chkDefineItem(objCheckObject.Report.Broadcast, objDefObject.Report.Broadcast) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_Broadcast)
            End If
            If chkDefineItem(objCheckObject.Report.ShowSendResult, objDefObject.Report.ShowSendResult) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Report_ShowSendResult)
            End If

            ' Both object models name this group FunctionInfo, but its ids use the shorter
            ' Function_ prefix.
            If chkDefineItem(objCheckObject.FunctionInfo.FCode, objDefObject.FunctionInfo.FCode) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Function_FCode)
            End If
            If chkDefineItem(objCheckObject.FunctionInfo.NumberDisplay, objDefObject.FunctionInfo.NumberDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Function_NumberDisplay)
            End If
            If chkDefineItem(objCheckObject.FunctionInfo.NameDisplay, objDefObject.FunctionInfo.NameDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Function_NameDisplay)
            End If

            If chkDefineItem(objCheckObject.FunctionInfo.Bind, objDefObject.FunctionInfo.Bind) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Function_Bind)
            End If
            ' Only the Password member of SendAuthPassword is compared, and its id leaves out the
            ' member name, so Function_SendAuthPassword refers to this password field. The
            ' comparison only decides whether the value fits the definition, and nothing in this
            ' method stores or changes it.
            If chkDefineItem(objCheckObject.FunctionInfo.SendAuthPassword.Password, objDefObject.FunctionInfo.SendAuthPassword.Password) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Function_SendAuthPassword)
            End If
            ' Forwarding.ToInfo reports as Forwarding_To. Because the member name and the id
            ' differ, a search for the member name will not find its id.
            If chkDefineItem(objCheckObject.Forwarding.LineType, objDefObject.Forwarding.LineType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Forwarding_LineType)
            End If
            If chkDefineItem(objCheckObject.Forwarding.ToInfo, objDefObject.Forwarding.ToInfo) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Forwarding_To)
            End If
            If chkDefineItem(objCheckObject.Forwarding.Condition, objDefObject.Forwarding.Condition) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Forwarding_Condition)
            End If

            ' As with Pbx, DialIn.Enable is checked alongside the three numbers, and FaxNo, TelNo
            ' and PcFaxNo are compared whatever Enable holds.
            If chkDefineItem(objCheckObject.DialIn.Enable, objDefObject.DialIn.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.DialIn_Enable)
            End If
            If chkDefineItem(objCheckObject.DialIn.FaxNo, objDefObject.DialIn.FaxNo) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.DialIn_FaxNo)
            End If
            If chkDefineItem(objCheckObject.DialIn.TelNo, objDefObject.DialIn.TelNo) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.DialIn_TelNo)
            End If
            If chkDefineItem(objCheckObject.DialIn.PcFaxNo, objDefObject.DialIn.PcFaxNo) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.DialIn_PcFaxNo)
            End If

            ' RemoteOn here and Resend below follow the same pattern: an enable flag and a value,
            ' checked separately with separate ids.
            If chkDefineItem(objCheckObject.RemoteOn.Enable, objDefObject.RemoteOn.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.RemoteOn_Enable)
            End If
            If chkDefineItem(objCheckObject.RemoteOn.No, objDefObject.RemoteOn.No) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.RemoteOn_No)
            End If

            ' MemoryReceive contributes a single check, on ReceiveOn.
            If chkDefineItem(objCheckObject.MemoryReceive.ReceiveOn, objDefObject.MemoryReceive.ReceiveOn) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MemoryReceive_ReceiveOn)
            End If

            If chkDefineItem(objCheckObject.Resend.Enable, objDefObject.Resend.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Resend_Enable)
            End If
            If chkDefineItem(objCheckObject.Resend.KeepTime, objDefObject.Resend.KeepTime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.Resend_KeepTime)
            End If

            ' CloseReceive.CloseOn and CloseReceive.Password are independent checks. A Password
            ' outside the definition is reported even when CloseOn passes.
            If chkDefineItem(objCheckObject.CloseReceive.CloseOn, objDefObject.CloseReceive.CloseOn) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CloseReceive_CloseOn)
            End If
            If chkDefineItem(objCheckObject.CloseReceive.Password, objDefObject.CloseReceive.Password) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.CloseReceive_Password)
            End If

            ' The base MultiLinesSetting.CircuitParameter group reports with ids ending in 2.
            ' CircuitParameter3 and CircuitParameter4 further down report with ids ending in 3 and
            ' 4.
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.DialType, objDefObject.MultiLinesSetting.CircuitParameter.DialType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_DialType2)
            End If

            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.RingPattern, objDefObject.MultiLinesSetting.CircuitParameter.RingPattern) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_RingPattern2)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.NumberOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.NumberOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_NumberOfReceive2)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.TimeOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.TimeOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_TimeOfReceive2)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable, objDefObject.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable2)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter.Pausetime, objDefObject.MultiLinesSetting.CircuitParameter.Pausetime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_Pausetime2)
            End If

            ' The check object keeps these values under MultiLinesFunction, while the definition
            ' keeps them under FunctionInfo.
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFunction.PcFaxSetting, objDefObject.MultiLinesSetting.FunctionInfo.PcFaxSetting) = False Then
                ' PcFaxSetting has no counterpart in the top-level FunctionInfo checks above, so
                ' it is checked only within the multi-line settings.
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_Function_PcFaxSetting)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFunction.NumberDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NumberDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_Function_NumberDisplay)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFunction.NumberDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NumberDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_Function_NumberDisplay3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFunction.NumberDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NumberDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_Function_NumberDisplay4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFunction.NameDisplay, objDefObject.MultiLinesSetting.FunctionInfo.NameDisplay) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_Function_NameDisplay)
            End If

            ' Line2Setting is passed to chkDefineItem as one item and reports one id, so a failure
            ' is recorded once for the whole value.
            If chkDefineItem(objCheckObject.MultiLinesSetting.LineSetting.Line2Setting, objDefObject.MultiLinesSetting.LineSetting.Line2Setting) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_LineSetting_Line2Setting)
            End If
            ' MultiLinesFaxID is compared directly on MultiLinesSetting rather than inside a
            ' group, and its id carries the 2 suffix of the checks above.
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFaxID, objDefObject.MultiLinesSetting.MultiLinesFaxID) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_MultiLinesFaxID2)
            End If

            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.DialType, objDefObject.MultiLinesSetting.CircuitParameter.DialType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_DialType3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.RingPattern, objDefObject.MultiLinesSetting.CircuitParameter.RingPattern) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_RingPattern3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.NumberOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.NumberOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_NumberOfReceive3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.TimeOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.TimeOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_TimeOfReceive3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.CircuitMonitorSound.Enable, objDefObject.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable3)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter3.Pausetime, objDefObject.MultiLinesSetting.CircuitParameter.Pausetime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_Pausetime3)
            End If

            ' Line3Setting and MultiLinesFaxID3 are likewise checked against the Line2Setting and
            ' MultiLinesFaxID definitions.
            If chkDefineItem(objCheckObject.MultiLinesSetting.LineSetting.Line3Setting, objDefObject.MultiLinesSetting.LineSetting.Line2Setting) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_LineSetting_Line3Setting)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFaxID3, objDefObject.MultiLinesSetting.MultiLinesFaxID) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_MultiLinesFaxID3)
            End If

            ' The CircuitParameter4 block repeats the CircuitParameter3 pattern: each field is
            ' checked against the shared definition group, with ids ending in 4. Another group of
            ' this kind would need its own block here and its own suffixed ids in
            ' Constant.Fixed.FAX.
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.DialType, objDefObject.MultiLinesSetting.CircuitParameter.DialType) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_DialType4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.RingPattern, objDefObject.MultiLinesSetting.CircuitParameter.RingPattern) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_RingPattern4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.NumberOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.NumberOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_NumberOfReceive4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.TimeOfReceive, objDefObject.MultiLinesSetting.CircuitParameter.TimeOfReceive) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_TimeOfReceive4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.CircuitMonitorSound.Enable, objDefObject.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_CircuitMonitorSound_Enable4)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.CircuitParameter4.Pausetime, objDefObject.MultiLinesSetting.CircuitParameter.Pausetime) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_CircuitParameter_Pausetime4)
            End If

            If chkDefineItem(objCheckObject.MultiLinesSetting.LineSetting.Line4Setting, objDefObject.MultiLinesSetting.LineSetting.Line2Setting) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_LineSetting_Line4Setting)
            End If
            If chkDefineItem(objCheckObject.MultiLinesSetting.MultiLinesFaxID4, objDefObject.MultiLinesSetting.MultiLinesFaxID) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.MultiLinesSetting_MultiLinesFaxID4)
            End If

            ' The list was cleared at the top, so a non-empty list here means at least one check
            ' in this call recorded an error. The entries stay in the list after return for the
            ' caller to read.
            If DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Count > 0 Then
                ' True is returned only when every check in this method passed. False means
                ' ErrorLists holds at least one id recorded during this call.
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Checks one sender entry on its own, with the same three rules the main overload applies
        ''' to each list entry. It also clears the shared list first, so calling it discards any
        ''' errors left by a previous full check.
        ''' </summary>
        Public Shared Shadows Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfo, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CFaxSenderInfo) As Boolean


            ' Clearing first means the Boolean below reflects only the three checks in this
            ' overload.
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Clear()

            ' Index, Entry and Name all report FaxID_NameList. If all three fail, setErrorItem is
            ' called three times with the same id, and the list cannot tell the fields apart.
            If chkDefineItem(objCheckObject.Index, objDefObject.Index) = False Then
                ' This overload assigns nothing to Validater.ErrorArrayPoint, unlike the loop in
                ' the full check, so these entries carry no position set by this method.
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
            End If
            If chkDefineItem(objCheckObject.Entry, objDefObject.Entry) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
            End If
            If chkDefineItem(objCheckObject.Name, objDefObject.Name) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.FaxID_NameList)
            End If

            ' With three checks and no early exit, the list here holds between zero and three
            ' entries, all FaxID_NameList. Any one of them makes the result False.
            If DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' Checks the protocol, speed, coding and ECM values of one line's settings, with error ids
        ''' that all carry the VoIPSetting_Line prefix. Like the other overloads, it clears the
        ''' shared list before checking.
        ''' </summary>
        Public Shared Shadows Function Valids(ByVal objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter.CLine, ByVal objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DevicePermanentSetting.Parameter.Fax.CLine) As Boolean

            ' The caller decides which line's CLine to pass. The error ids carry no line number,
            ' so a caller that checks several lines must read the list after each call to know
            ' which line failed.
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Clear()

            ' Each of the six values has its own error id. Unlike the sender checks, a failing
            ' field can be identified from the list.
            If chkDefineItem(objCheckObject.V8V34ProtocolTx, objDefObject.V8V34ProtocolTx) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_V8V34ProtocolTx)
            End If
            If chkDefineItem(objCheckObject.V8V34Protocol, objDefObject.V8V34Protocol) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_V8V34Protocol)
            End If
            ' Transmit and receive maximum speeds are checked separately, each bounded by its own
            ' definition entry.
            If chkDefineItem(objCheckObject.V17TxMaxSpeed, objDefObject.V17TxMaxSpeed) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_V17TxMaxSpeed)
            End If
            If chkDefineItem(objCheckObject.V17RxMaxSpeed, objDefObject.V17RxMaxSpeed) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_V17RxMaxSpeed)
            End If
            ' CordingAbility is used as spelled in both object models, and its id keeps the same
            ' spelling.
            If chkDefineItem(objCheckObject.CordingAbility, objDefObject.CordingAbility) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_CordingAbility)
            End If
            If chkDefineItem(objCheckObject.ECM, objDefObject.ECM) = False Then
                setErrorItem(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.FAX.VoIPSetting_Line_ECM)
            End If

            ' This follows the same rule as the other overloads: any entry recorded during this
            ' call makes the result False.
            If DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater.ErrorLists.Count > 0 Then
                Return False
            End If
            Return True
        End Function
    End Class
End Namespace
