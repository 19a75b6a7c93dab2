' Builds a read-only confirmation table for an authentication-restore wizard step, listing the
' authentication settings about to be written back to a device, and decides whether the wizard's
' Next button is enabled. The host hands over an AuthRestoreSetting through the IWizardPanel
' interface. When the control loads, setListView reads either the VLAN copy or the main copy of
' the device data from that object and picks rows with the mode helpers DoUserSetting,
' DoTrackSetting and IsAuthSettingNone. Filling the table also writes to the shared object: it can
' clear the IP filter flag and force the public-user flags on. EnableNext is computed from the
' same object through chkVendorKM each time it is read.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.AuthRestore

    ''' <summary>
    ''' The interface members below are declared Private, so in Visual Basic the wizard host can
    ''' reach the captions, button states, event and setting object only through an IWizardPanel
    ''' reference, never through a variable of this class type.
    ''' </summary>
    Public Class AuthRestoreConfirmPanel
        Inherits System.Windows.Forms.UserControl
        Implements IWizardPanel

        ''' <summary>
        ''' No rows are built here because m_AuthRestoreSetting can only be assigned through the
        ''' property after construction finishes, so it is still Nothing at this point.
        ''' </summary>
        Public Sub New()

            ' この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()
            ' Styling must follow InitializeComponent because SetControlStyle works on this
            ' control's children and on ToolTip1, which the designer code creates.
            initControl()
            ' InitializeComponent() 呼び出しの後で初期化処理を追加します。

        End Sub

        ''' <summary>
        ''' Rows are built at Load rather than in the constructor, which gives the host time to
        ''' assign AuthRestoreSetting after creating the panel. setListView dereferences that object
        ''' without a null check, so the assignment has to happen before the control is first shown.
        ''' </summary>
        Private Sub AuthRestoreConfirmPanel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            setListView()
        End Sub

#Region "Property"
        ''' <summary>
        ''' This object is shared with the rest of the wizard. setListView both reads from and
        ''' writes to the data under it, and chkVendorKM reads it on every EnableNext query, so
        ''' whatever the list display changes is what later steps see.
        ''' </summary>
        Private m_AuthRestoreSetting As AuthRestoreSetting
        ''' <summary>
        ''' A plain pass-through to m_AuthRestoreSetting with no validation; assigning a new object
        ''' does not rebuild a list that has already been filled.
        ''' </summary>
        Private Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
            Get
                Return m_AuthRestoreSetting
            End Get
            Set(ByVal Value As AuthRestoreSetting)
                m_AuthRestoreSetting = Value
            End Set
        End Property
        Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
            Get
                Return ""
            End Get
        End Property

        Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
            Get
                ' The Next caption comes from the resource table, so on this confirmation step the
                ' button carries the start-restore wording instead of a generic next label.
                Return CResource.GetResource("btnProcessStart_AcsD", "", "") 'リストアを始める
            End Get
        End Property

        Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
            Get
                Return True
            End Get
        End Property

        Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' Next is disabled only for a device flagged as vendor KM whose main device data has a
        ''' track type other than "None" (see chkVendorKM). The value is recomputed on every read,
        ''' so it follows later changes to the setting object.
        ''' </summary>
        Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
            Get
                Return chkVendorKM()
            End Get
        End Property

        Private Sub initControl()
            ' Applies the shared form styling to this panel and registers its controls with
            ' ToolTip1; it runs once per instance from the constructor.
            CFormUtility.SetControlStyle(Me, ToolTip1)
        End Sub

#End Region

#Region "Event"
        Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
#End Region

