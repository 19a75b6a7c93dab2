' Routes admin-setting requests for the fourth fax line to the matching child control of an
' MfpMultiLineSetting4 panel, which each public shared method reaches by casting the generic
' Control it is given. Most methods switch on a CConst.TypeAdminSetting value. Depending on the
' method, they read a child's value or text, return the child itself, make it visible, or pull the
' matching default from the original device admin setting. InitControl binds each of the nine
' children to its definition item or choice list, the panel's ToolTip1 and the parameter info.
' GetDefineItem supplies those items and sets the receive-count maximum per fax market area, while
' InitControl itself sets the receive-time range. GUIToObject hands the copy back to the panel.
Option Strict On
Option Explicit On

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Fax

Namespace GUI.MdiChild.AdminSetting.Common.Process.Fax
Public Class CMultiLineSetting4

#Region " Field "
    ''' <summary>
    ''' Maximum receive counts, kept as strings because they are written straight into the
    ''' definition item's Max by GetDefineItem: 15 for most areas, 3 for Switzerland and 2 for
    ''' Germany.
    ''' </summary>
    Private Const DEF_NUMBEROFRECIVE_15 As String = "15"
    Private Const DEF_NUMBEROFRECIVE_3 As String = "3"
    Private Const DEF_NUMBEROFRECIVE_2 As String = "2"
#End Region


#Region "GetControlType"
    ''' <summary>
    ''' Uses CType, so a control that is not an MfpMultiLineSetting4 raises InvalidCastException,
    ''' while Nothing passes through and fails at the first member access in the caller.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpMultiLineSetting4
        Return CType(objControl, MfpMultiLineSetting4)
    End Function
#End Region

#Region "Property"

    ''' <summary>
    ''' Returns the GetValue string of the child picked by enmType, or an empty string when enmType
    ''' names none of the nine line-4 items.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""
        Dim objControlConcreteType As MfpMultiLineSetting4 = CMultiLineSetting4.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                strData = objControlConcreteType.ctlLine4Setting.GetValue

            Case CConst.TypeAdminSetting.ctlFaxIdName4
                strData = objControlConcreteType.ctlFaxIdName4.GetValue

            Case CConst.TypeAdminSetting.ctlDialType4th
                strData = objControlConcreteType.ctlDialType4th.GetValue

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                strData = objControlConcreteType.ctlRingPattern4th.GetValue

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                strData = objControlConcreteType.ctlNumberOfReceive4th.GetValue

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                strData = objControlConcreteType.ctlTimeOfReceive4th.GetValue

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                ' Lowercased so it matches GetDefaultData, which also lowercases the stored on/off
                ' text; for example "True" becomes "true" on both sides.
                strData = objControlConcreteType.ctlSoundEnable4th.GetValue.ToLower

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                strData = objControlConcreteType.ctlFaxIDMulti4.GetValue

            Case CConst.TypeAdminSetting.ctlPausetime4th
                strData = objControlConcreteType.ctlPausetime4th.GetValue
        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Same dispatch as GetDisplayData but reads each child's GetText, and leaves the sound
    ''' setting's case as the control gives it; unmatched types give an empty string.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strData As String = ""
        Dim objControlConcreteType As MfpMultiLineSetting4 = CMultiLineSetting4.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                strData = objControlConcreteType.ctlLine4Setting.GetText

            Case CConst.TypeAdminSetting.ctlFaxIdName4
                strData = objControlConcreteType.ctlFaxIdName4.GetText

            Case CConst.TypeAdminSetting.ctlDialType4th
                strData = objControlConcreteType.ctlDialType4th.GetText

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                strData = objControlConcreteType.ctlRingPattern4th.GetText

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                strData = objControlConcreteType.ctlNumberOfReceive4th.GetText

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                strData = objControlConcreteType.ctlTimeOfReceive4th.GetText

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                strData = objControlConcreteType.ctlSoundEnable4th.GetText

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                strData = objControlConcreteType.ctlFaxIDMulti4.GetText

            Case CConst.TypeAdminSetting.ctlPausetime4th
                strData = objControlConcreteType.ctlPausetime4th.GetText
        End Select

        Return strData
    End Function

    ''' <summary>
    ''' Returns the child control itself so callers can work on it directly, or Nothing for any type
    ''' outside the nine line-4 items.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objControlConcreteType As MfpMultiLineSetting4 = CMultiLineSetting4.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                Return objControlConcreteType.ctlLine4Setting

            Case CConst.TypeAdminSetting.ctlFaxIdName4
                Return objControlConcreteType.ctlFaxIdName4

            Case CConst.TypeAdminSetting.ctlDialType4th
                Return objControlConcreteType.ctlDialType4th

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                Return objControlConcreteType.ctlRingPattern4th

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                Return objControlConcreteType.ctlNumberOfReceive4th

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                Return objControlConcreteType.ctlTimeOfReceive4th

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                Return objControlConcreteType.ctlSoundEnable4th

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                Return objControlConcreteType.ctlFaxIDMulti4

            Case CConst.TypeAdminSetting.ctlPausetime4th
                Return objControlConcreteType.ctlPausetime4th

            Case Else
                Return Nothing
        End Select
    End Function

#End Region

    ''' <summary>
    ''' The default is read from the original device admin setting rather than from the panel for
    ''' every item except the fax ID name, so objControl is cast only in that case; unmatched types
    ''' return an empty string.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
        Dim strDefaultData As String = ""

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting

            Case CConst.TypeAdminSetting.ctlFaxIdName4
                ' The sender's Default4 value is turned into a default string by the fax ID name
                ' control itself, the only item here whose default depends on the control.
                strDefaultData = CMultiLineSetting4.GetControlType(objControl).ctlFaxIdName4.GetDefaultValue(objOriginalDeviceAdminSetting.PermanentSetting.Fax.FaxSender.Default4)

            Case CConst.TypeAdminSetting.ctlDialType4th
                ' Every line-4 circuit value comes from CircuitParameter4, and the line-4 fax ID
                ' comes from MultiLinesFaxID4.
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.DialType

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.RingPattern

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.NumberOfReceive

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.TimeOfReceive

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                ' The on/off flag is turned to text and lowercased so it lines up with the
                ' lowercased value from GetDisplayData.
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.CircuitMonitorSound.IsEnable_OnOff.ToString.ToLower

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.MultiLinesFaxID4

            Case CConst.TypeAdminSetting.ctlPausetime4th
                strDefaultData = objOriginalDeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.CircuitParameter4.Pausetime

        End Select

        Return strDefaultData
    End Function

    ''' <summary>
    ''' Only sets the picked child's Visible to True and never hides the others, so items shown
    ''' earlier stay shown; an unmatched type changes nothing.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objControlConcreteType As MfpMultiLineSetting4 = CMultiLineSetting4.GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                objControlConcreteType.ctlLine4Setting.Visible = True

            Case CConst.TypeAdminSetting.ctlFaxIdName4
                objControlConcreteType.ctlFaxIdName4.Visible = True

            Case CConst.TypeAdminSetting.ctlDialType4th
                objControlConcreteType.ctlDialType4th.Visible = True

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                objControlConcreteType.ctlRingPattern4th.Visible = True

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                objControlConcreteType.ctlNumberOfReceive4th.Visible = True

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                objControlConcreteType.ctlTimeOfReceive4th.Visible = True

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                objControlConcreteType.ctlSoundEnable4th.Visible = True

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                objControlConcreteType.ctlFaxIDMulti4.Visible = True

            Case CConst.TypeAdminSetting.ctlPausetime4th
                objControlConcreteType.ctlPausetime4th.Visible = True

        End Select
    End Sub

