' Maps admin-setting types onto the paper-handling sheet control. Its only handled entry is the
' manual-tray PC-print overwrite flag. Every method that takes a control first converts it to
' MfpCommonPaperHandlingSetting through GetControlType and acts only when the type is
' ctlManualTrayPCPrintOverwrite. Any other type yields an empty string, Nothing or no action.
' Values are read through GetDisplayData, GetDisplayValue and GetDefaultData, written back through
' GUIToObject, and InitControl prepares the overwrite control with its messages and tooltip.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Config
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.DataObjectV719.AddressBook
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports PSLibrary
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.User.AddMark
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process
''' <summary>
''' Holds only shared members and no fields, so every call works solely on the control and setting
''' object the caller passes in, and calls may come in any order.
''' </summary>
Public Class CCommonPaperHandlingSetting
    ''' <summary>
    ''' デバイスアドレス管理設定の種類取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <returns>デバイスアドレス管理設定の種類</returns>
    ''' <remarks>デバイスアドレス管理設定の種類を返す</remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpCommonPaperHandlingSetting
        ' Relies on an implicit narrowing conversion from Control. If the passed control is not an
        ' MfpCommonPaperHandlingSetting, the conversion throws InvalidCastException at run time,
        ' so callers must pass this sheet's own control.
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
        ' Starts from the empty constant so that any type other than the overwrite flag returns an
        ' empty string rather than Nothing.
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite Then
            ' Reads through GetValue, while GetDisplayValue reads the same control through
            ' GetText, so the two methods can return different strings for one setting.
            strValue = objMfpCommonPaperHandlingSetting.ctlManualTrayPCPrintOverwrite.GetValue()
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
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite Then
            ' Uses GetText here, against GetValue in GetDisplayData; any other type returns the
            ' empty string.
            strValue = objMfpCommonPaperHandlingSetting.ctlManualTrayPCPrintOverwrite.GetText()
        End If
        Return strValue
    End Function


    ''' <summary>
    ''' Controlの取得
    ''' </summary>
    ''' <param name="objControl">MfpDeviceCommunicateSettingのコントロール(シート上のコントロール)</param>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>デバイスアドレス管理設定のControl</returns>
    ''' <remarks>デバイスアドレス管理設定のControlを返す</remarks>
    Public Shared Function GetControl(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting) As System.Windows.Forms.Control
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite Then
            Return objMfpCommonPaperHandlingSetting.ctlManualTrayPCPrintOverwrite
        End If
        ' Any other type returns Nothing, so a caller must check the result before using the
        ' control.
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
        ' Reads from the passed setting object's permanent settings rather than from the sheet
        ' control, so the default does not depend on what the user has entered.
        If enmType = CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite Then
            Dim value As Boolean = objOriginalDeviceAdminSetting.PermanentSetting.CommonPaperHandling.IsManualTrayPCPrintOverwrite
            ' Boolean.ToString gives "True" or "False", so a stored flag of True returns the
            ' string "True"; every other type returns the empty string.
            strValue = value.ToString
        End If
        Return strValue

    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示するパネルを表示
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <remarks>デバイスアドレス管理設定の表示するパネルを表示する</remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)
        If enmType = CConst.TypeAdminSetting.ctlManualTrayPCPrintOverwrite Then
            ' Only ever sets Visible to True; nothing in this class sets it back to False.
            objMfpCommonPaperHandlingSetting.ctlManualTrayPCPrintOverwrite.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' デバイスアドレス管理設定のGUIの値をCDeviceAdminSettingに設定する
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="objDeviceAdminSetting">デバイスアドレス管理設定</param>
    ''' <remarks>GUIの値からデバイスアドレス管理設定にatuセットする</remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)

        ' Delegates the whole copy to the sheet control's own GUIToObject, so which fields are
        ' written is decided there, with no type check here.
        objMfpCommonPaperHandlingSetting.GUIToObject(objDeviceAdminSetting)

    End Sub


    ''' <summary>
    ''' デバイス通信設定の初期化を行う
    ''' </summary>
    ''' <param name="objControl">通信設定のコントロール(シート上のコントロール)</param>
    ''' <remarks>デバイス通信設定Controlの初期化を行う</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
        Dim objMfpCommonPaperHandlingSetting As MfpCommonPaperHandlingSetting = GetControlType(objControl)
        ' Takes no type argument and always initialises the overwrite control. It passes the
        ' parameter info's overwrite and no-overwrite messages, the sheet's shared ToolTip1, the
        ' parameter info itself and DoDispValueOnSpread.Yes.
        objMfpCommonPaperHandlingSetting.ctlManualTrayPCPrintOverwrite.InitControl(objParameterInfo.OverwriteMessage, objParameterInfo.NoOverwriteMessage, objMfpCommonPaperHandlingSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

    End Sub

End Class
End Namespace
