' Maps each Android panel admin setting, identified by a CConst.TypeAdminSetting value, to its
' child control on an MfpAndroidPanelSetting panel, and to the matching value in a device
' admin-setting object. Every public method except GetDefaultData takes the parent control, casts
' it through GetControlType, and then switches on the item type. Depending on the method, it reads
' the control's value (GetDisplayData) or its shown text (GetDisplayValue), returns the control
' itself, or makes it visible. GetDefaultData reads the same items from
' NetworkSetting.AndroidPanel instead, and turns the keyboard and address link flag sets into
' single option keys. InitControl binds every control to its definition item from GetDefineItem,
' and GUIToObject leaves the write-back to the panel.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText


Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Holds no state of its own: all members are Shared, so each call works only on the control or
    ''' settings object passed in.
    ''' </summary>
    Public Class CAndroidPanelSetting
#Region "Getコントロール変換"
        ''' <summary>
        ''' Getコントロール変換
        ''' </summary>
        Private Shared Function GetControlType(objControl As Control) As AdminSetting.Network.MfpAndroidPanelSetting
            ' DirectCast throws an InvalidCastException when objControl is not an
            ' MfpAndroidPanelSetting. A Nothing argument comes back as Nothing, so the caller's
            ' first member access then fails instead.
            Return DirectCast(objControl, AdminSetting.Network.MfpAndroidPanelSetting)
        End Function
#End Region

#Region "表示データ名取得(GetDisplayData)"
        ''' <summary>
        ''' 表示データ名取得
        ''' </summary>
        ''' <param name="objControl">親コントロール</param>
        ''' <returns>表示データ名</returns>
        Public Shared Function GetDisplayData(objControl As Control, enmType As CConst.TypeAdminSetting) As String
            ' Starts as an empty string, so an item type that has no Case here, such as a Bonjour
            ' item, returns "" rather than Nothing.
            Dim strAdminSettingValue As String = ""
            Dim objMfpAndroidPanelSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    ' Uses GetValue, while GetDisplayValue uses GetText on the same controls, so
                    ' the two methods can return different strings for one item.
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlDisplayMethod.GetValue
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlConnectionTimeout.GetValue
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAllowConnection.GetValue
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlContinuedOperationCheckDisplay.GetValue
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlRemoteKeyboard.GetValue
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlConnectConfirmationScreen.GetValue
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAddressBookCollaboration.GetValue
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlScanToAndroid.GetValue
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlPreferredBootMode.GetValue
                ' The two NFC restriction items appear in a different order than in
                ' GetDisplayValue. Each type value matches at most one Case, so the order of the
                ' Case labels does not change the result.
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlKeyboardLinkNfcRestriction.GetValue
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAddressLinkNfcRestriction.GetValue
            End Select
            Return strAdminSettingValue
        End Function
#End Region

