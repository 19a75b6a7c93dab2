' Maps sleep and power-saving settings between the CConst.TypeAdminSetting enumeration and the
' child controls of an MfpSleepSetting panel. Each public method receives the panel as a plain
' Control, casts it through GetControlType, and then dispatches on the enumeration value to one
' child control to read its value or text, return the control, or make it visible. InitControl
' prepares the children with define items, item lists, tooltip and on/off messages, and it first
' adjusts the minimum of the low-power and sleep-mode items by market area and device family.
' GetDefaultData builds strings from the original CDeviceAdminSetting. GUIToObject passes the
' panel's current state back into a CDeviceAdminSetting.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.MdiChild.AdminSetting.PowerManage
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage

    ''' <summary>
    ''' Sleep Mode Setting Function
    ''' </summary>
    ''' <remarks>Class CSleepSetting Start</remarks>
    Public Class CSleepSetting

#Region "Private Methods"
        ''' <summary>
        ''' Get MfpSleepSetting Object
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <remarks>Function GetControlType Start</remarks>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpSleepSetting
            ' CType with Option Strict On is a checked conversion: any control that is not an
            ' MfpSleepSetting raises InvalidCastException here, and a Nothing argument comes back
            ' as Nothing, so the caller's first member access then fails instead.
            Return CType(objControl, MfpSleepSetting)
        End Function
#End Region

