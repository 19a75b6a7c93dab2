' Connects a generic admin-setting screen to the MfpAdmissionSetting panel, which holds one enable
' switch and five IPv4 address-range inputs for admission filtering. Every public method receives
' the panel as a plain Control and casts it through GetControlType. It then routes by a
' CConst.TypeAdminSetting value to one of the six child controls. InitControl binds each range
' input to the start and end define items from GetDefineItem. The display methods read the inputs
' back, GUIToObject passes the panel's contents to a CDeviceAdminSetting, and GetDefaultData
' rebuilds each item's value from the original device settings.
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.IPFiltering
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.IPFiltering
    ''' <summary>
    ''' All members are Shared and the class keeps no state of its own. Every piece of state lives
    ''' in the panel passed in on each call, so the same methods can serve any panel of this type.
    ''' </summary>
    Public Class CAdmission

#Region "Public Function"
        ''' <summary>
        ''' Prepares all six child controls in one pass. It takes no enum value, so unlike the other
        ''' methods it cannot be limited to one item. All inputs share the panel's ToolTip1 and the
        ''' same objParameterInfo.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
            ' Throws InvalidCastException here, before any child is touched, if objControl is not
            ' an MfpAdmissionSetting.
            Dim objMfpAdmissionSetting = GetControlType(objControl)

            ' The enable switch is given the on and off messages from objParameterInfo rather than
            ' a define item.
            objMfpAdmissionSetting.ctlIPFilteringAdmissionEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Each range input gets two define items: the first call keeps the default blnFrom
            ' True and yields the start-address item, and the second passes False and yields the
            ' end-address item. GetDefineItem returns the same pair for all five ranges, so Range1
            ' to Range5 differ only in which child control is filled.
            objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1), GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, False), PsaInputText.ControlType.IpAddress, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2), GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, False), PsaInputText.ControlType.IpAddress, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3), GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, False), PsaInputText.ControlType.IpAddress, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4), GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, False), PsaInputText.ControlType.IpAddress, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5), GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5, False), PsaInputText.ControlType.IpAddress, objMfpAdmissionSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Hands the whole transfer of on-screen values into objDeviceAdminSetting to the panel's
        ''' own GUIToObject. No enum value is taken, so this is an all-or-nothing step.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' Only ever sets Visible to True on the one matching control and never hides any control.
        ''' An enum value outside the six listed leaves the panel unchanged.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim objMfpAdmissionSetting = GetControlType(objControl)
            ' Visual Basic Select Case does not fall through, so each branch affects exactly one
            ' control and Exit Select only leaves the block early.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionEnable.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3.Visible = True
                    Exit Select

                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4.Visible = True
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5.Visible = True
                    Exit Select
            End Select
        End Sub
#End Region


#Region "DisPlay item"
        ''' <summary>
        ''' Returns the chosen control's GetValue result, which is kept apart from the GetText
        ''' result that GetDisplayValue returns for the same item.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayData = ""
            Dim objMfpAdmissionSetting = GetControlType(objControl)
            ' For any enum value not listed here the empty string set above is returned, not
            ' Nothing, so the result can be compared without a null check.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionEnable.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4.GetValue()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5.GetValue()
                    Exit Select
                    'No default
            End Select
            Return strDisplayData
        End Function

        ''' <summary>
        ''' Mirrors GetDisplayData branch for branch but reads each control's GetText instead of
        ''' GetValue. An unlisted enum value again yields the empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
            Dim strDisplayData = ""
            Dim objMfpAdmissionSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionEnable.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4.GetText()
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    strDisplayData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5.GetText()
                    Exit Select
                    'No default
            End Select
            Return strDisplayData
        End Function

        ''' <summary>
        ''' Returns the child control itself. For example, GetControl(panel,
        ''' ctlIPFilteringAdmissionRange4) returns ctlIPFilteringAdmissionRange4, typed only as
        ''' Control.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
            Dim objMfpAdmissionSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionEnable
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    Return objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5
            End Select
            ' Reached only for an enum value that matches none of the six cases. Unlike the string
            ' getters this returns Nothing, so a caller has to check for it.
            Return Nothing
        End Function
#End Region

#Region "Private Function"
        ''' <summary>
        ''' The single place where the incoming Control is narrowed. DirectCast performs no
        ''' conversion, so another control type raises InvalidCastException, and a Nothing argument
        ''' passes through as Nothing until a member is used.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpAdmissionSetting
            Return DirectCast(objControl, MfpAdmissionSetting)
        End Function

        ''' <summary>
        ''' Maps a setting type to its definition entry. blnFrom chooses between the two ends of an
        ''' address range and has no effect for the enable item.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal blnFrom As Boolean = True) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    Return DefDeviceInfoDetail_Filtering.Admission.Enable
                ' All five ranges share one AddressRange definition, so the entry describes the
                ' kind of value, not which slot it belongs to.
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4, CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    ' Example: GetDefineItem(ctlIPFilteringAdmissionRange3) returns StartAddress,
                    ' while GetDefineItem(ctlIPFilteringAdmissionRange3, False) skips this line
                    ' and returns EndAddress.
                    If blnFrom Then Return DefDeviceInfoDetail_Filtering.Admission.AddressRangeList.AddressRange.StartAddress
                    Return DefDeviceInfoDetail_Filtering.Admission.AddressRangeList.AddressRange.EndAddress
            End Select

            ' Any other enum value yields Nothing; InitControl passes only the five range values,
            ' so it does not reach this line.
            Return Nothing
        End Function

        ''' <summary>
        ''' Builds the value each item had in the device settings before editing. It reads from
        ''' objOriginalDeviceAdminSetting rather than the screen, so the result reflects the stored
        ''' settings whatever the user has typed. It is Public although it sits in the private
        ''' region.
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As System.Windows.Forms.Control) As String
            Dim strDefaultData = ""
            ' Casts with DirectCast directly instead of through GetControlType, with the same
            ' effect. The panel is needed only so each range input can format its own value
            ' through CreateValueList.
            Dim objMfpAdmissionSetting = DirectCast(objControl, MfpAdmissionSetting)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionEnable
                    ' The enable item is turned into text with ToString on IsEnable, without going
                    ' through any control.
                    strDefaultData = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.IsEnable.ToString
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange1
                    ' Range slots are addressed by the string indexes "1" to "5", matching the
                    ' control number. GetItemByIndex is called twice, once for StartAddress and
                    ' once for EndAddress, and the pair goes to the matching control's
                    ' CreateValueList.
                    strDefaultData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange1.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("1").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("1").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange2
                    ' Same pattern for slot "2": its start and end addresses come from item "2"
                    ' and are formatted by ctlIPFilteringAdmissionRange2, so a slot index and its
                    ' control must be changed together.
                    strDefaultData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange2.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("2").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("2").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange3
                    strDefaultData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange3.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("3").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("3").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange4
                    strDefaultData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange4.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("4").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("4").EndAddress)
                    Exit Select
                Case CConst.TypeAdminSetting.ctlIPFilteringAdmissionRange5
                    strDefaultData = objMfpAdmissionSetting.ctlIPFilteringAdmissionRange5.CreateValueList(objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("5").StartAddress, objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Admission.GetItemByIndex("5").EndAddress)
                    Exit Select
            End Select
            ' Returns the empty string for an enum value outside the six handled.
            Return strDefaultData
        End Function

#End Region
    End Class
End Namespace
