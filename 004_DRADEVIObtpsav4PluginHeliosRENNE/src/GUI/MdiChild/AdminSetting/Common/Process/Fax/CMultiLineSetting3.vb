' Maps each admin setting item of a third fax line to its control on the MfpMultiLineSetting3
' screen, so shared admin-setting code can read one item's value or display text, fetch its
' control, make it visible, or get the device's original value for it, chosen by a
' CConst.TypeAdminSetting value. Each public method first converts the passed control to the
' screen type through GetControlType, then picks one of nine items with the same Select Case.
' InitControl fills every control with its definition, choice list or control kind, tooltip and
' area-specific limits, taking definitions from GetDefineItem. GUIToObject hands the whole
' screen's values back to the settings object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
    ''' <summary>
    ''' Holds no instance state, since all members are Shared. The only data it writes outside the
    ''' screen is the Max on the NumberOfReceive definition reached through
    ''' DefDevicePermanentSetting_Fax, in GetDefineItem.
    ''' </summary>
    Public Class CMultiLineSetting3

        ''' <summary>
        ''' Upper limits that GetDefineItem writes to the NumberOfReceive definition's Max: 2 for
        ''' France, 3 for Scandinavia and 15 for any other area. They are strings because Max is
        ''' assigned string values.
        ''' </summary>
        Private Const DEF_NUMBEROFRECIVE_15 As String = "15"
        Private Const DEF_NUMBEROFRECIVE_3 As String = "3"
        Private Const DEF_NUMBEROFRECIVE_2 As String = "2"

        ''' <summary>
        ''' Relies on VB's implicit narrowing conversion from Control to the screen type. Any other
        ''' control type raises InvalidCastException at the Return, so callers must pass the
        ''' MfpMultiLineSetting3 instance itself, not a parent or child control.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Windows.Forms.Control) As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3

            Return objControl

        End Function
        ''' <summary>
        ''' 指定された画面項目とAdminKey項目の組合せに対応する画面表示データを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayData(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            '画面項目が存在しない場合
            Dim strValue As String = ""

            ' Reads through GetValue, the control's stored setting value, where GetDisplayValue
            ' uses GetText. An item outside the nine cases falls through, and the method returns
            ' the empty string.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    strValue = objSubControl.ctlLine3Setting.GetValue()

                Case CConst.TypeAdminSetting.ctlFaxIdName3

                    strValue = objSubControl.ctlFaxIdName3.GetValue

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    strValue = objSubControl.ctlDialType3rd.GetValue

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    strValue = objSubControl.ctlRingPattern3rd.GetValue

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    strValue = objSubControl.ctlNumberOfReceive3rd.GetValue

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    strValue = objSubControl.ctlTimeOfReceive3rd.GetValue

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    ' Lowercased into the same form that GetDefaultData produces for this item
                    ' from IsEnable_OnOff.ToString.ToLower. For example, a value of "True" becomes
                    ' "true".
                    strValue = objSubControl.ctlSoundEnable3rd.GetValue.ToLower

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3

                    strValue = objSubControl.ctlFaxIDMulti3.GetValue

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    strValue = objSubControl.ctlPausetime3rd.GetValue

            End Select

            Return strValue
        End Function
        ''' <summary>
        ''' 指定された画面項目とAdminKey項目の組合せに対応する画面表示文字列を取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDisplayValue(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String

            Dim strValue As String = ""

            ' Matches GetDisplayData case for case but calls GetText, the text the control shows.
            ' Unlike GetDisplayData, the sound item is not lowercased here, so its text comes back
            ' exactly as shown.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    strValue = objSubControl.ctlLine3Setting.GetText()

                Case CConst.TypeAdminSetting.ctlFaxIdName3

                    strValue = objSubControl.ctlFaxIdName3.GetText

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    strValue = objSubControl.ctlDialType3rd.GetText

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    strValue = objSubControl.ctlRingPattern3rd.GetText

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    strValue = objSubControl.ctlNumberOfReceive3rd.GetText

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    strValue = objSubControl.ctlTimeOfReceive3rd.GetText

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    strValue = objSubControl.ctlSoundEnable3rd.GetText

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3

                    strValue = objSubControl.ctlFaxIDMulti3.GetText

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    strValue = objSubControl.ctlPausetime3rd.GetText

            End Select

            Return strValue
        End Function
        ''' <summary>
        ''' 指定された画面項目とAdminKey項目の組合せに対応する画面項目を取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetControl(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As Windows.Forms.Control

            ' Returns the control itself so callers can act on it directly. An unmatched item
            ' yields Nothing, which callers must check before using the result.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    Return objSubControl.ctlLine3Setting

                Case CConst.TypeAdminSetting.ctlFaxIdName3

                    Return objSubControl.ctlFaxIdName3

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    Return objSubControl.ctlDialType3rd

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    Return objSubControl.ctlRingPattern3rd

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    Return objSubControl.ctlNumberOfReceive3rd

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    Return objSubControl.ctlTimeOfReceive3rd

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    Return objSubControl.ctlSoundEnable3rd

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3

                    Return objSubControl.ctlFaxIDMulti3

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    Return objSubControl.ctlPausetime3rd

            End Select

            Return Nothing
        End Function
        ''' <summary>
        ''' 指定された画面項目とAdminKey項目の組合せに対応するAdminKeyのデフォルトデータを取得する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
                                 ByVal enmType As CConst.TypeAdminSetting,
                                 ByVal objControl As Windows.Forms.Control) As String

            ' Reads from the settings object passed in rather than from the screen, so the result
            ' reflects the device's original data. objControl is used only for the fax ID name
            ' item, and an unmatched item returns the empty string.
            Dim strValue As String = ""

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting

                Case CConst.TypeAdminSetting.ctlFaxIdName3

                    ' The fax ID name default is not a plain field copy. The control's
                    ' GetDefaultValue turns FaxSender.Default3 into the control's own value form,
                    ' so this branch needs a real screen control while the other branches do not.
                    strValue = GetControlType(objControl).ctlFaxIdName3.GetDefaultValue(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default3)

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.DialType

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.RingPattern

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.NumberOfReceive

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.TimeOfReceive

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    ' Lowercased to match the form GetDisplayData returns for the same sound item.
                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.CircuitMonitorSound.IsEnable_OnOff.ToString.ToLower

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID3

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    strValue = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter3.Pausetime

            End Select

            Return strValue
        End Function
        ''' <summary>
        ''' 指定された画面項目とパネルの組合せで操作パネルを表示する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

            ' Only sets Visible to True and never hides the other items, so any hiding has to
            ' happen elsewhere. An unmatched item changes nothing.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    objSubControl.ctlLine3Setting.Visible = True

                Case CConst.TypeAdminSetting.ctlFaxIdName3

                    objSubControl.ctlFaxIdName3.Visible = True

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    objSubControl.ctlDialType3rd.Visible = True

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    objSubControl.ctlRingPattern3rd.Visible = True

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    objSubControl.ctlNumberOfReceive3rd.Visible = True

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    objSubControl.ctlTimeOfReceive3rd.Visible = True

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    objSubControl.ctlSoundEnable3rd.Visible = True

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3

                    objSubControl.ctlFaxIDMulti3.Visible = True

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    objSubControl.ctlPausetime3rd.Visible = True

            End Select

        End Sub
        ''' <summary>
        ''' 指定された画面項目の設定値をAdminKeyオブジェクトに設定する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Sub GUIToObject(ByVal objControl As Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)

            ' Writes the entire screen, not a single item, by delegating to the screen's own
            ' GUIToObject. The settings object is passed on ByRef, so that call may replace the
            ' reference the caller holds.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            objSubControl.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Adminキー情報を設定する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Sub InitControl(ByVal objControl As Windows.Forms.Control,
                                      ByVal objParameterInfo As CParameterInfo,
                                      ByVal objDevice As CDevice)

            ' Sets up each control in turn. Each one gets its definition item (limits and rules),
            ' a choice list or control kind, the screen's ToolTip1, the parameter info, and the
            ' flag that shows the value on the spread.
            Dim objSubControl As GUI.MdiChild.AdminSetting.Fax.MfpMultiLineSetting3 = GetControlType(objControl)

            ' The line setting is built from the Line2Setting definition that GetDefineItem
            ' returns for ctlLine3Setting, together with CAdmin's line-2 item list.
            objSubControl.ctlLine3Setting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlLine3Setting),
                                                    CAdmin.GetLine2SettingItemList,
                                                    objSubControl.ToolTip1,
                                                    objParameterInfo,
                                                    CConst.DoDispValueOnSpread.Yes)

            ' No definition is passed for the fax ID name, and GetDefineItem has no case for it.
            ' Its choices come from the sender list in the device's current admin settings, so the
            ' list reflects the device data at the time of this call.
            objSubControl.ctlFaxIdName3.InitControl(Nothing, CAdmin.GetFaxIdNameItemList(objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList),
               objSubControl.ToolTip1,
               objParameterInfo,
               CConst.DoDispValueOnSpread.Yes)

            '（ダイアルタイプを設定する） Dial Type
            objSubControl.ctlDialType3rd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDialType3rd),
                                                    CAdmin.GetDialType2ndItemList(objDevice),
                                                    objSubControl.ToolTip1,
                                                    objParameterInfo,
                                                    CConst.DoDispValueOnSpread.Yes)

            ' Ring pattern uses a fixed list from CAdmin with no device-specific input, unlike
            ' dial type, whose list is built from objDevice.
            objSubControl.ctlRingPattern3rd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern3rd), CAdmin.GetRingPatternItemList,
               objSubControl.ToolTip1,
               objParameterInfo,
               CConst.DoDispValueOnSpread.Yes)

            '（受信枚数を設定する） No. Of Receives
            objSubControl.ctlNumberOfReceive3rd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive3rd, objDevice), ControlType.ValueArea,
               objSubControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            '（受信される時間） Receive Time
            Dim objItem As CDefineItem = GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive3rd, objDevice)
            ' objDevice is passed to GetDefineItem for both receive items, but only the
            ' number-of-receives branch reads it. The receive-time range is instead set here on
            ' the returned item, before ctlTimeOfReceive3rd.InitControl reads it.
            Select Case objDevice.WhatIsMyFaxMarketArea
                ' Example: a Britain device gets a receive-time range of 3 to 14, Norway 4 to 29,
                ' and Lithuania 0 to 8, all set as strings.
                Case CEnumDefine.FaxMarketAreaType.FaxMarketAreaBritain
                    objItem.Min = "3"
                    objItem.Max = "14"
                Case CEnumDefine.FaxMarketAreaType.FaxMarketAreaNorwey
                    objItem.Min = "4"
                    objItem.Max = "29"
                Case CEnumDefine.FaxMarketAreaType.FaxMarketAreaLithuania
                    objItem.Min = "0"
                    objItem.Max = "8"
                ' Any area without its own case, France and Scandinavia included, falls back to 0
                ' to 45.
                Case Else
                    objItem.Min = "0"
                    objItem.Max = "45"

            End Select
            ' Must come after the Select above, so the control is set up with this area's Min and
            ' Max rather than the values the definition held before.
            objSubControl.ctlTimeOfReceive3rd.InitControl(objItem, ControlType.ValueArea,
               objSubControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

            ' Instead of a definition item and list, the sound switch receives the two message
            ' strings MsgFuncSetting and MsgFuncNoSetting from objParameterInfo.
            objSubControl.ctlSoundEnable3rd.InitControl(objParameterInfo.MsgFuncSetting,
                                                  objParameterInfo.MsgFuncNoSetting,
                                                  objSubControl.ToolTip1,
                                                  objParameterInfo,
                                                  CConst.DoDispValueOnSpread.Yes)

            ' Uses the AdminFaxID control kind rather than ValueArea, with the MultiLinesFaxID
            ' definition from GetDefineItem.
            objSubControl.ctlFaxIDMulti3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlFaxIDMulti3), ControlType.AdminFaxID,
                                                      objSubControl.ToolTip1,
                                                      objParameterInfo,
                                                      CConst.IsReadOnly.No,
                                                      CConst.DoDispValueOnSpread.Yes)

            ' objDevice is passed here, but GetDefineItem's pause-time branch never reads it, so
            ' pause time gets no area-specific limits.
            objSubControl.ctlPausetime3rd.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPausetime3rd, objDevice), ControlType.ValueArea, objSubControl.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        End Sub
        ''' <summary>
        ''' 指定されたAdminKey情報を退避する
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal objDevice As CDevice = Nothing) As CDefineItem

            ' Returns entries from the DefDevicePermanentSetting_Fax tree, where the line-3 items
            ' map to the MultiLinesSetting, LineSetting and CircuitParameter entries.
            ' ctlFaxIdName3 and any other unlisted item reach the final Return Nothing.
            Select Case enmType

                Case CConst.TypeAdminSetting.ctlLine3Setting

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.LineSetting.Line2Setting

                Case CConst.TypeAdminSetting.ctlDialType3rd

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.DialType

                Case CConst.TypeAdminSetting.ctlRingPattern3rd

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.RingPattern

                Case CConst.TypeAdminSetting.ctlNumberOfReceive3rd

                    ' With no device, Max is left untouched and keeps whatever the last call with
                    ' a device wrote. For example, after a France device sets "2", a later call
                    ' without a device still returns a definition whose Max is "2".
                    If objDevice IsNot Nothing Then
                        ' France and Scandinavia lower the Max on the shared NumberOfReceive
                        ' definition before it is returned; any other area sets it back to 15.
                        Select Case objDevice.WhatIsMyFaxMarketArea
                            Case CEnumDefine.FaxMarketAreaType.FaxMarketAreaFrance
                                'フランスの場合、オリジナル仕様にあわせて上限数を"２"にしておく
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2
                            Case CEnumDefine.FaxMarketAreaType.FaxMarketAreaScandinavia
                                'スウェーデンの場合、オリジナル仕様にあわせて上限数を"３"にしておく
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3
                            ' Resetting Max to 15 for every other area undoes a lower limit left
                            ' behind by an earlier France or Scandinavia device.
                            Case Else
                                DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15
                        End Select
                    End If
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive

                Case CConst.TypeAdminSetting.ctlTimeOfReceive3rd

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive

                Case CConst.TypeAdminSetting.ctlSoundEnable3rd

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable

                Case CConst.TypeAdminSetting.ctlFaxIDMulti3
                    'OSのFAXIDMULTIは設任意の文字数が入っている
                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.MultiLinesFaxID

                Case CConst.TypeAdminSetting.ctlPausetime3rd

                    Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.Pausetime

            End Select

            Return Nothing
        End Function

    End Class
End Namespace