#Region "Public Methods"
        ''' <summary>
        ''' Get Control Value
        ''' </summary>
        ''' <param name="objControl">Control</param>
        ''' <param name="enmType">Control Type</param>
        ''' <returns>Control setting value</returns>
        ''' <remarks>Function GetDisplayData Start</remarks>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            ' Starts as an empty string, so an enumeration value with no matching Case below is
            ' returned as "" rather than Nothing.
            Dim strReturn As String = ""
            Dim objMfpSleepSetting As MfpSleepSetting
            objMfpSleepSetting = GetControlType(objControl)

            ' Each branch asks the child control for its stored value through GetValue, which is
            ' distinct from the shown text that GetDisplayValue returns for the same setting.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    ' Each case reads one child control, so adding a setting to the panel means
                    ' adding a branch here and in every other Select Case of this class.
                    strReturn = objMfpSleepSetting.ctlSavePowerKey.GetValue()
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    strReturn = objMfpSleepSetting.ctlLowPowerValue.GetValue()
                Case CConst.TypeAdminSetting.ctlSleepMode
                    strReturn = objMfpSleepSetting.ctlSleepMode.GetValue()
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    strReturn = objMfpSleepSetting.ctlDeepSleep.GetValue()
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    strReturn = objMfpSleepSetting.ctlElectrostaticSensor.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    strReturn = objMfpSleepSetting.ctlFaxPowerSave.GetValue()
                Case CConst.TypeAdminSetting.ctlPowerOff
                    strReturn = objMfpSleepSetting.ctlPowerOff.GetValue()
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    strReturn = objMfpSleepSetting.ctlFaxScanPowerSave.GetValue()
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    strReturn = objMfpSleepSetting.ctlManualStapleSetting.GetValue()
            End Select
            ' Only the nine sleep and power settings listed above are recognised; any other
            ' TypeAdminSetting value falls through to the empty string.
            Return strReturn
        End Function

        ''' <summary>
        ''' Get Control Value
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks>Function GetDisplayValue Start</remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' An unmatched enumeration value yields "" here as well, so callers cannot tell an
            ' unknown type from an empty text.
            Dim strReturn As String = ""
            Dim objMfpSleepSetting As MfpSleepSetting
            objMfpSleepSetting = GetControlType(objControl)

            ' This mirrors GetDisplayData case for case, but calls GetText so the result is what
            ' the user reads on the control rather than its stored value.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    strReturn = objMfpSleepSetting.ctlSavePowerKey.GetText()
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    strReturn = objMfpSleepSetting.ctlLowPowerValue.GetText()
                Case CConst.TypeAdminSetting.ctlSleepMode
                    strReturn = objMfpSleepSetting.ctlSleepMode.GetText()
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    strReturn = objMfpSleepSetting.ctlDeepSleep.GetText()
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    strReturn = objMfpSleepSetting.ctlElectrostaticSensor.GetText()
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    strReturn = objMfpSleepSetting.ctlFaxPowerSave.GetText()
                Case CConst.TypeAdminSetting.ctlPowerOff
                    strReturn = objMfpSleepSetting.ctlPowerOff.GetText()
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    strReturn = objMfpSleepSetting.ctlFaxScanPowerSave.GetText()
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    strReturn = objMfpSleepSetting.ctlManualStapleSetting.GetText()
            End Select
            ' Callers that want both forms call GetDisplayData and GetDisplayValue separately with
            ' the same control and type.
            Return strReturn
        End Function
        ''' <summary>
        ''' Get Control
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks>Function Start</remarks>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' The panel is cast once and then reused by every branch below.
            Dim objMfpSleepSetting As MfpSleepSetting
            objMfpSleepSetting = GetControlType(objControl)

            ' Unlike the value getters, this returns from inside each Case, so no result variable
            ' is needed.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    Return objMfpSleepSetting.ctlSavePowerKey
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    Return objMfpSleepSetting.ctlLowPowerValue
                Case CConst.TypeAdminSetting.ctlSleepMode
                    Return objMfpSleepSetting.ctlSleepMode
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    Return objMfpSleepSetting.ctlDeepSleep
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    Return objMfpSleepSetting.ctlElectrostaticSensor
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    Return objMfpSleepSetting.ctlFaxPowerSave
                Case CConst.TypeAdminSetting.ctlPowerOff
                    Return objMfpSleepSetting.ctlPowerOff
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    Return objMfpSleepSetting.ctlFaxScanPowerSave
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    Return objMfpSleepSetting.ctlManualStapleSetting
                ' Types that do not belong to this panel yield Nothing, which the caller has to
                ' check before using the returned control.
                Case Else
                    Return Nothing
            End Select
        End Function
        ''' <summary>
        ''' Get original information before user change 
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting"></param>
        ''' <param name="enmType"></param>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
            ' An unmatched type returns "", the same fallback as the display getters.
            Dim strReturn As String = ""

            ' Only the sleep-mode, power-off and manual-staple cases use objControl; the other
            ' cases read objOriginalDeviceAdminSetting alone, so for them the control argument is
            ' ignored.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    ' Reads straight from PermanentSetting.Power of the original settings object,
                    ' not from the panel.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Power.SavePowerKey
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    ' Only the Value part of LowPower is taken here; no enable flag is combined
                    ' into it.
                    strReturn = objOriginalDeviceAdminSetting.PermanentSetting.Power.LowPower.Value
                Case CConst.TypeAdminSetting.ctlSleepMode
                    ' This setting pairs an enable flag with a value, so the panel's own
                    ' sleep-mode control combines the two into one string with CreateValueList.
                    Dim objGUI As MfpSleepSetting = CSleepSetting.GetControlType(objControl)
                    strReturn = objGUI.ctlSleepMode.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable, objOriginalDeviceAdminSetting.PermanentSetting.Power.SleepMode.Value)
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    ' Convert.ToString turns the stored value into text, so this and the other
                    ' Convert.ToString branches return strings that can be compared with the panel
                    ' values.
                    strReturn = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Power.DeepSleep.ExtendedEnable)
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    strReturn = Convert.ToString((objOriginalDeviceAdminSetting.PermanentSetting.Power.IsElectrostaticSensor))
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    strReturn = Convert.ToString((objOriginalDeviceAdminSetting.PermanentSetting.Power.IsFaxPowerSave))
                Case CConst.TypeAdminSetting.ctlPowerOff
                    Dim objGUI As MfpSleepSetting = CSleepSetting.GetControlType(objControl)
                    ' Auto power-off has three parts, the enable flag and the hour and minute of
                    ' Time, and the power-off control combines all three through CreateValueList.
                    strReturn = objGUI.ctlPowerOff.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.IsEnable, objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Hour, objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Minute)
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    strReturn = Convert.ToString((objOriginalDeviceAdminSetting.PermanentSetting.Power.IsFaxScanPowerSave))
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    Dim objGUI As MfpSleepSetting = CSleepSetting.GetControlType(objControl)
                    ' Manual staple combines the priority flag and StapleStartTime through the
                    ' manual-staple control, in the same way as the sleep-mode and power-off
                    ' cases.
                    strReturn = objGUI.ctlManualStapleSetting.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority, objOriginalDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.StapleStartTime)

            End Select

            ' Each branch sets strReturn at most once, so the result is either the mapped string
            ' or the initial "".
            Return strReturn
        End Function
        ''' <summary>
        ''' Set Visible = True
        ''' </summary>
        ''' <param name="objControl"></param>
        ''' <param name="enmType"></param>
        ''' <remarks>Sub VisibleTargetPanel Start</remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' This only ever shows a control and never hides one, so whatever is visible stays
            ' visible until other code changes it.
            Dim objMfpSleepSetting As MfpSleepSetting
            objMfpSleepSetting = GetControlType(objControl)

            ' An enumeration value with no Case leaves the panel unchanged.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    objMfpSleepSetting.ctlSavePowerKey.Visible = True
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    objMfpSleepSetting.ctlLowPowerValue.Visible = True
                Case CConst.TypeAdminSetting.ctlSleepMode
                    objMfpSleepSetting.ctlSleepMode.Visible = True
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    objMfpSleepSetting.ctlDeepSleep.Visible = True
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    objMfpSleepSetting.ctlElectrostaticSensor.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    objMfpSleepSetting.ctlFaxPowerSave.Visible = True
                Case CConst.TypeAdminSetting.ctlPowerOff
                    objMfpSleepSetting.ctlPowerOff.Visible = True
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    objMfpSleepSetting.ctlFaxScanPowerSave.Visible = True
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    objMfpSleepSetting.ctlManualStapleSetting.Visible = True
            End Select
        End Sub

