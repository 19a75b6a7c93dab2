' Shows a read-only summary of a device's authentication device settings in three list views: a
' common area, a biometric area and a card area. On load, or when Refrash is called, initListView
' adds the item and value columns and picks which of the biometric and card groups is visible and
' where, then updateListView reads the device data and fills the rows with localized labels and
' values. Stored card type names become display text in one of two ways: a fixed ladder maps known
' names to resource strings, and any other name is looked up in the card plugin selected on the
' shared m_AuthDeviceController, which supplies the card's display name. Both updateListView and
' GetDisplayCardType change the controller's selected plugin ID, so each resets it to the
' application option's plugin name before choosing a plugin.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
Imports DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption


Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' DeviceManagementInfo、DeviceInfo、ParameterInfo情報を表示する
''' </summary>
''' <remarks></remarks>
Public Class MfpAuthDeviceInfo
    Inherits AbstractMfpView
#Region "メンバー変数定義"
    ''' <summary>
    ''' Application options read in myInit; its PluginName is the default plugin ID that every extra
    ''' card type lookup resets the controller to.
    ''' </summary>
    Private m_AppOption As CAppOption

    ''' <summary>
    ''' Plugin controller created by the field initializer, after the base constructor and before
    ''' InitializeComponent. Its SelectedPluginID is shared state that myInit, updateListView and
    ''' GetDisplayCardType all overwrite, and GetSelectedPlugin answers for whichever ID was set
    ''' last.
    ''' </summary>
    Private m_AuthDeviceController As CAuthDeviceController = CAuthDeviceController.CreateDefaultInstance(False)
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(_DeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                   _DeviceInfo As CDevice, _
                   _ParameterInfo As CParameterInfo)
        ' The three info objects go to the base view first. InitializeComponent then creates the
        ' controls, and myInit has to come after it because it styles list views and a tooltip
        ' that only exist once InitializeComponent has run.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        myInit()
    End Sub

    ''' <summary>
    ''' myInit
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'フォームとコントロールのフォント設定
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        'ListView設定
        Library.CFormUtility.SetListViewStyle(lstCommonSetting, Nothing, Nothing, False)
        ' All three lists get the same style with no extra arguments, so the biometric and card
        ' lists look alike whichever group ends up visible.
        Library.CFormUtility.SetListViewStyle(lstBioDeviceSetting, Nothing, Nothing, False)
        Library.CFormUtility.SetListViewStyle(lstICCardDeviceSetting, Nothing, Nothing, False)

        ' GetAppOption is called on the class, not on the info object passed to the constructor;
        ' its plugin name becomes the controller's starting selection.
        Me.m_AppOption = CParameterInfo.GetAppOption()
        m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName


    End Sub

#End Region


