' Connects one sleep and power-save settings control (MfpSleepSetting) to a generic admin-setting
' grid, using only shared methods that hold no state of their own. Every public method takes the
' host Control and a TypeAdminSetting value, casts the control and then picks the matching child
' control with a Select Case. InitControl sets up each child's define item, choice lists, on/off
' messages and tooltip, and sets per-device minimum values. The read methods return a child's
' value, its text or the child itself, and GetDefaultData builds the same kind of string from the
' device's original settings. GUIToObject passes the user's edits back into the settings object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.PowerManage
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports Dev = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.CConst
Imports Val = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
''' <summary>
''' Shared helpers only; nothing is cached between calls, so every result depends only on the
''' control and the settings passed in.
''' </summary>
Public Class CSleepSetting

#Region " GetControlType "
    ''' <summary>
    ''' 対象コントロールをキャストする
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <returns>キャストしたコントロール</returns>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpSleepSetting
        ' CType throws InvalidCastException when the control is not an MfpSleepSetting, and
        ' returns Nothing when the argument is Nothing, so member access in the callers then fails
        ' with NullReferenceException.
        Return CType(objControl, MfpSleepSetting)
    End Function
#End Region

#Region " GetDisplayData "
    ''' <summary>
    ''' 画面表示データ取得
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <returns>グリッドに表示する文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Stays empty when enmType matches none of the nine sleep-setting cases, for example a
        ' type that belongs to another settings page.
        Dim strDisplayData As String = ""

        Dim objMfpSleepSetting As MfpSleepSetting = GetControlType(objControl)

        ' This method reads each child through GetValue, while GetDisplayValue reads the same
        ' children through GetText; the two methods list the same nine cases in the same order.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                strDisplayData = objMfpSleepSetting.ctlSavePowerKey.GetValue

            Case CConst.TypeAdminSetting.ctlLowPowerValue
                strDisplayData = objMfpSleepSetting.ctlLowPowerValue.GetValue

            Case CConst.TypeAdminSetting.ctlSleepMode
                ' The sleep-mode child is the composite one that InitControl gives an enable flag
                ' and a numeric value, so its GetValue covers both parts.
                strDisplayData = objMfpSleepSetting.ctlSleepMode.GetValue


            Case CConst.TypeAdminSetting.ctlDeepSleep
                strDisplayData = objMfpSleepSetting.ctlDeepSleep.GetValue

            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                strDisplayData = objMfpSleepSetting.ctlElectrostaticSensor.GetValue

            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                strDisplayData = objMfpSleepSetting.ctlFaxPowerSave.GetValue

            Case CConst.TypeAdminSetting.ctlPowerOff
                ' Power off is the composite child built from an enable flag, an hour and a
                ' minute, as GetDefaultData shows.
                strDisplayData = objMfpSleepSetting.ctlPowerOff.GetValue

            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                strDisplayData = objMfpSleepSetting.ctlFaxScanPowerSave.GetValue

            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                strDisplayData = objMfpSleepSetting.ctlManualStapleSetting.GetValue
        End Select

        Return strDisplayData
    End Function
#End Region

#Region " GetDisplayValue "
    ''' <summary>
    ''' 画面表示データ取得
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <returns>グリッドに表示する文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Returned unchanged, so an empty string, when enmType is not one of the handled cases.
        Dim strValue As String = ""

        Dim objMfpSleepSetting As MfpSleepSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                ' GetText is used here, not GetValue, so callers pick whichever form they need
                ' through the choice of method.
                strValue = objMfpSleepSetting.ctlSavePowerKey.GetText

            Case CConst.TypeAdminSetting.ctlLowPowerValue
                strValue = objMfpSleepSetting.ctlLowPowerValue.GetText

            Case CConst.TypeAdminSetting.ctlSleepMode
                strValue = objMfpSleepSetting.ctlSleepMode.GetText

            Case CConst.TypeAdminSetting.ctlDeepSleep
                strValue = objMfpSleepSetting.ctlDeepSleep.GetText

            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                strValue = objMfpSleepSetting.ctlElectrostaticSensor.GetText

            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                strValue = objMfpSleepSetting.ctlFaxPowerSave.GetText

            Case CConst.TypeAdminSetting.ctlPowerOff
                strValue = objMfpSleepSetting.ctlPowerOff.GetText

            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                strValue = objMfpSleepSetting.ctlFaxScanPowerSave.GetText

            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                strValue = objMfpSleepSetting.ctlManualStapleSetting.GetText
        End Select

        Return strValue
    End Function
