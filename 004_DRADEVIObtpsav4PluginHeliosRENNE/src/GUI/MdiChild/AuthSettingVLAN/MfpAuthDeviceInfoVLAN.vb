' Shows a read-only summary of a device's authentication-device settings in three list views:
' common settings, biometric device settings and IC card settings. When the view is constructed,
' the list views are styled and the card-reader plugin controller is pointed at the plugin named
' in the application options. On load, and again on each Refrash call, initListView decides which
' settings group is visible and where it sits, and updateListView fills the rows from the VLAN
' device data held by the base view. Card type codes become display text through a chain of
' resource lookups. Codes outside that chain are resolved through the selected card-reader plugin,
' and the raw code is shown when that fails.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl.CCardTypeInfo

Namespace GUI.MdiChild.AuthSettingVLAN
    ''' <summary>
    ''' Each row is an item label with a single value sub-item, and every value is read from
    ''' m_DeviceInfo, which this class inherits rather than declares.
    ''' </summary>
    Public Class MfpAuthDeviceInfoVLAN
        Inherits AbstractMfpView

        ''' <summary>
        ''' Application options read in myInit; their PluginName is the default plugin ID that the
        ''' extra-card-type lookups reset the controller to before each resolution.
        ''' </summary>
        Private m_AppOption As CAppOption
        ''' <summary>
        ''' Card-reader plugin controller created when the object is built. Its SelectedPluginID is
        ''' changed during lookups and stays changed afterwards, which is why every lookup sets it
        ''' again before reading from it.
        ''' </summary>
        Private m_AuthDeviceController As CAuthDeviceController = CAuthDeviceController.CreateDefaultInstance(False)

        ''' <summary>
        ''' The three arguments go straight to the base view. The designer controls and styling are
        ''' set up after that.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
                       ByVal _DeviceInfo As DataObjectV719.CDevice, _
                       ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' myInit styles list views that InitializeComponent creates, so it has to run after
            ' that call.
            myInit()

        End Sub

        ''' <summary>
        ''' Applies the shared form and list-view styling to all three lists, then loads the
        ''' application options and selects the default card-reader plugin.
        ''' </summary>
        Private Sub myInit()
            CFormUtility.SetControlStyle(Me, ToolTip1)
            CFormUtility.SetListViewStyle(lstCommonSetting, Nothing, Nothing, False)
            CFormUtility.SetListViewStyle(lstBioDeviceSetting, Nothing, Nothing, False)
            CFormUtility.SetListViewStyle(lstICCardDeviceSetting, Nothing, Nothing, False)

            ' The options come from CParameterInfo through the type name, not from the
            ' _ParameterInfo instance passed to the constructor.
            m_AppOption = CParameterInfo.GetAppOption
            m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
        End Sub

        ''' <summary>
        ''' Columns must exist before rows are added, so initListView runs first. Refrash repeats
        ''' the same two calls after clearing the lists.
        ''' </summary>
        Private Sub MfpSystemInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
            initListView()
            updateListView()
        End Sub

        ''' <summary>
        ''' Adds the Item and Value columns to the common list every time. It adds them to the
        ''' biometric or card list only when that authentication kind is active, and it shows, hides
        ''' and moves the two device groups to match.
        ''' </summary>
        Private Sub initListView()
            ' The item column is a fixed 180 pixels wide.
            lstCommonSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
            ' In WinForms a width of -2 makes the column size itself to fit its header, so the
            ' value column takes its width from the header text.
            lstCommonSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)
            ' Biometric mode shows the biometric group and hides the card group. The card group is
            ' also moved below it to (8, 350), although it stays hidden.
            If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric() Then
                lstBioDeviceSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
                lstBioDeviceSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)
                grpBioDeviceSetting.Visible = True
                grpICCardDeviceSetting.Visible = False
                grpICCardDeviceSetting.Location = New System.Drawing.Point(8, 350)
            End If

            ' Card mode moves the card group up to (8, 130), where it takes the space, and hides
            ' the biometric group. This check runs after the biometric one, so if both report
            ' true, the card group is the one left visible. If neither is true, both groups keep
            ' their designer visibility.
            If Me.m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth() Then
                lstICCardDeviceSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
                lstICCardDeviceSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)
                grpICCardDeviceSetting.Location = New System.Drawing.Point(8, 130)
                grpICCardDeviceSetting.Visible = True
                grpBioDeviceSetting.Visible = False
            End If

        End Sub

        ''' <summary>
        ''' Appends rows to the three lists and never removes any, so calling it twice without
        ''' clearing duplicates rows. Refrash clears the lists first. The DeviceAuthMethod string
        ''' picks the biometric or the card section; any other value leaves both device lists
        ''' without rows.
        ''' </summary>
        Private Sub updateListView()

            ' One item variable is reused: each Items.Add returns the new row, and the next
            ' SubItems.Add writes that row's value.
            Dim oItem As ListViewItem

            ' 簡易認証の場合
            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode = 1 OrElse _
               m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode = 2 Then

                ' ホールドプリント表示設定
                oItem = lstCommonSetting.Items.Add(CResource.GetResource("Message_DeviceOption_HoldPrinter", "", ""))
                ' The value must be exactly "On" to show the On text; any other value, including a
                ' different letter case, shows Off.
                If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On" Then
                    oItem.SubItems.Add(CResource.GetResource("ListColumn_SettingOn", "", ""))
                Else
                    oItem.SubItems.Add(CResource.GetResource("ListColumn_SettingOff", "", ""))
                End If
            End If
            ' The case labels are exact, case-sensitive string matches.
            Select Case m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
                Case "BiometricAuth"
                    ' The device type row compares the device type with Equals, which is exact and
                    ' case-sensitive. Known types show a resource label.
                    oItem = lstBioDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_AuthDevice_Type", "", ""))
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au101") Then
                        'V4.0 Upd
                        oItem.SubItems.Add(CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101", "", ""))
                    ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au102") Then
                        'V4.0 Upd
                        oItem.SubItems.Add(CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102", "", ""))
                    Else
                        ' An unknown device type still gets an empty value cell, so the row keeps
                        ' both columns.
                        oItem.SubItems.Add("")
                    End If
                    ' The matching row lists one-to-many, one-to-one or one-to-many with PIN,
                    ' again by exact string match. Anything else gets an empty value.
                    oItem = lstBioDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", ""))
                    ElseIf (m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnOne") Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", ""))
                    ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMultiPINCodeAuth" Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth", "", ""))
                    Else
                        oItem.SubItems.Add("")
                    End If
                Case "CardAuth"
                    ' The combined list is used when multi-type selection is enabled or more than
                    ' one enabled card type exists. Or evaluates both sides, so EnableCardTypeList
                    ' is always read here.
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable Or _
                        m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then

                        ' Ver2.3以降は使用可能なカード種類が複数設定可能
                        Dim sCardTypes As String = String.Empty
                        Dim sCodeType As String = String.Empty
                        ' Joins the display names of the enabled types with "/". For example,
                        ' types Felica, an unresolvable code and Mifare become "<Felica
                        ' label>/<Mifare label>", because the middle entry yields an empty name.
                        ' An empty list produces a row with an empty value.
                        For Each cardInfo As DataObjectV719.Device.AdminSetting.Permanent.Parameter.CEnableCardType In _
                                    m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList

                            sCodeType = Me.GetDisplayCardType(cardInfo.CardType)

                            ' An empty display name is skipped, so it never leaves a doubled or
                            ' leading "/".
                            If Not String.IsNullOrEmpty(sCodeType) Then
                                If String.IsNullOrEmpty(sCardTypes) Then
                                    sCardTypes = sCodeType
                                Else
                                    sCardTypes = sCardTypes & "/" & sCodeType
                                End If
                            End If
                        Next

                        ' The enabled types appear as one row, unlike the single-type path below,
                        ' which adds the primary and secondary names together.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                        oItem.SubItems.Add(sCardTypes)
                    Else
                        ' ICカード詳細
                        Dim sIcTypeDetail = ""
                        ' The secondary card type is only considered when AuthDataCardType2 is not
                        ' NONE; otherwise the suffix stays empty. Its names are compared
                        ' case-insensitively by upper-casing both sides.
                        If Not m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataCardType2.Equals(DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting.AuthDataTypeEnum.NONE) Then
                            If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Felica".ToUpper() Then
                                ' The suffix starts with "/" so it can be appended straight to the
                                ' primary label. For example, CardType Felica with CardType2
                                ' Mifare shows "<Felica label>/<Mifare label>". A CardType2 value
                                ' missing from this chain, TouchCardCac for example, leaves the
                                ' suffix empty.
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Mifare".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Hid".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "FcfGeneral".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "FcfCampus".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Ssfc".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "MifarePid".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "LegicPid".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "HidIClass".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "FelicaPrivate".ToUpper() Then
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Multiple".ToUpper() Then
                                'V4.0 Add
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                            ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper() = "Android".ToUpper() Then
                                'V4.1 Add
                                sIcTypeDetail = "/" & CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
                            End If
                        End If
                        ' The single card-type row is always added on this path. Its value is the
                        ' primary display name followed by any secondary suffix.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                        ' This chain matches the same names as GetDisplayCardType. Unlike the
                        ' secondary chain, it also covers TouchCardCac and TouchCardPiv.
                        If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Felica".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Mifare".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Hid".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "FcfGeneral".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "FcfCampus".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Ssfc".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "MifarePid".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "LegicPid".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "HidIClass".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "FelicaPrivate".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "TouchCardCac".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "TouchCardPiv".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Multiple".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper() = "Android".ToUpper() Then
                            oItem.SubItems.Add(CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "") + sIcTypeDetail)
                        ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType() Then
                            'CardReader機能
                            Dim szCardName As String = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                            ' Extra card types are resolved through the card-reader plugin, the
                            ' same way as in GetDisplayCardType's fallback. If CardType matches
                            ' none of the names above and IsExtraCardType is false, no value
                            ' sub-item is added to this row.
                            If Not szCardName Is Nothing AndAlso szCardName.Length > 0 Then
                                If Not m_AuthDeviceController Is Nothing Then
                                    ' The plugin ID is reset to the application default first,
                                    ' because an earlier lookup may have left it set to
                                    ' "KeyBoardEmulation".
                                    m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
                                    If szCardName.Equals(CCardTypeInfo.ECardType.ExtraCardType_117.ToString) Then
                                        ' ExtraCardType_117 is always resolved through the
                                        ' "KeyBoardEmulation" plugin, whatever the application
                                        ' default is.
                                        m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                                    End If
                                    ' With the plugin ID compared here selected, ExtraCardType_143
                                    ' shows the same resource label as Multiple and skips the
                                    ' plugin lookup.
                                    If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) AndAlso szCardName = "ExtraCardType_143" Then
                                        szCardName = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                                    Else
                                        ' If no plugin is selected, the raw card type code stays
                                        ' as the display name.
                                        Dim selPlugin As CAuthDevicePlugin = m_AuthDeviceController.GetSelectedPlugin()
                                        Dim eType As ECardType = ECardType.NONE
                                        If Not selPlugin Is Nothing Then
                                            Try
                                                ' Enum.Parse throws when the code is not an
                                                ' ECardType name. The empty Catch then keeps the raw
                                                ' code, and it does the same for any exception from
                                                ' GetCardInfo.
                                                eType = [Enum].Parse(GetType(ECardType), szCardName)
                                                ' The plugin's display name replaces the code only
                                                ' when it is non-empty; otherwise the code itself is
                                                ' shown.
                                                If Not m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName Is Nothing AndAlso _
                                                    m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName.Length > 0 Then
                                                    szCardName = m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName
                                                End If
                                            Catch ex As Exception
                                            End Try
                                        End If
                                    End If
                                End If
                            End If
                            ' The resolved name takes the secondary suffix the same way as the
                            ' fixed labels do.
                            oItem.SubItems.Add(szCardName & sIcTypeDetail)
                        End If
                    End If

                    ' Every card-auth configuration gets the authentication method row: card only,
                    ' card with password, or card with PIN, matched exactly. Any other value gets
                    ' an empty cell.
                    oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                    If (m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly") Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", ""))
                    ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardWithPassword" Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", ""))
                    ElseIf m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth" Then
                        oItem.SubItems.Add(CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth", "", ""))
                    Else
                        oItem.SubItems.Add("")
                    End If
                    ' ICカード種別（SSFC)
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc() Then
                        ' SSFC cards add company code, ten identification codes, location numbers,
                        ' security level and write settings. The values are shown as stored.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_CompanyCode", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode)
                        Dim nDiscriminationCodeCount As Integer
                        Dim nDiscriminationCodeMax As Integer
                        nDiscriminationCodeCount = 0
                        ' nDiscriminationCodeMax is the last valid index: a list of 3 gives 2, and
                        ' an empty list gives -1, so no list entry is read.
                        nDiscriminationCodeMax = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1
                        ' Exactly ten identification-code rows are always added whatever the list
                        ' length. Entries beyond index 9 are not shown, and missing ones show
                        ' empty.
                        While nDiscriminationCodeCount <= 9
                            ' The label takes the running number, the index plus one. Index 0 gives
                            ' the suffix "1", index 3 gives "4", and index 9 gives "10".
                            oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_CompanyIDCode", "", "") & (nDiscriminationCodeCount + 1).ToString())
                            ' Indexes past the end of the list, for example 3 through 9 when the
                            ' list holds 3 entries, get an explicit empty value.
                            If nDiscriminationCodeCount <= nDiscriminationCodeMax Then
                                ' A Nothing entry within range adds no value sub-item, so that row
                                ' shows only its label.
                                If Not m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Item(nDiscriminationCodeCount) Is Nothing Then
                                    Dim sDiscriminationCode As String = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Item(nDiscriminationCodeCount).DiscriminationCode
                                    ' A null or empty code adds an empty cell, so the row still
                                    ' has its value column.
                                    If Not sDiscriminationCode Is Nothing AndAlso Not "".Equals(sDiscriminationCode) Then
                                        oItem.SubItems.Add(sDiscriminationCode)
                                    Else
                                        oItem.SubItems.Add("")
                                    End If
                                End If
                            Else
                                oItem.SubItems.Add("")
                            End If
                            nDiscriminationCodeCount = nDiscriminationCodeCount + 1
                        End While
                        ' Area, building, floor and room numbers are copied across without any
                        ' check or formatting.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_AreaNumber", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo)

                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_BuildingNumber", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo)

                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_FloorNumber", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo)

                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_RoomNumber", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo)
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_SecurityLevel", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel)

                        ' The write-data flag shows as Enable or Disable text, and the timeout
                        ' follows as stored.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_WriteData_Enable", "", ""))
                        If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.WriteData.IsEnable Then
                            oItem.SubItems.Add(CResource.GetResource("Enable", "", ""))
                        Else
                            oItem.SubItems.Add(CResource.GetResource("Disable", "", ""))
                        End If
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_Ssfc_WriteData_TimeOut", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.WriteData.TimeOut)

                    End If

                    ' ICカード種別（Legic)
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid Then
                        ' LEGIC PID cards add two rows: the ID stamp and the PID length, shown as
                        ' stored.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_LegicPID_STAMP", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp)
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_LegicPID_PID", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength)
                    End If
                    ' ICカード種別（MifarePid)
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid Then
                        ' MIFARE PID cards show the effective key number and block number as
                        ' stored. The two keys themselves are never shown.
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_MifarePID_EffectiveKey", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo)
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_MifarePID_MifareKey1", "", ""))
                        Dim sMifarekey1 As String = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1
                        ' A non-empty key shows as eight asterisks whatever its length. A null or
                        ' empty key adds no value sub-item, so the row shows only its label.
                        If Not sMifarekey1 Is Nothing AndAlso Not "".Equals(sMifarekey1) Then
                            oItem.SubItems.Add("********")
                        End If
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_MifarePID_MifareKey2", "", ""))
                        Dim sMifarekey2 As String = m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2
                        If Not sMifarekey2 Is Nothing AndAlso Not "".Equals(sMifarekey2) Then
                            oItem.SubItems.Add("********")
                        End If
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_MifarePID_BlockNumber", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo)
                    End If
                    ' ICカード種別（HidIClass)
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass Then
                        ' The ID length row appears only when the stored value parses as an
                        ' integer greater than zero. "0", an empty string or non-numeric text add
                        ' no row, and a valid value is shown as the original string.
                        Dim bitLength As Integer = 0
                        If Integer.TryParse(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength, bitLength) Then
                            If bitLength > 0 Then
                                oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_AuthDeviceInfo_HidIClass_IdLength", "", ""))
                                oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength)
                            End If
                        End If
                    End If
                    ' ExtraCardType_117 also shows the USB vendor and product IDs. This match is
                    ' exact and case-sensitive, unlike the upper-cased comparisons above, and it
                    ' runs even when the combined multi-type row was used.
                    If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_117") Then
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_Text_VendorID", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.UsbDeviceIdentification.VendorId)
                        oItem = lstICCardDeviceSetting.Items.Add(CResource.GetResource("Message_DeviceOption_Text_ProductID", "", ""))
                        oItem.SubItems.Add(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.UsbDeviceIdentification.ProductId)
                    End If
            End Select

        End Sub

        ''' <summary>
        ''' This clears the rows and columns of all three lists, then applies group visibility,
        ''' placement and rows again from the current device data.
        ''' </summary>
        Sub Refrash()

            ' ListView.Clear removes columns as well as items. Without it, initListView would add
            ' a second Item and Value column pair, and updateListView would duplicate every row.
            Me.lstCommonSetting.Clear()
            Me.lstBioDeviceSetting.Clear()
            Me.lstICCardDeviceSetting.Clear()

            initListView()
            updateListView()

        End Sub

        ''' <summary>
        ''' Converts one card type code to display text for the combined multi-type row. Known names
        ''' map to fixed resource labels, compared case-insensitively. Other codes go through the
        ''' plugin-based resolution. The result is empty only when the input is empty, which makes
        ''' the caller skip the entry.
        ''' </summary>
        Private Function GetDisplayCardType(ByVal sInputCardType As String) As String

            Dim sDispCardType As String = String.Empty

            ' ToUpper is called on the input directly, so sInputCardType must not be Nothing.
            If sInputCardType.ToUpper() = "Felica".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
            ElseIf sInputCardType.ToUpper() = "Mifare".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
            ElseIf sInputCardType.ToUpper() = "Hid".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
            ElseIf sInputCardType.ToUpper() = "FcfGeneral".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
            ElseIf sInputCardType.ToUpper() = "FcfCampus".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
            ElseIf sInputCardType.ToUpper() = "Ssfc".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
            ElseIf sInputCardType.ToUpper() = "MifarePid".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
            ElseIf sInputCardType.ToUpper() = "LegicPid".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
            ElseIf sInputCardType.ToUpper() = "HidIClass".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
            ElseIf sInputCardType.ToUpper() = "FelicaPrivate".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
            ElseIf sInputCardType.ToUpper() = "TouchCardCac".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "")
            ElseIf sInputCardType.ToUpper() = "TouchCardPiv".ToUpper() Then
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "")
            ElseIf sInputCardType.ToUpper() = "Multiple".ToUpper() Then
                'V4.0 Add
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
            ElseIf sInputCardType.ToUpper() = "Android".ToUpper() Then
                'V4.1 Add
                sDispCardType = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
            Else
                ' This fallback follows the same steps as the extra-card-type branch in
                ' updateListView. Both change the shared controller's SelectedPluginID, and both
                ' reset it before use so the result does not depend on which ran last.
                Dim szCardName As String = sInputCardType
                If Not szCardName Is Nothing AndAlso szCardName.Length > 0 Then
                    If Not m_AuthDeviceController Is Nothing Then
                        ' Each call resets the plugin, because a previous ExtraCardType_117 entry
                        ' in the same loop leaves "KeyBoardEmulation" selected.
                        m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
                        If szCardName.Equals(CCardTypeInfo.ECardType.ExtraCardType_117.ToString) Then
                            m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                        End If
                        If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) AndAlso szCardName = "ExtraCardType_143" Then
                            szCardName = CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                        Else
                            Dim selPlugin As CAuthDevicePlugin = m_AuthDeviceController.GetSelectedPlugin()
                            Dim eType As ECardType = ECardType.NONE
                            If Not selPlugin Is Nothing Then
                                Try
                                    eType = [Enum].Parse(GetType(ECardType), szCardName)
                                    If Not m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName Is Nothing AndAlso _
                                        m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName.Length > 0 Then
                                        szCardName = m_AuthDeviceController.GetSelectedPlugin.GetCardInfo(eType).CardTypeInfo.DisplayCardName
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        End If
                    End If
                End If
                ' When nothing resolves, the raw code is returned. For example, an unparseable
                ' code stays as the code itself, and an empty code returns empty.
                sDispCardType = szCardName
            End If

            ' A single return point: every branch above only assigns sDispCardType.
            Return sDispCardType

        End Function

    End Class
End Namespace