#Region "表示値取得(GetDisplayValue)"
        ''' <summary>
        ''' 表示値取得
        ''' </summary>
        ''' <param name="objControl">親コントロール</param>
        ''' <returns>表示値</returns>
        Public Shared Function GetDisplayValue(objControl As Control, enmType As CConst.TypeAdminSetting) As String

            ' Same default as GetDisplayData: an item type that is not listed yields "".
            Dim strAdminSettingValue As String = ""
            Dim objMfpAndroidPanelSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    ' GetText is read here; GetDisplayData reads GetValue from the same control.
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlDisplayMethod.GetText
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlConnectionTimeout.GetText
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAllowConnection.GetText
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlContinuedOperationCheckDisplay.GetText
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlRemoteKeyboard.GetText
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlConnectConfirmationScreen.GetText
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAddressBookCollaboration.GetText
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlScanToAndroid.GetText
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlPreferredBootMode.GetText
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlAddressLinkNfcRestriction.GetText
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    strAdminSettingValue = objMfpAndroidPanelSetting.ctlKeyboardLinkNfcRestriction.GetText
            End Select

            Return strAdminSettingValue

        End Function
#End Region

#Region "コントロール取得(GetControl)"
        ''' <summary>
        ''' コントロール取得
        ''' </summary>
        ''' <param name="objControl">親コントロール</param>
        ''' <param name="enmType">項目タイプ</param>
        Public Shared Function GetControl(objControl As Control, enmType As CConst.TypeAdminSetting) As Control

            ' The Select has a Return in every branch, so only an unlisted item type reaches the
            ' final Return Nothing, and callers must allow for that.
            Dim objMfpAndroidPanelSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    Return objMfpAndroidPanelSetting.ctlDisplayMethod
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    Return objMfpAndroidPanelSetting.ctlConnectionTimeout
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    Return objMfpAndroidPanelSetting.ctlAllowConnection
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    Return objMfpAndroidPanelSetting.ctlContinuedOperationCheckDisplay
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    Return objMfpAndroidPanelSetting.ctlRemoteKeyboard
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    Return objMfpAndroidPanelSetting.ctlConnectConfirmationScreen
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    Return objMfpAndroidPanelSetting.ctlAddressBookCollaboration
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    Return objMfpAndroidPanelSetting.ctlScanToAndroid
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    Return objMfpAndroidPanelSetting.ctlPreferredBootMode
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    Return objMfpAndroidPanelSetting.ctlKeyboardLinkNfcRestriction
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    Return objMfpAndroidPanelSetting.ctlAddressLinkNfcRestriction
            End Select
            ' Reached only for item types that are not on this panel.
            Return Nothing
        End Function
#End Region

#Region "デフォルト値設定(GetDefaultData)"
        ''' <summary>
        ''' デフォルト値設定
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">デバイス設定</param>
        ''' <returns>表示データ名</returns>
        Public Shared Function GetDefaultData(objOriginalDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting, enmType As CConst.TypeAdminSetting, objControl As Control) As String
            ' Builds the comparison or default value from the device settings object rather than
            ' from any control. An unlisted item type returns "".
            Dim strAdminSettingValue As String = ""
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    ' Under Option Strict On these properties must convert to String without a
                    ' narrowing cast, because they are assigned directly to a String.
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.DisplayMethod
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectionTimeout
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.AllowConnection
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.ContinuedOperationCheckDisplay
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.RemoteKeyboard
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.ConnectConfirmationScreen
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.AddressBookCollaboration
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.ScanToAndroid
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.PreferredBootMode
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    ' The two NFC restriction items have no single stored string. Their value is
                    ' derived from the link object's flags by GetKeyboardLinkValue and
                    ' GetAddressLinkValue, giving keys such as "OnlyNfc" or "AllowBoth".
                    strAdminSettingValue = GetKeyboardLinkValue(objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.KeyboardLink)
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    strAdminSettingValue = GetAddressLinkValue(objOriginalDeviceAdminSetting.NetworkSetting.AndroidPanel.AddressLink)
            End Select

            Return strAdminSettingValue
        End Function
#End Region

#Region "対象パネルの表示(VisibleTargetPanel)"
        ''' <summary>
        ''' 対象パネルの表示
        ''' </summary>
        ''' <param name="objControl">親コントロール</param>
        ''' <param name="enmType">項目タイプ</param>
        Public Shared Sub VisibleTargetPanel(objControl As Control, enmType As CConst.TypeAdminSetting)
            ' Only ever sets Visible to True, and only on the one control that matches enmType. No
            ' control is hidden here, so any hiding has to happen before this call.
            Dim objMfpAndroidPanelSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    objMfpAndroidPanelSetting.ctlDisplayMethod.Visible = True
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    objMfpAndroidPanelSetting.ctlConnectionTimeout.Visible = True
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    objMfpAndroidPanelSetting.ctlAllowConnection.Visible = True
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    objMfpAndroidPanelSetting.ctlContinuedOperationCheckDisplay.Visible = True
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    objMfpAndroidPanelSetting.ctlRemoteKeyboard.Visible = True
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    objMfpAndroidPanelSetting.ctlConnectConfirmationScreen.Visible = True
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    objMfpAndroidPanelSetting.ctlAddressBookCollaboration.Visible = True
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    objMfpAndroidPanelSetting.ctlScanToAndroid.Visible = True
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    objMfpAndroidPanelSetting.ctlPreferredBootMode.Visible = True
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    objMfpAndroidPanelSetting.ctlKeyboardLinkNfcRestriction.Visible = True
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    objMfpAndroidPanelSetting.ctlAddressLinkNfcRestriction.Visible = True
            End Select

        End Sub