#End Region

#Region " GetControl "
    ''' <summary>
    ''' 対象コントロール取得
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <returns>コントロール</returns>
    ''' <remarks></remarks>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        ' Nothing is returned for any unhandled type, so callers must check for Nothing before
        ' touching the result.
        Dim objRetCtl As Control = Nothing
        Dim objMfpSleepSetting As MfpSleepSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                ' Returns the child control itself, so the caller can change it directly instead
                ' of going through the string getters above.
                objRetCtl = objMfpSleepSetting.ctlSavePowerKey

            Case CConst.TypeAdminSetting.ctlLowPowerValue
                objRetCtl = objMfpSleepSetting.ctlLowPowerValue

            Case CConst.TypeAdminSetting.ctlSleepMode
                objRetCtl = objMfpSleepSetting.ctlSleepMode

            Case CConst.TypeAdminSetting.ctlDeepSleep
                objRetCtl = objMfpSleepSetting.ctlDeepSleep

            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                objRetCtl = objMfpSleepSetting.ctlElectrostaticSensor

            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                objRetCtl = objMfpSleepSetting.ctlFaxPowerSave

            Case CConst.TypeAdminSetting.ctlPowerOff
                objRetCtl = objMfpSleepSetting.ctlPowerOff

            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                objRetCtl = objMfpSleepSetting.ctlFaxScanPowerSave

            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                objRetCtl = objMfpSleepSetting.ctlManualStapleSetting
        End Select

        Return objRetCtl
    End Function
#End Region

#Region " GetDefaultData "
    ''' <summary>
    ''' デフォルトデータ取得
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">管理情報</param>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <param name="objControl">対象コントロール</param>
    ''' <returns>文字列</returns>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As Device.CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As Control) As String

        ' Built from the original device settings, not from what the user typed; it is empty when
        ' enmType is unhandled.
        Dim strData As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                ' Simple settings are read straight from PermanentSetting.Power; the composite
                ' ones below use the child control to build the string.
                strData = objOriginalDeviceAdminSetting.PermanentSetting.Power.SavePowerKey

            Case CConst.TypeAdminSetting.ctlLowPowerValue
                strData = objOriginalDeviceAdminSetting.PermanentSetting.Power.LowPower.Value

            Case CConst.TypeAdminSetting.ctlSleepMode
                ' The child's CreateValueList joins the enable flag and the numeric value into one
                ' string. For example, sleep enabled with value 15 becomes whatever single string
                ' that control produces for (True, 15).
                strData = GetControlType(objControl).ctlSleepMode.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable, _
                                                                                  objOriginalDeviceAdminSetting.PermanentSetting.Power.SleepMode.Value)


            Case CConst.TypeAdminSetting.ctlDeepSleep
                ' Single-value settings are turned into strings with Convert.ToString and need no
                ' control; deep sleep reads ExtendedEnable, not a plain enable flag.
                strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Power.DeepSleep.ExtendedEnable)

            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Power.IsElectrostaticSensor)

            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Power.IsFaxPowerSave)

            Case CConst.TypeAdminSetting.ctlPowerOff
                ' Auto power off passes the enable flag plus the hour and minute of its Time as
                ' separate arguments.
                strData = GetControlType(objControl).ctlPowerOff.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.IsEnable, _
                                                                                 objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Hour, _
                                                                                 objOriginalDeviceAdminSetting.PermanentSetting.Power.AutoPowerOff.Time.Minute)

            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                strData = Convert.ToString(objOriginalDeviceAdminSetting.PermanentSetting.Power.IsFaxScanPowerSave)

            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                ' Manual staple passes the priority flag and the staple start time, the same value
                ' that GetDefineItem maps this type to.
                strData = GetControlType(objControl).ctlManualStapleSetting.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.IsManualStaplePriority, _
                                                                                            objOriginalDeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.StapleStartTime)
        End Select

        Return strData
    End Function
#End Region

#Region " VisibleTargetPanel "
    ''' <summary>
    ''' 対象パネルを表示する
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        ' Only the chosen child is made visible; no branch here sets any child back to hidden.
        Dim objSleep As MfpSleepSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                objSleep.ctlSavePowerKey.Visible = True

            Case CConst.TypeAdminSetting.ctlLowPowerValue
                objSleep.ctlLowPowerValue.Visible = True

            Case CConst.TypeAdminSetting.ctlSleepMode
                objSleep.ctlSleepMode.Visible = True

            Case CConst.TypeAdminSetting.ctlDeepSleep
                objSleep.ctlDeepSleep.Visible = True

            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                objSleep.ctlElectrostaticSensor.Visible = True

            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                objSleep.ctlFaxPowerSave.Visible = True

            Case CConst.TypeAdminSetting.ctlPowerOff
                objSleep.ctlPowerOff.Visible = True

            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                objSleep.ctlFaxScanPowerSave.Visible = True

            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                objSleep.ctlManualStapleSetting.Visible = True

        End Select
    End Sub
