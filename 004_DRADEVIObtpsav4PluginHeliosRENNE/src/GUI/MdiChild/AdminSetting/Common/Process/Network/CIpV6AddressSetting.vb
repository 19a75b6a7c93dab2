' Routes IPv6 address admin-setting requests to the five child editors of an MfpIpV6AddressSetting
' container: auto flag, global address, prefix length, link-local address and gateway address.
' Each public method takes a generic Control and a CConst.TypeAdminSetting value. Most of them
' cast the control with GetControlType and pick the matching child in a Select, so a new setting
' needs a case in each. GetDefaultData differs: it reads defaults straight from the original
' device's Ipv6Address settings and never touches the control. InitControl pulls validation
' definitions from GetDefineItem for the four text inputs, and no state is held between calls.
Imports System.Windows.Forms

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' IPv6アドレス設定
    ''' </summary>
    Public Class CIpV6AddressSetting

#Region "ControlType"
        ''' <summary>
        ''' DirectCast raises InvalidCastException when objControl is some other control type. A
        ''' Nothing argument passes through and fails at the first member access.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting
            Return DirectCast(objControl, Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting)
        End Function
#End Region

        ''' <summary>
        ''' 表示データの取得
        ''' </summary>
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            ' Left empty and returned when enmType is not one of the five IPv6 values. The cast on
            ' the next line still runs first, so a control of another type throws even then.
            Dim strRet As String = ""
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
#End Region

            ' Reads each child through GetValue. GetDisplayValue asks the same children for
            ' GetText, so both Selects must stay aligned whenever a setting is added or removed.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return objCtrl.ctlIpv6Auto.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return objCtrl.ctlIpv6GlobalAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return objCtrl.ctlIpv6PrefixLength.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return objCtrl.ctlIpv6LinkLocalAddress.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return objCtrl.ctlIpv6GatewayAddress.GetValue()
            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示値の取得
        ''' </summary>
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

