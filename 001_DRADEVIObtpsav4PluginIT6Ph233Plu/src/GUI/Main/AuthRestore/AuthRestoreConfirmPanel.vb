' Shows a read-only, two-column summary of the authentication settings that are about to be
' restored, as one of the panels in a wizard. The wizard sees the panel through IWizardPanel,
' which is also how the AuthRestoreSetting in m_AuthRestoreSetting gets assigned. That assignment
' has to happen before the control's Load event, because the Load handler calls setListView, which
' reads the setting at once. setListView picks one of two mirrored branches: one reads
' Device.DeviceDataVLAN when IsVLANAuthRestore is set, the other reads Device.DeviceData. Each
' branch adds rows only where the helpers DoUserSetting, DoTrackSetting and IsAuthSettingNone say
' the current authentication mode makes them relevant. While building rows, both branches also set
' IsIPFilterAllow and, for vendor-KM devices, the public-user flags. The wizard's next button
' follows EnableNext, which is decided by chkVendorKM from the same setting object.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Delegates
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.DetailInfo
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting


Namespace GUI.Main.AuthRestore
''' <summary>
'''  確認パネル
''' </summary>
''' <remarks></remarks>
Public Class AuthRestoreConfirmPanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel

    ''' <summary>
    ''' Backing field for the IWizardPanel AuthRestoreSetting property. It stays Nothing until that
    ''' property is set, and setListView, the public-user and IP filter writes, and chkVendorKM all
    ''' read through it without a null check.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting

    ''' <summary>
    ''' InitializeComponent must run first so that the designer-created controls, including
    ''' ToolTip1, exist before initControl applies the default style to them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Only styling happens here. The list rows are not built in the constructor because the
        ' restore setting has not been supplied yet at this point.
        Me.initControl()

    End Sub

#Region " Initialize"

#End Region

#Region "IWizardPanel プロパティ"

    ''' <summary>
    ''' Declared so the class meets the IWizardPanel contract. The handler signature comes from the
    ''' interface's OnNextEventEventHandler delegate type.
    ''' </summary>
    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent

    Private Event OnButtonEnableChanged()


    ''' <summary>認証復元情報</summary>
    Private Property AuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            ' The property is Private, but its Implements clause still makes it reachable through
            ' an IWizardPanel reference, which is how a caller outside this class can read or
            ' replace the setting.
            Return m_AuthRestoreSetting
        End Get
        Set(ByVal Value As AuthRestoreSetting)
            ' Replaces the reference the whole panel works from. setListView only reads the field
            ' when Load fires, so a value assigned after Load is not reflected in the list.
            m_AuthRestoreSetting = Value
        End Set
    End Property

    Private Property SuperRestoreSetting As SuperRestore.CSuperRestoreSetting

    Private Property WizardSetting As ChangeAuthMode.CWizardSetting

    ''' <summary>「次へ」ボタンのCaption</summary>
    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            '次へ
            Return CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            '中止
            Return ""
        End Get
    End Property

    ''' <summary>「戻る」ボタンの使用可否</summary>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' The back button is offered unconditionally on this panel.
            Return True
        End Get
    End Property

    ''' <summary>「取消」ボタンの使用可否</summary>
    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            ' Cancelling is likewise always allowed here, independent of the restore data.
            Return True
        End Get
    End Property

    ''' <summary>「次へ」ボタンの使用可否</summary>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            ' Next is enabled exactly when chkVendorKM returns True. For a vendor-KM device whose
            ' DeviceData tracking type is anything other than "None" this is False; every other
            ' device gives True.
            Return Me.chkVendorKM()
        End Get
    End Property

    Private Function DoNext(ByVal strMessageBoxTitle As String) As Boolean
        ' Returns True whatever title is passed in. The strMessageBoxTitle argument is not
        ' consulted.
        Return True
    End Function


#End Region