#End Region

#Region " GUIToObject "
    ''' <summary>
    ''' 対象コントロール項目の設定をオブジェクトにセットする
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="objDeviceAdminSetting">管理情報</param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As Device.CDeviceAdminSetting)
        ' Hands all copying to the MfpSleepSetting control's own GUIToObject; the ByRef settings
        ' object is passed on as it is.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub
#End Region

#Region " InitControl "
    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <param name="objControl">対象コントロール</param>
    ''' <param name="objParameterInfo">パラメータ情報</param>
    ''' <param name="objDevice"></param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, _
                                  ByVal objParameterInfo As CParameterInfo, _
                                  ByVal objDevice As CDevice)
        ' Each child is set up once here; later Min changes made through GetDefineItem only reach
        ' a control when this method runs again.
        Dim objMfpSleepSetting As MfpSleepSetting = GetControlType(objControl)

        ' The save-power key child gets its choices from CAdmin.GetPowerSaveKeyItemList, and
        ' DoDispValueOnSpread.Yes means its value is shown in the grid.
        objMfpSleepSetting.ctlSavePowerKey.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSavePowerKey), Utility.CAdmin.GetPowerSaveKeyItemList, objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.DoDispValueOnSpread.Yes)

        'Powerの数値範囲
        Dim objItem As Define.Objects.Defines.Parameter.CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlLowPowerValue)
        ' Japan applies when the first market area is Japan and the device is not generic, or when
        ' the second market area is Japan. Because And does not short-circuit, IsGeneric is called
        ' even when the first area is not Japan. For example, a non-Japan device that is Minerva
        ' gets a low-power minimum of "10", and any other non-Japan device gets "2".
        If (objDevice.WhatIsMyMarketArea = Device.Common.CEnumDefine.MarketAreaType.Japan And Not objDevice.IsGeneric()) _
        OrElse (objDevice.WhatIsMyMarketArea2 = Device.Common.CEnumDefine.MarketAreaType2.Japan) Then
            ' Min is assigned in every branch, so it always reflects the device passed to this
            ' call rather than any earlier device.
            objItem.Min = "1"
        Else
            If CParameterInfo.IsMinervaDevice(objDevice.SysObjectId) Then
                objItem.Min = "10"
            Else
                objItem.Min = "2"
            End If
        End If
        ' The low-power value is a ValueArea input that stays editable (IsReadOnly.No), and it
        ' uses the Min chosen just above.
        objMfpSleepSetting.ctlLowPowerValue.InitControl(objItem, PsaInputText.ControlType.ValueArea _
                                                         , objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.IsReadOnly.No _
                                                         , Dev.DoDispValueOnSpread.Yes)

        'SleepModeの数値
        Dim itemSleepMode As Define.Objects.Defines.Parameter.CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlSleepMode)
        ' Same market-area test as the low-power value, but a Minerva device gets a minimum of
        ' "15" instead of "10"; Japan still gets "1" and all others "2".
        If (objDevice.WhatIsMyMarketArea = Device.Common.CEnumDefine.MarketAreaType.Japan And Not objDevice.IsGeneric()) _
        OrElse (objDevice.WhatIsMyMarketArea2 = Device.Common.CEnumDefine.MarketAreaType2.Japan) Then
            itemSleepMode.Min = "1"
        Else
            If CParameterInfo.IsMinervaDevice(objDevice.SysObjectId) Then
                itemSleepMode.Min = "15"
            Else
                itemSleepMode.Min = "2"
            End If
        End If
        ' Sleep mode shows the ManageOn/ManageOff messages and is set up with DoControlEnable.No;
        ' its numeric range comes from itemSleepMode as set above.
        objMfpSleepSetting.ctlSleepMode.InitControl(itemSleepMode, PsaInputText.ControlType.ValueArea _
                                                    , objMfpSleepSetting.ToolTip1, objParameterInfo, objParameterInfo.ManageOnMessage _
                                                    , objParameterInfo.ManageOffMessage, "", Dev.DoControlEnable.No, Dev.IsReadOnly.No _
                                                    , Dev.DoDispValueOnSpread.Yes)

        ' The manual staple child is checked against the StapleStartTime define item and shows the
        ' PriorityOn/PriorityOff messages; this call passes neither a read-only flag nor a
        ' grid-display flag.
        objMfpSleepSetting.ctlManualStapleSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlManualStapleSetting), _
                                                              PsaInputText.ControlType.ValueArea, _
                                                              objMfpSleepSetting.ToolTip1, objParameterInfo _
                                                              , objParameterInfo.PriorityOnMessage, objParameterInfo.PriorityOffMessage _
                                                              , "")

        ' Deep sleep is a choice list from CAdmin.GetDeepSleepItemList. The define item
        ' GetDefineItem returns for it is the whole DeepSleep entry, not a Value member.
        objMfpSleepSetting.ctlDeepSleep.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDeepSleep), Utility.CAdmin.GetDeepSleepItemList, objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.DoDispValueOnSpread.Yes)

        ' The electrostatic sensor is an on/off child that takes only the OnMessage/OffMessage
        ' texts and no define item.
        objMfpSleepSetting.ctlElectrostaticSensor.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.DoDispValueOnSpread.Yes)

        ' Fax power save uses the ManageOn/ManageOff texts, unlike the electrostatic sensor and
        ' fax-scan children, which use the plain On/Off texts.
        objMfpSleepSetting.ctlFaxPowerSave.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.DoDispValueOnSpread.Yes)

        ' Auto power off takes its define item straight from Validater, because GetDefineItem has
        ' no ctlPowerOff case. Its hour and minute choices come from the CAdmin hour and minute
        ' level lists.
        objMfpSleepSetting.ctlPowerOff.InitControl(Val.DefDevicePermanentSetting_Power.AutoPowerOff, Utility.CAdmin.GetHourLevelItemList, Utility.CAdmin.GetMinuteLevelItemList, objMfpSleepSetting.ToolTip1, objParameterInfo, objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, "", Dev.DoControlEnable.No, Dev.DoDispValueOnSpread.Yes)

        ' Fax-scan power save is set up the same way as the electrostatic sensor.
        objMfpSleepSetting.ctlFaxScanPowerSave.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpSleepSetting.ToolTip1, objParameterInfo, Dev.DoDispValueOnSpread.Yes)
    End Sub
