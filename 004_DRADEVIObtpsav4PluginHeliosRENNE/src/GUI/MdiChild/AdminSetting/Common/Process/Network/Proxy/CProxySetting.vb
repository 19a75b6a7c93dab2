' Maps the four fields of one DPWS extension proxy entry (SSL use, address, port number and
' directory) onto the child controls of a MfpProxySetting panel, for reading display values,
' locating, showing and initializing them. Each method that touches the panel casts the Control it
' receives, then switches on the CConst.TypeAdminSetting kind; unknown kinds give an empty string,
' Nothing or no action. The original settings hold a list of proxy entries, so GetDefaultData
' takes an index and reads that entry for comparison. InitControl binds the children to definition
' items from GetDefineItem. Writing edited values back is left to the panel's own GUIToObject.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.Proxy
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network.Proxy
Public Class CProxySetting

    ''' <summary>
    ''' コントロールの型に変換する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetControlType(ByVal objControl As Control) As MfpProxySetting
        ' DirectCast throws InvalidCastException for any control that is not a MfpProxySetting, so
        ' passing another settings panel fails here.
        Return DirectCast(objControl, MfpProxySetting)
    End Function

    ''' <summary>
    ''' Spread表示用データの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

        ' The kinds are named DpwsExtension, but the controls have shorter names; UseSsl, for
        ' example, maps to ctlEnableSsl. Other kinds return an empty string.
        Dim strReturn As String = ""
        Dim objMfpProxySettingType As MfpProxySetting = GetControlType(objControl)

        ' GetValue gives the form used for the Spread grid, while GetDisplayValue reads GetText
        ' from the same four controls.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                strReturn = objMfpProxySettingType.ctlEnableSsl.GetValue
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                strReturn = objMfpProxySettingType.ctlPortNo.GetValue
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                strReturn = objMfpProxySettingType.ctlAddress.GetValue
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                strReturn = objMfpProxySettingType.ctlDirectory.GetValue
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' ダイアログ表示用データの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String

        ' Same mapping as GetDisplayData, but it reads GetText, the form shown in the dialog;
        ' unmatched kinds return an empty string.
        Dim strReturn As String = ""
        Dim objMfpProxySettingType As MfpProxySetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                strReturn = objMfpProxySettingType.ctlEnableSsl.GetText
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                strReturn = objMfpProxySettingType.ctlPortNo.GetText
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                strReturn = objMfpProxySettingType.ctlAddress.GetText
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                strReturn = objMfpProxySettingType.ctlDirectory.GetText
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' コントロールの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control

        Dim objMfpProxySettingType As MfpProxySetting = GetControlType(objControl)

        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                Return objMfpProxySettingType.ctlEnableSsl
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                Return objMfpProxySettingType.ctlAddress
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                Return objMfpProxySettingType.ctlPortNo
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                Return objMfpProxySettingType.ctlDirectory
        End Select

        ' Reached for any non-proxy kind, so callers must check for Nothing before using the
        ' returned control.
        Return Nothing

    End Function

    ''' <summary>
    ''' デフォルトデータの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>比較用のデフォルトの取得</remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, _
                                          ByVal enmType As CConst.TypeAdminSetting, _
                                          ByVal objControl As Control, ByVal intIndex As Integer) As String

        ' intIndex selects which entry of ProxySettingList to read, and it must refer to an
        ' existing entry; an unmatched kind returns an empty string.
        Dim strReturn As String = ""

        'オリジナルデータを設定
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                ' IsSsl is turned into text with ToString so that it fits the String result
                ' alongside the address and directory.
                strReturn = objOriginalDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Item(intIndex).IsSsl.ToString
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                strReturn = objOriginalDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Item(intIndex).Address
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                ' With Option Strict Off, PortNo is assigned to the String result through implicit
                ' conversion, even if it is not already a String.
                strReturn = objOriginalDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Item(intIndex).PortNo
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                strReturn = objOriginalDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Item(intIndex).Directory
        End Select

        Return strReturn

    End Function

    ''' <summary>
    ''' 表示非表示制御
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)

        ' Only makes the chosen child control visible; nothing here hides a control, and unmatched
        ' kinds leave the panel as it is.
        Dim objMfpProxySettingType As MfpProxySetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                objMfpProxySettingType.ctlEnableSsl.Visible = True
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                objMfpProxySettingType.ctlAddress.Visible = True
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                objMfpProxySettingType.ctlPortNo.Visible = True
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                objMfpProxySettingType.ctlDirectory.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' オブジェクトに値を設定する
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="objDeviceAdminSetting"></param>
    ''' <remarks></remarks>
    Public Shared Sub GUIToObject(ByVal objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)

        ' The setting object is taken ByRef and passed to the panel's GUIToObject; this class does
        ' no per-field mapping of its own.
        GetControlType(objControl).GUIToObject(objDeviceAdminSetting)

    End Sub

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <param name="objControl"></param>
    ''' <param name="objParameterInfo"></param>
    ''' <remarks></remarks>
    Public Shared Sub InitControl(ByVal objControl As Control, ByVal objParameterInfo As CParameterInfo)

        Dim objMfpProxySettingType As MfpProxySetting = GetControlType(objControl)

        ' The SSL control uses the Manage on/off captions from the parameter info, and all four
        ' controls share the panel's ToolTip1 and pass DoDispValueOnSpread.Yes.
        objMfpProxySettingType.ctlEnableSsl.InitControl(objParameterInfo.ManageOnMessage, objParameterInfo.ManageOffMessage, objMfpProxySettingType.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        ' The address is an editable text input limited to the AlphabetAndNumeric input type and
        ' validated by its proxy definition item.
        objMfpProxySettingType.ctlAddress.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDpwsExtensionAddress) _
                                , UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, objMfpProxySettingType.ToolTip1 _
                                , objParameterInfo _
                                , CConst.IsReadOnly.No _
                                , CConst.DoDispValueOnSpread.Yes)


        ' The port uses the PortNumber input type instead of free text, so its input rules differ
        ' from the address and directory.
        objMfpProxySettingType.ctlPortNo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDpwsExtensionPortNo) _
                                           , UserComponent.PsaInputText.ControlType.PortNumber _
                                           , objMfpProxySettingType.ToolTip1 _
                                           , objParameterInfo _
                                           , CConst.IsReadOnly.No _
                                           , CConst.DoDispValueOnSpread.Yes)

        ' The directory uses the same AlphabetAndNumeric input type as the address, with its own
        ' definition item.
        objMfpProxySettingType.ctlDirectory.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDpwsExtensionDirectory) _
                                           , UserComponent.PsaInputText.ControlType.AlphabetAndNumeric _
                                           , objMfpProxySettingType.ToolTip1 _
                                           , objParameterInfo _
                                           , CConst.IsReadOnly.No _
                                           , CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>
    ''' 定義情報の取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

        ' Returns the validation definition for a proxy field, with UseSsl mapped to the SslOn
        ' definition; any other kind returns Nothing.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlDpwsExtensionAddress
                Return Define.Validater.DefDeviceInfoDetail_WebService.DpwsExtensionSetting.ProxySettingList.ProxySetting.Address
            Case CConst.TypeAdminSetting.ctlDpwsExtensionDirectory
                Return Define.Validater.DefDeviceInfoDetail_WebService.DpwsExtensionSetting.ProxySettingList.ProxySetting.Directory
            Case CConst.TypeAdminSetting.ctlDpwsExtensionUseSsl
                Return Define.Validater.DefDeviceInfoDetail_WebService.DpwsExtensionSetting.ProxySettingList.ProxySetting.SslOn
            Case CConst.TypeAdminSetting.ctlDpwsExtensionPortNo
                Return Define.Validater.DefDeviceInfoDetail_WebService.DpwsExtensionSetting.ProxySettingList.ProxySetting.PortNo
            Case Else
                Return Nothing
        End Select

    End Function

End Class
End Namespace
