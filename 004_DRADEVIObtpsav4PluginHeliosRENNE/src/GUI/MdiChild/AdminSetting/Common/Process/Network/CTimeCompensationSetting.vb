' Maps the NTP time-compensation items of the admin setting screen onto the sub-controls of an
' MfpTimeCompensationSetting panel, keyed by CConst.TypeAdminSetting. Each public method casts the
' passed Control through GetControlType and then picks the sub-control with a Select Case. Values
' are read from the panel (GetDisplayData, GetDisplayValue) or from an original
' CDeviceAdminSetting (GetDefaultData), and the panel's GUIToObject writes them back. InitControl
' binds the sub-controls to definitions from GetDefineItem. The polling time is not given a
' control here; the automatic time setting control carries it, so ctlNtpPollingTime does nothing
' except in GetDefineItem.
Imports CommonLib = DRADEVIO.bt.psa.v4.Library
Imports DefValidator = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports CParameterInfo = DRADEVIO.bt.psa.v4.Object.Parameter.CParameterInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.NetworkSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
Public Class CTimeCompensationSetting
    ''' <summary>
    ''' Throws InvalidCastException for a control of another type; Nothing passes the cast and fails
    ''' later at the first sub-control access.
    ''' </summary>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpTimeCompensationSetting
        Return CType(objControl, MfpTimeCompensationSetting)
    End Function

    ''' <summary>
    ''' Returns GetValue of the chosen sub-control; ctlNtpPollingTime and unlisted types return an
    ''' empty string.
    ''' </summary>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strResult As String = ""
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                strResult = objTarget.ctlNtpEnable.GetValue()
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                strResult = objTarget.ctlNtpIpv6ServerAddressAutoObtain.GetValue()
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                strResult = objTarget.ctlNtpServerAddress.GetValue()
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                strResult = objTarget.ctlNtpPortNo.GetValue()
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                strResult = objTarget.ctlNtpAutoTimeSetting.GetValue()
            ' The polling time belongs to ctlNtpAutoTimeSetting, whose default combines the flag
            ' and the polling time (see GetDefaultData), so it contributes nothing of its own.
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Mirrors GetDisplayData but uses GetText, so it returns the displayed text instead of the
    ''' value; the same types fall through to an empty string.
    ''' </summary>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strResult As String = ""
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                strResult = objTarget.ctlNtpEnable.GetText()
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                strResult = objTarget.ctlNtpIpv6ServerAddressAutoObtain.GetText()
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                strResult = objTarget.ctlNtpServerAddress.GetText()
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                strResult = objTarget.ctlNtpPortNo.GetText()
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                strResult = objTarget.ctlNtpAutoTimeSetting.GetText()
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the sub-control for the item, or Nothing for ctlNtpPollingTime and unlisted types,
    ''' so callers must check before use.
    ''' </summary>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)

        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                Return objTarget.ctlNtpEnable
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                Return objTarget.ctlNtpIpv6ServerAddressAutoObtain
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                Return objTarget.ctlNtpServerAddress
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                Return objTarget.ctlNtpPortNo
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                Return objTarget.ctlNtpAutoTimeSetting
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                'Do Nothing
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the device's original values from objOriginalDeviceAdminSetting.NetworkSetting.Ntp and
    ''' ignores the GUI. Flags are turned into strings with ToString, so IsEnable = False gives
    ''' "False". Only the automatic time setting case uses objControl.
    ''' </summary>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
        Dim strResult As String = ""
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.Ntp.IsEnable.ToString()
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.Ntp.IsIpv6ServerAddressAutoObtain.ToString()
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.Ntp.ServerAddress
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                strResult = objOriginalDeviceAdminSetting.NetworkSetting.Ntp.PortNo
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                ' The automatic time setting flag and the polling time are combined into one
                ' string by the control's CreateValueList, with the flag first and the polling
                ' time second.
                strResult = GetControlType(objControl).ctlNtpAutoTimeSetting.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.Ntp.IsAutoTimeSetting, objOriginalDeviceAdminSetting.NetworkSetting.Ntp.PollingTime)
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                'Do Nothing
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Makes the chosen sub-control visible and never hides any; ctlNtpPollingTime and unlisted
    ''' types leave the panel as it is.
    ''' </summary>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                objTarget.ctlNtpEnable.Visible = True
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                objTarget.ctlNtpIpv6ServerAddressAutoObtain.Visible = True
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                objTarget.ctlNtpServerAddress.Visible = True
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                objTarget.ctlNtpPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                objTarget.ctlNtpAutoTimeSetting.Visible = True
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                'Do Nothing
        End Select
    End Sub


    ''' <summary>
    ''' The panel copies its own values into objDeviceAdminSetting, which is passed on by reference.
    ''' </summary>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.CDeviceAdminSetting)
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)
        objTarget.GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' Configures the five sub-controls, and every one is set to show its value on the spread.
    ''' </summary>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
        Dim objTarget As MfpTimeCompensationSetting = GetControlType(objControl)
        objTarget.ctlNtpEnable.InitControl(objParameterInfo.OnMessage, _
                                                  objParameterInfo.OffMessage, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)

        ' Neither switch takes a define item. The NTP switch uses the plain on/off messages, while
        ' the IPv6 auto-obtain switch uses the Manage on/off messages.
        objTarget.ctlNtpIpv6ServerAddressAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                                  objParameterInfo.ManageOffMessage, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.DoDispValueOnSpread.Yes)

        ' The server address is editable and restricted to the alphanumeric input type.
        objTarget.ctlNtpServerAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpServerAddress), _
                                                 PsaInputText.ControlType.AlphabetAndNumeric, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  CConst.IsReadOnly.No, _
                                                  CConst.DoDispValueOnSpread.Yes)

        objTarget.ctlNtpPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpPortNo), _
             PsaInputText.ControlType.PortNumber, _
              objTarget.ToolTip1, _
              objParameterInfo, _
              CConst.IsReadOnly.No, _
              CConst.DoDispValueOnSpread.Yes)

        ' Automatic time setting is a switch with a value field for the polling time. It is
        ' validated by the PollingTime definition, uses the ValueArea input type and the plain
        ' on/off messages, and labels its field with the ColumnName_NtpPollingTime resource.
        objTarget.ctlNtpAutoTimeSetting.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlNtpPollingTime), _
                                                  PsaInputText.ControlType.ValueArea, _
                                                  objTarget.ToolTip1, _
                                                  objParameterInfo, _
                                                  objParameterInfo.OnMessage, _
                                                  objParameterInfo.OffMessage, _
                                                  Library.CResource.GetResource("ColumnName_NtpPollingTime", "", ""), _
                                                  CConst.DoControlEnable.Yes, _
                                                  CConst.IsReadOnly.No, _
                                                  CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>
    ''' Returns each NTP validation definition as DefValidator holds it, without changes, or Nothing
    ''' for unlisted types. Unlike the TCP socket helper, no Necessary flag is altered here.
    ''' </summary>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        Select Case (enmType)
            Case CConst.TypeAdminSetting.ctlNtpEnable
                Return DefValidator.DefDeviceInfoDetail_Ntp.Enable
            Case CConst.TypeAdminSetting.ctlNtpIpv6ServerAddressAutoObtain
                Return DefValidator.DefDeviceInfoDetail_Ntp.Ipv6ServerAddressAutoObtain
            Case CConst.TypeAdminSetting.ctlNtpServerAddress
                Return DefValidator.DefDeviceInfoDetail_Ntp.ServerAddress
            Case CConst.TypeAdminSetting.ctlNtpPortNo
                Return DefValidator.DefDeviceInfoDetail_Ntp.PortNo
            Case CConst.TypeAdminSetting.ctlNtpAutoTimeSetting
                Return DefValidator.DefDeviceInfoDetail_Ntp.AutoTimeSetting
            Case CConst.TypeAdminSetting.ctlNtpPollingTime
                Return DefValidator.DefDeviceInfoDetail_Ntp.PollingTime
        End Select
        Return Nothing
    End Function
End Class
End Namespace