#Region "Function"
        ''' <summary>
        ''' Appends the two columns (300 and 250 pixels wide), then one row per displayed setting: a
        ''' localized label in the first column and a formatted value in the second. Both branches
        ''' walk the same sequence of rows, the VLAN branch reading Device.DeviceDataVLAN and the
        ''' other reading Device.DeviceData. Nothing is cleared first, so a second call would add
        ''' duplicate columns and rows.
        ''' </summary>
        Private Sub setListView()
            lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 300, HorizontalAlignment.Left)
            lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 250, HorizontalAlignment.Left)
            Dim listItem As ListViewItem
            ' This flag picks which copy of the device data supplies the authentication values.
            ' Inside the VLAN branch, the IP filter support flag, the HDD option, the key mode and
            ' the local interface kit flag still come from Device.DeviceData, while the
            ' authentication settings come from DeviceDataVLAN.
            If m_AuthRestoreSetting.IsVLANAuthRestore Then
                ' The VLAN-branch rows read through this alias, and the IsIPFilterAllow and
                ' public-user assignments below are made on objects reached from it.
                Dim objDevice As DataObjectV719.Device.CDeviceData = m_AuthRestoreSetting.Device.DeviceDataVLAN
                listItem = New ListViewItem
                listItem.Text = CResource.GetResource("ListColumn_AuthModeSetting", "", "")
                ' The mode label uses the _ZusBK variant of the simple mode, which
                ' GetAuthModeDisplayExpression_ZusBK folds into the none, track, user-auth or
                ' user-auth-and-track wording. The row guards below use the plain
                ' SimpleAuthenticateMode instead.
                listItem.SubItems.Add(GetAuthModeDisplayExpression_ZusBK(objDevice.Authentication.AuthSetting))
                lstRestoreData.Items.Add(listItem)

                ' The user counter row appears only when IsUserAuthAndTrack holds. Its value text
                ' is built from the whole Authentication object, not only from AuthSetting.
                If Utility.CAuthSetting.IsUserAuthAndTrack(objDevice.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_UserCounter", "", "")
                    listItem.SubItems.Add(CWizardResource.GetUSerCounter(objDevice.Authentication))
                    lstRestoreData.Items.Add(listItem)
                End If

                ' Shown only for the two local-DB track variants of the _ZusBK mode. No other row
                ' in this method tests those variants directly.
                If (objDevice.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccount OrElse _
                    objDevice.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccountAndExtServerAuth) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_ExtensionCounter", "", "")
                    ' ExtServerAllocation is added as stored, without going through a
                    ' CWizardResource formatting helper like the other rows.
                    listItem.SubItems.Add(objDevice.Authentication.AuthSetting.AuthMode.ExtServerAllocation)
                    lstRestoreData.Items.Add(listItem)
                End If

                ' Rows guarded by IsAuthSettingNone appear for every mode except AuthModeNone,
                ' OtherAuth included. Rows guarded by DoUserSetting or DoTrackSetting cover
                ' narrower sets of modes.
                If Not IsAuthSettingNone(objDevice.Authentication.AuthSetting) Then
                    With objDevice.Authentication.AuthSetting.CommonMode
                        'カウンタ上限値設定到達時の動作
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_CounterLimitAction", "", "")
                        ' GetLimitAction turns the stored LimitAction into its display wording;
                        ' the With block makes the leading dot mean CommonMode here.
                        listItem.SubItems.Add(CWizardResource.GetLimitAction(.LimitAction))
                        lstRestoreData.Items.Add(listItem)
                    End With
                End If

                ' Inside this With block a leading dot means objDevice.Authentication. The nested
                ' With blocks shift it to AuthSetting.CommonMode or to AuthSetting for their span,
                ' which is why the same dotted names resolve differently a few rows apart.
                With objDevice.Authentication
                    'ユーザ認証/部門認証の連動
                    If Utility.CAuthSetting.IsUserAuthAndTrack(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_Connect", "", "")
                        ' The link row passes both whether user and track authentication are
                        ' linked and whether linking is possible, and GetWithUserAuthentication
                        ' combines the two into one value.
                        listItem.SubItems.Add(CWizardResource.GetWithUserAuthentication(.AuthSetting.TrackMode.IsWithUserAuthentication, _
                                                        .AuthSetting.TrackMode.CanWithUserAuthentication))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    If Not IsAuthSettingNone(.AuthSetting) Then
                        With .AuthSetting.CommonMode
                            '認証なしプリント
                            listItem = New ListViewItem()
                            listItem.Text = CResource.GetResource("ColumnName_NotSpecify", "", "")
                            ' GetEnableDisableBlackOnly formats NoAuthPrintOn, so this row can
                            ' show more than a plain on or off.
                            listItem.SubItems.Add(CWizardResource.GetEnableDisableBlackOnly(.NoAuthPrintOn))
                            lstRestoreData.Items.Add(listItem)
                            ' Building the list edits the data here. When CanIpfilterNow is False,
                            ' the allow flag is cleared and no IP filter row is added. When it is
                            ' True, the flag is still cleared if the main device data reports no
                            ' IP filter support, and the row is always shown.
                            If Not m_AuthRestoreSetting.CanIpfilterNow Then
                                .IPAddressRangeSettings.IsIPFilterAllow = False
                            Else
                                'IPアドレスフィルター設定
                                If Not m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting Then
                                    .IPAddressRangeSettings.IsIPFilterAllow = False
                                End If
                                listItem = New ListViewItem()
                                listItem.Text = CResource.GetResource("ColumnName_AllowIPFilterSetting", "", "")
                                ' The value shown is read from the IPFilterAllow property and
                                ' formatted through GetHoldPrinter.
                                listItem.SubItems.Add(CWizardResource.GetHoldPrinter(.IPAddressRangeSettings.IPFilterAllow))
                                lstRestoreData.Items.Add(listItem)
                            End If
                        End With
                    End If

                    'ユーザリスト表示設定
                    If DoUserSetting(.AuthSetting) Then
                        With .AuthSetting
                            listItem = New ListViewItem()
                            listItem.Text = CResource.GetResource("ColumnName_UserList", "", "")
                            ' Only user-auth modes get this row. Because of the enclosing With,
                            ' .AuthMode here is AuthSetting.AuthMode.
                            listItem.SubItems.Add(CWizardResource.GetEnableDisable(.AuthMode.IsListOn))
                            lstRestoreData.Items.Add(listItem)
                        End With
                    End If

                    If Not IsAuthSettingNone(.AuthSetting) Then
                        ' ログアウト確認画面表示設定
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_LogOut", "", "")
                        ' Shown for every mode except AuthModeNone; GetLogoutDisplaySetting
                        ' formats the CommonMode flag.
                        listItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(.AuthSetting.CommonMode.IsLogoutDisplaySetting))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    'パブリックユーザ指定
                    If DoUserSetting(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_PublicUser", "", "")

                        ' For vendor KM devices, both public-user flags are forced to True in the
                        ' data before the row is built, and GetPermission gets True as its third
                        ' argument. Other devices show the stored flags unchanged with False as
                        ' the third argument. Because this step runs before the box-limit row,
                        ' that row then also sees IsPublicUser as True.
                        If m_AuthRestoreSetting.IsDeviceVendorKM Then
                            .AuthSetting.AuthMode.IsPublicUser = True
                            .AuthSetting.AuthMode.IsPublicUserDefaultLogin = True

                            listItem.SubItems.Add(CWizardResource.GetPermission(.AuthSetting.AuthMode.IsPublicUser, .AuthSetting.AuthMode.IsPublicUserDefaultLogin, True))

                        Else
                            listItem.SubItems.Add(CWizardResource.GetPermission(.AuthSetting.AuthMode.IsPublicUser, .AuthSetting.AuthMode.IsPublicUserDefaultLogin, False))

                        End If
                        lstRestoreData.Items.Add(listItem)
                    End If

                    'パブリックユーザのボックス作成上限
                    If Not IsAuthSettingNone(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_PublicBoxLimit", "", "")
                        ' When public users are off, IsLimitOn is passed as False whatever is
                        ' stored, while the stored Limit is still passed. Example: IsPublicUser
                        ' False, IsLimitOn True and Limit 5 leads to GetPublicBoxLimit(False, 5).
                        If .AuthSetting.AuthMode.IsPublicUser Then
                            listItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn, .AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                        Else
                            listItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(False, .AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                        End If
                        lstRestoreData.Items.Add(listItem)
                        ' The color management row is added only when Device.IsMonoMachine is
                        ' False, and only inside the not-None guard.
                        If Not m_AuthRestoreSetting.Device.IsMonoMachine Then
                            'カラー機の場合

                            listItem = New ListViewItem()
                            listItem.Text = CResource.GetResource("ColumnName_UandTColorManage", "", "")
                            listItem.SubItems.Add(CWizardResource.GetColorManage(.AuthSetting.UserAndTrack.ColorManage))
                            lstRestoreData.Items.Add(listItem)
                        End If

                    End If

                    ' User-auth modes (UserAuth and UserAuthAndTrack) get the auth type row, an
                    ' optional AD ticket row and the user count row, in that order.
                    If DoUserSetting(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_UserMethod", "", "")
                        listItem.SubItems.Add(CWizardResource.GetAuthType(.AuthSetting.AuthMode.AuthType))
                        lstRestoreData.Items.Add(listItem)

                        ' AuthType is compared as a string, so only the exact values "Server" and
                        ' "DeviceAndServer" add the ticket row.
                        If (.AuthSetting.AuthMode.AuthType = "Server" OrElse .AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                            listItem = New ListViewItem()
                            listItem.Text = CResource.GetResource("ColumnName_ADTicket", "", "")
                            ' ReusableTimeV2 is put into the localized "Minutes" format string
                            ' with String.Format, and GetADTicketTime receives both the auth type
                            ' and that text.
                            listItem.SubItems.Add(CWizardResource.GetADTicketTime(.AuthSetting.AuthMode.AuthType, _
                                                String.Format(CResource.GetResource("Minutes", "", ""), .AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2)))
                            lstRestoreData.Items.Add(listItem)
                        End If
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("GUI.Main.AuthRestore.UserCount", "", "")
                        ' The value is the number of entries in UserCollection followed by a unit
                        ' suffix from resources. For example, 101 users give "101" joined to that
                        ' suffix.
                        listItem.SubItems.Add(.UserCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", ""))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    '６．個人情報ホーム先登録を有効にする
                    If Not IsAuthSettingNone(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_EnableHomeAddress", "", "")
                        ' This row reuses GetLogoutDisplaySetting to format IsEnableHomeAddress,
                        ' so it uses the same wording as the logout row.
                        listItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(.AuthSetting.AuthMode.IsEnableHomeAddress))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    '７．宛先操作制限
                    If Not IsAuthSettingNone(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_SendAddressLimit", "", "")
                        ' Shown for every mode except AuthModeNone; GetSendAddressLimit formats
                        ' IsSendAddressLimit.
                        listItem.SubItems.Add(CWizardResource.GetSendAddressLimit(.AuthSetting.AuthMode.IsSendAddressLimit))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    ' Track modes (TrackAccount, TrackPasswordOnly and UserAuthAndTrack) add the
                    ' track count row, built like the user count row but from
                    ' TrackCollection.Count with the same suffix resource.
                    If DoTrackSetting(.AuthSetting) Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("GUI.Main.AuthRestore.TrackCount", "", "")
                        listItem.SubItems.Add(.TrackCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", ""))
                        lstRestoreData.Items.Add(listItem)
                    End If
                End With

                Dim cDeviceDetailInfoEX = m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
                ' LoadingOption always comes from Device.DeviceData here, even though this is the
                ' VLAN branch.
                Dim cLoadingOption As DataObjectV719.Device.AdminSetting.DetailInfo.CLoadingOption = m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

                listItem = New ListViewItem()
                listItem.Text = CResource.GetResource("Message_DeviceOption_HDD", "", "") 'HDD
                ' The HDD row has no mode guard, so it appears for every mode, AuthModeNone
                ' included.
                listItem.SubItems.Add(CWizardResource.IsInstaled(cLoadingOption.Hdd.Installed))
                lstRestoreData.Items.Add(listItem)

                ' This guard and the NFC, permission and Bluetooth guards below test
                ' DeviceDataVLAN's auth setting, the same object that objDevice refers to.
                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) Then
                    ' ユーザ認証の場合、認証方式と認証デバイス、プリントジョブ保管を追加
                    '認証方式復元オプション
                    If m_AuthRestoreSetting.CanRestoreAuthDevice Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("Message_DeviceOption_DeviceAuthMethod", "", "")
                        ' The method and the job-store mode are read from
                        ' DeviceAdminSetting.PermanentSetting of the VLAN data, not from the
                        ' Authentication object.
                        listItem.SubItems.Add(CWizardResource.GetAuthMethod(m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    '印刷ジョブ保管 
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("Message_DeviceOption_HoldPrinter", "", "")
                    listItem.SubItems.Add(CWizardResource.GetHoldPrinter(m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode))
                    lstRestoreData.Items.Add(listItem)
                End If

                'NFC
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_NfcAuthentication", "", "")
                    ' GetUseDoNotUse formats IsNfcAuthentication for every mode except
                    ' AuthModeNone.
                    listItem.SubItems.Add(CWizardResource.GetUseDoNotUse(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsNfcAuthentication))
                    lstRestoreData.Items.Add(listItem)
                End If

                'アクセス権限
                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
                   "None".Equals(m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode) Then
                    ' Reached only for a user-auth mode whose main device data KeyMode equals
                    ' "None" exactly; String.Equals compares ordinally, so a different letter case
                    ' does not match.
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_AuthorityPermission", "", "")
                    listItem.SubItems.Add(CWizardResource.GetPermissionDisapproval(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsAuthorityPermission))
                    lstRestoreData.Items.Add(listItem)
                End If

                'Bluetooth認証
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
                    m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsLocalInterfaceKit Then
                    ' The Bluetooth LE row needs a mode other than None and the
                    ' IsLocalInterfaceKit support flag, which is read from Device.DeviceData.
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_BluetoothLeAuthentication", "", "")
                    listItem.SubItems.Add(CWizardResource.GetUseDoNotUse(m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication))
                    lstRestoreData.Items.Add(listItem)
                End If
            Else
                ' The non-VLAN branch builds the same row sequence as above, reading every value
                ' from Device.DeviceData. Its edits to IsIPFilterAllow and the public-user flags
                ' therefore land in that main copy.
                listItem = New ListViewItem
                listItem.Text = CResource.GetResource("ListColumn_AuthModeSetting", "", "")
                ' The mode label goes through the same _ZusBK mapping as in the VLAN branch.
                listItem.SubItems.Add(GetAuthModeDisplayExpression_ZusBK(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting))
                lstRestoreData.Items.Add(listItem)

                If Utility.CAuthSetting.IsUserAuthAndTrack(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_UserCounter", "", "")
                    ' GetUSerCounter receives the main Authentication object, matching the
                    ' IsUserAuthAndTrack check just above.
                    listItem.SubItems.Add(CWizardResource.GetUSerCounter(m_AuthRestoreSetting.Device.DeviceData.Authentication))
                    lstRestoreData.Items.Add(listItem)
                End If

                If (m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccount OrElse _
                    m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccountAndExtServerAuth) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_ExtensionCounter", "", "")
                    ' ExtServerAllocation is added unformatted, as in the VLAN branch.
                    listItem.SubItems.Add(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation)
                    lstRestoreData.Items.Add(listItem)
                End If

                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    'カウンタ上限値設定到達時の動作
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_CounterLimitAction", "", "")
                    ' Shown for every mode except AuthModeNone, using the main copy's
                    ' CommonMode.LimitAction.
                    listItem.SubItems.Add(CWizardResource.GetLimitAction(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction))
                    lstRestoreData.Items.Add(listItem)
                End If

                'ユーザ認証/部門認証の連動
                If Utility.CAuthSetting.IsUserAuthAndTrack(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_Connect", "", "")
                    ' Both link flags come from the main copy's TrackMode.
                    listItem.SubItems.Add(CWizardResource.GetWithUserAuthentication(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication, _
                                                    m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.CanWithUserAuthentication))
                    lstRestoreData.Items.Add(listItem)
                End If

                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    '認証なしプリント
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_NotSpecify", "", "")
                    listItem.SubItems.Add(CWizardResource.GetEnableDisableBlackOnly(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn))
                    lstRestoreData.Items.Add(listItem)
                    ' The same rule as in the VLAN branch applies. CanIpfilterNow False clears the
                    ' flag and skips the row. Otherwise the flag is cleared only when the device
                    ' lacks IP filter support, and the row is shown either way.
                    If Not m_AuthRestoreSetting.CanIpfilterNow Then
                        m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = False
                    Else
                        'IPアドレスフィルター設定
                        If Not m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting Then
                            m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = False
                        End If
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_AllowIPFilterSetting", "", "")
                        ' As in the VLAN branch, the shown value reads IPFilterAllow through
                        ' GetHoldPrinter.
                        listItem.SubItems.Add(CWizardResource.GetHoldPrinter(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPFilterAllow))
                        lstRestoreData.Items.Add(listItem)
                    End If
                End If

                'ユーザリスト表示設定
                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_UserList", "", "")
                    ' Only UserAuth and UserAuthAndTrack reach this row.
                    listItem.SubItems.Add(CWizardResource.GetEnableDisable(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsListOn))
                    lstRestoreData.Items.Add(listItem)
                End If

                ' ログアウト確認画面表示設定
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_LogOut", "", "")
                    listItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IsLogoutDisplaySetting))
                    lstRestoreData.Items.Add(listItem)
                End If

                'パブリックユーザ指定
                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_PublicUser", "", "")

                    ' This is the same vendor KM override as above, applied to the main device
                    ' data, so later readers of this object see both public-user flags set to
                    ' True.
                    If m_AuthRestoreSetting.IsDeviceVendorKM Then
                        m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True
                        m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin = True

                        listItem.SubItems.Add(CWizardResource.GetPermission(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser, _
                                m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, True))
                    Else
                        listItem.SubItems.Add(CWizardResource.GetPermission(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser, _
                                m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, False))
                    End If
                    lstRestoreData.Items.Add(listItem)
                End If

                'パブリックユーザのボックス作成上限
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_PublicBoxLimit", "", "")
                    ' Order matters here as in the VLAN branch. For a KM device in a user-auth
                    ' mode, IsPublicUser was just set to True, so the stored IsLimitOn is passed
                    ' through.
                    If m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser Then
                        listItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn, _
                                                    m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                    Else
                        listItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(False, _
                                                    m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                    End If

                    lstRestoreData.Items.Add(listItem)

                    ' Color devices only, inside the not-None guard.
                    If Not m_AuthRestoreSetting.Device.IsMonoMachine Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_UandTColorManage", "", "")
                        listItem.SubItems.Add(CWizardResource.GetColorManage(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.UserAndTrack.ColorManage))
                        lstRestoreData.Items.Add(listItem)
                    End If
                End If

                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_UserMethod", "", "")
                    ' GetAuthType formats the stored AuthType string; the exact-match test below
                    ' uses that same raw value.
                    listItem.SubItems.Add(CWizardResource.GetAuthType(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType))
                    lstRestoreData.Items.Add(listItem)

                    ' Only the exact strings "Server" and "DeviceAndServer" add the AD ticket row.
                    If (m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" OrElse _
                        m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer") Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("ColumnName_ADTicket", "", "")
                        listItem.SubItems.Add(CWizardResource.GetADTicketTime(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType, _
                                                String.Format(CResource.GetResource("Minutes", "", ""), m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2)))
                        lstRestoreData.Items.Add(listItem)
                    End If
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("GUI.Main.AuthRestore.UserCount", "", "")
                    ' The user count is the UserCollection size joined to the resource suffix, for
                    ' example "6" plus that suffix for six users.
                    listItem.SubItems.Add(m_AuthRestoreSetting.Device.DeviceData.Authentication.UserCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", ""))
                    lstRestoreData.Items.Add(listItem)
                End If

                '６．個人情報ホーム先登録を有効にする
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_EnableHomeAddress", "", "")
                    ' Reuses the logout formatter for the home address flag, as in the VLAN
                    ' branch.
                    listItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsEnableHomeAddress))
                    lstRestoreData.Items.Add(listItem)
                End If

                '７．宛先操作制限
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_SendAddressLimit", "", "")
                    listItem.SubItems.Add(CWizardResource.GetSendAddressLimit(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsSendAddressLimit))
                    lstRestoreData.Items.Add(listItem)
                End If

                ' Both track-only modes and UserAuthAndTrack show this count.
                If DoTrackSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("GUI.Main.AuthRestore.TrackCount", "", "")
                    listItem.SubItems.Add(m_AuthRestoreSetting.Device.DeviceData.Authentication.TrackCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", ""))
                    lstRestoreData.Items.Add(listItem)
                End If

                Dim cDeviceDetailInfoEX = m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction

                ' LoadingOption and the HDD row below read the same source as in the VLAN branch.
                Dim cLoadingOption As DataObjectV719.Device.AdminSetting.DetailInfo.CLoadingOption = m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

                listItem = New ListViewItem()
                listItem.Text = CResource.GetResource("Message_DeviceOption_HDD", "", "") 'HDD
                ' Added for every mode, with no authentication guard.
                listItem.SubItems.Add(CWizardResource.IsInstaled(cLoadingOption.Hdd.Installed))
                lstRestoreData.Items.Add(listItem)

                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    ' ユーザ認証の場合、認証方式と認証デバイス、プリントジョブ保管を追加
                    '認証方式復元オプション
                    If m_AuthRestoreSetting.CanRestoreAuthDevice Then
                        listItem = New ListViewItem()
                        listItem.Text = CResource.GetResource("Message_DeviceOption_DeviceAuthMethod", "", "")
                        listItem.SubItems.Add(CWizardResource.GetAuthMethod(m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod))
                        lstRestoreData.Items.Add(listItem)
                    End If

                    '印刷ジョブ保管 
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("Message_DeviceOption_HoldPrinter", "", "")
                    ' The hold-print row appears for every user-auth mode, whether or not
                    ' CanRestoreAuthDevice is set.
                    listItem.SubItems.Add(CWizardResource.GetHoldPrinter(m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode))
                    lstRestoreData.Items.Add(listItem)
                End If

                'NFC
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_NfcAuthentication", "", "")
                    ' Shown for every mode except AuthModeNone.
                    listItem.SubItems.Add(CWizardResource.GetUseDoNotUse(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsNfcAuthentication))
                    lstRestoreData.Items.Add(listItem)
                End If

                'アクセス権限
                If DoUserSetting(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) AndAlso _
                   "None".Equals(m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode) Then
                    ' Requires a user-auth mode and a KeyMode of exactly "None" in the main device
                    ' data.
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_AuthorityPermission", "", "")
                    listItem.SubItems.Add(CWizardResource.GetPermissionDisapproval(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthorityPermission))
                    lstRestoreData.Items.Add(listItem)
                End If

                'Bluetooth認証
                If Not IsAuthSettingNone(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) AndAlso _
                    m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsLocalInterfaceKit Then
                    ' Requires a mode other than None and the IsLocalInterfaceKit support flag.
                    listItem = New ListViewItem()
                    listItem.Text = CResource.GetResource("ColumnName_BluetoothLeAuthentication", "", "")
                    listItem.SubItems.Add(CWizardResource.GetUseDoNotUse(m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication))
                    lstRestoreData.Items.Add(listItem)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Fills the same two columns with fixed Japanese labels and literal sample values and
        ''' never reads m_AuthRestoreSetting. For instance, the user counter row shows the literal
        ''' "800/200" and the user count row shows "101件".
        ''' </summary>
        Private Sub dummyDataToListView()
            ' These header texts are literals, unlike setListView, which takes both headers from
            ' resources.
            lstRestoreData.Columns.Add("項目", 300, HorizontalAlignment.Left)
            lstRestoreData.Columns.Add("値", 250, HorizontalAlignment.Left)
            Dim listItem As ListViewItem
            listItem = New ListViewItem()
            listItem.Text = "認証モード"
            listItem.SubItems.Add("ユーザ認証と部門管理")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ユーザカウンタ割当数"
            listItem.SubItems.Add("800/200")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "カウンタ上限値設定到達時の動作"
            listItem.SubItems.Add("ジョブ飛越し")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ユーザ認証/部門認証の連動"
            listItem.SubItems.Add("連動しない")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "認証指定なしプリント"
            listItem.SubItems.Add("不可")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ユーザリスト表示設定"
            listItem.SubItems.Add("不可")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ログアウト確認画面表示設定"
            listItem.SubItems.Add("しない")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "パブリックユーザ指定"
            listItem.SubItems.Add("不可")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ユーザ認証"
            listItem.SubItems.Add("本体装置認証")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ユーザ登録数"
            listItem.SubItems.Add("101件")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "部門登録数"
            listItem.SubItems.Add("6件")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "HDD"
            listItem.SubItems.Add("有り")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ファクス機能"
            listItem.SubItems.Add("有り")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "ファクス機能(第2回線)"
            listItem.SubItems.Add("無し")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "IPアドレスファクス"
            listItem.SubItems.Add("有り")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "SIPファクス"
            listItem.SubItems.Add("無し")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "インターネットファクス"
            listItem.SubItems.Add("有り")
            lstRestoreData.Items.Add(listItem)

            listItem = New ListViewItem()
            listItem.Text = "認証装置設定"
            listItem.SubItems.Add("無し")
            lstRestoreData.Items.Add(listItem)
        End Sub

        ''' <summary>
        ''' Returns True only for UserAuth and UserAuthAndTrack of SimpleAuthenticateMode.
        ''' AuthModeNone, both track-only modes, OtherAuth and any unlisted value give False. It
        ''' reads the plain mode, not the _ZusBK variant used for the mode label.
        ''' </summary>
        Public Function DoUserSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.AuthModeNone
                    Return False
                Case CAuthSetting.EAuthModeSimple.TrackAccount
                    Return False
                Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return False
                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return True
                Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return True

                Case CAuthSetting.EAuthModeSimple.OtherAuth
                    Return False
                Case Else
                    Return False
            End Select
        End Function
        ''' <summary>
        ''' Returns True for TrackAccount, TrackPasswordOnly and UserAuthAndTrack. UserAuthAndTrack
        ''' is the one mode for which both this and DoUserSetting return True, so that mode shows
        ''' both the user count and the track count rows.
        ''' </summary>
        Public Function DoTrackSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
            Select Case objAuthSetting.SimpleAuthenticateMode
                Case CAuthSetting.EAuthModeSimple.AuthModeNone
                    Return False
                Case CAuthSetting.EAuthModeSimple.TrackAccount
                    Return True
                Case CAuthSetting.EAuthModeSimple.TrackPasswordOnly
                    Return True
                Case CAuthSetting.EAuthModeSimple.UserAuth
                    Return False
                Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                    Return True

                Case CAuthSetting.EAuthModeSimple.OtherAuth
                    Return False
                Case Else
                    Return False
            End Select
        End Function
        ''' <summary>
        ''' Compares the enum member names as strings rather than the values. OtherAuth therefore
        ''' counts as not None and receives all the not-None rows, even though DoUserSetting and
        ''' DoTrackSetting both return False for it.
        ''' </summary>
        Private Function IsAuthSettingNone(ByVal objAuthSetting As CAuthSetting) As Boolean
            If objAuthSetting.SimpleAuthenticateMode.ToString().Equals(CAuthSetting.EAuthModeSimple.AuthModeNone.ToString()) Then
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' Maps a card type string to a display label from resources: "Felica", "Mifare" and "Hid"
        ''' each select their own label key. Any other value leaves sRet as String.Empty.
        ''' </summary>
        Private Function GetResourceCardTypeName(ByVal sCardType As String) As String
            Dim sRet As String = String.Empty
            Select Case sCardType
                Case "Felica"
                    sRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
                Case "Mifare"
                    sRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
                Case "Hid"
                    sRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
            End Select
            Return sRet
        End Function

        ''' <summary>
        ''' Returns False only when the device is flagged IsDeviceVendorKM and the track type in
        ''' Device.DeviceData is anything other than exactly "None". Every non-KM device gives True.
        ''' Example: a KM device with TrackType "None" gives True, while "Account" gives False. It
        ''' reads DeviceData even when IsVLANAuthRestore is set.
        ''' </summary>
        Private Function chkVendorKM() As Boolean
            If m_AuthRestoreSetting.IsDeviceVendorKM AndAlso Not m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.TrackType.Equals("None") Then
                Return False
            End If
            Return True
        End Function

#End Region

        ''' <summary>
        ''' Maps the extended _ZusBK mode onto four display labels. The LDAP and local-DB track
        ''' variants share the user-auth label, and the external-server variants share the
        ''' user-auth-and-track label. OtherAuth and unlisted values return an empty string as the
        ''' row value.
        ''' </summary>
        Private Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As CAuthSetting) As String
            Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
                Case CAuthSetting.EAuthModeSimple_ZusBK.AuthModeNone
                    Return CResource.GetResource("AuthModeSimple_None", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                    Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                    Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth, CAuthSetting.EAuthModeSimple_ZusBK.TrackLDAPAccount, _
                     CAuthSetting.EAuthModeSimple_ZusBK.UserAuthLDAPAccount, CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccount
                    Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack, CAuthSetting.EAuthModeSimple_ZusBK.TrackNameAndExternalServerAuth, _
                    CAuthSetting.EAuthModeSimple_ZusBK.UserNameAndExternalServerAuth, CAuthSetting.EAuthModeSimple_ZusBK.TrackLocalDBAccountAndExtServerAuth
                    Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
                Case CAuthSetting.EAuthModeSimple_ZusBK.OtherAuth
                    Return ""
                Case Else
                    Return ""
            End Select
        End Function

    End Class
End Namespace
