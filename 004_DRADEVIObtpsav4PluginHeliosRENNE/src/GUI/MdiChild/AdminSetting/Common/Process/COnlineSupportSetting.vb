' Binds six general-contact settings of the device to the text controls of the online-support
' sheet: site name, site info, product help URL, corporate URL, supply info and online help URL.
' Every method that takes a control casts it to MfpOnlineSupportSetting through GetControlType and
' uses the same six-way Select Case on the setting type, so adding a setting means a new case in
' each method. InitControl prepares the six inputs with definition items from GetDefineItem.
' GetDefaultData reads the stored values from DeviceDetailInfo.DeviceGeneralInfo.GeneralContact,
' and GUIToObject hands the edited sheet back to the control to write into the setting object.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Config
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines
Imports DRADEVIO.bt.psa.v4.DataObjectV719.AddressBook
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.User.AddMark
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Job
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.Common.Process
''' <summary>
''' Shared-only, with no fields; all state lives in the control and the setting objects passed in.
''' </summary>
Public Class COnlineSupportSetting
    ''' <summary>
    ''' デバイスアドレス管理設定の種類取得
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <returns>デバイスアドレス管理設定の種類</returns>
    ''' <remarks>デバイスアドレス管理設定の種類を返す</remarks>
    Private Shared Function GetControlType(ByVal objControl As System.Windows.Forms.Control) As MfpOnlineSupportSetting
        ' Implicit conversion from Control, so a control that is not an MfpOnlineSupportSetting
        ' raises InvalidCastException in every method that takes one.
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
        ' Stays empty when the type is none of the six handled here, since the Select has no Case
        ' Else.
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)
        ' Each case reads its control through GetValue; GetDisplayValue uses GetText on the same
        ' controls, so the two can return different strings for one setting.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                strValue = objMfpOnlineSupportSetting.ctlSiteName.GetValue()
            Case CConst.TypeAdminSetting.ctlSiteInfo
                strValue = objMfpOnlineSupportSetting.ctlSiteInfo.GetValue()
            Case CConst.TypeAdminSetting.ctlProductURL
                strValue = objMfpOnlineSupportSetting.ctlProductURL.GetValue()
            Case CConst.TypeAdminSetting.ctlCorpURL
                strValue = objMfpOnlineSupportSetting.ctlCorpURL.GetValue()
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                strValue = objMfpOnlineSupportSetting.ctlSupplyInfo.GetValue()
            Case CConst.TypeAdminSetting.ctlOnlineURL
                strValue = objMfpOnlineSupportSetting.ctlOnlineURL.GetValue()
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
        ' Empty for any type outside the six.
        Dim strValue As String = CConst.STR_EMPTY
        Dim objMfpOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)
        ' Same cases in the same order as GetDisplayData; a setting added there needs a case here
        ' too, or its text view returns the empty string.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                strValue = objMfpOnlineSupportSetting.ctlSiteName.GetText()
            Case CConst.TypeAdminSetting.ctlSiteInfo
                strValue = objMfpOnlineSupportSetting.ctlSiteInfo.GetText()
            Case CConst.TypeAdminSetting.ctlProductURL
                strValue = objMfpOnlineSupportSetting.ctlProductURL.GetText()
            Case CConst.TypeAdminSetting.ctlCorpURL
                strValue = objMfpOnlineSupportSetting.ctlCorpURL.GetText()
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                strValue = objMfpOnlineSupportSetting.ctlSupplyInfo.GetText()
            Case CConst.TypeAdminSetting.ctlOnlineURL
                strValue = objMfpOnlineSupportSetting.ctlOnlineURL.GetText()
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
        ' Returns the matched control typed only as Control, so callers need a cast to reach
        ' members such as GetValue or GetText.
        Dim objMfpServiceDialSetting As MfpOnlineSupportSetting = GetControlType(objControl)
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                Return objMfpServiceDialSetting.ctlSiteName
            Case CConst.TypeAdminSetting.ctlSiteInfo
                Return objMfpServiceDialSetting.ctlSiteInfo
            Case CConst.TypeAdminSetting.ctlProductURL
                Return objMfpServiceDialSetting.ctlProductURL
            Case CConst.TypeAdminSetting.ctlCorpURL
                Return objMfpServiceDialSetting.ctlCorpURL
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                Return objMfpServiceDialSetting.ctlSupplyInfo
            Case CConst.TypeAdminSetting.ctlOnlineURL
                Return objMfpServiceDialSetting.ctlOnlineURL
        End Select

        ' Reached only when no case matched, so Nothing signals a type this class does not handle.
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
        ' Starts empty so unhandled types return the empty string.
        Dim strValue As String = CConst.STR_EMPTY
        ' Reads the device's stored contact data from DeviceDetailInfo, whereas the
        ' paper-handling, network-fax and soft-key classes read PermanentSetting; the control is
        ' never consulted.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                ' Each case returns the property as stored, so a property holding Nothing gives
                ' Nothing rather than the empty string. For example, a stored site name of "Main"
                ' returns "Main".
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SiteName
                strValue = value
            Case CConst.TypeAdminSetting.ctlSiteInfo
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.Info
                strValue = value
            Case CConst.TypeAdminSetting.ctlProductURL
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.ProductHelpUrl
                strValue = value
            Case CConst.TypeAdminSetting.ctlCorpURL
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.CorpUrl
                strValue = value
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.SupplyInfo
                strValue = value
            Case CConst.TypeAdminSetting.ctlOnlineURL
                Dim value As String = objOriginalDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.GeneralContact.OnlineHelpUrl
                strValue = value
        End Select
        Return strValue

    End Function

    ''' <summary>
    ''' デバイスアドレス管理設定の表示するパネルを表示
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="enmType">管理設定の種類</param>
    ''' <remarks>デバイスアドレス管理設定の表示するパネルを表示する</remarks>
    Public Shared Sub VisibleTargetPanel(ByVal objControl As System.Windows.Forms.Control, ByVal enmType As CConst.TypeAdminSetting)
        Dim objMfpOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)
        ' Only sets Visible to True on the matching control; the other five are left as they are,
        ' and nothing here hides one.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                objMfpOnlineSupportSetting.ctlSiteName.Visible = True
            Case CConst.TypeAdminSetting.ctlSiteInfo
                objMfpOnlineSupportSetting.ctlSiteInfo.Visible = True
            Case CConst.TypeAdminSetting.ctlProductURL
                objMfpOnlineSupportSetting.ctlProductURL.Visible = True
            Case CConst.TypeAdminSetting.ctlCorpURL
                objMfpOnlineSupportSetting.ctlCorpURL.Visible = True
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                objMfpOnlineSupportSetting.ctlSupplyInfo.Visible = True
            Case CConst.TypeAdminSetting.ctlOnlineURL
                objMfpOnlineSupportSetting.ctlOnlineURL.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' デバイスアドレス管理設定のGUIの値をCDeviceAdminSettingに設定する
    ''' </summary>
    ''' <param name="objControl">シート上のコントロール</param>
    ''' <param name="objDeviceAdminSetting">デバイスアドレス管理設定</param>
    ''' <remarks>GUIの値からデバイスアドレス管理設定にatuセットする</remarks>
    Public Shared Sub GUIToObject(ByVal objControl As System.Windows.Forms.Control, ByRef objDeviceAdminSetting As CDeviceAdminSetting)
        Dim objMfpOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)

        ' The control's own GUIToObject decides what is written, so this method applies no type
        ' filter.
        objMfpOnlineSupportSetting.GUIToObject(objDeviceAdminSetting)

    End Sub


    ''' <summary>
    ''' デバイス通信設定の初期化を行う
    ''' </summary>
    ''' <param name="objControl">通信設定のコントロール(シート上のコントロール)</param>
    ''' <remarks>デバイス通信設定Controlの初期化を行う</remarks>
    Public Shared Sub InitControl(ByVal objControl As System.Windows.Forms.Control, ByVal objParameterInfo As CParameterInfo)
        Dim objMfpOnlineSupportSetting As MfpOnlineSupportSetting = GetControlType(objControl)
        ' The six calls differ only in the control and the define item. Each input takes
        ' AlphabetAndNumeric text, the shared ToolTip1, the caller's parameter info, IsReadOnly.No
        ' and DoDispValueOnSpread.Yes.
        objMfpOnlineSupportSetting.ctlSiteName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSiteName), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpOnlineSupportSetting.ctlSiteInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSiteInfo), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpOnlineSupportSetting.ctlProductURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlProductURL), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpOnlineSupportSetting.ctlCorpURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlCorpURL), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpOnlineSupportSetting.ctlSupplyInfo.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlSupplyInfo), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
        objMfpOnlineSupportSetting.ctlOnlineURL.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlOnlineURL), PsaInputText.ControlType.AlphabetAndNumeric, objMfpOnlineSupportSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
    End Sub

    ''' <summary>
    ''' DefineItem取得
    ''' </summary>
    ''' <param name="enmType">管理設定種類</param>
    ''' <returns>DefineItem</returns>
    ''' <remarks>DefineItemを返す</remarks>
    Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As Define.Objects.Defines.Parameter.CDefineItem
        ' Maps each setting type to its GeneralContact entry in DefDeviceInfoDetail_System, in the
        ' same case order as the other methods; the item returned is what InitControl hands to
        ' each input.
        Select Case enmType
            Case CConst.TypeAdminSetting.ctlSiteName
                ' For example, ctlSiteName maps to GeneralContact.SiteName, the same property name
                ' GetDefaultData reads for its default, so definition and stored value line up by
                ' name.
                Return DefDeviceInfoDetail_System.GeneralContact.SiteName
            Case CConst.TypeAdminSetting.ctlSiteInfo
                Return DefDeviceInfoDetail_System.GeneralContact.Info
            Case CConst.TypeAdminSetting.ctlProductURL
                Return DefDeviceInfoDetail_System.GeneralContact.ProductHelpUrl
            Case CConst.TypeAdminSetting.ctlCorpURL
                Return DefDeviceInfoDetail_System.GeneralContact.CorpUrl
            Case CConst.TypeAdminSetting.ctlSupplyInfo
                Return DefDeviceInfoDetail_System.GeneralContact.SupplyInfo
            Case CConst.TypeAdminSetting.ctlOnlineURL
                Return DefDeviceInfoDetail_System.GeneralContact.OnlineHelpUrl
        End Select
        ' Nothing for types outside the six; InitControl names each of the six types explicitly,
        ' so it never receives this.
        Return Nothing
    End Function

End Class
End Namespace
