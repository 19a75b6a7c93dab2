' Adapts the network-fax sheet control for the admin-setting screens. Each method that takes a
' control casts it to MfpNetworkFaxSetting through GetControlType and branches on the setting
' type. Only ctlNetworkFax is tied to a control, for reading its value or text, returning it and
' making it visible. GetDefaultData, by contrast, reads five types from the device's permanent
' settings: fax type info, SIP adapter address and port, mono compression and the network-fax
' error report flag. GUIToObject passes the whole sheet back to the control, and InitControl takes
' no action.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Config
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.DataObjectV719.AddressBook
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI

Namespace GUI.MdiChild.AdminSetting.Common.Process
''' <summary>
''' Stateless and shared-only; each method recasts the control it receives, so the methods may be
''' called in any order.
''' </summary>
Public Class CNetworkFaxSetting
    ''' <summary>
    ''' デバイスアドレス管理設定の種類取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <returns>デバイスアドレス管理設定の種類</returns>
    ''' <remarks>デバイスアドレス管理設定の種類を返す</remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpNetworkFaxSetting
        ' Implicit conversion from Control: a control of any other type makes this throw
        ' InvalidCastException, which every public method taking a control, apart from
        ' GetDefaultData, would surface.
        Return objControl
    End Function

    ''' <summary>
    ''' Controlの取得
    ''' </summary>
    ''' <param name="objControl">MfpDeviceCommunicateSettingのコントロール(シート上のコントロール)</param>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>デバイスアドレス管理設定のControl</returns>
    ''' <remarks>デバイスアドレス管理設定のControlを返す</remarks>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim objMfpDeviceCommunicateSetting As MfpNetworkFaxSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlNetworkFax Then
            ' For the SIP adapter, compression and error types, GetControl returns Nothing even
            ' though GetDefaultData handles them, so callers must expect Nothing for those types.
            Return objMfpDeviceCommunicateSetting.ctlNetworkFax
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' デバイスデフォルト設定を取得
    ''' </summary>
    ''' <param name="objOriginalDeviceAdminSetting">デバイスデフォルト設定</param>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>デバイスデフォルト設定値</returns>
    ''' <remarks>デバイスデフォルト設定を返す</remarks>
    Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, ByVal objControl As Control) As String
        Dim strValue As String = CConst.STR_EMPTY
        ' Pulls defaults from PermanentSetting.NetworkFaxPermanentInf, not from the control. The
        ' four string values are returned as stored, so a property holding Nothing gives Nothing
        ' rather than the empty string.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlNetworkFax
                Dim value As String = objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.TypeInfo
                strValue = value
            Case CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterIPAddress
                Dim value As String = objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterIPAddress
                strValue = value
            Case CConst.TypeAdminSetting.ctlNetworkFaxSipAdapterPortNo
                Dim value As String = objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.SipFax.AdapterPortNo
                strValue = value
            Case CConst.TypeAdminSetting.ctlNetworkFaxCompressMono
                Dim value As String = objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.NetworkFaxSetting.CompressMono
                strValue = value
            Case CConst.TypeAdminSetting.ctlNetworkFaxError
                ' The error-report flag is a Boolean, so it comes back as "True" or "False"; a
                ' type not listed falls through and returns the empty string.
                Dim value As Boolean = objOriginalDeviceAdminSetting.PermanentSetting.NetworkFaxPermanentInf.Report.IsNetworkFaxError
                strValue = value.ToString()
        End Select
        Return strValue
    End Function

    ''' <summary>
    ''' DefineItem取得
    ''' </summary>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>DefineItem</returns>
    ''' <remarks>DefineItemを返す</remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

        ' Returns Nothing for every type.
        Return Nothing
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示する値取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <returns>正規化された表示値</returns>
    ''' <remarks>GUIの値からデバイスアドレス管理設定の表示する値を取得して返す</remarks>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpDeviceCommunicateSetting As MfpNetworkFaxSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlNetworkFax Then
            ' Reads through GetValue; GetDisplayValue reads the same control through GetText, so
            ' the two results can differ for one setting.
            strValue = objMfpDeviceCommunicateSetting.ctlNetworkFax.GetValue()
        End If
        Return strValue
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示する値取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <returns>値</returns>
    ''' <remarks>GUIの値からデバイスアドレス管理設定の表示する値を取得して返す</remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpDeviceCommunicateSetting As MfpNetworkFaxSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlNetworkFax Then
            ' Any type other than ctlNetworkFax returns the empty string.
            strValue = objMfpDeviceCommunicateSetting.ctlNetworkFax.GetText()
        End If
        Return strValue
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定のGUIの値をCDeviceAdminSettingに設定する
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="objDeviceAdminSetting">デバイスアドレス管理設定</param>
    ''' <remarks>GUIの値からデバイスアドレス管理設定にatuセットする</remarks>    
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        Dim objMfpNetworkFaxSetting As MfpNetworkFaxSetting = GetControlType(objControl)
        ' Delegates wholly to the control's GUIToObject, which decides the fields written into the
        ' setting object.
        objMfpNetworkFaxSetting.GUIToObject(objDeviceAdminSetting)
    End Sub

    ''' <summary>
    ''' デバイス通信設定の初期化を行う
    ''' </summary>
    ''' <param name="objControl">通信設定のコントロール(シート上のコントロール)</param>
    ''' <remarks>デバイス通信設定Controlの初期化を行う</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
    End Sub

    ''' <summary>
    ''' デバイスアドレス管理設定の表示するパネルを表示
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <remarks>デバイスアドレス管理設定の表示するパネルを表示する</remarks>    
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objMfpDeviceCommunicateSetting As MfpNetworkFaxSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlNetworkFax Then
            ' Only sets Visible to True, and only for the network-fax control; other types change
            ' nothing.
            objMfpDeviceCommunicateSetting.ctlNetworkFax.Visible = True
        End If
    End Sub
End Class
End Namespace