#Region "イベント処理（Control）"

    ''' <summary>
    ''' フォームロード時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MfpSystemInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Columns and group visibility are set before any rows are filled, so the value sub-items
        ' that updateListView adds have a column to appear in.
        Me.initListView()

        Me.updateListView()

    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' Adds an item column 180 pixels wide and a value column of width -2, which WinForms treats as
    ''' auto-size to the header. The common list always gets these columns; the biometric or card
    ''' list gets them only when its flag is set. Columns are appended, not replaced, so calling
    ''' this twice without clearing gives duplicate columns.
    ''' </summary>
    Private Sub initListView()

        lstCommonSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
        lstCommonSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)

        ' Biometric case: the card group is hidden and moved to (8, 350).
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsBiometric Then
            lstBioDeviceSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
            lstBioDeviceSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)
            grpBioDeviceSetting.Visible = True
            grpICCardDeviceSetting.Visible = False
            grpICCardDeviceSetting.Location = New System.Drawing.Point(8, 350)
        End If

        ' Checked after the biometric case, so when both flags are true the card group wins: it
        ' moves up to (8, 130) and shows, and the biometric group is hidden again. When neither
        ' flag is true, no group's visibility or position is changed here.
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth Then
            lstICCardDeviceSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), 180, HorizontalAlignment.Left)
            lstICCardDeviceSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), -2, HorizontalAlignment.Left)
            grpICCardDeviceSetting.Location = New System.Drawing.Point(8, 130)
            grpICCardDeviceSetting.Visible = True
            grpBioDeviceSetting.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Appends rows to the three lists from m_DeviceInfo without clearing them first, so calling it
    ''' again on its own would duplicate rows; Refrash clears before calling. Each row is a
    ''' localized label item plus, in most cases, one value sub-item, and unrecognised stored values
    ''' get a blank sub-item so the row still has a value cell. The device section is chosen by
    ''' DeviceAuthMethod, independently of the IsBiometric and IsCardAuth flags that initListView
    ''' used.
    ''' </summary>
    Private Sub updateListView()
        ' Reused for every row: each Items.Add returns the new row, and its value is then appended
        ' as a sub-item.
        Dim itm As ListViewItem

        ' 共通設定表示エリア
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.UserAuth OrElse _
           m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.CounterAuth Then

            ' The hold-printer row appears only in the user and counter authentication modes; in
            ' any other simple mode the common list stays empty.
            itm = lstCommonSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_HoldPrinter", "", ""))

            ' Only a value equal to the literal "On" shows the On text; any other value, including
            ' an empty one, shows Off.
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode = "On" Then
                itm.SubItems.Add(Library.CResource.GetResource("ListColumn_SettingOn", "", ""))
            Else
                itm.SubItems.Add(Library.CResource.GetResource("ListColumn_SettingOff", "", ""))
            End If

        End If

        ' Only "BiometricAuth" and "CardAuth" produce device rows; any other method leaves both
        ' device lists without rows.
        Select Case m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod
            ' 生体認証
            Case "BiometricAuth"
                ' Device type row: two known device type strings, compared with case-sensitive
                ' Equals, map to their tab resources; any other value gets an empty sub-item.
                itm = lstBioDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthDevice_Type", "", ""))
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au101") Then
                    itm.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu101", "", ""))
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BiometricAuthDeviceType.Equals("Au102") Then
                    itm.SubItems.Add(Library.CResource.GetResource("GUI_Setting_Authentication_User_FEdit_tbFuncLimit_tabAu102", "", ""))
                Else
                    itm.SubItems.Add("")
                End If
                ' Matching-method row: three recognised action strings map to their resources, and
                ' an unrecognised one shows blank.
                itm = lstBioDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMulti" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMulti", "", ""))
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnOne" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnOne", "", ""))
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.BiometricAuthSetting.BioActionSetting = "OneOnMultiPINCodeAuth" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_BiometricAuth_OneOnMultiPINCodeAuth", "", ""))
                Else
                    itm.SubItems.Add("")
                End If
                ' IC卡认证情报
            Case "CardAuth"
                ' カード種別は複数選択可能かチェックする。そしてまた複数選択可能ある場合
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsMultiCardTypeSelectEnable Or _
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList.Count > 1 Then
                    ' Multi-type branch, taken when multi-select is enabled or more than one
                    ' enabled type is listed. Each enabled type is mapped through
                    ' GetDisplayCardType, and non-empty names are joined with "/" in list order.
                    ' Empty names are skipped, so no leading or doubled slash appears. Example:
                    ' types A, an empty name and B, with display names X and Y, give "X/Y".
                    Dim displayCardType As String = String.Empty, enableCardType As String = String.Empty

                    For Each enableCardObj As CEnableCardType In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.EnableCardTypeList
                        enableCardType = GetDisplayCardType(enableCardObj.CardType)
                        If String.IsNullOrEmpty(enableCardType) = False Then
                            If String.IsNullOrEmpty(displayCardType) Then
                                displayCardType = enableCardType
                            Else
                                displayCardType = displayCardType & "/" & enableCardType
                            End If
                        End If
                    Next
                    ' In this branch the joined string is the only card type row, and no backup
                    ' type suffix is appended.
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                    itm.SubItems.Add(displayCardType)
                Else
                    ' Single-type branch. A backup (second) card type suffix of the form "/name"
                    ' is built first and appended to the primary name. The suffix stays empty when
                    ' AuthDataCardType2 equals the enum member compared below, or when CardType2
                    ' matches no literal.
                    Dim strBackupCardType As String = ""
                    ' カードタイプのバックアップ
                    If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.AuthDataCardType2.Equals(CAuthDeviceSetting.AuthDataTypeEnum.Felica_Multi) Then
                        ' Both sides are upper-cased, so a stored value in any letter case matches
                        ' its literal. This ladder has no entries for the two touch card types and
                        ' does no plugin lookup, so such a CardType2 adds no suffix.
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Felica".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Mifare".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Hid".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfGeneral".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FcfCampus".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Ssfc".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "MifarePid".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "LegicPid".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "HidIClass".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "FelicaPrivate".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Multiple".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                        ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType2.ToUpper = "Android".ToUpper Then
                            strBackupCardType = "/" & Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
                        End If
                    End If

                    ' カードタイプ
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type", "", ""))
                    ' Primary card type, matched case-insensitively against the same literals as
                    ' GetDisplayCardType, each followed by the backup suffix. Example: a primary
                    ' type mapped to X and a backup type mapped to Y show "X/Y"; with no
                    ' recognised backup type the row shows just "X".
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Felica".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Mifare".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Hid".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfGeneral".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FcfCampus".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Ssfc".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "MifarePid".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "LegicPid".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "HidIClass".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "FelicaPrivate".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardCac".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "TouchCardPiv".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Multiple".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.ToUpper = "Android".ToUpper Then
                        itm.SubItems.Add(Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "") & strBackupCardType)
                    ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.IsExtraCardType Then
                        ' Names outside the fixed list are resolved through the card plugin only
                        ' when IsExtraCardType is set; otherwise the row keeps only its label and
                        ' gets no value sub-item.
                        Dim extraCardType As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType
                        If extraCardType IsNot Nothing AndAlso extraCardType.Length > 0 AndAlso m_AuthDeviceController IsNot Nothing Then
                            ' The selection is reset to the configured plugin on every lookup,
                            ' because an earlier lookup, here or in GetDisplayCardType, may have
                            ' switched it to the keyboard emulation plugin.
                            m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
                            ' The USB card type name is always looked up in the
                            ' "KeyBoardEmulation" plugin instead of the configured one.
                            If extraCardType.Equals(CCardTypeInfo.ECardType.USB_CARDTYPE.ToString) Then
                                m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                            End If
                            ' For this one pair of plugin ID and card type name the plugin is not
                            ' asked at all; the text is the same resource used for the multiple
                            ' card type.
                            If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) AndAlso extraCardType = "ExtraCardType_143" Then
                                extraCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                            Else
                                ' Otherwise the stored name is parsed as an ECardType member name,
                                ' and the plugin's DisplayCardName is used when it is non-empty.
                                ' Enum.Parse throws for a name that is not a member, and the empty
                                ' Catch swallows that and any other exception in the lookup, so
                                ' the raw stored name stays as the display text.
                                Dim plugin As DRADEVIO.bt.Library.UserAuth.CardPluginLibrary.AuthDeviceControl.CAuthDevicePlugin = m_AuthDeviceController.GetSelectedPlugin()
                                Dim cardType As CCardTypeInfo.ECardType = Nothing
                                If plugin IsNot Nothing Then
                                    Try
                                        cardType = [Enum].Parse(GetType(CCardTypeInfo.ECardType), extraCardType)
                                        If (m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName IsNot Nothing AndAlso _
                                            m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName.Length > 0) Then
                                            extraCardType = m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName
                                        End If
                                    Catch
                                    End Try
                                End If
                            End If
                        End If
                        ' Example: a stored extra name whose plugin display name is X, with no
                        ' backup type, shows "X"; if parsing or the lookup fails, the raw stored
                        ' name is shown instead.
                        itm.SubItems.Add(extraCardType & strBackupCardType)
                    End If
                End If

                ' IC卡动作
                itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_AuthMethod_Type", "", ""))
                ' The card action row is added in both the multi-type and single-type branches; an
                ' unknown action string shows blank.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardOnly" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardOnly", "", ""))
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "CardWithPassword" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_CardWithPassword", "", ""))
                ElseIf m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth" Then
                    itm.SubItems.Add(Library.CResource.GetResource("Message_DeviceOption_CardAuth_Type_ICCardAuthPINCodeAuth", "", ""))
                Else
                    itm.SubItems.Add("")
                End If
                'SSFC情報
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsSsfc Then
                    ' SSFC rows are added only when IsSsfc is set, checked separately from the
                    ' card type rows above.
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_CompanyCode", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.CompanyCode)
                    ' Highest valid index into the discrimination code list. A Count of 3 gives 2,
                    ' and an empty list gives -1, so every slot in the loop below shows blank.
                    Dim ssfcIdCodeLength As Integer = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList.Count - 1

                    ' Always ten numbered ID code rows, labelled 1 to 10, whatever the list
                    ' length. Slots past the end of the list get an empty sub-item, and entries
                    ' beyond the tenth are not shown.
                    For i As Integer = 0 To 9
                        itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_CompanyIDCode", "", "") & (i + 1).ToString)
                        If i <= ssfcIdCodeLength Then
                            ' A null entry within the list range leaves its row with only the
                            ' label and no value sub-item; a null or empty code string shows
                            ' blank.
                            If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList(i) Is Nothing Then
                                Dim buf As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.DiscriminationCodeList(i).DiscriminationCode
                                If buf Is Nothing OrElse "".Equals(buf) Then
                                    itm.SubItems.Add("")
                                Else
                                    itm.SubItems.Add(buf)
                                End If
                            End If
                        Else
                            itm.SubItems.Add("")
                        End If
                    Next
                    ' The remaining SSFC values are shown as stored, one row each, in a fixed
                    ' order.
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_AreaNumber", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.AreaNo)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_BuildingNumber", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.BuildingrNo)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_FloorNumber", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.FloorNo)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_RoomNumber", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.RoomNo)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_SecurityLevel", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.SecurityLevel)

                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_WriteData_Enable", "", ""))
                    ' Write-data enablement is shown through the Enable and Disable resources
                    ' rather than as the raw Boolean.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.WriteData.IsEnable = True Then
                        itm.SubItems.Add(Library.CResource.GetResource("Enable", "", ""))
                    Else
                        itm.SubItems.Add(Library.CResource.GetResource("Disable", "", ""))
                    End If
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_Ssfc_WriteData_TimeOut", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.Ssfc.WriteData.TimeOut)

                End If

                ' When IsLegicPid is set, the ID stamp and PID length are shown as stored.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsLegicPid Then
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_LegicPID_STAMP", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.IdStamp)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_LegicPID_PID", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.LegicPid.PidLength)
                End If

                ' When IsMifarePid is set, the key number and block number are shown as stored,
                ' but the two key values are never displayed. Any non-empty key shows eight
                ' asterisks and a null or empty key shows blank, so the masked text does not
                ' reveal the key length either.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsMifarePid Then
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_MifarePID_EffectiveKey", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.KeyNo)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_MifarePID_MifareKey1", "", ""))
                    Dim buf As String = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey1
                    If buf IsNot Nothing AndAlso Not "".Equals(buf) Then
                        itm.SubItems.Add("********")
                    Else
                        itm.SubItems.Add("")
                    End If
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_MifarePID_MifareKey2", "", ""))
                    buf = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.MifareKey2
                    If buf IsNot Nothing AndAlso Not "".Equals(buf) Then
                        itm.SubItems.Add("********")
                    Else
                        itm.SubItems.Add("")
                    End If
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_MifarePID_BlockNumber", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.MifarePid.BlockNo)
                End If

                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsHidIClass Then
                    ' The ID length row appears only when the stored string parses as an integer
                    ' above zero. For example, "26" adds the row, while "0", an empty string or
                    ' non-numeric text adds none. The row shows the stored string, not the parsed
                    ' number.
                    Dim idLength As Integer = Nothing
                    If Integer.TryParse(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength, idLength) Then
                        If idLength > 0 Then
                            itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_AuthDeviceInfo_HidIClass_IdLength", "", ""))
                            itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting.HidIClass.IdLength)
                        End If
                    End If
                End If

                ' USB device identification for ExtraCardType
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType.Equals("ExtraCardType_117") Then
                    ' Case-sensitive Equals on the primary CardType, checked whichever branch
                    ' produced the card type row above; only this one extra card type name adds
                    ' the vendor and product ID rows.
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Text_VendorID", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.UsbDeviceIdentification.VendorId)
                    itm = lstICCardDeviceSetting.Items.Add(Library.CResource.GetResource("Message_DeviceOption_Text_ProductID", "", ""))
                    itm.SubItems.Add(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.UsbDeviceIdentification.ProductId)
                End If
        End Select
    End Sub

