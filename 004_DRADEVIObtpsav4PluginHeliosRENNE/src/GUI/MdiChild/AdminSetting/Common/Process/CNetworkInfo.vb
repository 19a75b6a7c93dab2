' Offers the same shared admin-setting entry points as the other sheet classes, for the
' network-info sheet, but none of them reads the control or the setting object. Every getter
' returns the empty string or Nothing whatever type is passed, and the sub-procedures return
' without acting. This sheet therefore contributes no values, controls or defaults, and writes
' nothing back into the setting object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Config
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.DataObjectV719.AddressBook
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.User.AddMark
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI

Namespace GUI.MdiChild.AdminSetting.Common.Process

''' <summary>
''' Stateless and shared-only. Since no method touches its arguments, calls can come in any order,
''' and a Nothing control or setting object causes no error.
''' </summary>
Public Class CNetworkInfo
    ''' <summary>
    ''' デバイスアドレス管理設定の種類取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <returns>デバイスアドレス管理設定の種類</returns>
    ''' <remarks>デバイスアドレス管理設定の種類を返す</remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpNetworkInfo
        ' Implicit conversion to MfpNetworkInfo that throws InvalidCastException when the control
        ' is of another type.
        Return objControl
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示する値取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <returns>正規化された表示値</returns>
    ''' <remarks>GUIの値からデバイスアドレス管理設定の表示する値を取得して返す</remarks>
    Public Shared Function GetDisplayData(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Returns the empty string for every type, so comparing it with GetDefaultData's result,
        ' also empty, always finds the two equal.
        Return CConst.STR_EMPTY
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示する値取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <returns>値</returns>
    ''' <remarks>GUIの値からデバイスアドレス管理設定の表示する値を取得して返す</remarks>
    Public Shared Function GetDisplayValue(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As String
        ' Also the empty string for every type, the same as GetDisplayData.
        Return CConst.STR_EMPTY
    End Function


    ''' <summary>
    ''' Controlの取得
    ''' </summary>
    ''' <param name="objControl">MfpDeviceCommunicateSettingのコントロール(シート上のコントロール)</param>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>デバイスアドレス管理設定のControl</returns>
    ''' <remarks>デバイスアドレス管理設定のControlを返す</remarks>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        ' Nothing for every type; callers that use the returned control must check for Nothing
        ' first.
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
        ' The empty string for every type, without reading the passed setting object, so it needs
        ' no non-null argument.
        Return CConst.STR_EMPTY

    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示するパネルを表示
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <remarks>デバイスアドレス管理設定の表示するパネルを表示する</remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)

    End Sub

    ''' <summary>
    ''' デバイスアドレス管理設定のGUIの値をCDeviceAdminSettingに設定する
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="objDeviceAdminSetting">デバイスアドレス管理設定</param>
    ''' <remarks>GUIの値からデバイスアドレス管理設定にatuセットする</remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)


    End Sub

    ''' <summary>
    ''' デバイス通信設定の初期化を行う
    ''' </summary>
    ''' <param name="objControl">通信設定のコントロール(シート上のコントロール)</param>
    ''' <remarks>デバイス通信設定Controlの初期化を行う</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)

    End Sub


    ''' <summary>
    ''' DefineItem取得
    ''' </summary>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>DefineItem</returns>
    ''' <remarks>DefineItemを返す</remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem

        ' Nothing for every type.
        Return Nothing
    End Function
End Class
End Namespace