#End Region

#Region "初期化(InitControl)"
        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Shared Sub InitControl(objControl As Control, objParameterInfo As CParameterInfo)

            ' Every selection control receives its definition item, an option list from
            ' Utility.CAdmin, the panel's shared ToolTip1, the parameter info and
            ' DoDispValueOnSpread.Yes. GetDefineItem handles every type requested here, so none of
            ' these calls receives Nothing as its definition item.
            Dim objMfpAndroidPanelSetting = GetControlType(objControl)
            objMfpAndroidPanelSetting.ctlDisplayMethod.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDisplayMethod), Utility.CAdmin.GetAndroidPanelDisplayMethodItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The connection timeout is the only item set up as an input field. It uses the
            ' overload that takes ControlType.ValueArea and an explicit IsReadOnly.No in place of
            ' an option list.
            objMfpAndroidPanelSetting.ctlConnectionTimeout.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlConnectionTimeout), ControlType.ValueArea, objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlAllowConnection.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAllowConnection), Utility.CAdmin.GetAndroidPanelAllowConnectionItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlContinuedOperationCheckDisplay.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay), Utility.CAdmin.GetAndroidPanelContinuedOperationCheckDisplayItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlRemoteKeyboard.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlRemoteKeyboard), Utility.CAdmin.GetAndroidPanelRemoteKeyboardItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlConnectConfirmationScreen.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlConnectConfirmationScreen), Utility.CAdmin.GetAndroidPanelConnectConfirmationScreenItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlAddressBookCollaboration.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAddressBookCollaboration), Utility.CAdmin.GetAndroidPanelAddressBookCollaborationItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlScanToAndroid.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlScanToAndroid), Utility.CAdmin.GetAndroidPanelScanToAndroidItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlPreferredBootMode.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlPreferredBootMode), Utility.CAdmin.GetAndroidPanelPreferredBootModeItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlKeyboardLinkNfcRestriction.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction), Utility.CAdmin.GetAndroidPanelKeyboardLinkNfcRestrictionItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpAndroidPanelSetting.ctlAddressLinkNfcRestriction.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction), Utility.CAdmin.GetAndroidPanelAddressLinkNfcRestrictionItemList(), objMfpAndroidPanelSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

        End Sub
#End Region