#End Region


#Region "Public Methods"

    ''' <summary>
    ''' 再表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Refrash()
        ' Clears the rows and columns of all three lists, runs initListView again and refills them.
        lstCommonSetting.Items.Clear()
        lstBioDeviceSetting.Items.Clear()
        lstICCardDeviceSetting.Items.Clear()
        ' Columns must be cleared too, because initListView appends columns on every call; without
        ' this, each refresh would add another item and value column pair.
        lstCommonSetting.Columns.Clear()
        lstBioDeviceSetting.Columns.Clear()
        lstICCardDeviceSetting.Columns.Clear()
        ' initListView also decides again which group is visible, so a changed IsBiometric or
        ' IsCardAuth flag takes effect on refresh.
        initListView()
        updateListView()
    End Sub
#End Region

    ''' <summary>
    ''' Turns one stored card type name into display text for the multi-type list. The fixed names
    ''' compare case-insensitively and map to their resources, and any other non-empty name goes
    ''' through the same plugin lookup as the single-type branch. An empty name falls through
    ''' unchanged and returns empty, which the caller skips. As a side effect, the shared
    ''' controller's SelectedPluginID is left set to whichever plugin the last lookup used.
    ''' </summary>
    Private Function GetDisplayCardType(ByVal sInputCardType As String) As String
        Dim outputDisplayCardType As String = String.Empty
        If sInputCardType.ToUpper = "Felica".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
        ElseIf sInputCardType.ToUpper = "Mifare".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
        ElseIf sInputCardType.ToUpper = "Hid".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
        ElseIf sInputCardType.ToUpper = "FcfGeneral".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult4", "", "")
        ElseIf sInputCardType.ToUpper = "FcfCampus".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult5", "", "")
        ElseIf sInputCardType.ToUpper = "Ssfc".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult6", "", "")
        ElseIf sInputCardType.ToUpper = "MifarePid".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult7", "", "")
        ElseIf sInputCardType.ToUpper = "LegicPid".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult8", "", "")
        ElseIf sInputCardType.ToUpper = "HidIClass".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult9", "", "")
        ElseIf sInputCardType.ToUpper = "FelicaPrivate".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult10", "", "")
        ElseIf sInputCardType.ToUpper = "TouchCardCac".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult11", "", "")
        ElseIf sInputCardType.ToUpper = "TouchCardPiv".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult12", "", "")
        ElseIf sInputCardType.ToUpper = "Multiple".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
        ElseIf sInputCardType.ToUpper = "Android".ToUpper Then
            outputDisplayCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult14", "", "")
        Else
            Dim extraCardType As String = sInputCardType
            If extraCardType IsNot Nothing AndAlso extraCardType.Length > 0 AndAlso m_AuthDeviceController IsNot Nothing Then
                ' Reset on every call, because a previous call for the USB card type may have left
                ' the keyboard emulation plugin selected.
                m_AuthDeviceController.SelectedPluginID = m_AppOption.PluginName
                If extraCardType.Equals(CCardTypeInfo.ECardType.USB_CARDTYPE.ToString) Then
                    m_AuthDeviceController.SelectedPluginID = "KeyBoardEmulation"
                End If
                ' Same special case as in updateListView: this plugin ID and card type name pair
                ' gets the multiple card type resource without asking the plugin.
                If "OMNIKEY 5427CK (AU-205H)".Equals(m_AuthDeviceController.SelectedPluginID) AndAlso extraCardType = "ExtraCardType_143" Then
                    extraCardType = Library.CResource.GetResource("GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult13", "", "")
                Else
                    Dim plugin As CAuthDevicePlugin = m_AuthDeviceController.GetSelectedPlugin()
                    Dim cardType As CCardTypeInfo.ECardType = Nothing
                    If plugin IsNot Nothing Then
                        Try
                            ' Parse failures and lookup errors are swallowed, so an unknown name,
                            ' or a card the plugin cannot describe, returns the raw stored name.
                            cardType = [Enum].Parse(GetType(CCardTypeInfo.ECardType), extraCardType)
                            If (m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName IsNot Nothing AndAlso _
                                m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName.Length > 0) Then
                                extraCardType = m_AuthDeviceController.GetSelectedPlugin().GetCardInfo(cardType).CardTypeInfo.DisplayCardName
                            End If
                        Catch
                        End Try
                    End If
                End If
            End If
            ' Returns whatever the lookup produced, either the resolved display name or the
            ' original input, so an unresolvable name still appears in the joined list rather than
            ' being dropped.
            outputDisplayCardType = extraCardType
        End If
        Return outputDisplayCardType
    End Function

End Class
End Namespace