#Region "Contols"

    ''' <summary>コントロール状態初期化</summary>
    Private Sub initControl()

        ' デフォルトスタイル設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

    End Sub
#End Region

    ''' <summary>
    ''' The list is filled when the control first loads rather than in the constructor, which leaves
    ''' room for m_AuthRestoreSetting to be assigned between construction and display.
    ''' </summary>
    Private Sub AuthRestoreConfirmPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        setListView()
    End Sub

    ''' <summary>
    ''' Builds the confirmation list. Each row is a ListViewItem whose Text is a resource label for
    ''' the first column, with a single sub item holding the formatted value for the second column.
    ''' The VLAN branch and the DeviceData branch add rows in the same order under the same gates:
    ''' mode and counters, the print and IP filter rows, user list, logout and public user, user
    ''' method and counts, home address and send limit, track count, device options, RFID, authority
    ''' permission and Bluetooth LE. A change to one branch therefore usually needs the matching
    ''' change in the other.
    ''' </summary>
    Private Sub setListView()

        ' The item column is 300 pixels wide and the value column 250, both left-aligned. The row
        ' loops below assume exactly these two columns, since each row gets one label and one sub
        ' item.
        Me.lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), 300, HorizontalAlignment.Left)
        ' Both header captions come from resources, so the column titles follow the resource
        ' language rather than literal text.
        Me.lstRestoreData.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), 250, HorizontalAlignment.Left)

        ' One variable is reused, but each row is assigned a new ListViewItem before it is added.
        ' WinForms refuses to add the same ListViewItem instance to a list twice, so reusing an
        ' item would fail.
        Dim objLvItem As ListViewItem

        '認証復元の場合（本体復元の場合はNewAuthRestoreData.DeviceDataVLANのみを使用）
        If Me.m_AuthRestoreSetting.IsVLANAuthRestore Then
            'データ
            Dim objDeviceData As DRADEVIO.bt.psa.v4.DataObjectV751.Device.CDeviceData = Me.m_AuthRestoreSetting.Device.DeviceDataVLAN
            '認証モード設定
            objLvItem = New ListViewItem
            ' The first row, in both branches, is always the authentication mode.
            ' GetAuthModeDisplayExpression_ZusBK maps the _ZusBK mode to a resource label; for
            ' example, TrackPasswordUserAuth produces the AuthModeSimple_UserAuthAndTrack text.
            objLvItem.Text = CResource.GetResource("ListColumn_AuthModeSetting", "", "")
            ' The mode is read through the objDeviceData alias, which points at
            ' Device.DeviceDataVLAN for this branch.
            objLvItem.SubItems.Add(GetAuthModeDisplayExpression_ZusBK(objDeviceData.Authentication.AuthSetting))
            Me.lstRestoreData.Items.Add(objLvItem)
            ' IsUserAuthAndTrack is called on the fully qualified plugin Utility.CAuthSetting, not
            ' on the CAuthSetting type that the parameters in this file use. The same check gates
            ' the linkage row further down.
            If Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CAuthSetting.IsUserAuthAndTrack(objDeviceData.Authentication.AuthSetting) Then
                ' ユーザカウンタ
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_UserCounter", "", "")
                ' The whole Authentication object is handed over, so
                ' CWizardResource.GetUSerCounter decides which counts make up the displayed text.
                objLvItem.SubItems.Add(CWizardResource.GetUSerCounter(objDeviceData.Authentication))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If
            '拡張カウンタ
            If objDeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackAccountUserAuth _
            OrElse objDeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordUserAuth Then
                ' 拡張カウンタ
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_ExtensionCounter", "", "")
                ' The extension counter row appears only for the TrackAccountUserAuth and
                ' TrackPasswordUserAuth _ZusBK modes. ExtServerAllocation is added as the sub item
                ' text without any resource formatting.
                objLvItem.SubItems.Add(objDeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation)
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' objCOpAuth is assigned further down to the same Authentication object as
            ' objDeviceData.Authentication. Every row after that reads the VLAN authentication
            ' data through this alias.
            Dim objCOpAuth As DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication
            ' IsAuthSettingNone(...) = False holds for every simple mode except None. Rows gated
            ' this way therefore also appear for ExternalAuth, AccessManageAdaptor and
            ' SoftwareAuth, unlike the rows gated by DoUserSetting.
            If IsAuthSettingNone(objDeviceData.Authentication.AuthSetting) = False Then
                'カウンタ上限到達時の動作を強制
                Dim comMode As Parameter.CCommonMode = objDeviceData.Authentication.AuthSetting.CommonMode
                objLvItem = New ListViewItem
                ' This row shows the action taken when the counter limit is reached, taken from
                ' CommonMode.LimitAction.
                objLvItem.Text = CResource.GetResource("ColumnName_CounterLimitAction", "", "")
                ' comMode is declared inside this If block. The print section below declares its
                ' own comMode from objCOpAuth rather than sharing this one.
                objLvItem.SubItems.Add(CWizardResource.GetLimitAction(comMode.LimitAction))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If
            ' The alias is assigned unconditionally, so it is available even when the preceding
            ' block was skipped for mode None.
            objCOpAuth = objDeviceData.Authentication
            '追跡時の設定
            If Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CAuthSetting.IsUserAuthAndTrack(objCOpAuth.AuthSetting) = True Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_Connect", "", "") '・・・表示文字列を定数化
                ' Both IsWithUserAuthentication and CanWithUserAuthentication are passed in. How
                ' the two flags combine into one display string is left to
                ' GetWithUserAuthentication.
                objLvItem.SubItems.Add(CWizardResource.GetWithUserAuthentication(objCOpAuth.AuthSetting.TrackMode.IsWithUserAuthentication _
                                                           , objCOpAuth.AuthSetting.TrackMode.CanWithUserAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            '指定無しプリントを無条件で設定へ反映する
            ' アイテムを作成
            ' 認証なしプリント
            If IsAuthSettingNone(objCOpAuth.AuthSetting) = False Then
                Dim comMode As Parameter.CCommonMode = objCOpAuth.AuthSetting.CommonMode
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_NotSpecify", "", "")
                ' The print-without-authentication row reads NoAuthPrintOn through
                ' GetEnableDisableBlackOnly, and only applies when authentication is not None.
                objLvItem.SubItems.Add(CWizardResource.GetEnableDisableBlackOnly(comMode.NoAuthPrintOn))
                Me.lstRestoreData.Items.Add(objLvItem)

                'IPフィルタ非対応装置には上書き設定をvenderKMへの対応としてさせるためImportItemsOverWrideにも反映する
                If m_AuthRestoreSetting.CanIpfilterNow = False Then
                    ' 非対応の場合には許可側に設定する・・「指定なし」プリントを禁止にする
                    comMode.IPAddressRangeSettings.IsIPFilterAllow = False
                Else
                    ' Reached only when CanIpfilterNow is True. If it is False, the branch above
                    ' has already set IsIPFilterAllow to False and no IP filter row is shown.
                    ' Here, IP filter support is read from Device.DeviceData even though this
                    ' branch otherwise reads the VLAN data.
                    If m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = False Then ' IPフィルタ非対応機種ではチェックなしとするIsIPFilterAllow=False
                        comMode.IPAddressRangeSettings.IsIPFilterAllow = False
                    End If
                    ' 指定無しプリントに許可しないを設定するためのボタンの状態を設定・・IPフィルタが対応かつFC以外の場合のみ
                    objLvItem = New ListViewItem
                    ' The IP filter row exists only when CanIpfilterNow is True, so it never
                    ' appears together with the forced-False path above.
                    objLvItem.Text = CResource.GetResource("ColumnName_AllowIPFilterSetting", "", "")
                    ' The value shown is IPFilterAllow, a different member from the
                    ' IsIPFilterAllow flag adjusted just above, formatted with GetHoldPrinter.
                    objLvItem.SubItems.Add(CWizardResource.GetHoldPrinter(comMode.IPAddressRangeSettings.IPFilterAllow))
                    Me.lstRestoreData.Items.Add(objLvItem)

                End If
            End If
            ' ユーザリスト表示設定
            ' IdentificationType が　MFP,MFP&Desktopの場合のみFilter無し
            If DoUserSetting(objCOpAuth.AuthSetting) = True Then
                ' The user list row needs DoUserSetting, so it appears only for the UserAuth and
                ' UserAuthAndTrack simple modes.
                Dim setting As CAuthSetting = objCOpAuth.AuthSetting
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_UserList", "", "")
                objLvItem.SubItems.Add(CWizardResource.GetEnableDisable(setting.AuthMode.IsListOn))
                Me.lstRestoreData.Items.Add(objLvItem)


            End If

            ' ログアウト確認画面の表示設定
            If IsAuthSettingNone(objCOpAuth.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_LogOut", "", "")
                ' The logout confirmation row appears for every mode except None, whatever the
                ' user or track gating says.
                objLvItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(objCOpAuth.AuthSetting.CommonMode.IsLogoutDisplaySetting))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' パブリックユーザ
            ' IdentificationType が　MFP,MFP&Desktopの場合のみFilter無し
            If DoUserSetting(objCOpAuth.AuthSetting) = True Then
                ' OPの場合IsPublicUserを常にtrue にする。
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_PublicUser", "", "")
                ' For vendor-KM devices, both public-user flags are set to True before formatting,
                ' so the row always shows them enabled and True is passed as GetPermission's third
                ' argument. For other devices the stored flags are shown, with False as the third
                ' argument.
                If Me.m_AuthRestoreSetting.IsDeviceVendorKM = True Then
                    'バックアップデータ取得時に設定してしまっても良い項目、Kyoceraのバックアップデータに有って、KM装置にないもの
                    objCOpAuth.AuthSetting.AuthMode.IsPublicUser = True
                    objCOpAuth.AuthSetting.AuthMode.IsPublicUserDefaultLogin = True
                    objLvItem.SubItems.Add(CWizardResource.GetPermission(objCOpAuth.AuthSetting.AuthMode.IsPublicUser _
                                                                       , objCOpAuth.AuthSetting.AuthMode.IsPublicUserDefaultLogin, True))
                Else
                    objLvItem.SubItems.Add(CWizardResource.GetPermission(objCOpAuth.AuthSetting.AuthMode.IsPublicUser _
                                                                       , objCOpAuth.AuthSetting.AuthMode.IsPublicUserDefaultLogin, False))
                End If
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' パブリックユーザ・ジョブ保存上限値設定 、のみを統合したもの
            If IsAuthSettingNone(objCOpAuth.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_PublicBoxLimit", "", "")
                ' When public user is off, the row is built with IsLimitOn forced to False while
                ' the stored Limit is still passed. Example: for ExternalAuth (not None, but
                ' DoUserSetting is False), IsPublicUser is not forced above, so a stored False
                ' shows the limit as off even if IsLimitOn is True.
                If objCOpAuth.AuthSetting.AuthMode.IsPublicUser = True Then
                    ' Both the on/off state and the numeric limit come from
                    ' PublicUserSetting.BoxNumberLimit and are combined by GetPublicBoxLimit.
                    objLvItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(objCOpAuth.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn, objCOpAuth.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                Else
                    'パブリックユーザーが無効の時はカスタムボックスを有効にできない仕様。［true→trueの有効］以外は全てfalse（無効）として扱われる
                    objLvItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(False, objCOpAuth.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                End If
                Me.lstRestoreData.Items.Add(objLvItem)

                ' ユーザ登録管理とトラッキングのカラーマネジメント設定
                If Me.m_AuthRestoreSetting.Device.IsMonoMachine = False Then
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_UandTColorManage", "", "") '・・・表示文字列を定数化
                    objLvItem.SubItems.Add(CWizardResource.GetColorManage(objCOpAuth.AuthSetting.UserAndTrack.ColorManage))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If

            End If

            ' ユーザ認証関連
            If DoUserSetting(objCOpAuth.AuthSetting) = True Then
                ' 認証方式
                objLvItem = New ListViewItem
                ' This starts the user-authentication group, which is shown only for DoUserSetting
                ' modes: the method, the optional AD ticket time, and the user count.
                objLvItem.Text = CResource.GetResource("ColumnName_UserMethod", "", "")   '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetAuthType(objCOpAuth.AuthSetting.AuthMode.AuthType))
                Me.lstRestoreData.Items.Add(objLvItem)

                ' The AD ticket row is added only when AuthType is exactly one of the two strings
                ' "Server" or "DeviceAndServer"; any other AuthType value skips it.
                If objCOpAuth.AuthSetting.AuthMode.AuthType = "Server" OrElse objCOpAuth.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
                    ' ADチケット
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_ADTicket", "", "")    '・・・表示文字列を定数化
                    ' The Minutes resource is used as a composite format string with
                    ' ReusableTimeV2 as argument {0}. For example, a resource "{0} min" with a
                    ' value of 30 gives "30 min". A resource with no placeholder drops the number,
                    ' and one referring to {1} makes String.Format throw FormatException.
                    Dim minutes As String = String.Format(CResource.GetResource("Minutes", "", ""), objCOpAuth.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2)
                    ' AuthType is passed along with the formatted minutes, so GetADTicketTime can
                    ' word the row according to the method.
                    objLvItem.SubItems.Add(CWizardResource.GetADTicketTime(objCOpAuth.AuthSetting.AuthMode.AuthType, minutes))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If

                ' ユーザ登録数(認証なしも標示)
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("GUI.Main.AuthRestore.UserCount", "", "") '・・・表示文字列を定数化
                ' The count is concatenated with a suffix resource. For example, 101 users become
                ' "101" followed by that suffix. The same suffix key is reused for the track
                ' count.
                objLvItem.SubItems.Add(objCOpAuth.UserCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", "")) ' ・・・表示文字列を定数化
                Me.lstRestoreData.Items.Add(objLvItem)


            End If



            ' ユーザホームアドレス表示
            If IsAuthSettingNone(objCOpAuth.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_EnableHomeAddress", "", "") '・・・表示文字列を定数化
                ' The home address flag is formatted with GetLogoutDisplaySetting, the same
                ' formatter as the logout row, so both rows share one pair of on/off wordings.
                objLvItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(objCOpAuth.AuthSetting.AuthMode.IsEnableHomeAddress))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' ユーザの宛先制限
            If IsAuthSettingNone(objCOpAuth.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_SendAddressLimit", "", "")  '・・・表示文字列を定数化
                ' The send address limit row appears for every authenticated mode, not only for
                ' the user modes.
                objLvItem.SubItems.Add(CWizardResource.GetSendAddressLimit(objCOpAuth.AuthSetting.AuthMode.IsSendAddressLimit))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' 追跡関連
            If DoTrackSetting(objCOpAuth.AuthSetting) = True Then
                ' 部門登録数
                objLvItem = New ListViewItem
                ' The track count needs DoTrackSetting, which is True for ExternalAuth,
                ' AccessManageAdaptor and UserAuthAndTrack. With UserAuth alone, the user rows
                ' appear but this row does not.
                objLvItem.Text = CResource.GetResource("GUI.Main.AuthRestore.TrackCount", "", "")   '・・・表示文字列を定数化
                objLvItem.SubItems.Add(objCOpAuth.TrackCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", "")) '・・・表示文字列を定数化
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' 装置オプション情報関連
            Dim devOptionInfo As CSupportFunction = Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            ' Installed options are read from Device.DeviceData in both branches, even during a
            ' VLAN restore.
            Dim loadOption As CLoadingOption = Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption
            ' HDD
            objLvItem = New ListViewItem
            objLvItem.Text = CResource.GetResource("Message_DeviceOption_HDD", "", "")    '・・・表示文字列を定数化
            ' The HDD row has no gate and is added for every authentication mode, including None.
            objLvItem.SubItems.Add(CWizardResource.IsInstaled(loadOption.Hdd.Installed))
            Me.lstRestoreData.Items.Add(objLvItem)

            ' From here on, the VLAN branch reads Device.DeviceDataVLAN directly instead of
            ' through objDeviceData or objCOpAuth. These refer to the same data.
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) Then
                ' The authentication device row needs both a DoUserSetting mode and
                ' CanRestoreAuthDevice. The hold print row that follows needs only the mode.
                If Me.m_AuthRestoreSetting.CanRestoreAuthDevice Then
                    ' 認証装置設定
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("Message_DeviceOption_DeviceAuthMethod", "", "")  '・・・表示文字列を定数化
                    ' The method comes from PermanentSetting.AuthDeviceSetting of the VLAN device
                    ' data and is formatted by GetAuthMethod.
                    objLvItem.SubItems.Add(CWizardResource.GetAuthMethod(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If
                ' ホールドプリント
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("Message_DeviceOption_HoldPrinter", "", "")     '・・・表示文字列を定数化
                ' Hold print shows the PrinterJobStoreMode from the same AuthDeviceSetting,
                ' through the GetHoldPrinter formatter that the IP filter row also uses.
                objLvItem.SubItems.Add(CWizardResource.GetHoldPrinter(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' The RFID row is shown for any mode except None and displays IsNfcAuthentication as
            ' use or do not use.
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) = False Then
                ' RFID 認証
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_NfcAuthentication", "", "")   '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetUseDoNotUse(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsNfcAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' 権限許可
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) Then
                ' The authority permission row is added only when KeyMode, read from
                ' Device.DeviceData, is exactly "None". If KeyMode is Nothing, "None".Equals
                ' returns False and the row is skipped.
                If "None".Equals(Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode) Then
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_AuthorityPermission", "", "") ' ・・・表示文字列を定数化
                    ' The permission flag itself comes from the VLAN authentication data.
                    objLvItem.SubItems.Add(CWizardResource.GetPermissionDisapproval(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsAuthorityPermission))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If
            End If

            ' BluetoothLE 認証：InterfaceKitを搭載している（認証なしじゃない）
            If (IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting) = False) AndAlso Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsLocalInterfaceKit = True Then
                ' The Bluetooth LE row needs both an authentication mode other than None and
                ' IsLocalInterfaceKit reported by Device.DeviceData's support functions.
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_BluetoothLeAuthentication", "", "")  '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetUseDoNotUse(Me.m_AuthRestoreSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

        Else

            ' 認証モード設定
            objLvItem = New ListViewItem
            ' The non-VLAN branch adds the same rows in the same order under the same gates, but
            ' reads everything from Device.DeviceData and writes its adjustments directly on
            ' m_AuthRestoreSetting.
            objLvItem.Text = CResource.GetResource("ListColumn_AuthModeSetting", "", "")
            objLvItem.SubItems.Add(GetAuthModeDisplayExpression_ZusBK(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting))
            Me.lstRestoreData.Items.Add(objLvItem)

            ' Same utility check as in the VLAN branch: the user counter row needs the
            ' user-and-track mode.
            If Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CAuthSetting.IsUserAuthAndTrack(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                ' ユーザカウンタ
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_UserCounter", "", "")   '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetUSerCounter(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' 拡張カウンタ
            If Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackAccountUserAuth _
            OrElse Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordUserAuth Then
                ' 拡張カウンタ
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_ExtensionCounter", "", "")  '・・・表示文字列を定数化
                ' As in the VLAN branch, only the two _ZusBK modes TrackAccountUserAuth and
                ' TrackPasswordUserAuth reach this row, and the value is used as is.
                objLvItem.SubItems.Add(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation)
                Me.lstRestoreData.Items.Add(objLvItem)

            End If
            ' The limit action row is skipped only for mode None.
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then
                ' カウンタ上限到達時の動作
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_CounterLimitAction", "", "")  '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetLimitAction(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            '追跡時の設定
            If Global.DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility.CAuthSetting.IsUserAuthAndTrack(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_Connect", "", "")      '・・・表示文字列を定数化
                ' Same two-flag linkage row as in the VLAN branch, read from DeviceData's
                ' TrackMode.
                objLvItem.SubItems.Add(CWizardResource.GetWithUserAuthentication( _
                 Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication _
                , Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.CanWithUserAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If


            ' 認証なしプリント
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_NotSpecify", "", "")
                ' The value comes from CommonMode.NoAuthPrintOn of DeviceData, formatted to say
                ' whether printing without authentication is allowed for black only.
                objLvItem.SubItems.Add(CWizardResource.GetEnableDisableBlackOnly(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn))
                Me.lstRestoreData.Items.Add(objLvItem)

                'IPフィルタ非対応装置には上書き設定をvenderKMへの対応としてさせるためImportItemsOverWrideにも反映する
                If Me.m_AuthRestoreSetting.CanIpfilterNow = False Then
                    ' 非対応の場合には許可側に設定する
                    Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = False
                Else
                    ' Reached only when CanIpfilterNow is True. IsIPFilterAllow on
                    ' m_AuthRestoreSetting is set to False whenever the device reports no IP
                    ' filter support. The forced-False case above covers CanIpfilterNow being
                    ' False.
                    If Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting = False Then ' IPフィルタ非対応機種ではチェックなしとするIsIPFilterAllow=False
                        Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow = False
                    End If

                    ' 指定無しプリント時
                    ' VisHoldPrintOnNoAuth
                    '指定無しプリントに許可しないを設定するためのボタンの状態を設定・・IPフィルタが対応かつFC以外の場合のみ
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_AllowIPFilterSetting", "", "")
                    ' As in the VLAN branch, the row shows IPFilterAllow rather than the
                    ' IsIPFilterAllow flag adjusted above.
                    objLvItem.SubItems.Add(CWizardResource.GetHoldPrinter(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPFilterAllow))
                    Me.lstRestoreData.Items.Add(objLvItem)

                End If
            End If

            ' ユーザリスト表示設定
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = True Then
                ' IdentificationType が　MFP,MFP&Desktopの場合のみFilter無し
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_UserList", "", "")
                ' The user list row applies only to UserAuth and UserAuthAndTrack, and shows
                ' IsListOn as enabled or disabled.
                objLvItem.SubItems.Add(CWizardResource.GetEnableDisable(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsListOn))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' ログアウト確認画面の表示設定
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_LogOut", "", "")  '・・・表示文字列を定数化
                ' The logout row appears for every mode except None.
                objLvItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.CommonMode.IsLogoutDisplaySetting))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If


            ' パブリックユーザ
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = True Then
                ' OPの場合IsPublicUserを常にtrue にする。
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_PublicUser", "", "")
                ' Writes straight into m_AuthRestoreSetting. For vendor-KM devices, IsPublicUser
                ' and IsPublicUserDefaultLogin become True before formatting, so any later reader
                ' of this setting also sees them as True.
                If Me.m_AuthRestoreSetting.IsDeviceVendorKM = True Then
                    'バックアップデータ取得時に設定してしまっても良い項目、Kyoceraのバックアップデータに有って、KM装置にないもの
                    Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True
                    Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin = True
                    objLvItem.SubItems.Add(CWizardResource.GetPermission(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser _
                     , Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, True))
                Else
                    objLvItem.SubItems.Add(CWizardResource.GetPermission(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser _
                     , Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, False))
                End If
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' パブリックユーザ・ジョブ保存上限値設定 のみを統合したもの
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_PublicBoxLimit", "", "")
                ' Because of the forcing above, a vendor-KM device in a DoUserSetting mode always
                ' takes this first path. Every other case depends on the stored IsPublicUser.
                If Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True Then
                    objLvItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn _
                    , Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                Else
                    'パブリックユーザーが無効の時はカスタムボックスを有効にできない仕様。［true→trueの有効］以外は全てfalse（無効）として扱われる
                    objLvItem.SubItems.Add(CWizardResource.GetPublicBoxLimit(False _
                , Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit))
                End If
                Me.lstRestoreData.Items.Add(objLvItem)

                ' Mono machines skip the colour management row.
                If Me.m_AuthRestoreSetting.Device.IsMonoMachine = False Then
                    ' ユーザ登録管理とトラッキングのカラーマネジメント設定
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_UandTColorManage", "", "")               '・・・表示文字列を定数化
                    objLvItem.SubItems.Add(CWizardResource.GetColorManage(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.UserAndTrack.ColorManage))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If
            End If

            ' ユーザ認証関連
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = True Then
                ' 認証方式
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_UserMethod", "", "")             '・・・表示文字列を定数化
                ' The user method is formatted from the raw AuthType string by GetAuthType.
                objLvItem.SubItems.Add(CWizardResource.GetAuthType(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType))
                Me.lstRestoreData.Items.Add(objLvItem)

                ' The same exact string check on AuthType as in the VLAN branch decides whether
                ' the AD ticket row is shown.
                If Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" OrElse Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then
                    ' ADチケット
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_ADTicket", "", "")   '・・・表示文字列を定数化
                    ' The same composite formatting as in the VLAN branch: the Minutes resource
                    ' with ReusableTimeV2 as {0}.
                    Dim minutes As String = String.Format(CResource.GetResource("Minutes", "", ""), Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2)
                    objLvItem.SubItems.Add(CWizardResource.GetADTicketTime(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType, minutes))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If

                ' ユーザ登録数
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("GUI.Main.AuthRestore.UserCount", "", "") '・・・表示文字列を定数化
                ' UserCollection.Count is shown with the shared suffix resource, for example "6"
                ' followed by that suffix.
                objLvItem.SubItems.Add(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.UserCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", "")) ' ・・定数化
                Me.lstRestoreData.Items.Add(objLvItem)
            End If


            ' ユーザホームアドレス表示
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then

                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_EnableHomeAddress", "", "") '・・・表示文字列を定数化
                ' GetLogoutDisplaySetting is reused here to format the home address flag.
                objLvItem.SubItems.Add(CWizardResource.GetLogoutDisplaySetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsEnableHomeAddress))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' ユーザの宛先制限
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then

                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_SendAddressLimit", "", "") '・・・表示文字を定数化
                ' The send limit row needs only an authentication mode other than None.
                objLvItem.SubItems.Add(CWizardResource.GetSendAddressLimit(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsSendAddressLimit))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If


            ' 追跡関連
            If DoTrackSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                ' 部門登録数
                objLvItem = New ListViewItem
                ' The track count row follows DoTrackSetting, so it also appears for ExternalAuth
                ' and AccessManageAdaptor, where no user rows are shown.
                objLvItem.Text = CResource.GetResource("GUI.Main.AuthRestore.TrackCount", "", "")        '・・・表示文字列を定数化
                objLvItem.SubItems.Add(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.TrackCollection.Count.ToString & CResource.GetResource("GUI.MdiChild.AuthSetting.MfpUserSetting.pnlTitle.lblUserItemCount", "", "")) ' ・・定数化
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' 装置オプション情報関連
            Dim devOptionInfo As CSupportFunction = Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction
            ' LoadingOption is read from the same device detail info that the VLAN branch uses.
            Dim loadOption As CLoadingOption = Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption

            ' HDD
            objLvItem = New ListViewItem
            objLvItem.Text = CResource.GetResource("Message_DeviceOption_HDD", "", "")                                   '・・・表示文字列を定数化
            ' The HDD row is always added, independent of the authentication mode.
            objLvItem.SubItems.Add(CWizardResource.IsInstaled(loadOption.Hdd.Installed))
            Me.lstRestoreData.Items.Add(objLvItem)

            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                ' Requires both a user mode and CanRestoreAuthDevice. The hold print row below
                ' needs only the user mode.
                If Me.m_AuthRestoreSetting.CanRestoreAuthDevice Then
                    ' 認証装置設定
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("Message_DeviceOption_DeviceAuthMethod", "", "")            '・・定数化
                    objLvItem.SubItems.Add(CWizardResource.GetAuthMethod(Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If

                ' ホールドプリント
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("Message_DeviceOption_HoldPrinter", "", "")         '・・・表示文字列を定数化
                ' Hold print shows PrinterJobStoreMode from DeviceData's authentication device
                ' setting.
                objLvItem.SubItems.Add(CWizardResource.GetHoldPrinter(Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.PrinterJobStoreMode))
                Me.lstRestoreData.Items.Add(objLvItem)

            End If

            ' The RFID row is shown for every mode except None.
            If IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False Then
                ' RFID 認証
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_NfcAuthentication", "", "")
                objLvItem.SubItems.Add(CWizardResource.GetUseDoNotUse(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsNfcAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

            ' 権限許可
            If DoUserSetting(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) Then
                ' As in the VLAN branch, the row is added only when KeyMode is exactly "None", and
                ' skipped when KeyMode is Nothing.
                If "None".Equals(Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode) Then
                    objLvItem = New ListViewItem
                    objLvItem.Text = CResource.GetResource("ColumnName_AuthorityPermission", "", "") ' ・・表示文字列を定数化
                    objLvItem.SubItems.Add(CWizardResource.GetPermissionDisapproval(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthorityPermission))
                    Me.lstRestoreData.Items.Add(objLvItem)
                End If
            End If

            ' BluetoothLE 認証：InterfaceKitを搭載している（認証なしじゃない）
            If (IsAuthSettingNone(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting) = False) AndAlso Me.m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsLocalInterfaceKit = True Then
                objLvItem = New ListViewItem
                objLvItem.Text = CResource.GetResource("ColumnName_BluetoothLeAuthentication", "", "")     '・・・表示文字列を定数化
                objLvItem.SubItems.Add(CWizardResource.GetUseDoNotUse(Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication))
                Me.lstRestoreData.Items.Add(objLvItem)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills the list with fixed literal rows and never reads m_AuthRestoreSetting. Its column
    ''' titles and labels are literal text rather than CResource lookups.
    ''' </summary>
    Private Sub dummyDataToListView()
        ' Adds the same two column widths as setListView, so using both on one list would produce
        ' four columns.
        Me.lstRestoreData.Columns.Add("項目", 300, HorizontalAlignment.Left)
        Me.lstRestoreData.Columns.Add("値", 250, HorizontalAlignment.Left)

        Dim objLvItem As ListViewItem
        objLvItem = New ListViewItem
        objLvItem.Text = "認証モード"
        objLvItem.SubItems.Add("ユーザ認証と部門管理")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ユーザカウンタ割当数"
        objLvItem.SubItems.Add("800/200")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "カウンタ上限値設定到達時の動作"
        objLvItem.SubItems.Add("ジョブ飛越し")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ユーザ認証/部門認証の連動"
        objLvItem.SubItems.Add("連動しない")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "認証指定なしプリント"
        objLvItem.SubItems.Add("不可")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ユーザリスト表示設定"
        objLvItem.SubItems.Add("不可")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ログアウト確認画面表示設定"
        objLvItem.SubItems.Add("しない")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "パブリックユーザ指定"
        objLvItem.SubItems.Add("不可")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ユーザ認証"
        objLvItem.SubItems.Add("本体装置認証")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ユーザ登録数"
        objLvItem.SubItems.Add("101件")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "部門登録数"
        objLvItem.SubItems.Add("6件")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "HDD"
        objLvItem.SubItems.Add("有り")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ファクス機能"
        objLvItem.SubItems.Add("有り")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "ファクス機能(第2回線)"
        objLvItem.SubItems.Add("無し")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "IPアドレスファクス"
        objLvItem.SubItems.Add("有り")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "SIPファクス"
        objLvItem.SubItems.Add("無し")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "インターネットファクス"
        objLvItem.SubItems.Add("有り")
        Me.lstRestoreData.Items.Add(objLvItem)

        objLvItem = New ListViewItem
        objLvItem.Text = "認証装置設定"
        objLvItem.SubItems.Add("無し")
        Me.lstRestoreData.Items.Add(objLvItem)

    End Sub

    ''' <summary>
    ''' 認証以外の操作モードを返します。
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Public Function DoUserSetting(ByVal objAuthSetting As CAuthSetting) As Boolean

        ' Returns True only for UserAuth and UserAuthAndTrack. None, ExternalAuth,
        ' AccessManageAdaptor, SoftwareAuth and any other value all give False. It switches on
        ' SimpleAuthenticateMode, not on the _ZusBK mode used for the first rows.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                Return False
            ' External authentication does not enable the user rows, although DoTrackSetting
            ' returns True for this same mode.
            Case CAuthSetting.EAuthModeSimple.ExternalAuth
                Return False
            Case CAuthSetting.EAuthModeSimple.AccessManageAdaptor
                Return False
            Case CAuthSetting.EAuthModeSimple.UserAuth
                Return True
            Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple.SoftwareAuth
                Return False
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' 追跡時の設定の正否を返します
    ''' </summary>
    ''' <param name="objAuthSetting">認証設定</param>
    Public Function DoTrackSetting(ByVal objAuthSetting As CAuthSetting) As Boolean
        ' Returns True for ExternalAuth, AccessManageAdaptor and UserAuthAndTrack, and False
        ' otherwise. Combined with DoUserSetting: UserAuthAndTrack enables both groups, UserAuth
        ' only the user rows, ExternalAuth only the track count.
        Select Case objAuthSetting.SimpleAuthenticateMode
            Case CAuthSetting.EAuthModeSimple.None
                Return False
            Case CAuthSetting.EAuthModeSimple.ExternalAuth
                Return True
            Case CAuthSetting.EAuthModeSimple.AccessManageAdaptor
                Return True
            Case CAuthSetting.EAuthModeSimple.UserAuth
                Return False
            Case CAuthSetting.EAuthModeSimple.UserAuthAndTrack
                Return True
            Case CAuthSetting.EAuthModeSimple.SoftwareAuth
                Return False
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' Returns True exactly when the mode's name is "None", by comparing enum names as strings.
    ''' Every other simple mode returns False.
    ''' </summary>
    Private Function IsAuthSettingNone(ByVal objAuthSetting As CAuthSetting) As Boolean
        If objAuthSetting.SimpleAuthenticateMode.ToString.Equals(CAuthSetting.EAuthModeSimple.None.ToString) Then
            Return True
        End If
        Return False
    End Function

#Region " カードサイズに応じたGUI表示名取得 "

    ''' <summary>
    ''' カードサイズに応じたGUI表示名取得
    ''' </summary>
    ''' <param name="sCardType">カード種別</param>
    ''' <returns>カードタイプに応じたGUI表示名の名称</returns>
    ''' <remarks></remarks>
    Private Function GetResourceCardTypeName(ByVal sCardType As String) As String
        ' The result starts as String.Empty. Only the exact strings "Felica", "Mifare" and "Hid"
        ' get a resource label, so any other card type, including Nothing, returns the empty
        ' result.
        Dim strRet As String = String.Empty

        Select Case sCardType
            Case "Felica"
                strRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult1", "", "")
            Case "Mifare"
                strRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult2", "", "")
            Case "Hid"
                strRet = CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.User.FEdit.tbFuncLimit.tabICAuth.lblICTypeResult3", "", "")
        End Select
        Return strRet
    End Function
    ''' <summary>
    ''' For vendor-KM devices, returns False unless DeviceData's TrackType equals "None". All other
    ''' devices return True. It reads Device.DeviceData even during a VLAN restore.
    ''' </summary>
    Private Function chkVendorKM() As Boolean
        'ベンダーKMの場合、トラック`ビティ`が無いならば次へに遷移できる
        If Me.m_AuthRestoreSetting.IsDeviceVendorKM = True Then
            ' This is an ordinal comparison against "None". A tracking type such as "Password"
            ' makes this True, so the method returns False and EnableNext disables the next
            ' button.
            If Me.m_AuthRestoreSetting.Device.DeviceData.Authentication.AuthSetting.TrackMode.TrackType.Equals("None") = False Then
                Return False
            End If
        End If
        Return True
    End Function

#End Region


    Private Function GetAuthModeDisplayExpression_ZusBK(ByVal objAuthSetting As CAuthSetting) As String

        ' Switches on the _ZusBK mode, which distinguishes more variants than
        ' SimpleAuthenticateMode.
        Select Case objAuthSetting.SimpleAuthenticateMode_ZusBK
            Case CAuthSetting.EAuthModeSimple_ZusBK.None
                Return CResource.GetResource("AuthModeSimple_None", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackAccount
                Return CResource.GetResource("AuthModeSimple_TrackAccount", "", "")
            Case CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordOnly
                Return CResource.GetResource("AuthModeSimple_TrackPasswordOnly", "", "")

            ' Four variants, including TrackAccountUserAuth and its _Temp form, share the UserAuth
            ' label. For example, TrackAccountUserAuth_Temp is displayed as
            ' AuthModeSimple_UserAuth.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth _
              , CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_Temp _
              , CAuthSetting.EAuthModeSimple_ZusBK.TrackAccountUserAuth_Temp _
              , CAuthSetting.EAuthModeSimple_ZusBK.TrackAccountUserAuth
                Return CResource.GetResource("AuthModeSimple_UserAuth", "", "")

            ' The combined variants, including TrackPasswordUserAuth, share the UserAuthAndTrack
            ' label.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAndTrackAuth _
              , CAuthSetting.EAuthModeSimple_ZusBK.UserAndTrackAuth_Temp _
              , CAuthSetting.EAuthModeSimple_ZusBK.UserAndTrackPasswordAuth_Temp _
              , CAuthSetting.EAuthModeSimple_ZusBK.TrackPasswordUserAuth
                Return CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", "")
            ' AMAAuth and any mode not listed return an empty string, so the first row's value
            ' column is left blank for them.
            Case CAuthSetting.EAuthModeSimple_ZusBK.AMAAuth
                Return ""
            Case Else
                Return ""
        End Select
    End Function

End Class
End Namespace