#Region "定義情報取得(GetDefineItem)"
        ''' <summary>
        ''' 定義情報取得
        ''' </summary>
        ''' <param name="enmType">取得情報タイプ</param>
        ''' <returns>定義情報</returns>
        ''' <remarks>項目に対する定義情報を取得する</remarks>
        Private Shared Function GetDefineItem(enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
            ' Maps each item type to its entry on DefDevicePermanentSetting_AndroidPanel. Any
            ' other type falls through to Return Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDisplayMethod
                    Return DefDevicePermanentSetting_AndroidPanel.DisplayMethod
                Case CConst.TypeAdminSetting.ctlConnectionTimeout
                    Return DefDevicePermanentSetting_AndroidPanel.ConnectionTimeout
                Case CConst.TypeAdminSetting.ctlAllowConnection
                    Return DefDevicePermanentSetting_AndroidPanel.AllowConnection
                Case CConst.TypeAdminSetting.ctlContinuedOperationCheckDisplay
                    Return DefDevicePermanentSetting_AndroidPanel.ContinuedOperationCheckDisplay
                Case CConst.TypeAdminSetting.ctlRemoteKeyboard
                    Return DefDevicePermanentSetting_AndroidPanel.RemoteKeyboard
                Case CConst.TypeAdminSetting.ctlConnectConfirmationScreen
                    Return DefDevicePermanentSetting_AndroidPanel.ConnectConfirmationScreen
                Case CConst.TypeAdminSetting.ctlAddressBookCollaboration
                    Return DefDevicePermanentSetting_AndroidPanel.AddressBookCollaboration
                Case CConst.TypeAdminSetting.ctlScanToAndroid
                    Return DefDevicePermanentSetting_AndroidPanel.ScanToAndroid
                Case CConst.TypeAdminSetting.ctlPreferredBootMode
                    Return DefDevicePermanentSetting_AndroidPanel.PreferredBootMode
                Case CConst.TypeAdminSetting.ctlKeyboardLinkNfcRestriction
                    Return DefDevicePermanentSetting_AndroidPanel.KeyboardLinkNfcRestriction
                Case CConst.TypeAdminSetting.ctlAddressLinkNfcRestriction
                    Return DefDevicePermanentSetting_AndroidPanel.AddressLinkNfcRestriction
            End Select
            Return Nothing
        End Function
#End Region

#Region "GUI->オブジェクト"
        ''' <summary>
        ''' GUI->オブジェクト
        ''' </summary>
        Public Shared Sub GUIToObject(objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Only casts and forwards; copying control values into objDeviceAdminSetting is done
            ' by the panel's own GUIToObject. The parameter is ByRef, so a reassignment made
            ' through a ByRef parameter of that method would reach this caller.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub
#End Region

#Region "キーボード連携情報Nfc制限情報取得"
        ''' <summary>
        ''' キーボード連携情報Nfc制限情報取得
        ''' </summary>
        Private Shared Function GetKeyboardLinkValue(_objKeyboardLink As DataObjectV719.Device.AdminSetting.Network.Parameter.CKeyboardLink) As String
            ' Turns the three flags into one option key. When IsConnectionlimit is False the
            ' result is "AllowAll", whatever the other flags are. When it is True, the flags give:
            ' IsNfc True and IsBluetoothLe False → "OnlyNfc"; False and True → "OnlyBluetoothLE";
            ' True and True → "AllowBoth".
            If _objKeyboardLink.IsConnectionlimit = False Then
                Return "AllowAll"
            Else
                If _objKeyboardLink.IsNfc = True And _objKeyboardLink.IsBluetoothLe = False Then
                    Return "OnlyNfc"
                ElseIf _objKeyboardLink.IsNfc = False And _objKeyboardLink.IsBluetoothLe = True Then
                    Return "OnlyBluetoothLE"
                ElseIf _objKeyboardLink.IsNfc = True And _objKeyboardLink.IsBluetoothLe = True Then
                    Return "AllowBoth"
                Else
                    ' A limit with both IsNfc and IsBluetoothLe False falls back to "AllowAll", so
                    ' this case returns the same string as having no limit at all.
                    Return "AllowAll"
                End If
            End If
        End Function
#End Region

#Region "アドレス帳連携情報Nfc制限情報取得"
        ''' <summary>
        ''' アドレス帳連携情報Nfc制限情報取得
        ''' </summary>
        Private Shared Function GetAddressLinkValue(_objAddressLink As DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressLink) As String
            ' Uses the same decision table as GetKeyboardLinkValue, applied to a CAddressLink. A
            ' change to the keys in one function needs the same change in the other, or the two
            ' NFC items will disagree.
            If _objAddressLink.IsConnectionlimit = False Then
                Return "AllowAll"
            Else
                If _objAddressLink.IsNfc = True And _objAddressLink.IsBluetoothLe = False Then
                    Return "OnlyNfc"
                ElseIf _objAddressLink.IsNfc = False And _objAddressLink.IsBluetoothLe = True Then
                    Return "OnlyBluetoothLE"
                ElseIf _objAddressLink.IsNfc = True And _objAddressLink.IsBluetoothLe = True Then
                    Return "AllowBoth"
                Else
                    ' Limit on with neither flag set gives "AllowAll", the same as no limit.
                    Return "AllowAll"
                End If
            End If
        End Function
#End Region

    End Class
End Namespace