#End Region

#Region " GetDefineItem "
    ''' <summary>
    ''' Validaterの値を返却する
    ''' </summary>
    ''' <param name="enmType">管理のタイプ</param>
    ''' <returns>Validaterの値</returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        ' Maps each type to its Validater define item. ctlPowerOff is missing on purpose of the
        ' code path, since InitControl reads AutoPowerOff directly, so that type falls to Case
        ' Else.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSavePowerKey
                Return Define.Validater.DefDevicePermanentSetting_Power.SavePowerKey
            Case CConst.TypeAdminSetting.ctlLowPowerValue
                ' For low power and sleep mode the item is the nested Value member, so any Min set
                ' on it applies to the numeric part only.
                Return Define.Validater.DefDevicePermanentSetting_Power.LowPower.Value
            Case CConst.TypeAdminSetting.ctlSleepMode
                Return Define.Validater.DefDevicePermanentSetting_Power.SleepMode.Value
            Case CConst.TypeAdminSetting.ctlDeepSleep
                Return Define.Validater.DefDevicePermanentSetting_Power.DeepSleep
            Case CConst.TypeAdminSetting.ctlElectrostaticSensor
                Return Define.Validater.DefDevicePermanentSetting_Power.ElectrostaticSensor
            Case CConst.TypeAdminSetting.ctlFaxPowerSave
                Return Define.Validater.DefDevicePermanentSetting_Power.FaxPowerSave
            Case CConst.TypeAdminSetting.ctlFaxScanPowerSave
                Return Define.Validater.DefDevicePermanentSetting_Power.FaxScanPowerSave
            Case CConst.TypeAdminSetting.ctlManualStapleSetting
                ' Manual staple maps to its StapleStartTime item, not to the whole
                ' ManualStapleSetting entry.
                Return Define.Validater.DefDevicePermanentSetting_Power.ManualStapleSetting.StapleStartTime
            Case Else
                ' Nothing for ctlPowerOff or any other unhandled type; callers that set Min on the
                ' result would then throw.
                Return Nothing
        End Select
    End Function
#End Region

End Class
End Namespace
