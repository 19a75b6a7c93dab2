' Connects each CConst.TypeAdminSetting value to the matching field on the fax settings page, an
' MfpFaxSetting, so other code can read, show, set up and save fax settings by type rather than by
' field name. InitControl sets every field up, taking limits from GetDefineItem, item lists from
' CAdmin and labels from the parameter info. GetDefineItem may rewrite the Max of the receive
' count and redial count items by the device's fax market region before handing them over.
' GetDefaultData gives the default text for a type, mostly from the original device settings and
' for three types from the field itself. GetDisplayData and GetDisplayValue read a field's value
' or shown text, GetControl and VisibleTargetPanel expose or show a field, and GUIToObject hands
' saving to the page. Every method that touches the page goes through GetControlType, and the
' define items under DefDevicePermanentSetting_Fax hold the limits that GetDefineItem writes and
' InitControl passes on.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process
    ''' <summary>
    ''' Shared helpers for the fax page. Each method takes the page as a plain Control and picks the
    ''' field that matches a CConst.TypeAdminSetting value, so callers can handle every fax setting
    ''' through the same few calls.
    ''' </summary>
    Public Class CFaxSetting

#Region "Private Const"
        ''' <summary>
        ''' Redial count limits that GetDefineItem writes as text into the define item's Max,
        ''' depending on the market region.
        ''' </summary>
        Private Const DEF_NUMBEROFREDIAL_7 As String = "7"
        ''' <summary>
        ''' The limits are kept as text because a define item's Max is set as a string in this
        ''' class, the same way InitControl writes the time-of-receive Min and Max as quoted
        ''' numbers.
        ''' </summary>
        Private Const DEF_NUMBEROFREDIAL_2 As String = "2"
        Private Const DEF_NUMBEROFREDIAL_1 As String = "1"

        ''' <summary>
        ''' Receive count limits, written into Max by GetDefineItem in the same way.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_15 As String = "15"
        ''' <summary>
        ''' On every call with a device, GetDefineItem first writes DEF_NUMBEROFRECIVE_15 and only
        ''' afterwards may replace it with one of these two smaller limits.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_3 As String = "3"
        Private Const DEF_NUMBEROFRECIVE_2 As String = "2"
#End Region

        ''' <summary>
        ''' Every public method goes through this cast, so objControl must be an MfpFaxSetting. Any
        ''' other control raises InvalidCastException. Nothing passes the cast and then fails at the
        ''' first field access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpFaxSetting
            ' CType here is a reference conversion, so the result is the caller's own page object
            ' and not a copy. Setting Visible, calling InitControl or reading a field through it
            ' acts directly on the page the caller passed in.
            Return CType(objControl, MfpFaxSetting)
        End Function

        ''' <summary>
        ''' Returns the field's value from GetValue. GetDisplayValue below returns the field's text
        ''' from GetText instead. A type with no case here returns an empty string.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' The empty start value is what comes back when no case matches, because the Select
            ' has no Case Else to assign anything else.
            Dim strReturn As String = ""
            Dim objTempControl As MfpFaxSetting

            ' The cast runs once, before the Select, so every case works on the typed page. A
            ' control of another type fails here before any field is read.
            objTempControl = GetControlType(objControl)

            ' Each case reads the field whose name matches the enum member. Adding a fax setting
            ' therefore means a case here and matching cases in GetDisplayValue, GetControl,
            ' GetDefaultData and VisibleTargetPanel, plus a case in GetDefineItem if the new field
            ' takes a define item.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    strReturn = objTempControl.ctlFaxID.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    ' This is the current value of the sender name list field. GetDefaultData asks
                    ' the same field for its original value, so both the current value and the
                    ' default for this type come from the field and not from the device settings.
                    strReturn = objTempControl.ctlFaxIdNameList.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strReturn = objTempControl.ctlFaxIdName.GetValue()
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strReturn = objTempControl.ctlTtiInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    strReturn = objTempControl.ctlTTIFontHeight.GetValue()
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strReturn = objTempControl.ctlRtiInfo.GetValue()
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strReturn = objTempControl.ctlPrintReceiversName.GetValue()
                Case CConst.TypeAdminSetting.ctlDialType
                    strReturn = objTempControl.ctlDialType.GetValue()
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strReturn = objTempControl.ctlReceiveType.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' The receive count field was set up in InitControl with a define item whose
                    ' Max depends on the region. For example, a CANADA device gets a Max of "2"
                    ' and an HK device gets "3".
                    strReturn = objTempControl.ctlNumberOfReceive.GetValue()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    strReturn = objTempControl.ctlTimeOfReceive.GetValue()
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strReturn = objTempControl.ctlNumberOfRedial.GetValue()
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strReturn = objTempControl.ctlIntervalOfRedial.GetValue()
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    ' This is the field's combined value. GetDefaultData builds the matching
                    ' default through this same field's CreateValueList from four device values.
                    strReturn = objTempControl.ctlAutoCircuitChange.GetValue()
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strReturn = objTempControl.ctlAnsweringDevice.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strReturn = objTempControl.ctlSoundEnable.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strReturn = objTempControl.ctlSoundVolume.GetValue()
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    ' GetDefaultData gives this type as send volume and receive volume joined by a
                    ' colon, for example "3:5".
                    strReturn = objTempControl.ctlSoundVolumeSR.GetValue()
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    strReturn = objTempControl.ctlManualReceptionV34.GetValue()
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strReturn = objTempControl.ctlRingPattern.GetValue()
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strReturn = objTempControl.ctlExternalPhoneSeparation.GetValue()
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    strReturn = objTempControl.ctlReceivePrintPermission.GetValue()
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    strReturn = objTempControl.ctlSenderInfoApportion.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    strReturn = objTempControl.ctlFaxSendCircuitSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlPausetime
                    strReturn = objTempControl.ctlPausetime.GetValue()
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    ' Like the sender name list, the VoIP field's default comes from the field's
                    ' original value, not from the device settings.
                    strReturn = objTempControl.ctlVoIPSetting.GetValue()    ' MFD_I-FAXSETTING_01
            End Select

            Return strReturn
        End Function

        ''' <summary>
        ''' Same cases as GetDisplayData, but reads GetText. Types without a case, such as
        ''' ctlOuterTelSound, give an empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strReturn As String = ""
            Dim objTempControl As MfpFaxSetting

            objTempControl = GetControlType(objControl)

            ' The case list matches GetDisplayData one for one. The only difference is GetText
            ' instead of GetValue, so for the same type the two methods can return different
            ' strings: what the field shows against what it holds.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    strReturn = objTempControl.ctlFaxID.GetText()
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    strReturn = objTempControl.ctlFaxIdNameList.GetText()
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strReturn = objTempControl.ctlFaxIdName.GetText()
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strReturn = objTempControl.ctlTtiInfo.GetText()
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    strReturn = objTempControl.ctlTTIFontHeight.GetText()
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strReturn = objTempControl.ctlRtiInfo.GetText()
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strReturn = objTempControl.ctlPrintReceiversName.GetText()
                Case CConst.TypeAdminSetting.ctlDialType
                    strReturn = objTempControl.ctlDialType.GetText()
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strReturn = objTempControl.ctlReceiveType.GetText()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    strReturn = objTempControl.ctlNumberOfReceive.GetText()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    strReturn = objTempControl.ctlTimeOfReceive.GetText()
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strReturn = objTempControl.ctlNumberOfRedial.GetText()
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strReturn = objTempControl.ctlIntervalOfRedial.GetText()
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    strReturn = objTempControl.ctlAutoCircuitChange.GetText()
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strReturn = objTempControl.ctlAnsweringDevice.GetText()
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strReturn = objTempControl.ctlSoundEnable.GetText()
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strReturn = objTempControl.ctlSoundVolume.GetText()
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    strReturn = objTempControl.ctlSoundVolumeSR.GetText()
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    strReturn = objTempControl.ctlManualReceptionV34.GetText()
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strReturn = objTempControl.ctlRingPattern.GetText()
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strReturn = objTempControl.ctlExternalPhoneSeparation.GetText()
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    strReturn = objTempControl.ctlReceivePrintPermission.GetText()
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    strReturn = objTempControl.ctlSenderInfoApportion.GetText()
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    strReturn = objTempControl.ctlFaxSendCircuitSetting.GetText()
                Case CConst.TypeAdminSetting.ctlPausetime
                    strReturn = objTempControl.ctlPausetime.GetText()
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    strReturn = objTempControl.ctlVoIPSetting.GetText() ' MFD_I-FAXSETTING_01
            End Select

            ' The field's text is returned unchanged. No trimming or formatting is done here.
            Return strReturn
        End Function

        ''' <summary>
        ''' Returns Nothing for a type without a field here, including ctlOuterTelSound and
        ''' ctlOuterTelCallTime. A caller that may pass such a type has to handle Nothing.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            Dim objTempControl As MfpFaxSetting

            ' The cast runs even for types that end in Nothing below, so a wrong control type
            ' fails before the Select for every enum value.
            objTempControl = GetControlType(objControl)

            ' Each case returns at once, so no result variable is needed. Only a type with no case
            ' reaches the final Return.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    ' The result is the page's own field, typed as a plain Control. A caller that
                    ' needs GetValue, GetText or InitControl has to cast it back to the field's
                    ' own type.
                    Return objTempControl.ctlFaxID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    Return objTempControl.ctlFaxIdNameList
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    Return objTempControl.ctlFaxIdName
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return objTempControl.ctlTtiInfo
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    Return objTempControl.ctlTTIFontHeight
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return objTempControl.ctlRtiInfo
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return objTempControl.ctlPrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return objTempControl.ctlDialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return objTempControl.ctlReceiveType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    Return objTempControl.ctlNumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    Return objTempControl.ctlTimeOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    Return objTempControl.ctlNumberOfRedial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return objTempControl.ctlIntervalOfRedial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return objTempControl.ctlAutoCircuitChange
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return objTempControl.ctlAnsweringDevice
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return objTempControl.ctlSoundEnable
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return objTempControl.ctlSoundVolume
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    Return objTempControl.ctlSoundVolumeSR
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    Return objTempControl.ctlManualReceptionV34
                Case CConst.TypeAdminSetting.ctlRingPattern
                    Return objTempControl.ctlRingPattern
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    Return objTempControl.ctlExternalPhoneSeparation
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    Return objTempControl.ctlReceivePrintPermission
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    Return objTempControl.ctlSenderInfoApportion
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    Return objTempControl.ctlFaxSendCircuitSetting
                Case CConst.TypeAdminSetting.ctlPausetime
                    Return objTempControl.ctlPausetime
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    Return objTempControl.ctlVoIPSetting    ' [MFD_I-FAXSETTING_01]
            End Select

            ' Reached for any enum member not listed above. This includes the two outer telephone
            ' types that VisibleTargetPanel handles with empty cases.
            Return Nothing
        End Function

        ''' <summary>
        ''' Most defaults are read from the original device settings. Only ctlFaxIdNameList,
        ''' ctlAutoCircuitChange and ctlVoIPSetting read objControl. The first and last of these
        ''' take the original value held by the field itself. Types without a case return an empty
        ''' string.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As System.Windows.Forms.Control) As String
            ' Unlike the other public methods, this one casts objControl only inside the three
            ' cases that use it. For every other type objControl is never read, so it may be any
            ' control or even Nothing.
            Dim strReturn As String = ""
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    ' Every device-based case reads through
                    ' objOriginalDeviceAdminSetting.PermanentSetting.Fax. That object and the
                    ' branch below it must be set, or the first property access fails.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxID.ID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    ' For the sender name list, objOriginalDeviceAdminSetting is not read at all.
                    ' The default is whatever original value the field itself holds when this
                    ' runs.
                    strReturn = GetControlType(objControl).ctlFaxIdNameList.GetOriginalValue()
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    ' ctlFaxIdName takes its default from FaxSender.DefaultVal of the original
                    ' settings. InitControl fills this field's item list from FaxSenderInfoList of
                    ' the current device data, so the default and the list come from different
                    ' setting objects.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.DefaultVal
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.Tti
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.FontHeight
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.Rti
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strReturn = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.IsPrintReceiversName)
                Case CConst.TypeAdminSetting.ctlDialType
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.DialType()
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.RingPattern()
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.ReceiveType()
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' This is the receive count stored in the device settings. The regional upper
                    ' limit is not applied here; it lives on the define item that GetDefineItem
                    ' returns for the same type.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReceive()
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.TimeOfReceive()
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReDial()
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IntervalOfReDial()
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    ' The field builds this value from four device values: the auto change flag,
                    ' the outer telephone sound, the outer telephone call time and the voice check
                    ' flag. ctlOuterTelSound and ctlOuterTelCallTime have no case of their own
                    ' here.
                    strReturn = GetControlType(objControl). _
                                  ctlAutoCircuitChange. _
                                    CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAutoCircuitChange, _
                                                    objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.IsSound, _
                                                    objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime, _
                                                    objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsTelFaxVoiceCheck)
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAnsweringDevice().ToString()
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.IsEnable().ToString()
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.Volume()
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    ' Send and receive volume are joined as "send:receive", so send 3 and receive
                    ' 5 give "3:5". The order matches the two define items given to
                    ' ctlSoundVolumeSR in InitControl.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.SendVolume & ":" & _
                        objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    ' Flag settings are turned into text here with Convert.ToString, while a few
                    ' cases such as the answering device and sound enable call ToString on the
                    ' value instead. Each case gives the value's own text form.
                    strReturn = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsManualReceptionV34)
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strReturn = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsExternalPhoneSeparation())
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    strReturn = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.SendReceiveMode.IsReceivePrintPermissionAll())
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion.ToString
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    ' The circuit setting is returned as stored. InitControl sets up this field
                    ' with no define item, only the item list from
                    ' CAdmin.GetFaxSendCircuitItemList.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSendCircuitSetting
                Case CConst.TypeAdminSetting.ctlPausetime
                    ' The default pause time comes from the device, while the field's limits come
                    ' from the Pausetime define item in GetDefineItem. That define item is the
                    ' same whatever region the device is in.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Pausetime
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    ' Like ctlFaxIdNameList, this asks the field for its original value. The
                    ' device settings object is not used for the VoIP type.
                    strReturn = GetControlType(objControl).ctlVoIPSetting.GetOriginalValue()    ' [MFD_I-FAXSETTING_01]
            End Select

            Return strReturn

        End Function

        ''' <summary>
        ''' Only ever sets the chosen field visible; it never hides another field.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim objTempControl As MfpFaxSetting

            ' The cast runs before the Select, so even the two empty cases below fail when the
            ' control is not the fax page.
            objTempControl = GetControlType(objControl)

            ' The explicit empty cases for ctlOuterTelSound and ctlOuterTelCallTime end up the
            ' same as any type with no case: nothing changes and no error is raised.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    ' In Windows Forms a child shown this way only appears on screen when its
                    ' parent page is visible too. This method never changes the page's own
                    ' Visible.
                    objTempControl.ctlFaxID.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    objTempControl.ctlFaxIdNameList.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    objTempControl.ctlFaxIdName.Visible = True
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    objTempControl.ctlTtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    objTempControl.ctlTTIFontHeight.Visible = True
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    objTempControl.ctlRtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    objTempControl.ctlPrintReceiversName.Visible = True
                Case CConst.TypeAdminSetting.ctlDialType
                    objTempControl.ctlDialType.Visible = True
                Case CConst.TypeAdminSetting.ctlReceiveType
                    objTempControl.ctlReceiveType.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    objTempControl.ctlNumberOfReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    objTempControl.ctlTimeOfReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    objTempControl.ctlNumberOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    objTempControl.ctlIntervalOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    objTempControl.ctlAutoCircuitChange.Visible = True
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    objTempControl.ctlAnsweringDevice.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    objTempControl.ctlSoundEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    objTempControl.ctlSoundVolume.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    objTempControl.ctlSoundVolumeSR.Visible = True
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    objTempControl.ctlManualReceptionV34.Visible = True
                Case CConst.TypeAdminSetting.ctlRingPattern
                    objTempControl.ctlRingPattern.Visible = True
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    objTempControl.ctlExternalPhoneSeparation.Visible = True
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    objTempControl.ctlReceivePrintPermission.Visible = True
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    objTempControl.ctlSenderInfoApportion.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    objTempControl.ctlFaxSendCircuitSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlPausetime
                    objTempControl.ctlPausetime.Visible = True
                    ' (Pause Time)(Second)
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    ' MFD_I-FAXSETTING_01
                    objTempControl.ctlVoIPSetting.Visible = True
                ' These two types have no field on this page. Their values are carried in the
                ' ctlAutoCircuitChange value list built in GetDefaultData.
                Case CConst.TypeAdminSetting.ctlOuterTelSound
                    ' do nothing
                Case CConst.TypeAdminSetting.ctlOuterTelCallTime
                    ' do nothing
            End Select

        End Sub

        ''' <summary>
        ''' The page's own GUIToObject writes the edits into objDeviceAdminSetting; this wrapper
        ''' only casts the control.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, _
                                      ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            Dim objTempControl As MfpFaxSetting

            ' The parameter is ByRef and is passed straight on. When the page's GUIToObject also
            ' takes it by reference, the page works on the caller's variable itself.
            objTempControl = GetControlType(objControl)

            ' Nothing is checked or converted before this call. Any validation of the edited
            ' values happens inside the page's own GUIToObject.
            objTempControl.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Sets up every field with its define item, item list, labels and the shared ToolTip1.
        ''' Only number of receive and number of redial get region limits through the objDevice
        ''' passed to GetDefineItem. Time of receive gets its range set below instead. Pausetime and
        ''' VoIP also pass objDevice, but GetDefineItem does not read it for those types.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, _
                                      ByVal objParameterInfo As CParameterInfo, _
                                      ByVal objDevice As CDevice)
            ' objDevice is read directly below, through DeviceData for the sender list and through
            ' WhatIsMyFaxMarketArea for the time of receive. It must therefore be set here, even
            ' though GetDefineItem itself accepts Nothing.
            Dim objTempControl As MfpFaxSetting
            objTempControl = GetControlType(objControl)

            ' The fax ID is an editable field of ControlType.AdminFaxID. Its define item is
            ' requested without a device, so its limits are the same in every region.
            objTempControl.ctlFaxID.InitControl( _
                GetDefineItem(CConst.TypeAdminSetting.ctlFaxID), _
                ControlType.AdminFaxID, _
                objTempControl.ToolTip1, _
                objParameterInfo, CConst.IsReadOnly.No, _
                CConst.DoDispValueOnSpread.Yes)
            ' The sender name list gets only the tooltip, parameter info and display flag; no
            ' define item or item list is passed. GetDefaultData reads this field's original value
            ' for its default.
            objTempControl.ctlFaxIdNameList.InitControl(objTempControl.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.DoDispValueOnSpread.Yes)
            ' The item list comes from the sender list in the current device data, not from the
            ' original settings that GetDefaultData reads. No define item is passed.
            objTempControl.ctlFaxIdName.InitControl( _
                Nothing, _
                CAdmin.GetFaxIdNameItemList(objDevice.DeviceData.DeviceAdminSetting. _
                                            PermanentSetting.Fax.FaxSender.FaxSenderInfoList), _
                objTempControl.ToolTip1, _
                objParameterInfo, _
                CConst.DoDispValueOnSpread.Yes)
            ' The item lists for TTI, RTI and dial type are built from objDevice. Those for
            ' receive type, ring pattern and TTI font height are built from CAdmin calls that take
            ' no argument.
            objTempControl.ctlTtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTtiInfo), _
                                                  CAdmin.GetTtiInfoItemList(objDevice), _
                                                  objTempControl.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlRtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRtiInfo), _
                                                  CAdmin.GetRtiInfoItemList(objDevice), _
                                                  objTempControl.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)
            ' Switch fields get their two labels here. Most use the on and off messages.
            ' ctlManualReceptionV34 and ctlSenderInfoApportion use the use and do-not-use
            ' messages, and ctlReceivePrintPermission uses the permission and disapproval
            ' messages.
            objTempControl.ctlPrintReceiversName.InitControl(objParameterInfo.ManageOnMessage, _
                                                             objParameterInfo.ManageOffMessage, _
                                                             objTempControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlDialType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDialType), _
                                                   CAdmin.GetDialTypeItemList(objDevice), _
                                                   objTempControl.ToolTip1, _
                                                   objParameterInfo, _
                                                   CConst.DoDispValueOnSpread.Yes)
            ' Receive type and ring pattern pair a define item from GetDefineItem with a fixed
            ' item list. Their define items are requested without a device, so no regional change
            ' is made to them.
            objTempControl.ctlReceiveType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReceiveType), _
                                                      CAdmin.GetReceiveTypeItemList(), _
                                                      objTempControl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlRingPattern.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern), _
                                                      CAdmin.GetRingPatternItemList(), _
                                                      objTempControl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
            ' Passing objDevice applies the CANADA and HK receive count limits in GetDefineItem.
            objTempControl.ctlNumberOfReceive.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive, objDevice), _
                                                          ControlType.ValueArea, _
                                                          objTempControl.ToolTip1, _
                                                          objParameterInfo, _
                                                          CConst.IsReadOnly.No, _
                                                          CConst.DoDispValueOnSpread.Yes)

            ' [MFD_I-FAXSETTING_02]
            Dim defineItemTimeOfReceive As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive, objDevice)
            ' Time of receive range by region: USA 3 to 14, CHINA 4 to 29, INDIA 0 to 8, KOREA 0
            ' to 9, and every other region 0 to 45. The limits are written directly onto the item
            ' returned by GetDefineItem. This happens before the item is handed to
            ' ctlTimeOfReceive.InitControl below, so the field is set up with the region's range.
            Select Case objDevice.WhatIsMyFaxMarketArea()
                ' For example, a USA device ends with Min "3" and Max "14" on this define item
                ' before ctlTimeOfReceive.InitControl receives it.
                Case CEnumDefine.FaxMarketAreaType.USA
                    defineItemTimeOfReceive.Min = "3"
                    defineItemTimeOfReceive.Max = "14"
                Case CEnumDefine.FaxMarketAreaType.CHINA
                    defineItemTimeOfReceive.Min = "4"
                    defineItemTimeOfReceive.Max = "29"
                Case CEnumDefine.FaxMarketAreaType.INDIA
                    defineItemTimeOfReceive.Min = "0"
                    defineItemTimeOfReceive.Max = "8"
                Case CEnumDefine.FaxMarketAreaType.KOREA
                    defineItemTimeOfReceive.Min = "0"
                    defineItemTimeOfReceive.Max = "9"
                ' Case Else also catches CANADA, HK and the European regions. Those regions get
                ' their own limits for the receive and redial counts, but here they share the
                ' default time-of-receive range of 0 to 45.
                Case Else
                    defineItemTimeOfReceive.Min = "0"
                    defineItemTimeOfReceive.Max = "45"
            End Select
            ' [MFD_I-FAXSETTING_02]

            objTempControl.ctlTimeOfReceive.InitControl(defineItemTimeOfReceive, _
                                                        ControlType.ValueArea, _
                                                        objTempControl.ToolTip1, _
                                                        objParameterInfo, CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)
            ' Passing objDevice applies the regional redial limit in GetDefineItem.
            objTempControl.ctlNumberOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfRedial, objDevice), _
                                                         ControlType.ValueArea, _
                                                         objTempControl.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' The redial interval's define item is requested without a device. Unlike the redial
            ' count, its limits do not depend on the region.
            objTempControl.ctlIntervalOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIntervalOfRedial), _
                                                           ControlType.ValueArea, _
                                                           objTempControl.ToolTip1, _
                                                           objParameterInfo, _
                                                           CConst.IsReadOnly.No, _
                                                           CConst.DoDispValueOnSpread.Yes)
            ' ctlAutoCircuitChange takes a define item but no item list or labels. GetDefaultData
            ' later calls this same field's CreateValueList to build the combined default from
            ' four device values.
            objTempControl.ctlAutoCircuitChange.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAutoCircuitChange), _
                                                            objTempControl.ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.DoDispValueOnSpread.Yes)
            ' GetDefineItem has cases for the answering device, sound enable, external phone
            ' separation, print receiver's name, manual V34 reception and receive print
            ' permission. Even so, these switch fields are set up from their two labels alone, and
            ' no define item is requested for them.
            objTempControl.ctlAnsweringDevice.InitControl(objParameterInfo.ManageOnMessage, _
                                                          objParameterInfo.ManageOffMessage, _
                                                          objTempControl.ToolTip1, _
                                                          objParameterInfo, _
                                                          CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlSoundEnable.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, _
                                                      objTempControl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.DoDispValueOnSpread.Yes)
            ' The single monitor volume gets its own define item and is set up apart from the
            ' paired send and receive volumes that follow.
            objTempControl.ctlSoundVolume.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSoundVolume), _
                                                      ControlType.ValueArea, _
                                                      objTempControl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)
            ' Send and receive volume each have their own define item, in the same order as the
            ' "send:receive" value built in GetDefaultData.
            objTempControl.ctlSoundVolumeSR.InitControl(DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.SendVolume, _
                                                        DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume, _
                                                        ControlType.ValueArea, _
                                                        objTempControl.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)
            ' Manual V34 reception uses the use and do-not-use labels instead of on and off. Its
            ' default from GetDefaultData is the Convert.ToString text of IsManualReceptionV34.
            objTempControl.ctlManualReceptionV34.InitControl(objParameterInfo.DoUseMessage, _
                                                             objParameterInfo.DoNotUseMessage, _
                                                             objTempControl.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlExternalPhoneSeparation.InitControl(objParameterInfo.ManageOnMessage, _
                                                                  objParameterInfo.ManageOffMessage, _
                                                                  objTempControl.ToolTip1, _
                                                                  objParameterInfo, _
                                                                  CConst.DoDispValueOnSpread.Yes)
            ' The receive print permission switch is labelled with the permission and disapproval
            ' messages. Its default is read from SendReceiveMode.IsReceivePrintPermissionAll in
            ' the original settings.
            objTempControl.ctlReceivePrintPermission.InitControl(objParameterInfo.Permission, _
                                                                 objParameterInfo.Disapproval, _
                                                                 objTempControl.ToolTip1, _
                                                                 objParameterInfo, _
                                                                 CConst.DoDispValueOnSpread.Yes)
            objTempControl.ctlTTIFontHeight.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTTIFontHeight), _
                                                        CAdmin.GetTTIFontHeightTypeItemList(), _
                                                        objTempControl.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' Sender info apportion is another switch with the use and do-not-use labels.
            ' GetDefineItem has no case for it.
            objTempControl.ctlSenderInfoApportion.InitControl(objParameterInfo.DoUseMessage, _
                                                        objParameterInfo.DoNotUseMessage, _
                                                        objTempControl.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' No define item is given; the field is set up from the circuit item list alone.
            objTempControl.ctlFaxSendCircuitSetting.InitControl(Nothing, _
                                            CAdmin.GetFaxSendCircuitItemList, _
                                            objTempControl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.DoDispValueOnSpread.Yes)
            ' Pausetime passes objDevice, but the ctlPausetime case in GetDefineItem returns its
            ' define item unchanged, so the range does not depend on the region.
            objTempControl.ctlPausetime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPausetime, objDevice), _
                                                    ControlType.ValueArea, _
                                                    objTempControl.ToolTip1, _
                                                    objParameterInfo, _
                                                    CConst.IsReadOnly.No, _
                                                    CConst.DoDispValueOnSpread.Yes)

            ' ver.4.0.2 [MFD_I-FAXSETTING_01]
            objTempControl.ctlVoIPSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlVoIPSetting, objDevice), objTempControl.ToolTip1, objParameterInfo)
        End Sub

        ''' <summary>
        ''' Returns the define item that holds a setting's default and limits. When objDevice is
        ''' given, the receive count and redial count have their Max changed by market region before
        ''' they are returned. Without objDevice they are returned as they are.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As CDevice = Nothing) As CDefineItem
            ' Set only in the receive count and redial count branches, and only when objDevice is
            ' given. No other case reads it.
            Dim enmFaxMarketArea As CEnumDefine.FaxMarketAreaType

            ' Every case returns an object under DefDevicePermanentSetting_Fax. Only the receive
            ' count and redial count cases write anything before returning.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    Return DefDevicePermanentSetting_Fax.FaxID.ID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    ' The sender name list maps to the Name item of a FaxSenderInfo entry.
                    ' InitControl does not request this type, since ctlFaxIdNameList is set up
                    ' without a define item.
                    Return DefDevicePermanentSetting_Fax.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return DefDevicePermanentSetting_Fax.Information.Tti
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return DefDevicePermanentSetting_Fax.Information.Rti
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return DefDevicePermanentSetting_Fax.Information.PrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.ReceiveType
                Case CConst.TypeAdminSetting.ctlRingPattern
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlNumberOfReceive

                    ' CANADA caps the receive count at 2 and HK at 3. Other regions get a Max of
                    ' 15.
                    If Nothing IsNot objDevice Then
                        enmFaxMarketArea = objDevice.WhatIsMyFaxMarketArea()
                        ' Writing 15 first gives the item a definite Max on every call with a
                        ' device, whatever it held before. CANADA or HK then overwrite it with
                        ' their own limit.
                        DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15

                        ' The two checks are separate Ifs run one after the other. For example, a
                        ' CANADA device goes from "15" to "2", and the HK check then leaves it at
                        ' "2".
                        If enmFaxMarketArea = CEnumDefine.FaxMarketAreaType.CANADA Then
                            DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2

                        End If
                        If enmFaxMarketArea = CEnumDefine.FaxMarketAreaType.HK Then
                            DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                        End If
                    End If

                    ' Without objDevice, the item is returned with whatever Max it already holds.
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    ' USA, CANADA and HK cap the redial count at 2. GERMAN, FRANCE, OTHER_EUROPE
                    ' and UK cap it at 1. Other regions get a Max of 7.
                    If Nothing IsNot objDevice Then
                        enmFaxMarketArea = objDevice.WhatIsMyFaxMarketArea()
                        ' Every branch of this Select writes Max, including Case Else. So unlike
                        ' the receive count, no reset to a starting value is needed first.
                        Select Case enmFaxMarketArea
                            ' For example, an HK device gets Max "2", a UK device gets "1", and a
                            ' device in any region not listed in either branch gets "7".
                            Case CEnumDefine.FaxMarketAreaType.USA, CEnumDefine.FaxMarketAreaType.CANADA, CEnumDefine.FaxMarketAreaType.HK
                                DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_2
                            Case CEnumDefine.FaxMarketAreaType.GERMAN, CEnumDefine.FaxMarketAreaType.FRANCE, CEnumDefine.FaxMarketAreaType.OTHER_EUROPE, CEnumDefine.FaxMarketAreaType.UK
                                DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_1
                            Case Else
                                DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_7
                        End Select
                    End If

                    ' Without objDevice, the redial item is returned with the Max it already
                    ' holds.
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.IntervalOfReDial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.AutoCircuitChange
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.AnsweringDevice
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.Enable
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.Volume
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.ManualReceptionV34
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.ExternalPhoneSeparation
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    Return DefDevicePermanentSetting_Fax.SendReceiveMode.ReceivePrintPermission
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    Return DefDevicePermanentSetting_Fax.Information.FontHeight
                Case CConst.TypeAdminSetting.ctlPausetime
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.Pausetime
                ' The VoIP field is set up with the ErrorPageReDial item under VoIPSetting.
                ' objDevice is passed in by InitControl but is not read here.
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    ' ver.4.0.2 [MFD_I-FAXSETTING_01]
                    Return DefDevicePermanentSetting_Fax.CircuitParameter.VoIPSetting.ErrorPageReDial
                ' This covers ctlFaxIdName, ctlSoundVolumeSR, ctlSenderInfoApportion and
                ' ctlFaxSendCircuitSetting, none of which InitControl requests from here.
                Case Else
                    ' The Nothing returned here is not checked in this class. ctlFaxIdName and
                    ' ctlFaxSendCircuitSetting already receive Nothing directly from InitControl
                    ' in place of a define item.
                    Return Nothing
            End Select
        End Function
    End Class
End Namespace
