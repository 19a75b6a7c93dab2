' Links the rejection filter's item kinds (an enable switch plus five address ranges) to the
' children of an MfpRejectionSetting panel, mirroring CIPv6Rejection but reading
' IPFiltering.Rejection and using the PsaInputText address input. Each public method casts the
' given Control to the panel type and then selects one child through a Select Case on the
' CConst.TypeAdminSetting value. The current value or text comes from the child, while
' GetDefaultData produces a comparable string from the original device setting. InitControl
' prepares every child at once, and GUIToObject passes the panel's write-back into a device
' setting.
Option Explicit On
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports System.Windows.Forms
Imports CardPluginLibrary
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.IPFiltering
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.IPFiltering

    ''' <summary>
    ''' Has only Shared members and no fields, so it keeps no state between calls and works on
    ''' whatever panel is passed.
    ''' </summary>
    Public Class CRejection
        ''' <summary>
        ''' A control of any other type makes DirectCast throw InvalidCastException. Nothing is not
        ''' rejected here and only fails when the caller touches a member.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpRejectionSetting
            Return DirectCast(objControl, MfpRejectionSetting)
        End Function

        ''' <summary>
        ''' Hands back the GetValue string of the child matching enmType. Kinds outside this panel
        ''' skip every case and return the initial empty string, which looks the same as a child
        ''' holding no value.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            '初期値設定 ' ※ 必ず設定してくれ！
            Dim strVal = ""
            Dim ctlControl = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    strVal = ctlControl.ctlIPFilteringRejectionEnable.GetValue
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                    strVal = ctlControl.ctlIPFilteringRejectionRange1.GetValue
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                    strVal = ctlControl.ctlIPFilteringRejectionRange2.GetValue
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                    strVal = ctlControl.ctlIPFilteringRejectionRange3.GetValue
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                    strVal = ctlControl.ctlIPFilteringRejectionRange4.GetValue
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    strVal = ctlControl.ctlIPFilteringRejectionRange5.GetValue

            End Select
            Return strVal
        End Function

        ''' <summary>
        ''' Mirrors GetDisplayData case for case but reads GetText instead of GetValue. Unmatched
        ''' kinds again give the empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            '初期値設定
            Dim strVal As String = ""
            Dim ctlControl = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    strVal = ctlControl.ctlIPFilteringRejectionEnable.GetText
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                    strVal = ctlControl.ctlIPFilteringRejectionRange1.GetText
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                    strVal = ctlControl.ctlIPFilteringRejectionRange2.GetText
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                    strVal = ctlControl.ctlIPFilteringRejectionRange3.GetText
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                    strVal = ctlControl.ctlIPFilteringRejectionRange4.GetText
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    strVal = ctlControl.ctlIPFilteringRejectionRange5.GetText

            End Select
            Return strVal
        End Function

        ''' <summary>
        ''' Gives the child control itself rather than a string. An unmatched kind returns Nothing,
        ''' so callers must test for it before use.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctlControl = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    Return ctlControl.ctlIPFilteringRejectionEnable
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                    Return ctlControl.ctlIPFilteringRejectionRange1
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                    Return ctlControl.ctlIPFilteringRejectionRange2
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                    Return ctlControl.ctlIPFilteringRejectionRange3
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                    Return ctlControl.ctlIPFilteringRejectionRange4
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    Return ctlControl.ctlIPFilteringRejectionRange5
                ' Every kind that does not belong to this rejection panel ends here.
                Case Else
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' get value on original device admin setting
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting,
                                              ByVal enmType As CConst.TypeAdminSetting,
                                              ByVal objControl As Control) As String
            '初期値設定
            Dim strVal As String = ""
            ' Casts exactly as GetControlType would. The panel serves only to reach each range
            ' child's CreateValueList, and all values come from objOriginalDeviceAdminSetting.
            Dim ctlControl = DirectCast(objControl, MfpRejectionSetting)

            ' Values are taken from the original device setting, not from the children; this is
            ' the difference from GetDisplayData and GetDisplayValue.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    ' The enable item is returned as IsEnable.ToString, not through the checkbox,
                    ' so its text follows IsEnable's type rather than the checkbox's GetValue.
                    strVal = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                    ' Range N looks up the Rejection item at string index "N"; for example, Range2
                    ' uses GetItemByIndex("2"). Its start and end addresses are joined by that
                    ' range's CreateValueList. The lookup is made twice, and a Nothing result
                    ' throws NullReferenceException on the property access.
                    strVal = ctlControl.ctlIPFilteringRejectionRange1.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("1").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("1").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                    strVal = ctlControl.ctlIPFilteringRejectionRange2.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("2").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("2").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                    strVal = ctlControl.ctlIPFilteringRejectionRange3.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("3").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("3").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                    strVal = ctlControl.ctlIPFilteringRejectionRange4.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("4").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("4").EndAddress)
                ' "5" is the largest index requested, so this method reaches at most five stored
                ' ranges.
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    strVal = ctlControl.ctlIPFilteringRejectionRange5.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("5").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.Rejection.GetItemByIndex("5").EndAddress)

            End Select
            ' Unmatched kinds return the empty string strVal started with.
            Return strVal
        End Function

        ''' <summary>
        ''' Switches on the chosen child by setting Visible to True and never hides anything.
        ''' Children shown by earlier calls remain visible, and an unmatched kind has no effect.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctlControl = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    ctlControl.ctlIPFilteringRejectionEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1
                    ctlControl.ctlIPFilteringRejectionRange1.Visible = True
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2
                    ctlControl.ctlIPFilteringRejectionRange2.Visible = True
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3
                    ctlControl.ctlIPFilteringRejectionRange3.Visible = True
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4
                    ctlControl.ctlIPFilteringRejectionRange4.Visible = True
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5
                    ctlControl.ctlIPFilteringRejectionRange5.Visible = True

            End Select

        End Sub

        ''' <summary>
        ''' Leaves the write-back entirely to the panel's own GUIToObject. No child is read here and
        ''' there is no dispatch on item kind; the ByRef setting is passed through as is.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            Dim ctlControl = GetControlType(objControl)
            ctlControl.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Initialises the checkbox and all five ranges together, whatever item is being shown. The
        ''' checkbox takes the on/off messages from objParameterInfo and no definition item. Each
        ''' range gets the start and end definitions, the PsaInputText IP address type, the shared
        ''' ToolTip1 and DoDispValueOnSpread.Yes.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctlControl = GetControlType(objControl)

            'init checkbox
            ctlControl.ctlIPFilteringRejectionEnable.InitControl(objParameterInfo.OnMessage,
                   objParameterInfo.OffMessage,
                   ctlControl.ToolTip1,
                   objParameterInfo,
                   CConst.DoDispValueOnSpread.Yes)

            'init IP Address
            ctlControl.ctlIPFilteringRejectionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1),
                                                                 GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1, False),
                                                                 PsaInputText.ControlType.IpAddress,
                                                                 ctlControl.ToolTip1,
                                                                 objParameterInfo,
                                                                 CConst.DoDispValueOnSpread.Yes)
            ' Same arguments as Range1 apart from the target child. GetDefineItem returns the same
            ' definitions for every range, so all five ranges share them.
            ctlControl.ctlIPFilteringRejectionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2),
                                                                 GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2, False),
                                                                 PsaInputText.ControlType.IpAddress,
                                                                 ctlControl.ToolTip1,
                                                                 objParameterInfo,
                                                                 CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPFilteringRejectionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3),
                                                                 GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3, False),
                                                                 PsaInputText.ControlType.IpAddress,
                                                                 ctlControl.ToolTip1,
                                                                 objParameterInfo,
                                                                 CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPFilteringRejectionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4),
                                                                 GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4, False),
                                                                 PsaInputText.ControlType.IpAddress,
                                                                 ctlControl.ToolTip1,
                                                                 objParameterInfo,
                                                                 CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPFilteringRejectionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5),
                                                                 GetDefineItem(CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5, False),
                                                                 PsaInputText.ControlType.IpAddress,
                                                                 ctlControl.ToolTip1,
                                                                 objParameterInfo,
                                                                 CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Maps an item kind to its definition object. For the five ranges blnFrom selects the
        ''' start address (True, the default) or the end address (False); for the enable kind it has
        ''' no effect. For example, Range5 with True returns AddressRange.StartAddress, the same
        ''' object Range2 with True returns.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal blnFrom As Boolean = True) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionEnable
                    Return DefDeviceInfoDetail_Filtering.Rejection.Enable

                Case CConst.TypeAdminSetting.ctlIPFilteringRejectionRange1,
                     CConst.TypeAdminSetting.ctlIPFilteringRejectionRange2,
                     CConst.TypeAdminSetting.ctlIPFilteringRejectionRange3,
                     CConst.TypeAdminSetting.ctlIPFilteringRejectionRange4,
                     CConst.TypeAdminSetting.ctlIPFilteringRejectionRange5

                    ' With the argument omitted, blnFrom is True, so InitControl's single-argument
                    ' calls receive the start-address definition.
                    If blnFrom Then
                        Return DefDeviceInfoDetail_Filtering.Rejection.AddressRangeList.AddressRange.StartAddress
                    End If
                    Return DefDeviceInfoDetail_Filtering.Rejection.AddressRangeList.AddressRange.EndAddress
                ' Unmatched kinds return Nothing; InitControl only passes kinds handled above.
                Case Else
                    Return Nothing
            End Select
        End Function


    End Class

End Namespace