#Region "Public"
    ''' <summary>
    ''' Delegates wholly to the panel's own GUIToObject, passing the admin setting along by
    ''' reference.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        CMultiLineSetting4.GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' Every child shares the panel's ToolTip1 and the given parameter info. The line, fax ID name,
    ''' dial type and ring pattern get choice lists, and the receive count, receive time and pause
    ''' time get value areas. The fax ID gets the AdminFaxID type, and the sound setting gets the
    ''' function-setting messages.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As DataObjectV719.CDevice)
        Dim objControlConcreteType As MfpMultiLineSetting4 = CMultiLineSetting4.GetControlType(objControl)

        ' The line-4 control uses the line-2 choice list and the definition item that
        ' GetDefineItem maps from ctlLine4Setting, which is the Line2Setting entry.
        objControlConcreteType.ctlLine4Setting.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlLine4Setting), _
                                                           CAdmin.GetLine2SettingItemList, _
                                                           objControlConcreteType.ToolTip1, _
                                                           objParameterInfo, _
                                                           CConst.DoDispValueOnSpread.Yes)

        Dim objFaxSenderInfoList As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CFaxSenderInfoList
        ' Fax ID name choices are built from the sender list in the device's current data, not the
        ' original setting. The control gets Nothing as its definition item, matching
        ' GetDefineItem having no case for ctlFaxIdName4.
        objFaxSenderInfoList = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender.FaxSenderInfoList
        objControlConcreteType.ctlFaxIdName4.InitControl(Nothing, _
                                                         CAdmin.GetFaxIdNameItemList(objFaxSenderInfoList), _
                                                         objControlConcreteType.ToolTip1, _
                                                         objParameterInfo, _
                                                         CConst.DoDispValueOnSpread.Yes)

        'Dialtype4th
        objControlConcreteType.ctlDialType4th.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlDialType4th), CAdmin.GetDialType2ndItemList(objDevice), objControlConcreteType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        objControlConcreteType.ctlRingPattern4th.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlRingPattern4th), CAdmin.GetRingPatternItemList, objControlConcreteType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' Passing objDevice lets GetDefineItem set the receive-count maximum for the device's fax
        ' market area before the control is bound to the item.
        objControlConcreteType.ctlNumberOfReceive4th.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlNumberOfReceive4th, objDevice), _
                                                         ControlType.ValueArea, _
                                                         objControlConcreteType.ToolTip1, objParameterInfo, _
                                                         CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

        ' The time-of-receive item is fetched, then Min and Max are overwritten on that returned
        ' object, so the range depends only on the market area. A USA device gets 3 to 14, China 4
        ' to 29, the Republic of Korea 0 to 8, and every other area 0 to 45.
        Dim objDefineItem As CDefineItem = CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlTimeOfReceive4th, objDevice)
        Select Case objDevice.WhatIsMyFaxMarketArea
            Case CEnumDefine.FaxMarketAreaType.USA
                objDefineItem.Min = "3"
                objDefineItem.Max = "14"

            Case CEnumDefine.FaxMarketAreaType.China
                objDefineItem.Min = "4"
                objDefineItem.Max = "29"

            Case CEnumDefine.FaxMarketAreaType.KoreaRepublicOf
                objDefineItem.Min = "0"
                objDefineItem.Max = "8"

            Case Else
                objDefineItem.Min = "0"
                objDefineItem.Max = "45"
        End Select

        ' Runs after the Select, so the item already carries the area's Min and Max when it is
        ' handed to the control.
        objControlConcreteType.ctlTimeOfReceive4th.InitControl(objDefineItem, ControlType.ValueArea, objControlConcreteType.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)

        objControlConcreteType.ctlSoundEnable4th.InitControl(objParameterInfo.MsgFuncSetting, objParameterInfo.MsgFuncNoSetting, _
                                                               objControlConcreteType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        objControlConcreteType.ctlFaxIDMulti4.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlFaxIDMulti4), _
                                                         ControlType.AdminFaxID, _
                                                         objControlConcreteType.ToolTip1, objParameterInfo, _
                                                         CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        ' GetDefineItem's Pausetime branch does not read objDevice, so this definition item is the
        ' same for every market area.
        objControlConcreteType.ctlPausetime4th.InitControl(CMultiLineSetting4.GetDefineItem(CConst.TypeAdminSetting.ctlPausetime4th, objDevice), _
                                                         ControlType.ValueArea, _
                                                         objControlConcreteType.ToolTip1, objParameterInfo, _
                                                         CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
    End Sub
#End Region

    ''' <summary>
    ''' Maps a line-4 type to its definition item, taken from the shared CircuitParameter,
    ''' Line2Setting and MultiLinesFaxID entries rather than line-4 ones. It returns Nothing for
    ''' ctlFaxIdName4 and any other unlisted type, and objDevice affects only ctlNumberOfReceive4th.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, _
                                          Optional ByVal objDevice As DataObjectV719.CDevice = Nothing) As CDefineItem
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlLine4Setting
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.LineSetting.Line2Setting

            Case CConst.TypeAdminSetting.ctlDialType4th
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.DialType

            Case CConst.TypeAdminSetting.ctlRingPattern4th
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.RingPattern

            Case CConst.TypeAdminSetting.ctlNumberOfReceive4th
                ' The maximum is lowered for the German (2) and Swiss (3) areas and is 15 for other
                ' areas, only when a device is given. Otherwise the item keeps whatever Max it already has.
                If objDevice IsNot Nothing Then
                    ' A German device gets Max "2", a Swiss device "3", and any other area, USA
                    ' included, "15"; Min is never touched here.
                    Select Case objDevice.WhatIsMyFaxMarketArea
                        Case CEnumDefine.FaxMarketAreaType.German
                            DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_2

                        Case CEnumDefine.FaxMarketAreaType.Switzerland
                            DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_3

                        Case Else
                            DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive.Max = DEF_NUMBEROFRECIVE_15

                    End Select
                End If
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.NumberOfReceive

            Case CConst.TypeAdminSetting.ctlTimeOfReceive4th
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.TimeOfReceive

            Case CConst.TypeAdminSetting.ctlSoundEnable4th
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.CircuitMonitorSound.Enable

            Case CConst.TypeAdminSetting.ctlFaxIDMulti4
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.MultiLinesFaxID

            Case CConst.TypeAdminSetting.ctlPausetime4th
                Return DefDevicePermanentSetting_Fax.MultiLinesSetting.CircuitParameter.Pausetime
            Case Else
                Return Nothing
        End Select
    End Function
End Class
End Namespace
