' Connects the fax admin setting panel (MfpFaxSetting) to the device data and the definition
' items, one setting type at a time. Each public method takes the panel as a plain Control, casts
' it, and switches on a TypeAdminSetting value. The switch reaches the matching child control, its
' value or text, its original device value, or its visibility. InitControl sets up every child
' control with the shared tooltip, messages, choice lists and a definition item from
' GetDefineItem. When GetDefineItem is given a device, it writes region-dependent maximums for
' ring count and redials onto the definition items it returns. The device's market area therefore
' decides the limits the controls receive.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports system.Convert
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.FaxMgt

Namespace GUI.MdiChild.AdminSetting.Common.Process
    ''' <summary>
    ''' Maps each fax admin setting type to its control on an MfpFaxSetting panel, to its field in
    ''' the device record, and to its definition item for input limits. All members are shared, and
    ''' every method takes the panel as a plain Control and casts it.
    ''' </summary>
    Public Class CFaxSetting
        ''' <summary>
        ''' Redial maximums are kept as strings, the form in which Max is assigned below.
        ''' </summary>
        Private Const DEF_NUMBEROFREDIAL_7 = "7"
        ''' <summary>
        ''' China, Taiwan and Indonesia get the redial maximum of 2, and Vietnam, Europe, Singapore
        ''' and Malaysia get 1. Every other region gets 7, but only when GetDefineItem is called
        ''' with a device.
        ''' </summary>
        Private Const DEF_NUMBEROFREDIAL_2 = "2"
        Private Const DEF_NUMBEROFREDIAL_1 = "1"

        ''' <summary>
        ''' Ring count maximums are kept as strings, the form in which Max is assigned below.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_15 = "15"
        ''' <summary>
        ''' Taiwan gets a ring count maximum of 2 and Indonesia gets 3. Any other region gets 15,
        ''' and that value also replaces a lower Max left on the item by an earlier device.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_3 = "3"
        Private Const DEF_NUMBEROFRECIVE_2 = "2"

        ''' <summary>
        ''' Single cast point for the whole class. Every public member except GetDefaultData calls
        ''' it on entry. GetDefaultData calls it only in its name list, auto circuit change and VoIP
        ''' cases, so its other cases never touch objControl and work with a panel of any type, or
        ''' with Nothing.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting
            ' CType throws InvalidCastException when the control is not an MfpFaxSetting. A
            ' Nothing control comes back as Nothing and fails at the first member access in the
            ' callers.
            Return CType(objControl, IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting)
        End Function

        ''' <summary>
        ''' コントロールの表示値を取得する
        ''' </summary>
        ''' <param name="objControl">パネルコントロール</param>
        ''' <param name="enmType">種別</param>
        ''' <returns>値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) _
                              As String

            ' Unknown setting types fall through the Select and return "".
            Dim strData As String = ""
            ' The cast runs before the Select, so a panel of the wrong type throws even for a
            ' setting type this method has no case for.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)

            ' Each control is read through GetValue. GetDisplayValue reads the same controls
            ' through GetText.
            Select Case enmType
                ' The 26 types handled here are the same ones handled by GetDisplayValue,
                ' GetControl, GetDefaultData and VisibleTargetPanel. A new fax setting type needs
                ' a case in each of them, or it quietly yields "", Nothing or no change.
                Case CConst.TypeAdminSetting.ctlFaxID
                    strData = objFaxSetting.ctlFaxID.GetValue
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    strData = objFaxSetting.ctlFaxIdNameList.GetValue
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strData = objFaxSetting.ctlFaxIdName.GetValue
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strData = objFaxSetting.ctlTtiInfo.GetValue
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    strData = objFaxSetting.ctlTTIFontHeight.GetValue
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strData = objFaxSetting.ctlRtiInfo.GetValue
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strData = objFaxSetting.ctlPrintReceiversName.GetValue
                Case CConst.TypeAdminSetting.ctlDialType
                    strData = objFaxSetting.ctlDialType.GetValue
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strData = objFaxSetting.ctlReceiveType.GetValue
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' No range check happens here. The ring count comes back exactly as the
                    ' control holds it, whatever region maximum InitControl gave that control.
                    strData = objFaxSetting.ctlNumberOfReceive.GetValue
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    strData = objFaxSetting.ctlTimeOfReceive.GetValue
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strData = objFaxSetting.ctlNumberOfRedial.GetValue
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strData = objFaxSetting.ctlIntervalOfRedial.GetValue
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    ' Auto circuit change comes back as one value from one control.
                    ' GetDefaultData, however, builds this type's original value from four device
                    ' fields through the same control's CreateValueList.
                    strData = objFaxSetting.ctlAutoCircuitChange.GetValue
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strData = objFaxSetting.ctlAnsweringDevice.GetValue
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strData = objFaxSetting.ctlSoundEnable.GetValue
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strData = objFaxSetting.ctlSoundVolume.GetValue
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    ' The send/receive volume pair returns whatever value the pair control gives.
                    ' GetDefaultData builds this type's original value from two device fields
                    ' joined by a colon.
                    strData = objFaxSetting.ctlSoundVolumeSR.GetValue
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    strData = objFaxSetting.ctlManualReceptionV34.GetValue
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strData = objFaxSetting.ctlRingPattern.GetValue
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strData = objFaxSetting.ctlExternalPhoneSeparation.GetValue
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    strData = objFaxSetting.ctlReceivePrintPermission.GetValue
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    strData = objFaxSetting.ctlSenderInfoApportion.GetValue
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    strData = objFaxSetting.ctlFaxSendCircuitSetting.GetValue
                Case CConst.TypeAdminSetting.ctlPausetime
                    strData = objFaxSetting.ctlPausetime.GetValue
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    strData = objFaxSetting.ctlVoIPSetting.GetValue
            End Select
            ' Callers cannot tell an unknown type from a control whose value is empty, since both
            ' come back as "".
            Return strData
        End Function

        ''' <summary>
        ''' コントロールの表示内容を取得する
        ''' </summary>
        ''' <param name="objControl">パネルコントロール</param>
        ''' <param name="enmType">種別</param>
        ''' <returns>値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) _
                              As String

            ' Unknown setting types fall through the Select and return "".
            Dim strData As String = ""
            ' Same cast-first order as GetDisplayData: a panel of the wrong type throws before the
            ' setting type is looked at.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)

            ' Each control is read through GetText. GetDisplayData reads the same controls through
            ' GetValue.
            Select Case enmType
                ' The case list mirrors GetDisplayData one for one, so for any type the two
                ' methods return the value form and the text form of the same control.
                Case CConst.TypeAdminSetting.ctlFaxID
                    strData = objFaxSetting.ctlFaxID.GetText
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    strData = objFaxSetting.ctlFaxIdNameList.GetText
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    strData = objFaxSetting.ctlFaxIdName.GetText
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strData = objFaxSetting.ctlTtiInfo.GetText
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    strData = objFaxSetting.ctlTTIFontHeight.GetText
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strData = objFaxSetting.ctlRtiInfo.GetText
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    strData = objFaxSetting.ctlPrintReceiversName.GetText
                Case CConst.TypeAdminSetting.ctlDialType
                    strData = objFaxSetting.ctlDialType.GetText
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strData = objFaxSetting.ctlReceiveType.GetText
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    strData = objFaxSetting.ctlNumberOfReceive.GetText
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    strData = objFaxSetting.ctlTimeOfReceive.GetText
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    strData = objFaxSetting.ctlNumberOfRedial.GetText
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strData = objFaxSetting.ctlIntervalOfRedial.GetText
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    strData = objFaxSetting.ctlAutoCircuitChange.GetText
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    strData = objFaxSetting.ctlAnsweringDevice.GetText
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    strData = objFaxSetting.ctlSoundEnable.GetText
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strData = objFaxSetting.ctlSoundVolume.GetText
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    strData = objFaxSetting.ctlSoundVolumeSR.GetText
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    strData = objFaxSetting.ctlManualReceptionV34.GetText
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strData = objFaxSetting.ctlRingPattern.GetText
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strData = objFaxSetting.ctlExternalPhoneSeparation.GetText
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    strData = objFaxSetting.ctlReceivePrintPermission.GetText
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    strData = objFaxSetting.ctlSenderInfoApportion.GetText
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    strData = objFaxSetting.ctlFaxSendCircuitSetting.GetText
                Case CConst.TypeAdminSetting.ctlPausetime
                    strData = objFaxSetting.ctlPausetime.GetText
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    strData = objFaxSetting.ctlVoIPSetting.GetText
            End Select
            ' As in GetDisplayData, an unknown type and an empty text both return "".
            Return strData
        End Function

        ''' <summary>
        ''' コントロールを取得する
        ''' </summary>
        ''' <param name="objControl">パネルコントロール</param>
        ''' <param name="enmType">種別</param>
        ''' <returns>コントロール</returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control

            ' The result is typed as Control, so callers that need a member of the specific
            ' control class must cast it back themselves.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)

            ' Types with no control here return Nothing, so callers must check before using the
            ' result.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    ' Each returned control is the panel's own field, so a change the caller makes
                    ' to it, such as Visible or Enabled, acts on the live panel.
                    Return objFaxSetting.ctlFaxID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    Return objFaxSetting.ctlFaxIdNameList
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    Return objFaxSetting.ctlFaxIdName
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return objFaxSetting.ctlTtiInfo
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    Return objFaxSetting.ctlTTIFontHeight
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return objFaxSetting.ctlRtiInfo
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return objFaxSetting.ctlPrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return objFaxSetting.ctlDialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return objFaxSetting.ctlReceiveType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    Return objFaxSetting.ctlNumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    Return objFaxSetting.ctlTimeOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    Return objFaxSetting.ctlNumberOfRedial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return objFaxSetting.ctlIntervalOfRedial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return objFaxSetting.ctlAutoCircuitChange
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return objFaxSetting.ctlAnsweringDevice
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return objFaxSetting.ctlSoundEnable
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return objFaxSetting.ctlSoundVolume
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    Return objFaxSetting.ctlSoundVolumeSR
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    Return objFaxSetting.ctlManualReceptionV34
                Case CConst.TypeAdminSetting.ctlRingPattern
                    Return objFaxSetting.ctlRingPattern
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    Return objFaxSetting.ctlExternalPhoneSeparation
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    Return objFaxSetting.ctlReceivePrintPermission
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    Return objFaxSetting.ctlSenderInfoApportion
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    Return objFaxSetting.ctlFaxSendCircuitSetting
                Case CConst.TypeAdminSetting.ctlPausetime
                    Return objFaxSetting.ctlPausetime
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    Return objFaxSetting.ctlVoIPSetting
                ' Case Else is the only path to Nothing here. Each of the 26 listed types returns
                ' its matching panel field.
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' コントロールの初期値(装置登録の値)を取得する
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">装置登録時の情報</param>
        ''' <param name="enmType">種別</param>
        ''' <param name="objControl">パネルコントロール</param>
        ''' <returns>コントロールの初期値</returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As System.Windows.Forms.Control) As String
            ' Types with no case here return "". objOriginalDeviceAdminSetting must not be Nothing
            ' for any case that reads it.
            Dim strData As String = ""
            ' Apart from the three control-backed cases, each value is read from
            ' PermanentSetting.Fax of the record passed in at the time of the call. Nothing is
            ' cached between calls.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxID.ID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    ' The name list and the VoIP setting take their original value from the
                    ' control rather than from the device record. These two cases therefore read
                    ' objControl, while the others read only the device record.
                    Dim fax As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)
                    strData = fax.ctlFaxIdNameList.GetOriginalValue
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    ' The sender name's original value is the sender block's DefaultVal, not an
                    ' entry from the sender list.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.DefaultVal
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.Tti
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    ' Font height is read from Information alongside Tti and Rti, the same branch
                    ' where GetDefineItem finds its definition item.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.FontHeight
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.Rti
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    ' Convert.ToString turns the flag into its text form so every case returns a
                    ' string.
                    strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.Information.IsPrintReceiversName)
                Case CConst.TypeAdminSetting.ctlDialType
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.DialType
                ' Ring pattern sits right after dial type here, in a different spot than in the
                ' other methods. The order does not change results, because each type matches
                ' exactly one case.
                Case CConst.TypeAdminSetting.ctlRingPattern
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlReceiveType
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.ReceiveType
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' The ring count is returned unclipped. A stored 10 on a Taiwan device, whose
                    ' Max GetDefineItem lowers to 2, still comes back as 10.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    ' Receive time is likewise not checked against the region range InitControl
                    ' sets. A stored 2 on a UK device, whose range starts at 4, comes back
                    ' unchanged.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    ' The redial count is not clipped either. A stored 5 on a Europe device, which
                    ' is capped at 1, comes back as 5.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.NumberOfReDial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IntervalOfReDial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    ' This case needs both arguments: the panel supplies CreateValueList and the
                    ' record supplies its four inputs.
                    Dim fax As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)
                    ' Auto circuit change is one control over four device fields. The control's
                    ' CreateValueList folds the switch, the outer phone sound, the call time and
                    ' the voice check into one value.
                    strData = fax.ctlAutoCircuitChange.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAutoCircuitChange, _
                                objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.IsSound, _
                                objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.OuterTelephone.CallTime, _
                                objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsTelFaxVoiceCheck)
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    ' The answering device flag is turned into text with its own ToString, while
                    ' several neighbouring flags go through Convert.ToString.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsAnsweringDevice.ToString
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    ' The sound enable flag sits under CircuitMonitorSound together with the
                    ' volumes, not directly under CircuitParameter.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.Volume
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    ' Send and receive volume are joined with a colon into one value, so send 3
                    ' and receive 5 give "3:5".
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.SendVolume + ":" + _
                              objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume

                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsManualReceptionV34)
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.IsExternalPhoneSeparation)
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    ' The device field holds whether receive printing is permitted for all, and is
                    ' read under SendReceiveMode rather than CircuitParameter.
                    strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Fax.SendReceiveMode.IsReceivePrintPermissionAll)
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    ' Sender info apportion and send circuit setting sit directly under Fax, not
                    ' under CircuitParameter.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.EnableSenderInfoApportion.ToString
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSendCircuitSetting
                Case CConst.TypeAdminSetting.ctlPausetime
                    ' Pause time sits under CircuitParameter, like the redial and receive values.
                    strData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.CircuitParameter.Pausetime
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)
                    strData = objFaxSetting.ctlVoIPSetting.GetOriginalValue
            End Select
            ' An unknown type returns "", the same result as a record field that holds an empty
            ' string.
            Return strData
        End Function

        ''' <summary>
        ''' 表示パネル制御
        ''' </summary>
        ''' <param name="objControl">表示するコントロール</param>
        ''' <param name="enmType">種別</param>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' The cast comes first here too, so a panel of the wrong type throws before any
            ' control is shown.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)

            ' Only the chosen control is made visible. Other controls keep their current Visible
            ' state, and an unknown type changes nothing.
            Select Case enmType
                ' Only the child control's Visible property is set. As usual in Windows Forms, the
                ' control appears only if the panel that holds it is visible as well.
                Case CConst.TypeAdminSetting.ctlFaxID
                    objFaxSetting.ctlFaxID.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    objFaxSetting.ctlFaxIdNameList.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxIdName
                    objFaxSetting.ctlFaxIdName.Visible = True
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    objFaxSetting.ctlTtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    objFaxSetting.ctlTTIFontHeight.Visible = True
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    objFaxSetting.ctlRtiInfo.Visible = True
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    objFaxSetting.ctlPrintReceiversName.Visible = True
                Case CConst.TypeAdminSetting.ctlDialType
                    objFaxSetting.ctlDialType.Visible = True
                Case CConst.TypeAdminSetting.ctlReceiveType
                    objFaxSetting.ctlReceiveType.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    objFaxSetting.ctlNumberOfReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    objFaxSetting.ctlTimeOfReceive.Visible = True
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    objFaxSetting.ctlNumberOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    objFaxSetting.ctlIntervalOfRedial.Visible = True
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    objFaxSetting.ctlAutoCircuitChange.Visible = True
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    objFaxSetting.ctlAnsweringDevice.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    objFaxSetting.ctlSoundEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    objFaxSetting.ctlSoundVolume.Visible = True
                Case CConst.TypeAdminSetting.ctlSoundVolumeSR
                    objFaxSetting.ctlSoundVolumeSR.Visible = True
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    objFaxSetting.ctlManualReceptionV34.Visible = True
                Case CConst.TypeAdminSetting.ctlRingPattern
                    objFaxSetting.ctlRingPattern.Visible = True
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    objFaxSetting.ctlExternalPhoneSeparation.Visible = True
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    objFaxSetting.ctlReceivePrintPermission.Visible = True
                Case CConst.TypeAdminSetting.ctlSenderInfoApportion
                    objFaxSetting.ctlSenderInfoApportion.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxSendCircuitSetting
                    objFaxSetting.ctlFaxSendCircuitSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlPausetime
                    objFaxSetting.ctlPausetime.Visible = True
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    objFaxSetting.ctlVoIPSetting.Visible = True
            End Select
        End Sub

        ''' <summary>
        ''' GUI画面[コントロール]→[業務コンポーネント]
        ''' </summary>
        ''' <param name="objControl">コントロール</param>
        ''' <param name="objDeviceAdminSetting">業務コンポーネント</param>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As DataObjectV751.Device.CDeviceAdminSetting)

            ' The panel copies its own edited values into objDeviceAdminSetting; this class only
            ' casts and delegates.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)
            ' Unlike the per-type methods, this covers the whole panel in one call, and no setting
            ' type is involved.
            objFaxSetting.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' パネルコントロールの初期化[画面初期]
        ''' </summary>
        ''' <param name="objControl">パネルコントロール</param>
        ''' <param name="objParameterInfo">パラメータ情報</param>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV751.CDevice)

            ' objDevice must not be Nothing here: it supplies several item lists and the fax
            ' market region.
            Dim objFaxSetting As IT6Ph233Plugin.GUI.MdiChild.AdminSetting.MfpFaxSetting = GetControlType(objControl)

            ' Each control gets its definition item for input limits, the panel's shared ToolTip1,
            ' the parameter info for messages, and DoDispValueOnSpread.Yes.
            objFaxSetting.ctlFaxID.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFaxID), _
                                               PsaInputText.ControlType.AdminFaxID, _
                                               objFaxSetting.ToolTip1, _
                                               objParameterInfo, _
                                               CConst.IsReadOnly.No, _
                                               CConst.DoDispValueOnSpread.Yes)
            ' The name list gets no definition item and no item list, only the shared tooltip, the
            ' parameter info and the display flag.
            objFaxSetting.ctlFaxIdNameList.InitControl(objFaxSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The fax ID name choices come from the sender list in the device's current settings,
            ' not the original ones. No definition item is passed for this control.
            objFaxSetting.ctlFaxIdName.InitControl(Nothing, CAdmin.GetFaxIdNameItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            ' Tti, Rti and dial type choices are built from the device. The receive type, ring
            ' pattern, font height and send circuit lists take no device, so their choices do not
            ' depend on which device is being set up.
            objFaxSetting.ctlTtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTtiInfo), CAdmin.GetTtiInfoItemList(objDevice), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlRtiInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRtiInfo), CAdmin.GetRtiInfoItemList(objDevice), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            ' On/off toggles show the manage on and manage off messages as their two states.
            objFaxSetting.ctlPrintReceiversName.InitControl(objParameterInfo.ManageOnMessage, _
                                                            objParameterInfo.ManageOffMessage, _
                                                            objFaxSetting.ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlDialType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDialType), CAdmin.GetDialTypeItemList(objDevice), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlReceiveType.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlReceiveType), CAdmin.GetReceiveTypeItemList(), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlRingPattern.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern), CAdmin.GetRingPatternItemList(), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Passing objDevice lets GetDefineItem apply the region maximum for the ring count
            ' before the control is built.
            objFaxSetting.ctlNumberOfReceive.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive, objDevice), _
                                                         PsaInputText.ControlType.ValueArea, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)

            ' The device is passed, but the time-of-receive case in GetDefineItem does not read
            ' it. The region limits for this item are set right here instead.
            Dim objDefineItem As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive, objDevice)
            ' The market area is read here once for the receive time. GetDefineItem reads it again
            ' separately for ring count and redials, and all three limits follow the same device.
            Dim marketArea As CEnumDefine.FaxMarketAreaType = objDevice.WhatIsMyFaxMarketArea

            ' Min and Max must be written before ctlTimeOfReceive.InitControl below, because that
            ' call receives this item. A UK device accepts 4 to 29, China 3 to 14, Korea 0 to 8
            ' and Japan 0 to 9. Any region not listed accepts 0 to 45.
            Select Case marketArea

                ' Worked case: a China device gets a receive time of 3 to 14 here. GetDefineItem's
                ' default branch gives it a ring count Max of 15, and its redial Max is 2.
                Case CEnumDefine.FaxMarketAreaType.China
                    objDefineItem.Min = "3"
                    objDefineItem.Max = "14"

                ' A UK device matches no ring count or redial region case in GetDefineItem. It
                ' gets 4 to 29 here, a ring count Max of 15 and a redial Max of 7.
                Case CEnumDefine.FaxMarketAreaType.UK

                    objDefineItem.Min = "4"
                    objDefineItem.Max = "29"

                ' Korea and Japan share a Min of 0 and differ only in Max, 8 against 9.
                Case CEnumDefine.FaxMarketAreaType.Korea

                    objDefineItem.Min = "0"
                    objDefineItem.Max = "8"

                Case CEnumDefine.FaxMarketAreaType.Japan

                    objDefineItem.Min = "0"
                    objDefineItem.Max = "9"

                ' Taiwan, Indonesia, Vietnam, Europe, Singapore and Malaysia all land here, so
                ' their receive time is 0 to 45 even though GetDefineItem lowers their ring count
                ' or redial limits.
                Case Else
                    objDefineItem.Min = "0"
                    objDefineItem.Max = "45"

            End Select

            ' The limits are written as strings, matching the string constants GetDefineItem
            ' assigns to Max.
            objFaxSetting.ctlTimeOfReceive.InitControl(objDefineItem, _
                                                         PsaInputText.ControlType.ValueArea, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' Passing objDevice lets GetDefineItem apply the region maximum for redials before the
            ' control is built.
            objFaxSetting.ctlNumberOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfRedial, objDevice), _
                                                        PsaInputText.ControlType.ValueArea, _
                                                        objFaxSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)
            ' The redial interval is fetched without a device, as is the sound volume below. Their
            ' items keep whatever limits they were defined with.
            objFaxSetting.ctlIntervalOfRedial.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIntervalOfRedial), _
                                                          PsaInputText.ControlType.ValueArea, _
                                                          objFaxSetting.ToolTip1, _
                                                          objParameterInfo, _
                                                          CConst.IsReadOnly.No, _
                                                          CConst.DoDispValueOnSpread.Yes)
            ' Auto circuit change receives its definition item but no control type or item list.
            ' This is the control whose CreateValueList GetDefaultData uses to combine four device
            ' fields.
            objFaxSetting.ctlAutoCircuitChange.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAutoCircuitChange), _
                                                           objFaxSetting.ToolTip1, _
                                                           objParameterInfo, _
                                                           CConst.DoDispValueOnSpread.Yes)
            ' Answering device, sound enable and external phone separation are on/off toggles.
            ' They use the same manage on/off texts as the receiver name toggle above.
            objFaxSetting.ctlAnsweringDevice.InitControl(objParameterInfo.ManageOnMessage, _
                                                         objParameterInfo.ManageOffMessage, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlSoundEnable.InitControl(objParameterInfo.ManageOnMessage, _
                                                         objParameterInfo.ManageOffMessage, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' Sound volume is a plain value field with no region limits, unlike the ring count and
            ' redial fields.
            objFaxSetting.ctlSoundVolume.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSoundVolume), _
                                                         PsaInputText.ControlType.ValueArea, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' The send/receive volume pair takes its two definition items directly. GetDefineItem
            ' has no case for ctlSoundVolumeSR and would return Nothing.
            objFaxSetting.ctlSoundVolumeSR.InitControl(DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.SendVolume, _
                                                       DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.ReceiveVolume, _
                                                         PsaInputText.ControlType.ValueArea, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' This toggle shows use and do-not-use texts instead of on/off.
            objFaxSetting.ctlManualReceptionV34.InitControl(objParameterInfo.DoUseMessage, _
                                                            objParameterInfo.DoNotUseMessage, _
                                                            objFaxSetting.ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.DoDispValueOnSpread.Yes)
            objFaxSetting.ctlExternalPhoneSeparation.InitControl(objParameterInfo.ManageOnMessage, _
                                                                 objParameterInfo.ManageOffMessage, _
                                                                 objFaxSetting.ToolTip1, _
                                                                 objParameterInfo, _
                                                                 CConst.DoDispValueOnSpread.Yes)
            ' Print permission shows the permission and disapproval texts as its two states.
            objFaxSetting.ctlReceivePrintPermission.InitControl(objParameterInfo.Permission, _
                                                                objParameterInfo.Disapproval, _
                                                                objFaxSetting.ToolTip1, _
                                                                objParameterInfo, _
                                                                CConst.DoDispValueOnSpread.Yes)
            ' Font height is a choice list, limited by the FontHeight definition item.
            objFaxSetting.ctlTTIFontHeight.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlTTIFontHeight), CAdmin.GetTTIFontHeightTypeItemList(), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)

            ' Sender info apportion uses the same use/do-not-use texts as the V34 toggle.
            objFaxSetting.ctlSenderInfoApportion.InitControl(objParameterInfo.DoUseMessage, _
                                                             objParameterInfo.DoNotUseMessage, _
                                                             objFaxSetting.ToolTip1, _
                                                             objParameterInfo, _
                                                             CConst.DoDispValueOnSpread.Yes)
            ' No definition item is passed for the send circuit control, so its choices come only
            ' from the item list.
            objFaxSetting.ctlFaxSendCircuitSetting.InitControl(Nothing, CAdmin.GetFaxSendCircuitItemList(), objFaxSetting.ToolTip1, _
                                               objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' objDevice is passed for the pause time, but GetDefineItem reads the device only for
            ' ring count and redials, so this item comes back unchanged.
            objFaxSetting.ctlPausetime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPausetime, objDevice), _
                                                         PsaInputText.ControlType.ValueArea, _
                                                         objFaxSetting.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.IsReadOnly.No, _
                                                         CConst.DoDispValueOnSpread.Yes)
            ' The VoIP control is limited by the error page redial definition item and takes no
            ' display flag.
            objFaxSetting.ctlVoIPSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlVoIPSetting, objDevice), objFaxSetting.ToolTip1, objParameterInfo)
        End Sub

        ''' <summary>
        ''' 種別に応じた定義項目一覧の取得
        ''' </summary>
        ''' <param name="enmType">種別</param>
        ''' <returns>定義項目一覧</returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As DataObjectV751.CDevice = Nothing) As [Define].Objects.Defines.Parameter.CDefineItem

            ' The two region cases write Max onto the item at the same path they then return. The
            ' written limit stays on that item for every later caller, with or without a device.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlFaxID
                    Return Define.Validater.DefDevicePermanentSetting_Fax.FaxID.ID
                Case CConst.TypeAdminSetting.ctlFaxIdNameList
                    Return Define.Validater.DefDevicePermanentSetting_Fax.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name
                Case CConst.TypeAdminSetting.ctlTtiInfo
                    Return Define.Validater.DefDevicePermanentSetting_Fax.Information.Tti
                Case CConst.TypeAdminSetting.ctlRtiInfo
                    Return Define.Validater.DefDevicePermanentSetting_Fax.Information.Rti
                Case CConst.TypeAdminSetting.ctlPrintReceiversName
                    Return Define.Validater.DefDevicePermanentSetting_Fax.Information.PrintReceiversName
                Case CConst.TypeAdminSetting.ctlDialType
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.DialType
                Case CConst.TypeAdminSetting.ctlReceiveType
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.ReceiveType
                Case CConst.TypeAdminSetting.ctlRingPattern
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.RingPattern
                Case CConst.TypeAdminSetting.ctlNumberOfReceive
                    ' The region check runs only when a device is given. Called without one, the
                    ' item comes back with whatever Max it already has.
                    If objDevice IsNot Nothing Then
                        ' The market area is read only after the Nothing check, so a call without
                        ' a device never touches WhatIsMyFaxMarketArea.
                        Dim marketArea As CEnumDefine.FaxMarketAreaType = objDevice.WhatIsMyFaxMarketArea
                        ' Taiwan lowers the maximum ring count to 2 and Indonesia to 3. Every
                        ' other region sets the item's Max back to 15.
                        Select Case marketArea
                            Case CEnumDefine.FaxMarketAreaType.Taiwan
                                ' Max is written on the definition item before that item is
                                ' returned, so the control built from it gets the lowered limit.
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                            Case CEnumDefine.FaxMarketAreaType.Indonesia
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                            Case Else
                                ' Resetting to 15 undoes a lower Max left by an earlier Taiwan or
                                ' Indonesia device, since nothing else here restores the item.
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15

                        End Select
                    End If
                    ' Worked case: after a Taiwan panel is initialized, a later call for this type
                    ' without a device returns the item with Max "2", not "15".
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReceive
                Case CConst.TypeAdminSetting.ctlTimeOfReceive
                    ' Receive time is returned untouched here. Its region range is written by
                    ' InitControl onto the item it gets back.
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.TimeOfReceive
                Case CConst.TypeAdminSetting.ctlNumberOfRedial
                    ' As with the ring count, region limits apply only when a device is passed in.
                    If objDevice IsNot Nothing Then
                        Dim marketArea As CEnumDefine.FaxMarketAreaType = objDevice.WhatIsMyFaxMarketArea
                        ' China, Taiwan and Indonesia cap redials at 2, and Vietnam, Europe,
                        ' Singapore and Malaysia cap them at 1. Any other region sets the item's
                        ' Max back to 7.
                        Select Case marketArea
                            Case CEnumDefine.FaxMarketAreaType.China, CEnumDefine.FaxMarketAreaType.Taiwan, CEnumDefine.FaxMarketAreaType.Indonesia
                                ' Indonesia is capped at 2 redials here and at 3 ring counts
                                ' above. Taiwan is capped at 2 for both.
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_2
                            Case CEnumDefine.FaxMarketAreaType.Vietnam, CEnumDefine.FaxMarketAreaType.Europe, CEnumDefine.FaxMarketAreaType.Singapore, CEnumDefine.FaxMarketAreaType.Malaysia
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_1
                            Case Else
                                ' This resets Max to 7 after an earlier lower cap, for the same
                                ' reason as the ring count reset to 15.
                                Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial.Max = DEF_NUMBEROFREDIAL_7

                        End Select
                    End If
                    ' Worked case: initializing a Vietnam panel leaves Max "1" on this item, and a
                    ' call without a device afterwards still returns that Max.
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.NumberOfReDial
                Case CConst.TypeAdminSetting.ctlIntervalOfRedial
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.IntervalOfReDial
                Case CConst.TypeAdminSetting.ctlAutoCircuitChange
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.AutoCircuitChange
                Case CConst.TypeAdminSetting.ctlAnsweringDevice
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.AnsweringDevice
                Case CConst.TypeAdminSetting.ctlSoundEnable
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.Enable
                Case CConst.TypeAdminSetting.ctlSoundVolume
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.CircuitMonitorSound.Volume
                Case CConst.TypeAdminSetting.ctlManualReceptionV34
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.ManualReceptionV34
                Case CConst.TypeAdminSetting.ctlExternalPhoneSeparation
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.ExternalPhoneSeparation
                Case CConst.TypeAdminSetting.ctlReceivePrintPermission
                    ' The print permission item is under SendReceiveMode, the same branch
                    ' GetDefaultData reads the permission flag from.
                    Return Define.Validater.DefDevicePermanentSetting_Fax.SendReceiveMode.ReceivePrintPermission
                Case CConst.TypeAdminSetting.ctlTTIFontHeight
                    ' Font height sits under Information together with Tti and Rti.
                    Return Define.Validater.DefDevicePermanentSetting_Fax.Information.FontHeight
                Case CConst.TypeAdminSetting.ctlPausetime
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.Pausetime
                ' The VoIP setting is represented by its error page redial item.
                Case CConst.TypeAdminSetting.ctlVoIPSetting
                    Return Define.Validater.DefDevicePermanentSetting_Fax.CircuitParameter.VoIPSetting.ErrorPageReDial
                ' Sender ID name, send/receive volume, sender info apportion and send circuit
                ' setting have no case here and get Nothing. InitControl passes Nothing or
                ' separate items for those controls instead of calling this.
                Case Else
                    ' Any type without a case, including a value newly added to the enumeration,
                    ' lands here and gets Nothing.
                    Return Nothing
            End Select

        End Function

    End Class
End Namespace
