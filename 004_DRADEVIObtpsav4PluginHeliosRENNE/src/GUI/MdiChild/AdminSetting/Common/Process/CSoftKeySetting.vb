' Binds five panel soft-key assignments to the selection controls of the soft-key sheet. Each
' method that takes a control casts it to MfpSoftKeySetting through GetControlType and uses a
' five-way Select Case mapping ctlSoftKey1 to ctlSoftKey5 onto the matching control.
' GetDefaultData maps the same types onto positions 0 to 4 of the device's soft-key list. Unlike
' the other sheet classes, InitControl takes a CDevice: it derives three device flags through
' IsVoice, IsOpenapiAppli and IsSlid, then builds each control's item list through
' CAdmin.GetSoftKeyItemList. GUIToObject hands the sheet back to the control to write into the
' setting object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Config
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.DataObjectV719.AddressBook
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Utilities
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.User.AddMark
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process
''' <summary>
''' Shared-only with no fields; the device flags are recomputed on every InitControl call rather
''' than cached.
''' </summary>
Public Class CSoftKeySetting
    ''' <summary>
    ''' デバイスアドレス管理設定の種類取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <returns>デバイスアドレス管理設定の種類</returns>
    ''' <remarks>デバイスアドレス管理設定の種類を返す</remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpSoftKeySetting
        ' Implicit conversion from Control that throws InvalidCastException when the control is
        ' not an MfpSoftKeySetting.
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
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        ' Reads each key through GetValue; GetDisplayValue reads the same controls through
        ' GetText, so the two can differ for one key. Types outside the five return the empty
        ' string.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSoftKey1
                strValue = objMfpSoftKeySetting.ctlSoftKey1.GetValue()
            Case CConst.TypeAdminSetting.ctlSoftKey2
                strValue = objMfpSoftKeySetting.ctlSoftKey2.GetValue()
            Case CConst.TypeAdminSetting.ctlSoftKey3
                strValue = objMfpSoftKeySetting.ctlSoftKey3.GetValue()
            Case CConst.TypeAdminSetting.ctlSoftKey4
                strValue = objMfpSoftKeySetting.ctlSoftKey4.GetValue()
            Case CConst.TypeAdminSetting.ctlSoftKey5
                strValue = objMfpSoftKeySetting.ctlSoftKey5.GetValue()
        End Select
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
        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        ' Same five cases as GetDisplayData, read through GetText.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSoftKey1
                strValue = objMfpSoftKeySetting.ctlSoftKey1.GetText()
            Case CConst.TypeAdminSetting.ctlSoftKey2
                strValue = objMfpSoftKeySetting.ctlSoftKey2.GetText()
            Case CConst.TypeAdminSetting.ctlSoftKey3
                strValue = objMfpSoftKeySetting.ctlSoftKey3.GetText()
            Case CConst.TypeAdminSetting.ctlSoftKey4
                strValue = objMfpSoftKeySetting.ctlSoftKey4.GetText()
            Case CConst.TypeAdminSetting.ctlSoftKey5
                strValue = objMfpSoftKeySetting.ctlSoftKey5.GetText()
        End Select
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
        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSoftKey1
                Return objMfpSoftKeySetting.ctlSoftKey1
            Case CConst.TypeAdminSetting.ctlSoftKey2
                Return objMfpSoftKeySetting.ctlSoftKey2
            Case CConst.TypeAdminSetting.ctlSoftKey3
                Return objMfpSoftKeySetting.ctlSoftKey3
            Case CConst.TypeAdminSetting.ctlSoftKey4
                Return objMfpSoftKeySetting.ctlSoftKey4
            Case CConst.TypeAdminSetting.ctlSoftKey5
                Return objMfpSoftKeySetting.ctlSoftKey5
        End Select

        ' Nothing when no case matched, so callers must check before using the control.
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
        Dim strDefaultValue As String = CConst.STR_EMPTY

        ' Skips all lookups when the soft-key list is empty, so every type then returns the empty
        ' string.
        If objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList.Count > 0 Then
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlSoftKey1
                    ' Key is turned into text with ToString and compared case-sensitively with
                    ' "OpenapiAppliAndIws"; on a match the entry's ApplicationId is returned
                    ' instead. For example, if entry 0's Key text is "OpenapiAppliAndIws" and its
                    ' ApplicationId is "app01", ctlSoftKey1 defaults to "app01"; otherwise it
                    ' defaults to the Key text itself.
                    strDefaultValue = objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).Key.ToString()
                    If strDefaultValue.Equals("OpenapiAppliAndIws") Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(0).ApplicationId
                    End If
                Case CConst.TypeAdminSetting.ctlSoftKey2
                    ' Key 2 reads list position 1, and so on up to key 5 at position 4; each key's
                    ' position is fixed, not searched for.
                    strDefaultValue = objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).Key.ToString()
                    If strDefaultValue.Equals("OpenapiAppliAndIws") Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(1).ApplicationId
                    End If
                Case CConst.TypeAdminSetting.ctlSoftKey3
                    strDefaultValue = objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).Key.ToString()
                    If strDefaultValue.Equals("OpenapiAppliAndIws") Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(2).ApplicationId
                    End If
                Case CConst.TypeAdminSetting.ctlSoftKey4
                    strDefaultValue = objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).Key.ToString()
                    If strDefaultValue.Equals("OpenapiAppliAndIws") Then
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(3).ApplicationId
                    End If
                Case CConst.TypeAdminSetting.ctlSoftKey5
                    strDefaultValue = objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).Key.ToString()
                    If strDefaultValue.Equals("OpenapiAppliAndIws") Then
                        ' Key 5 reads position 4, so the list needs five entries for every key to
                        ' resolve.
                        Return objOriginalDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList(4).ApplicationId
                    End If
            End Select
        End If

        ' Holds the Key text when no ApplicationId substitution happened, or the empty string for
        ' an empty list or an unhandled type.
        Return strDefaultValue
    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示するパネルを表示
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <remarks>デバイスアドレス管理設定の表示するパネルを表示する</remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        ' Only sets Visible to True on the matching key's control; nothing here hides any of them.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSoftKey1
                objMfpSoftKeySetting.ctlSoftKey1.Visible = True
            Case CConst.TypeAdminSetting.ctlSoftKey2
                objMfpSoftKeySetting.ctlSoftKey2.Visible = True
            Case CConst.TypeAdminSetting.ctlSoftKey3
                objMfpSoftKeySetting.ctlSoftKey3.Visible = True
            Case CConst.TypeAdminSetting.ctlSoftKey4
                objMfpSoftKeySetting.ctlSoftKey4.Visible = True
            Case CConst.TypeAdminSetting.ctlSoftKey5
                objMfpSoftKeySetting.ctlSoftKey5.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' デバイスアドレス管理設定のGUIの値をCDeviceAdminSettingに設定する
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="objDeviceAdminSetting">デバイスアドレス管理設定</param>
    ''' <remarks>GUIの値からデバイスアドレス管理設定にatuセットする</remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        ' The control's own GUIToObject decides which fields of the setting object are written.
        objMfpSoftKeySetting.GUIToObject(objDeviceAdminSetting)
    End Sub


    ''' <summary>
    ''' デバイス通信設定の初期化を行う
    ''' </summary>
    ''' <param name="objControl">通信設定のコントロール(シート上のコントロール)</param>
    ''' <remarks>デバイス通信設定Controlの初期化を行う</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo, ByVal objDevice As CDevice)
        ' The three flags are computed before any control is touched, and each is passed unchanged
        ' to all five item-list builds.
        Dim bIsVoice As Boolean = IsVoice(objDevice)
        Dim bIsOpenapiAppli As Boolean = IsOpenapiAppli(objDevice)
        Dim bIsSlid As Boolean = IsSlid(objDevice)

        Dim objMfpSoftKeySetting As MfpSoftKeySetting = GetControlType(objControl)
        ' All five calls pass identical arguments, so each key gets a list built separately from
        ' the same inputs. The first argument is Nothing. The list depends on the web-browser
        ' function bit, the three derived flags, the first OpenAPI app list's AppListName and the
        ' device itself. OpenapiAppList must hold at least one entry, or indexing position 0
        ' throws.
        objMfpSoftKeySetting.ctlSoftKey1.InitControl(Nothing, CAdmin.GetSoftKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, bIsVoice, bIsOpenapiAppli, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, bIsSlid, objDevice), objMfpSoftKeySetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpSoftKeySetting.ctlSoftKey2.InitControl(Nothing, CAdmin.GetSoftKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, bIsVoice, bIsOpenapiAppli, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, bIsSlid, objDevice), objMfpSoftKeySetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpSoftKeySetting.ctlSoftKey3.InitControl(Nothing, CAdmin.GetSoftKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, bIsVoice, bIsOpenapiAppli, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, bIsSlid, objDevice), objMfpSoftKeySetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpSoftKeySetting.ctlSoftKey4.InitControl(Nothing, CAdmin.GetSoftKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, bIsVoice, bIsOpenapiAppli, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, bIsSlid, objDevice), objMfpSoftKeySetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        objMfpSoftKeySetting.ctlSoftKey5.InitControl(Nothing, CAdmin.GetSoftKeyItemList(objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsWebBrowser, bIsVoice, bIsOpenapiAppli, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList(0).AppListName, bIsSlid, objDevice), objMfpSoftKeySetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)

    End Sub

    ''' <summary>
    ''' True only when the device reports the voice-guidance function bit and its extension-function
    ''' info also reports voice data.
    ''' </summary>
    Private Shared Function IsVoice(ByVal objDevice As CDevice) As Boolean

        ' And, not AndAlso, evaluates both properties even when the first is False, so both object
        ' paths must be non-null.
        If objDevice.AdminDeviceInfo.EnableFunctionInfo2.FunctionBitStatus.IsVoiceGuidance And objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.ExtensionFunction.IsVoiceData Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' True when the permanent panel settings hold at least one OpenAPI application entry; an empty
    ''' list gives False.
    ''' </summary>
    Private Shared Function IsOpenapiAppli(ByVal objDevice As CDevice) As Boolean

        If objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Panel.OpenapiApplicationEntryList.Count > 0 Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Passes through the device's IsSlidePanel support flag unchanged.
    ''' </summary>
    Private Shared Function IsSlid(ByVal objDevice As CDevice) As Boolean

        If objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSlidePanel Then
            Return True
        End If

        Return False
    End Function


End Class

End Namespace
