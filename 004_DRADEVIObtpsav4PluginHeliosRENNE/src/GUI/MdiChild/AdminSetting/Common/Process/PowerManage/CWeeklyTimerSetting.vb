' Lets generic admin-setting code drive a composite weekly-timer control through one type value.
' It covers the enable selector, seven day rows, a lunch-time-off row and an over-time row. Each
' public Shared method casts the passed Control to MfpWeeklyTimerSetting, then uses a Select on
' CConst.TypeAdminSetting to pick one child control. GetDisplayData and GetDisplayValue read a
' child's value or text, GetDefaultData builds a value from saved device settings, and GetControl
' and VisibleTargetPanel hand out or show the child. The password type has no child of its own, so
' it yields an empty string or Nothing in every method.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Validater.Objects.Validator
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.PowerManage

Namespace GUI.MdiChild.AdminSetting.Common.Process.PowerManage
''' <summary>
''' Holds no state; every member is Shared, so one call never affects another except through the
''' controls and device objects it is given.
''' </summary>
Public Class CWeeklyTimerSetting
    ''' <summary>
    ''' DirectCast throws InvalidCastException when the control is not an MfpWeeklyTimerSetting or a
    ''' subclass, and passes Nothing through unchanged, so callers get NullReferenceException on the
    ''' next member access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpWeeklyTimerSetting
        Return DirectCast(objControl, MfpWeeklyTimerSetting)
    End Function

    ''' <summary>Get the value for the registry</summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Starts empty so that the password type and any type outside this control's set return ""
        ' instead of Nothing.
        Dim strValue As String = ""
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        ' Each case reads the child's stored value, not its display text; GetDisplayValue below is
        ' the text counterpart for the same types.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                ' The Boolean handed to GetValue differs by row: none here and for over time,
                ' False for the seven days, True for lunch time off. Keep that per-row argument
                ' when adding or copying a case.
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable.GetValue()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                ' All seven day rows use the same call shape and differ only in which child they
                ' read.
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerMon.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerTue.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerWed.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerThu.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerFri.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerSat.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerSun.GetValue(False)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                ' Lunch time off is the only row that passes True.
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerLunchTimeOff.GetValue(True)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerOverTime.GetValue()

            ' The empty case leaves strValue as "", the same result as Case Else.
            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                '★現在パスワードはレジストリに登録しない

            Case Else
                '処理なし
        End Select

        ' Returns "" for the password type and for any type this control does not own.
        Return strValue

    End Function

    ''' <summary>Get the value for the spread</summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Same dispatch as GetDisplayData, but every row returns GetText() with no argument, so
        ' the spread can show text that differs from the stored value.
        Dim strValue As String = ""
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerMon.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerTue.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerWed.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerThu.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerFri.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerSat.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerSun.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                ' Unlike GetDisplayData, the lunch row takes no Boolean here.
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerLunchTimeOff.GetText()

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                strValue = objMfpWeeklyTimerSetting.ctlWeeklyTimerOverTime.GetText()

            ' As in GetDisplayData, the password type returns "".
            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                '★現在パスワードはレジストリに登録しない

            Case Else
                '処理なし
        End Select

        Return strValue

    End Function

    ''' <summary>
    ''' Returns the child itself so callers can work on it directly; the password type and unknown
    ''' types get Nothing, so callers must check for it.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerMon

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerTue

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerWed

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerThu

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerFri

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerSat

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerSun

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerLunchTimeOff

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                Return objMfpWeeklyTimerSetting.ctlWeeklyTimerOverTime

            ' The empty case leaves the Select and reaches Return Nothing below.
            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword

        End Select

        Return Nothing

    End Function

    ''' <summary>Text created from device information by each type</summary>
    ''' <param name="objOriginalDeviceAdminSetting"></param>
    ''' <param name="enmType"></param>
    ''' <param name="objControl"></param>
    ''' <remarks></remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
        ' Casts inside each case instead of once at the top. For the password type or an unknown
        ' type, objControl is never cast, so a control of the wrong type does not throw there and
        ' "" comes back.
        Dim strValue As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                ' The enable row is built from two device fields: the on/off flag and the
                ' off-power mode.
                strValue = GetControlType(objControl).ctlWeeklyTimerEnable.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable, objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.OffPowerMode)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                ' Each day row looks up its own entry in the weekly list by a fixed three-letter
                ' key, "Mon" through "Sun". Changing a key here breaks the match with that list.
                strValue = GetControlType(objControl).ctlWeeklyTimerMon.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Mon"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                strValue = GetControlType(objControl).ctlWeeklyTimerTue.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Tue"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                strValue = GetControlType(objControl).ctlWeeklyTimerWed.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Wed"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                strValue = GetControlType(objControl).ctlWeeklyTimerThu.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Thu"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                strValue = GetControlType(objControl).ctlWeeklyTimerFri.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Fri"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                strValue = GetControlType(objControl).ctlWeeklyTimerSat.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sat"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                strValue = GetControlType(objControl).ctlWeeklyTimerSun.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.WeeklyTimerSettingList.GetItemByWeek("Sun"))

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                ' Lunch time off takes the whole LunchTime object rather than separate fields.
                strValue = GetControlType(objControl).ctlWeeklyTimerLunchTimeOff.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.LunchTime)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                ' The over-time row gets three fields, including the stored password. The password
                ' is only folded into this row's value and never gets a row of its own.
                strValue = GetControlType(objControl).ctlWeeklyTimerOverTime.CreateValueList(objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsEnable, objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.IsPasswordEnable, objOriginalDeviceAdminSetting.PermanentSetting.WeeklyTimer.OverTime.Password)

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword

        End Select

        ' The password type and unknown types fall through to the initial "".
        Return strValue

    End Function

    ''' <summary>Show the panel of each type</summary>
    ''' <param name="objControl"></param>
    ''' <param name="enmType"></param>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        ' Only sets one child's Visible to True; nothing here hides the other children. A child
        ' stays shown until other code changes it. The password type and unknown types show
        ' nothing.
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        Select Case enmType
            ' No Case Else is needed here, because an unmatched type simply leaves every child's
            ' visibility as it was.
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                objMfpWeeklyTimerSetting.ctlWeeklyTimerMon.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                objMfpWeeklyTimerSetting.ctlWeeklyTimerTue.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                objMfpWeeklyTimerSetting.ctlWeeklyTimerWed.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                objMfpWeeklyTimerSetting.ctlWeeklyTimerThu.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                objMfpWeeklyTimerSetting.ctlWeeklyTimerFri.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                objMfpWeeklyTimerSetting.ctlWeeklyTimerSat.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                objMfpWeeklyTimerSetting.ctlWeeklyTimerSun.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                objMfpWeeklyTimerSetting.ctlWeeklyTimerLunchTimeOff.Visible = True

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                objMfpWeeklyTimerSetting.ctlWeeklyTimerOverTime.Visible = True
        End Select

    End Sub

    ''' <summary>Set the control information to the device setting</summary>
    ''' <param name="objControl"></param>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        ' Unlike the other methods, it takes no type, because the composite control writes all of
        ' its rows at once.
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        ' Passes the ByRef setting on, so the caller's object is filled in by
        ' MfpWeeklyTimerSetting.GUIToObject. Any replacement of the object made inside that method
        ' also reaches the caller.
        objMfpWeeklyTimerSetting.GUIToObject(objDeviceAdminSetting)

    End Sub

    ''' <summary>Initialize each control</summary>
    ''' <param name="objControl"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <param name="objDevice"></param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
        ' Sets up all ten children in one pass, each with the shared ToolTip1 and the same
        ' parameter info.
        Dim objMfpWeeklyTimerSetting As MfpWeeklyTimerSetting = GetControlType(objControl)

        ' Calling Equals on the literal means a Nothing ExternalIfMode compares False and takes
        ' the Else branch instead of throwing.
        If "Mode1".Equals(objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.ExternalIfMode) Then
            ' The two branches differ only in DoControlEnable: No for "Mode1", Yes otherwise. The
            ' definition requested is ctlOffPowerMode, which GetDefineItem sends to Case Else. The
            ' enable row therefore always receives Nothing as its definition. Its item list and
            ' column title come from the off-power-mode resources.
            objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlOffPowerMode), Utility.CAdmin.GetOffPowerModeItemList(), objMfpWeeklyTimerSetting.ToolTip1, _
                                              objParameterInfo, objParameterInfo.MsgFuncON, objParameterInfo.MsgFuncOFF, Library.CResource.GetResource("ColumnName_OffPowerMode", "", ""), CConst.DoControlEnable.No, CConst.DoDispValueOnSpread.Yes)
        Else
            ' Same call as above, with DoControlEnable.Yes for every other ExternalIfMode value.
            objMfpWeeklyTimerSetting.ctlWeeklyTimerEnable.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlOffPowerMode), Utility.CAdmin.GetOffPowerModeItemList(), objMfpWeeklyTimerSetting.ToolTip1, _
                                              objParameterInfo, objParameterInfo.MsgFuncON, objParameterInfo.MsgFuncOFF, Library.CResource.GetResource("ColumnName_OffPowerMode", "", ""), CConst.DoControlEnable.Yes, CConst.DoDispValueOnSpread.Yes)
        End If

        ' All seven day rows get the same off message as their label argument and the same spread
        ' flag, so they are set up identically.
        objMfpWeeklyTimerSetting.ctlWeeklyTimerMon.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerTue.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerWed.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerThu.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerFri.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerSat.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpWeeklyTimerSetting.ctlWeeklyTimerSun.InitControl(objParameterInfo.ManageOffMessage, objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' Lunch time off is the only row labelled from the "ContinuationOperation" resource
        ' instead of a parameter-info message.
        objMfpWeeklyTimerSetting.ctlWeeklyTimerLunchTimeOff.InitControl(Library.CResource.GetResource("ContinuationOperation", "", ""), objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' Over time is given the password type's definition, the only one GetDefineItem does not
        ' return as Nothing. It also gets both the on and off messages, unlike the day rows, which
        ' get only the off message.
        objMfpWeeklyTimerSetting.ctlWeeklyTimerOverTime.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword), objMfpWeeklyTimerSetting.ToolTip1, objParameterInfo, _
                                                                   objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, CConst.DoDispValueOnSpread.Yes)

    End Sub

    ''' <summary>Get the definition to set in each control</summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
        ' Only the over-time password type maps to a real definition; every other type, listed or
        ' not, returns Nothing.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlWeeklyTimerEnable
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerMon
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerTue
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerWed
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerThu
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerFri
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSat
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerSun
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerLunchTimeOff
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTime
                Return Nothing

            Case CConst.TypeAdminSetting.ctlWeeklyTimerOverTimePassword
                ' Returns the weekly-timer over-time password definition from the validator
                ' defines. It reaches the over-time row through InitControl above.
                Return Define.Validater.DefDevicePermanentSetting_WeeklyTimer.OverTime.Password

            Case Else
                ' Any type not listed, including ctlOffPowerMode as called from InitControl, ends
                ' here with Nothing.
                Return Nothing

        End Select

    End Function

End Class
End Namespace
