' Connects a generic admin-setting screen to the MfpIPv6AdmissionSetting panel, which holds one
' enable switch and five IPv6 address-range inputs for admission filtering. It follows the same
' shape as CAdmission, but every enum value, define item and settings path belongs to the IPv6
' side. Each public method casts the incoming Control through GetControlType and then dispatches
' on a CConst.TypeAdminSetting value. InitControl binds the range inputs to IPv6 start and end
' define items. The display getters read them back, GUIToObject passes the panel's values to a
' CDeviceAdminSetting, and GetDefaultData rebuilds values from
' NetworkSetting.IPFiltering.IPv6Admission.
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.IPFiltering
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.IPFiltering
    ''' <summary>
    ''' Stateless: every member is Shared, and all data lives either in the panel passed in or in
    ''' the settings objects handed over by the caller.
    ''' </summary>
    Public Class CIPv6Admission

#Region "Public Function"
        ''' <summary>
        ''' Sets up the six children of the IPv6 panel together. The range inputs are told to treat
        ''' their content as PsaInputTextIPV6.ControlTypeIPV6.IpAddress instead of the IPv4 input
        ''' type.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            ' The cast happens before any child is initialised, so a wrong panel type fails with
            ' InvalidCastException and leaves every control untouched.
            Dim objMfpIPv6AdmissionSetting = GetControlType(objControl)

            ' The IPv6 enable switch receives the on and off captions from objParameterInfo; no
            ' define item is involved for it here.
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' First argument: start-address item (blnFrom defaults to True). Second argument:
            ' end-address item (blnFrom False). Both come from the IPv6Admission definitions and
            ' are identical for all five range controls.
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1), GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1, False), PsaInputTextIPV6.ControlTypeIPV6.IpAddress, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2), GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2, False), PsaInputTextIPV6.ControlTypeIPV6.IpAddress, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3), GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3, False), PsaInputTextIPV6.ControlTypeIPV6.IpAddress, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4), GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4, False), PsaInputTextIPV6.ControlTypeIPV6.IpAddress, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5), GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5, False), PsaInputTextIPV6.ControlTypeIPV6.IpAddress, objMfpIPv6AdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Delegates the move of every on-screen IPv6 value into objDeviceAdminSetting to the
        ''' panel's own GUIToObject, which receives the same reference this method was given.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Turns on exactly one child matching enmType. Nothing is ever hidden here, and IPv4 enum
        ''' values, such as the ctlIPFiltering ones, match no branch and change nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim objMfpIPv6AdmissionSetting = GetControlType(objControl)
            ' Branches do not fall through in Visual Basic, so each Exit Select only ends the
            ' block after its single assignment.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionEnable.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4.Visible = True
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5.Visible = True
                    Exit Select
            End Select
        End Sub
#End Region


#Region "DisPlay item"
        ''' <summary>
        ''' Returns GetValue from the selected IPv6 child. The strDisplayData variable starts as the
        ''' empty string, which is what any unmatched enum value produces.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayData = ""
            Dim objMfpIPv6AdmissionSetting = GetControlType(objControl)
            ' Only the six ctlIPv6Filtering values are handled. Passing an IPv4 admission value
            ' returns the empty string rather than raising an error.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionEnable.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5.GetValue()
                    Exit Select
                    'No default
            End Select
            Return strDisplayData
        End Function

        ''' <summary>
        ''' Same dispatch as GetDisplayData, but each child's GetText is read instead of GetValue.
        ''' Unmatched values again give the empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayData = ""
            Dim objMfpIPv6AdmissionSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionEnable.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    strDisplayData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5.GetText()
                    Exit Select
                    'No default
            End Select
            Return strDisplayData
        End Function

        ''' <summary>
        ''' Returns the actual IPv6 child control for enmType. For example,
        ''' ctlIPv6FilteringAdmissionRange1 gives back that range input.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            Dim objMfpIPv6AdmissionSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionEnable
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    Return objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5
            End Select
            ' Only values outside the six IPv6 cases reach here. The method then returns Nothing
            ' instead of an empty result, unlike the two string getters above.
            Return Nothing
        End Function
#End Region

#Region "Private Function"
        ''' <summary>
        ''' Central narrowing of the Control to MfpIPv6AdmissionSetting. DirectCast requires that
        ''' exact type or a subtype and throws InvalidCastException otherwise.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpIPv6AdmissionSetting
            Return DirectCast(objControl, MfpIPv6AdmissionSetting)
        End Function

        ''' <summary>
        ''' Selects the IPv6Admission definition for a setting type, with blnFrom choosing between
        ''' the range's start and end entries.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal blnFrom As Boolean = True) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    Return DefDeviceInfoDetail_Filtering.IPv6Admission.Enable
                ' All five IPv6 range slots share one AddressRange definition, so the slot number
                ' plays no part in the lookup.
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4, CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    ' Example: GetDefineItem(ctlIPv6FilteringAdmissionRange5) returns
                    ' StartAddress; with blnFrom False this line is skipped and EndAddress is
                    ' returned.
                    If blnFrom Then Return DefDeviceInfoDetail_Filtering.IPv6Admission.AddressRangeList.AddressRange.StartAddress
                    Return DefDeviceInfoDetail_Filtering.IPv6Admission.AddressRangeList.AddressRange.EndAddress
            End Select

            ' Covers every other enum value, including the IPv4 admission types, by returning
            ' Nothing.
            Return Nothing
        End Function

        ''' <summary>
        ''' Produces the pre-edit value of one IPv6 item from objOriginalDeviceAdminSetting,
        ''' independent of what is currently typed in the panel. It is Public even though it is
        ''' grouped under the private region.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
            Dim strDefaultData = ""
            ' A direct DirectCast with the same behaviour as GetControlType. The panel is used
            ' only to reach the range inputs' CreateValueList formatting.
            Dim objMfpIPv6AdmissionSetting = DirectCast(objControl, MfpIPv6AdmissionSetting)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionEnable
                    ' The IPv6 enable value comes from IPv6Admission.IsEnable converted with
                    ' ToString, not from any control.
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.IsEnable.ToString
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange1
                    ' Slot "1" of IPv6Admission is looked up twice, once for StartAddress and once
                    ' for EndAddress. ctlIPv6FilteringAdmissionRange1.CreateValueList then
                    ' combines the two into one string.
                    strDefaultData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange1.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("1").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("1").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange2
                    ' Index "2" pairs with ctlIPv6FilteringAdmissionRange2; each later branch
                    ' keeps this one-to-one pairing of string index and control number up to "5".
                    strDefaultData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange2.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("2").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("2").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange3
                    strDefaultData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange3.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("3").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("3").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange4
                    strDefaultData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange4.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("4").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("4").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPv6FilteringAdmissionRange5
                    strDefaultData = objMfpIPv6AdmissionSetting.ctlIPv6FilteringAdmissionRange5.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("5").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Admission.GetItemByIndex("5").EndAddress)
                    Exit Select
            End Select
            ' An enum value outside the six handled leaves the initial empty string as the result.
            Return strDefaultData
        End Function

#End Region
    End Class
End Namespace
