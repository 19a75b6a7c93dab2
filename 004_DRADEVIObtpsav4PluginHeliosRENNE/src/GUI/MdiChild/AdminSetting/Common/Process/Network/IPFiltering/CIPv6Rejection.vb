' Connects admin-setting item kinds for the rejection filter (one enable switch and five address
' ranges) to the child controls of an MfpIPv6RejectionSetting panel, so shared admin-setting code
' can work through nothing more than a Control and a CConst.TypeAdminSetting value. Every public
' method first casts the passed Control to that panel type and then picks a child with a Select
' Case on the item kind. GetDisplayData and GetDisplayValue read the chosen child's current value
' or text, and GetDefaultData builds a comparable string from the original device setting instead.
' GetControl and VisibleTargetPanel hand out or show a single child. InitControl configures all
' six children in one pass, and GUIToObject lets the panel write its state back into a device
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
    ''' Holds no fields and has only Shared members, so the same helpers serve whichever panel
    ''' instance a caller passes in.
    ''' </summary>
    Public Class CIPv6Rejection
        ''' <summary>
        ''' DirectCast throws InvalidCastException for any other control type instead of returning
        ''' Nothing. A Nothing argument passes the cast unchanged and fails at the first member
        ''' access in the calling method.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpIPv6RejectionSetting
            Return DirectCast(objControl, MfpIPv6RejectionSetting)
        End Function

        ''' <summary>
        ''' Returns the chosen child's GetValue result for the six rejection kinds. Any other kind
        ''' falls through the Select and returns the empty string set above, so a caller cannot tell
        ''' an unhandled kind from an empty value.
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            '初期値設定 ' ※ 必ず設定してくれ！
            Dim strVal = ""
            Dim ctlControl = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    strVal = ctlControl.ctlIPv6FilteringRejectionEnable.GetValue
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange1.GetValue
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange2.GetValue
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange3.GetValue
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange4.GetValue
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange5.GetValue

            End Select
            Return strVal
        End Function

        ''' <summary>
        ''' Uses the same dispatch as GetDisplayData but calls GetText, the child's text form,
        ''' rather than GetValue. An unmatched kind again yields the empty string.
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            '初期値設定
            Dim strVal As String = ""
            Dim ctlControl = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    strVal = ctlControl.ctlIPv6FilteringRejectionEnable.GetText
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange1.GetText
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange2.GetText
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange3.GetText
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange4.GetText
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange5.GetText

            End Select
            Return strVal
        End Function

        ''' <summary>
        ''' Returns the child control itself so the caller can work on it directly. Unlike the
        ''' string getters, an unmatched kind returns Nothing, so the result must be checked before
        ''' use.
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim ctlControl = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    Return ctlControl.ctlIPv6FilteringRejectionEnable
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1
                    Return ctlControl.ctlIPv6FilteringRejectionRange1
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2
                    Return ctlControl.ctlIPv6FilteringRejectionRange2
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3
                    Return ctlControl.ctlIPv6FilteringRejectionRange3
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4
                    Return ctlControl.ctlIPv6FilteringRejectionRange4
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    Return ctlControl.ctlIPv6FilteringRejectionRange5

                ' Reached for every kind not belonging to this panel.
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
            ' This direct cast behaves exactly like GetControlType. The panel is used only to
            ' reach each range child's CreateValueList; the data comes from
            ' objOriginalDeviceAdminSetting.
            Dim ctlControl = DirectCast(objControl, MfpIPv6RejectionSetting)

            ' The values here are read from the original device setting, never from the children,
            ' which is what separates this method from GetDisplayData.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    ' The enable item becomes IsEnable.ToString rather than the checkbox's own
                    ' GetValue format, so its string form depends on IsEnable's type.
                    strVal = objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1
                    ' Range N reads the item at string index "N"; for example, Range3 uses
                    ' GetItemByIndex("3"). Its StartAddress and EndAddress are joined by that
                    ' range child's own CreateValueList. The lookup runs twice per case, and if it
                    ' returns Nothing the property access throws NullReferenceException.
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange1.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("1").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("1").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange2.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("2").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("2").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange3.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("3").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("3").EndAddress)
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange4.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("4").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("4").EndAddress)
                ' Index "5" is the highest used, so only five stored ranges can be reached through
                ' this method.
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    strVal = ctlControl.ctlIPv6FilteringRejectionRange5.CreateValueList(
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("5").StartAddress,
                                objOriginalDeviceAdminSetting.NetworkSetting.IPFiltering.IPv6Rejection.GetItemByIndex("5").EndAddress)

            End Select
            ' Kinds other than the six listed leave strVal as the empty string.
            Return strVal
        End Function

        ''' <summary>
        ''' Only ever sets Visible to True on the chosen child. Nothing here hides the other
        ''' children, so any that are already visible stay visible, and an unmatched kind changes
        ''' nothing.
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            Dim ctlControl = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    ctlControl.ctlIPv6FilteringRejectionEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1
                    ctlControl.ctlIPv6FilteringRejectionRange1.Visible = True
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2
                    ctlControl.ctlIPv6FilteringRejectionRange2.Visible = True
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3
                    ctlControl.ctlIPv6FilteringRejectionRange3.Visible = True
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4
                    ctlControl.ctlIPv6FilteringRejectionRange4.Visible = True
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5
                    ctlControl.ctlIPv6FilteringRejectionRange5.Visible = True

            End Select

        End Sub

        ''' <summary>
        ''' Hands the whole write-back to the panel's own GUIToObject. This helper reads no child
        ''' itself and does no dispatch on item kind; the ByRef argument is passed straight on.
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            Dim ctlControl = GetControlType(objControl)
            ctlControl.GUIToObject(objDeviceAdminSetting)

        End Sub

        ''' <summary>
        ''' Sets up all six children in one call, whichever item is being shown. The checkbox gets
        ''' the on/off messages from objParameterInfo and no definition item. Each range gets the
        ''' start and end address definitions, the IPv6 address input type, the panel's shared
        ''' ToolTip1 and DoDispValueOnSpread.Yes.
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)
            Dim ctlControl = GetControlType(objControl)

            'init checkbox
            ctlControl.ctlIPv6FilteringRejectionEnable.InitControl(objParameterInfo.OnMessage,
                   objParameterInfo.OffMessage,
                   ctlControl.ToolTip1,
                   objParameterInfo,
                   CConst.DoDispValueOnSpread.Yes)

            'init IP Address
            ctlControl.ctlIPv6FilteringRejectionRange1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1),
                                                                   GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1, False),
                                                                   PsaInputTextIPV6.ControlTypeIPV6.IpAddress,
                                                                   ctlControl.ToolTip1,
                                                                   objParameterInfo,
                                                                   CConst.DoDispValueOnSpread.Yes)
            ' Identical to Range1 apart from the target child. GetDefineItem ignores which range
            ' it is asked for, so all five ranges receive the same start and end definition items.
            ctlControl.ctlIPv6FilteringRejectionRange2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2),
                                                                   GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2, False),
                                                                   PsaInputTextIPV6.ControlTypeIPV6.IpAddress,
                                                                   ctlControl.ToolTip1,
                                                                   objParameterInfo,
                                                                   CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPv6FilteringRejectionRange3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3),
                                                                   GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3, False),
                                                                   PsaInputTextIPV6.ControlTypeIPV6.IpAddress,
                                                                   ctlControl.ToolTip1,
                                                                   objParameterInfo,
                                                                   CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPv6FilteringRejectionRange4.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4),
                                                                   GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4, False),
                                                                   PsaInputTextIPV6.ControlTypeIPV6.IpAddress,
                                                                   ctlControl.ToolTip1,
                                                                   objParameterInfo,
                                                                   CConst.DoDispValueOnSpread.Yes)

            ctlControl.ctlIPv6FilteringRejectionRange5.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5),
                                                                   GetDefineItem(CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5, False),
                                                                   PsaInputTextIPV6.ControlTypeIPV6.IpAddress,
                                                                   ctlControl.ToolTip1,
                                                                   objParameterInfo,
                                                                   CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Returns the definition item for an item kind. blnFrom chooses the start address (True,
        ''' the default) or the end address (False) for any range and is ignored for the enable
        ''' kind. For example, Range4 with False returns AddressRange.EndAddress, the same object
        ''' Range1 with False returns.
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting, Optional ByVal blnFrom As Boolean = True) As CDefineItem
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionEnable
                    Return DefDeviceInfoDetail_Filtering.IPv6Rejection.Enable

                Case CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange1,
                     CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange2,
                     CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange3,
                     CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange4,
                     CConst.TypeAdminSetting.ctlIPv6FilteringRejectionRange5

                    ' Because the default is True, a call without the second argument returns the
                    ' start-address definition, which InitControl uses as each range's first
                    ' argument.
                    If blnFrom Then
                        Return DefDeviceInfoDetail_Filtering.IPv6Rejection.AddressRangeList.AddressRange.StartAddress
                    End If
                    Return DefDeviceInfoDetail_Filtering.IPv6Rejection.AddressRangeList.AddressRange.EndAddress
                ' Unmatched kinds return Nothing; every kind InitControl passes in is matched
                ' above.
                Case Else
                    Return Nothing
            End Select
        End Function


    End Class

End Namespace