#Region "DECLARE"
            Dim strRet As String = ""
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
#End Region

            ' Same mapping as GetDisplayData but calling GetText, so the two results for one
            ' setting can differ, one being the stored value and the other the text the child
            ' shows.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return objCtrl.ctlIpv6Auto.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return objCtrl.ctlIpv6GlobalAddress.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return objCtrl.ctlIpv6PrefixLength.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return objCtrl.ctlIpv6LinkLocalAddress.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return objCtrl.ctlIpv6GatewayAddress.GetText()
            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' コントロールの取得
        ''' </summary>
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
            ' Hands back the child control itself. An enmType outside the five cases gives
            ' Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return objCtrl.ctlIpv6Auto
                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return objCtrl.ctlIpv6GlobalAddress
                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return objCtrl.ctlIpv6PrefixLength
                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return objCtrl.ctlIpv6LinkLocalAddress
                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return objCtrl.ctlIpv6GatewayAddress
            End Select
            Return Nothing
        End Function

        ''' <summary>
        ''' デフォルトデータの取得
        ''' </summary>
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                              ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String
            ' objControl is never read here. Defaults come only from
            ' objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address, so that chain
            ' must be non-null for any matched case. An unmatched enmType returns this empty
            ' string without touching it.
            Dim strRet As String = ""

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    ' The auto flag is converted with ToString, so a Boolean flag gives "True" or
                    ' "False". The other four fields are returned directly.
                    Return objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.IsAuto.ToString()

                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GlobalAddress

                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.PrefixLength

                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.LinkLocalAddress

                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address.GatewayAddress

            End Select

            Return strRet
        End Function

        ''' <summary>
        ''' 表示パネルの制御
        ''' </summary>
        Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, _
                                             ByVal enmType As CConst.TypeAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
#End Region

            ' Only sets Visible to True on the selected child and never hides any. Values not
            ' listed leave every child as it was.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    objCtrl.ctlIpv6Auto.Visible = True

                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    objCtrl.ctlIpv6GlobalAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    objCtrl.ctlIpv6PrefixLength.Visible = True

                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    objCtrl.ctlIpv6LinkLocalAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    objCtrl.ctlIpv6GatewayAddress.Visible = True

                Case CConst.TypeAdminSetting.ctlIpv6Dhcp

            End Select
        End Sub

        ''' <summary>
        ''' CGUI -> Object
        ''' </summary>
        Public Shared Sub GUIToObject(ByVal objControl As Control, _
                                      ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
#End Region

            ' The container's own GUIToObject does all the transfer from the children into the
            ' setting object.
            objCtrl.GUIToObject(objDeviceAdminSetting)
        End Sub

        ''' <summary>
        ''' コントロールの初期化
        ''' </summary>
        Public Shared Sub InitControl(ByVal objControl As Control, _
                                      ByVal objParameterInfo As CParameterInfo)

#Region "DECLARE"
            Dim objCtrl As Global.DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpIpV6AddressSetting = GetControlType(objControl)
#End Region

            ' The auto child receives the parameter info's OnMessage and OffMessage texts along
            ' with the shared ToolTip1, and uses DoDispValueOnSpread.Yes.
            objCtrl.ctlIpv6Auto.InitControl(objParameterInfo.OnMessage, _
                                            objParameterInfo.OffMessage, _
                                            objCtrl.ToolTip1, _
                                            objParameterInfo, _
                                            CConst.DoDispValueOnSpread.Yes)

            ' The three address children use input type AlphabetAndNumeric. Each of the four
            ' inputs takes its validation definition from GetDefineItem, is created editable
            ' through IsReadOnly.No, and uses DoDispValueOnSpread.Yes.
            objCtrl.ctlIpv6GlobalAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6GlobalAddress), _
                                                     GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                     objCtrl.ToolTip1, _
                                                     objParameterInfo, _
                                                     CConst.IsReadOnly.No, _
                                                     CConst.DoDispValueOnSpread.Yes)

            ' Prefix length is the only IPv6 input set up as ValueArea rather than
            ' AlphabetAndNumeric.
            objCtrl.ctlIpv6PrefixLength.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6PrefixLength), _
                                                    GUI.UserComponent.PsaInputText.ControlType.ValueArea, _
                                                    objCtrl.ToolTip1, _
                                                    objParameterInfo, _
                                                    CConst.IsReadOnly.No, _
                                                    CConst.DoDispValueOnSpread.Yes)

            objCtrl.ctlIpv6LinkLocalAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress), _
                                                        GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                        objCtrl.ToolTip1, _
                                                        objParameterInfo, _
                                                        CConst.IsReadOnly.No, _
                                                        CConst.DoDispValueOnSpread.Yes)

            objCtrl.ctlIpv6GatewayAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlIpv6GatewayAddress), _
                                                      GUI.UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                                      objCtrl.ToolTip1, _
                                                      objParameterInfo, _
                                                      CConst.IsReadOnly.No, _
                                                      CConst.DoDispValueOnSpread.Yes)
        End Sub

        ''' <summary>
        ''' Definesの取得
        ''' </summary>
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Maps each IPv6 setting to its validator definition under
            ' DefDeviceInfoDetail_TcpipGeneral.Ipv6Address. Any other value returns Nothing, and
            ' InitControl would then pass that Nothing on to a child.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlIpv6Auto
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipv6Address.AutoInfo

                Case CConst.TypeAdminSetting.ctlIpv6GlobalAddress
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipv6Address.GlobalAddress

                Case CConst.TypeAdminSetting.ctlIpv6PrefixLength
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipv6Address.PrefixLength

                Case CConst.TypeAdminSetting.ctlIpv6LinkLocalAddress
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipv6Address.LinkLocalAddress

                Case CConst.TypeAdminSetting.ctlIpv6GatewayAddress
                    Return Define.Validater.DefDeviceInfoDetail_TcpipGeneral.Ipv6Address.GatewayAddress

            End Select
            Return Nothing
        End Function
    End Class
End Namespace