#Region "GUIToObject"
        '-----------------------------------------------------------------------
        ' Method/Function Name  :GUIToObject
        ' Function : Save GUI Data to CDeviceAdminSetting Object
        '-----------------------------------------------------------------------
        ' Return Value : Nothing
        '-----------------------------------------------------------------------

        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' The cast fails like the others if objControl is not an MfpSleepSetting.
            Dim objMfpSleepSetting As MfpSleepSetting
            objMfpSleepSetting = GetControlType(objControl)
            ' The panel itself writes its values into the settings object; this class only
            ' forwards the call, passing the ByRef variable straight on.
            objMfpSleepSetting.GUIToObject(objDeviceAdminSetting)
        End Sub
#End Region
        '-----------------------------------------------------------------------
        ' Method/Function Name  : InitControl
        ' Function : Init Data For GUI
        '-----------------------------------------------------------------------
        ' Return Value : Nothing
        '-----------------------------------------------------------------------
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As CDevice)
            ' Get object from control
            Dim objMfpSleepSetting As MfpSleepSetting
            ' Every child control below is initialised on this one cast instance, so the panel
            ' must already hold all of its children when InitControl is called.
            objMfpSleepSetting = GetControlType(objControl)

            ' The save-power key is a selection control, filled from
            ' CAdmin.GetPowerSaveKeyItemList with its define item taken from GetDefineItem.
            objMfpSleepSetting.ctlSavePowerKey.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSavePowerKey), _
                                                        CAdmin.GetPowerSaveKeyItemList, _
                                                        objMfpSleepSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' The minimum is set on the item returned by GetDefineItem before it is passed to
            ' InitControl, so the control receives the adjusted lower bound.
            Dim objLowPowerDefineItem As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlLowPowerValue)
            ' And evaluates both of its operands, so IsGeneric is called even when the market area
            ' is not Normal; OrElse skips the North America test when the first clause already
            ' holds.
            If (objDevice.WhatIsMyMarketArea() = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType.Normal And Not objDevice.IsGeneric()) _
                OrElse (objDevice.WhatIsMyMarketArea2() = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType2.NorthAmerica) Then
                ' For example, a device in the Normal market area that is not generic, or any
                ' device whose second market area is North America, gets a minimum of "1".
                objLowPowerDefineItem.Min = "1"
            ElseIf CParameterInfo.IsMinervaDevice(objDevice.SysObjectId) Then
                ' The Minerva check is reached only when neither market clause above matched, and
                ' such a device gets "10".
                objLowPowerDefineItem.Min = "10"
            Else
                ' Every remaining device gets "2".
                objLowPowerDefineItem.Min = "2"
            End If

            ' The adjusted item drives a value-entry control that is not read-only.
            objMfpSleepSetting.ctlLowPowerValue.InitControl(objLowPowerDefineItem, _
                                                        PsaInputText.ControlType.ValueArea, _
                                                        objMfpSleepSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' The sleep-mode minimum follows the same three branches as the low-power one, with
            ' the same market tests, but a Minerva device gets "15" here instead of "10".
            Dim objSleepModeDefineItem As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlSleepMode)
            If (objDevice.WhatIsMyMarketArea() = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType.Normal And Not objDevice.IsGeneric()) _
            OrElse (objDevice.WhatIsMyMarketArea2() = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.MarketAreaType2.NorthAmerica) Then
                objSleepModeDefineItem.Min = "1"
            ElseIf CParameterInfo.IsMinervaDevice(objDevice.SysObjectId) Then
                objSleepModeDefineItem.Min = "15"
            Else
                objSleepModeDefineItem.Min = "2"
            End If

            ' The sleep-mode control takes the management on and off messages besides the define
            ' item, and is created with DoControlEnable.No and IsReadOnly.No.
            objMfpSleepSetting.ctlSleepMode.InitControl(objSleepModeDefineItem, _
                                                        PsaInputText.ControlType.ValueArea, _
                                                        objMfpSleepSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        objParameterInfo.ManageOnMessage, _
                                                        objParameterInfo.ManageOffMessage, _
                                                        "", _
                                                        CConst.DoControlEnable.No, _
                                                        CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' The manual-staple control is initialised only when the device is neither a Sparrow
            ' nor a Sparrow BK device and its detail info reports the manual-staple function.
            If Not objDevice.IsSparrowDevice() Then
                If Not objDevice.IsSparrowBKDevice() Then
                    ' When any of the three tests fails, ctlManualStapleSetting is left
                    ' uninitialised, while the other methods of this class still address it by
                    ' type.
                    If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction Then
                        ' Its define item comes from the StapleStartTime entry, with the priority
                        ' on and off messages as labels.
                        objMfpSleepSetting.ctlManualStapleSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlManualStapleSetting), _
                                                                              PsaInputText.ControlType.ValueArea, _
                                                                              objMfpSleepSetting.ToolTip1, _
                                                                              objParameterInfo, _
                                                                              objParameterInfo.PriorityOnMessage, _
                                                                              objParameterInfo.PriorityOffMessage, _
                                                                              "")
                    End If
                End If
            End If

            ' Deep sleep is a selection control filled from CAdmin.GetDeepSleepItemList.
            objMfpSleepSetting.ctlDeepSleep.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDeepSleep), _
                                                         CAdmin.GetDeepSleepItemList(), _
                                                         objMfpSleepSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' The electrostatic sensor control is initialised only when the reported touch panel
            ' type equals the exact string "Electrostatic"; otherwise it is left uninitialised.
            If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.TouchPanel.Equals("Electrostatic") Then
                ' It takes the plain on and off messages, not the management ones.
                objMfpSleepSetting.ctlElectrostaticSensor.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpSleepSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            End If

            ' FAX power save uses the management on and off messages, unlike the FAX scan control
            ' below, which uses the plain ones.
            objMfpSleepSetting.ctlFaxPowerSave.InitControl(objParameterInfo.ManageOnMessage, _
                                                            objParameterInfo.ManageOffMessage, _
                                                            objMfpSleepSetting.ToolTip1, _
                                                            objParameterInfo, _
                                                            CConst.DoDispValueOnSpread.Yes)

            ' Power-off is the one control whose define item is passed directly as
            ' DefDevicePermanentSetting_Power.AutoPowerOff rather than through GetDefineItem, and
            ' it gets separate hour and minute item lists.
            objMfpSleepSetting.ctlPowerOff.InitControl(DefDevicePermanentSetting_Power.AutoPowerOff, _
                                                        CAdmin.GetHourLevelItemList, _
                                                        CAdmin.GetMinuteLevelItemList, _
                                                        objMfpSleepSetting.ToolTip1, _
                                                        objParameterInfo, _
                                                        objParameterInfo.ManageOnMessage, _
                                                        objParameterInfo.ManageOffMessage, _
                                                        "", CConst.DoControlEnable.No, _
                                                        CConst.DoDispValueOnSpread.Yes)

            ' This is the last control set up here; it uses the plain on and off messages.
            objMfpSleepSetting.ctlFaxScanPowerSave.InitControl(objParameterInfo.OnMessage, _
                                                                objParameterInfo.OffMessage, _
                                                                objMfpSleepSetting.ToolTip1, _
                                                                objParameterInfo, _
                                                                CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Maps each setting type to its entry in DefDevicePermanentSetting_Power; for settings
        ''' with parts, such as LowPower, SleepMode and ManualStapleSetting, it returns the sub-item
        ''' that InitControl uses.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSavePowerKey
                    Return DefDevicePermanentSetting_Power.SavePowerKey
                Case CConst.TypeAdminSetting.ctlLowPowerValue
                    Return DefDevicePermanentSetting_Power.LowPower.Value
                Case CConst.TypeAdminSetting.ctlSleepMode
                    Return DefDevicePermanentSetting_Power.SleepMode.Value
                Case CConst.TypeAdminSetting.ctlDeepSleep
                    Return DefDevicePermanentSetting_Power.DeepSleep
                Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                    Return DefDevicePermanentSetting_Power.ElectrostaticSensor
                Case CConst.TypeAdminSetting.ctlFaxPowerSave
                    Return DefDevicePermanentSetting_Power.FaxPowerSave
                Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                    Return DefDevicePermanentSetting_Power.FaxScanPowerSave
                Case CConst.TypeAdminSetting.ctlManualStapleSetting
                    ' Manual staple maps to its StapleStartTime entry, not to the setting as a
                    ' whole.
                    Return DefDevicePermanentSetting_Power.ManualStapleSetting.StapleStartTime
                ' ctlPowerOff has no Case in this function, so it falls here and yields Nothing,
                ' as does any type outside this panel.
                Case Else
                    Return Nothing
            End Select
        End Function

#End Region

    End Class

End Namespace
