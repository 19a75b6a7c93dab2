' Maps the three Bonjour admin settings (enable, name and wide-area setting), each identified by a
' CConst.TypeAdminSetting value, to their controls on an MfpBonjourSetting panel and to
' NetworkSetting.Bonjour in a device admin-setting object. Each public method except
' GetDefaultData casts the parent control and switches on the item type, following the same
' pattern as the other network setting helpers. GetDefaultData converts the enable and wide-area
' values with ToString, while the name is used as it is. InitControl sets up the two switch
' controls with label pairs from CParameterInfo, and only the name control takes a definition item
' from GetDefineItem.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText


Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    ''' <summary>
    ''' Stateless: all members are Shared and act only on their arguments.
    ''' </summary>
    Public Class CBonjourSetting
#Region "Getコントロール変換"
        ''' <summary>
        ''' Getコントロール変換
        ''' </summary>
        Private Shared Function GetControlType(objControl As Control) As AdminSetting.Network.MfpBonjourSetting
            ' Throws an InvalidCastException if the control is not an MfpBonjourSetting.
            Return DirectCast(objControl, AdminSetting.Network.MfpBonjourSetting)
        End Function
#End Region

#Region "表示データ名取得(GetDisplayData)"
        ''' <summary>
        ''' 表示データ名取得
        ''' </summary>
        ''' <param name="objControl">親コントロール</param>
        ''' <returns>表示データ名</returns>
        Public Shared Function GetDisplayData(objControl As Control, enmType As CConst.TypeAdminSetting) As String
            ' An item type other than the three Bonjour items returns "".
            Dim strAdminSettingValue As String = ""
            Dim objMfpBonjourSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    strAdminSettingValue = objMfpBonjourSetting.ctlBonjourEnable.GetValue
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strAdminSettingValue = objMfpBonjourSetting.ctlBonjourName.GetValue
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    strAdminSettingValue = objMfpBonjourSetting.ctlWideAreaBonjourSetting.GetValue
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

            ' Reads GetText, where GetDisplayData reads GetValue, and returns "" for an unlisted
            ' type.
            Dim strAdminSettingValue As String = ""
            Dim objMfpBonjourSetting = GetControlType(objControl)

            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    strAdminSettingValue = objMfpBonjourSetting.ctlBonjourEnable.GetText
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strAdminSettingValue = objMfpBonjourSetting.ctlBonjourName.GetText
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    strAdminSettingValue = objMfpBonjourSetting.ctlWideAreaBonjourSetting.GetText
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

            ' Returns Nothing for any item type that is not on this panel.
            Dim objMfpBonjourSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    Return objMfpBonjourSetting.ctlBonjourEnable
                Case CConst.TypeAdminSetting.ctlBonjourName
                    Return objMfpBonjourSetting.ctlBonjourName
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    Return objMfpBonjourSetting.ctlWideAreaBonjourSetting
            End Select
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
            ' Values come from the settings object, not from the panel. An unlisted type returns
            ' "".
            Dim strAdminSettingValue As String = ""
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    ' The enable and wide-area values go through ToString before they are
                    ' returned, whereas BonjourName is assigned directly.
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.Bonjour.IsEnable.ToString
                Case CConst.TypeAdminSetting.ctlBonjourName
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.Bonjour.BonjourName
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    strAdminSettingValue = objOriginalDeviceAdminSetting.NetworkSetting.Bonjour.IsWideAreaBonjourSetting.ToString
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
            ' Only sets Visible to True on the matching control; no other control is changed.
            Dim objMfpBonjourSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    objMfpBonjourSetting.ctlBonjourEnable.Visible = True
                Case CConst.TypeAdminSetting.ctlBonjourName
                    objMfpBonjourSetting.ctlBonjourName.Visible = True
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    objMfpBonjourSetting.ctlWideAreaBonjourSetting.Visible = True
            End Select
        End Sub
#End Region


#Region "GUI->オブジェクト"
        ''' <summary>
        ''' GUI->オブジェクト
        ''' </summary>
        Public Shared Sub GUIToObject(objControl As Control, ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
            ' Only casts and forwards the ByRef settings object to the panel, which does the
            ' write-back itself.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub
#End Region

#Region "初期化(InitControl)"
        ''' <summary>
        ''' 初期化
        ''' </summary>
        Public Shared Sub InitControl(objControl As Control, objParameterInfo As CParameterInfo)

            Dim objMfpBonjourSetting = GetControlType(objControl)
            ' Switch controls take an on-label and an off-label from objParameterInfo in place of
            ' a definition item.
            objMfpBonjourSetting.ctlBonjourEnable.InitControl(objParameterInfo.OnMessage, objParameterInfo.OffMessage, objMfpBonjourSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' The name is the only Bonjour item set up as a text input. It uses the
            ' AlphabetAndNumeric input type and takes its definition item from GetDefineItem.
            objMfpBonjourSetting.ctlBonjourName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlBonjourName), ControlType.AlphabetAndNumeric, objMfpBonjourSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' Uses the use and do-not-use label pair instead of the on and off labels used for the
            ' enable switch.
            objMfpBonjourSetting.ctlWideAreaBonjourSetting.InitControl(objParameterInfo.DoUseMessage, objParameterInfo.DoNotUseMessage, objMfpBonjourSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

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
            ' Maps each Bonjour item to its entry on DefDeviceInfoDetail_Bonjour. Any other item
            ' type gives Nothing.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlBonjourEnable
                    Return DefDeviceInfoDetail_Bonjour.Enable
                Case CConst.TypeAdminSetting.ctlBonjourName
                    Return DefDeviceInfoDetail_Bonjour.BonjourName
                Case CConst.TypeAdminSetting.ctlWideAreaBonjourSetting
                    Return DefDeviceInfoDetail_Bonjour.WideAreaBonjourSetting
            End Select
            Return Nothing
        End Function
#End Region
    End Class
End Namespace
