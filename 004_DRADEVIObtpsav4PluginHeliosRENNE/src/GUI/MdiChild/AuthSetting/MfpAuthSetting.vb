' Drives an authentication-settings view: a four-column list has one row per applicable setting,
' and selecting a row shows that setting's editor control in the detail panel. On Load,
' ObjectToGUI fills the editors from DeviceData, InitForm decides which rows exist and writes each
' row's index into its editor's Tag, and only then are the DataChanged handlers attached. Every
' edit goes through DataChengedProcess, which copies all editors back into DeviceData with
' GUIToObject, validates, compares against DeviceDataB02 to mark rows as updated or in error, and
' sets the AuthSetting EditFlag before refreshing the tree. The mode-change button replaces the
' whole AuthSetting with a chosen template, carries servers and user limits over, then rebuilds
' the list and reprocesses every row.
Option Strict On
Option Explicit On

Imports System.Linq
Imports System.Windows.Forms

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine




Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpAuthSetting
    Inherits AbstractMfpView

#Region "Const"
    ''' <summary>
    ''' Pixels reserved for the list view's vertical scroll bar. InitListView subtracts this from
    ''' the list width before dividing the rest, so the four columns together span exactly the width
    ''' left over.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22
    ''' <summary>
    ''' Sub-item indexes of the four list columns, in the order InitListView adds them and
    ''' CreateViewSubItem fills them: status marker, setting name, readable value, validation
    ''' result. Any change to the column order has to change these constants and both methods
    ''' together.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3
#End Region
#Region "Member"
    ''' <summary>
    ''' Used for the IdP warning confirmation in DataChengedProcess and the user-count error of the
    ''' mode-change button; built in myInit with the caption taken from the parameter info.
    ''' </summary>
    Private myMessageBox As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CMessageBox
    ''' <summary>
    ''' Next row index to hand out. InitForm resets it to zero, and each CreateViewSubItem call
    ''' stores the current value as a string in the editor's Tag before incrementing it, so
    ''' CInt(editor.Tag) later yields that editor's row.
    ''' </summary>
    Private myListIndex As Integer
    ''' <summary>
    ''' True for a monochrome device. It picks which item list the non-specified-print editor gets
    ''' in InitCombo and suppresses the two-colour counter row in InitForm.
    ''' </summary>
    Private myIsMonochrom As Boolean
    ''' <summary>
    ''' Copied from the DeviceDataB02 SupportFunction at the start of ObjectToGUI. InitForm uses it
    ''' to decide whether the IP filtering row exists, and GUIToObject and the non-specified-print
    ''' handler touch IP filtering only while it is True.
    ''' </summary>
    Private myIsAllowIPFilterSetting As Boolean
    ''' <summary>
    ''' Edit flag last produced by the public box limit branch of DataChengedProcess. Unspecified
    ''' means that branch has decided nothing since InitForm reset it; any other value lets
    ''' CanChangeFlag keep the general validation path from overwriting the EditFlag while public
    ''' users are on under user settings.
    ''' </summary>
    Private myPublicUserBoxLimitFlag As EEditFlag = EEditFlag.Unspecified
#End Region

#Region "Enum"
    ''' <summary>
    ''' Identifies each setting row. The value is stored in the ListViewItem Tag and drives
    ''' GetControl, GetDisplayData, GetDefaultData, GetDisplayValue and the selection switch.
    ''' ctlNotSpecify is served by the ctlNotSpecifyEx editor everywhere, and noData has no editor,
    ''' so GetControl returns Nothing for it.
    ''' </summary>
    Enum TypeSetting
        noData = 0
        ctlCounterLimitAction = 1
        ctlUserCounter = 2
        ctlConnect = 3
        ctlNotSpecify = 4
        ctlIPFilteringInfo = 5
        ctlAuthAndPrintSetting = 6
        ctlUserList = 7
        ctlLogOut = 8
        ctlPublicUser = 9
        ctlIdPCacheUserSetting = 10
        ctlIdPAuthSetting = 11
        ctlPublicBoxLimit = 12
        ctlUserMethod = 13
        ctlUandTColorManage = 14
        ctlEnableURLDestination = 15
        ctlSendAddressLimit = 16
        ctlDefaultAuthType = 17
        ctlPrintEasyAuthEnable = 18
        ctlSelectLimitFunctionLogin = 19
        ctlExtencionCounter = 20
        ctlNfcAuthentication = 21
        ctlAuthorityPermission = 22
        ctlBlueToothLeAuthentication = 23

    End Enum
#End Region
#Region "Constructor"
    ''' <summary>
    ''' Hands the device management, device and parameter objects to the base view, builds the
    ''' designer controls, then runs myInit. The list rows are not made here; they are created when
    ''' the Load event calls ObjectToGUI.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        Me.InitializeComponent()

        Me.myInit()

    End Sub
#End Region
#Region "Methods"

    ''' <summary>
    ''' Order matters: editors are initialised and docked before the list columns are made, every
    ''' editor is hidden so none shows until a row is selected, and the mode button state is set
    ''' last from the current edit and error flags.
    ''' </summary>
    Private Sub myInit()

        Me.myIsMonochrom = (Me.m_DeviceInfo.IsMonoMachine)

        ' The message box keeps the caption given here for every dialog it later shows.
        Me.myMessageBox = New Library.CMessageBox(Me.m_ParameterInfo.MessageBoxTitle)

        ' ヘルプのキーワード検索の設定
        Library.CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        Me.InitControl()
        Me.AllInitialize()
        ' Columns are sized once here from the list's width at construction time.
        Me.InitListView(SCROLLBAR_WIDTH)
        Me.AllOff()

        Me.DisablebtnChangeMode()
    End Sub

#Region "Property"

    ''' <summary>
    ''' Wraps myPublicUserBoxLimitFlag. InitForm resets it to Unspecified, the public box limit
    ''' branch of DataChengedProcess stores its resulting EditFlag in it, and CanChangeFlag reads
    ''' it.
    ''' </summary>
    Private Property PublicUserBoxLimitFlag() As EEditFlag
        Get
            Return Me.myPublicUserBoxLimitFlag
        End Get
        Set(ByVal value As EEditFlag)
            Me.myPublicUserBoxLimitFlag = value
        End Set
    End Property

#End Region

#Region "Method"
    ''' <summary>
    ''' Gives each editor the shared tooltip and parameter info. ctlNotSpecifyEx is initialised in
    ''' place of ctlNotSpecify, which AllInitialize and AllOff only dock and hide. ctlIdPAuthSetting
    ''' is initialised only under the same three conditions that InitForm uses to create its row.
    ''' </summary>
    Private Sub InitControl()
        '端末のカウンタ制限時の動作
        Me.ctlCounterLimitAction.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'ユーザカウンタ割り当て数
        Me.ctlUserCounter.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'ユーザー認証と部門認証を連動する
        Me.ctlConnect.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        '非認証ユーザー印刷許可
        Me.ctlNotSpecifyEx.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'IPフィルタリング許可設定
        Me.ctlIPFilteringInfo.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        '認証&プリント有効設定を許可する
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("None") = True Then
            ' DeviceAuthMethod is compared case-sensitively with "None"; the action flag is
            ' assigned before the editor's own InitControl call so it is already set when that
            ' call runs.
            Me.ctlAuthAndPrintSetting.AuthAndPrintActionEnable = False
        Else
            Me.ctlAuthAndPrintSetting.AuthAndPrintActionEnable = True
        End If
        Me.ctlAuthAndPrintSetting.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'ユーザー認証方式
        Me.ctlUserMethod.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'リストボックスに表示する
        Me.ctlUserList.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'ログアウト確認画面を表示する
        Me.ctlLogOut.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'パブリックアカウントを使用で複数選択可能
        Me.ctlPublicUser.InitControl(Me.ToolTip1, Me.m_ParameterInfo, Me.myIsMonochrom, Me.m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist)
        'パブリックボックスの制限を有効にする
        Me.ctlPublicBoxLimit.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'モノカラーと2色のカウンタ割り当て
        Me.ctlUandTColorManage.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'URL有効設定
        Me.ctlEnableURLDestination.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        '送信宛先制限を有効にする
        Me.ctlSendAddressLimit.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'デフォルト認証タイプ設定
        Me.ctlDefaultAuthType.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'IdP認証設定
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
            ' Auth type not "None", security level not high and the internal web server enabled:
            ' the same three-part test guards the IdP row in InitForm, its SetData in ObjectToGUI
            ' and its read in GUIToObject, so all of these must change together.
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh = False Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable = True Then
                    Me.ctlIdPAuthSetting.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
                End If
            End If
        End If
        'IdPキャッシュなし
        Me.ctlIdPCacheUserSetting.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        'プリント簡易設定
        Me.ctlPrintEasyAuthEnable.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        '制限機能使用時のログインを要求する
        Me.ctlSelectLimitFunctionLogin.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        '拡張カウンタ割り当て数
        Me.CtlExtensionCounter.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'NFC認証を使用する
        Me.ctlNfcAuthentication.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'カードで権限移行を許可する
        Me.ctlAuthorityPermission.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        'BluetoothLE認証を使用する
        Me.ctlBluetoothLeAuthentication.InitControl(Me.ToolTip1, Me.m_ParameterInfo)


    End Sub
    ''' <summary>
    ''' Docks every editor to fill the detail panel. They are stacked on top of one another, and
    ''' only the one made visible by the selection handler is seen. ctlNotSpecify is docked too
    ''' although no row ever shows it.
    ''' </summary>
    Private Sub AllInitialize()
        '端末のカウンタ制限時の動作
        Me.ctlCounterLimitAction.Dock = DockStyle.Fill
        'ユーザカウンタ割り当て数
        Me.ctlUserCounter.Dock = DockStyle.Fill
        'ユーザー認証と部門認証を連動する
        Me.ctlConnect.Dock = DockStyle.Fill
        '非認証ユーザー印刷許可
        Me.ctlNotSpecify.Dock = DockStyle.Fill
        '非認証ユーザー印刷許可
        Me.ctlNotSpecifyEx.Dock = DockStyle.Fill
        'IPフィルタリング許可設定
        Me.ctlIPFilteringInfo.Dock = DockStyle.Fill
        '認証&プリント有効設定を許可する
        Me.ctlAuthAndPrintSetting.Dock = DockStyle.Fill
        'ユーザー認証方式
        Me.ctlUserMethod.Dock = DockStyle.Fill
        'リストボックスに表示する
        Me.ctlUserList.Dock = DockStyle.Fill
        'ログアウト確認画面を表示する
        Me.ctlLogOut.Dock = DockStyle.Fill
        'パブリックアカウントを使用で複数選択可能
        Me.ctlPublicUser.Dock = DockStyle.Fill
        'パブリックボックスの制限を有効にする
        Me.ctlPublicBoxLimit.Dock = DockStyle.Fill
        'モノカラーと2色のカウンタ割り当て
        Me.ctlUandTColorManage.Dock = DockStyle.Fill
        'URL有効設定
        Me.ctlEnableURLDestination.Dock = DockStyle.Fill
        '送信宛先制限を有効にする
        Me.ctlSendAddressLimit.Dock = DockStyle.Fill
        'デフォルト認証タイプ設定
        Me.ctlDefaultAuthType.Dock = DockStyle.Fill
        'プリント簡易設定
        Me.ctlPrintEasyAuthEnable.Dock = DockStyle.Fill
        'IdP認証設定
        Me.ctlIdPAuthSetting.Dock = DockStyle.Fill
        'IdPキャッシュなし
        Me.ctlIdPCacheUserSetting.Dock = DockStyle.Fill
        '制限機能使用時のログインを要求する
        Me.ctlSelectLimitFunctionLogin.Dock = DockStyle.Fill
        '拡張カウンタ割り当て数
        Me.CtlExtensionCounter.Dock = DockStyle.Fill
        'NFC認証を使用する
        Me.ctlNfcAuthentication.Dock = System.Windows.Forms.DockStyle.Fill
        'カードで権限移行を許可する
        Me.ctlAuthorityPermission.Dock = DockStyle.Fill
        'BluetoothLE認証を使用する
        Me.ctlBluetoothLeAuthentication.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Splits the list width, less the scroll bar allowance, into 10, 15 and 30 percent for status,
    ''' item and value, and gives the result column the remainder. The four widths therefore always
    ''' add up to exactly the usable width. Each call appends four columns; myInit calls it once on
    ''' the new list.
    ''' </summary>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        Dim dblWidth As Double
        Dim intColumWidth_Status As Integer
        Dim intColumWidth_Name As Integer
        Dim intColumWidth_Value As Integer
        Dim intColumWidth_Data As Integer

        ' Example: a 627-pixel list leaves 605. Convert.ToInt32 rounds halves to even, so status
        ' 60.5 becomes 60, item 90.75 becomes 91, value 181.5 becomes 182, and the result column
        ' gets 605 - 333 = 272.
        dblWidth = System.Convert.ToDouble(Me.lstSetting.Width - intScrollBarWidth)
        intColumWidth_Status = System.Convert.ToInt32(dblWidth * 0.1)
        intColumWidth_Name = System.Convert.ToInt32(dblWidth * 0.15)
        intColumWidth_Value = System.Convert.ToInt32(dblWidth * 0.3)
        intColumWidth_Data = System.Convert.ToInt32(dblWidth) - (intColumWidth_Status + intColumWidth_Name + intColumWidth_Value)

        ' Repainting is suspended while the view style and columns change. Single full-row
        ' selection suits the selection handler, which reads only the first selected index.
        Me.lstSetting.BeginUpdate()
        Me.lstSetting.View = View.Details
        Me.lstSetting.MultiSelect = False
        Me.lstSetting.GridLines = True
        Me.lstSetting.CheckBoxes = False
        Me.lstSetting.HideSelection = False
        Me.lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstSetting.FullRowSelect = True
        Me.lstSetting.HoverSelection = False
        ' Column captions come from the resource table; the add order must match the COLUMN_
        ' constants.
        Me.lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Status"), intColumWidth_Status, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item"), intColumWidth_Name, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value"), intColumWidth_Value, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Result"), intColumWidth_Data, HorizontalAlignment.Left)
        Me.lstSetting.EndUpdate()
    End Sub


    ''' <summary>
    ''' Builds the list rows from the current DeviceData and marks validation errors on them. It
    ''' must run after the editors hold their data, because each row's status and value are read
    ''' from the editors. It assumes an empty list: rows are appended while indexes restart at zero.
    ''' </summary>
    Private Sub InitForm()
        Dim strErrorMsg As String
        Dim strErrorItemArray() As String
        Dim intErrorItemArray() As Constant.Fixed.AUTH_SETTING

        strErrorMsg = ""
        strErrorItemArray = Nothing
        intErrorItemArray = Nothing

        Dim intErrorIndex As Integer = -1
        ' Reset so the public box limit branch of DataChengedProcess starts undecided and
        ' CanChangeFlag lets the general path set flags again.
        Me.PublicUserBoxLimitFlag = EEditFlag.Unspecified

        ' The order of the CreateViewSubItem calls below is the display order and fixes each
        ' editor's Tag. Ten rows are created unconditionally, starting with the counter limit
        ' action row, so the list is never empty; ObjectToGUI relies on that when it selects row
        ' zero.
        myListIndex = 0
        ' intUserMode is a bit mask: 2 when user settings apply and 1 when track settings apply.
        ' For example, both apply gives 3. The user-only rows below test (intUserMode And 2) = 2.
        Dim intUserMode As Integer = 0
        Dim blnIsTrackWithUserAuth As Boolean = False
        Dim blnIsExtensionAuth As Boolean = False

        If Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            intUserMode = (intUserMode Or 2)
        End If

        If Me.m_ParameterInfo.DoTrackSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            intUserMode = (intUserMode Or 1)
        End If

        ' The user counter row and the user/track link row exist only when
        ' CAuthSetting.IsUserAuthAndTrack accepts the setting.
        If CAuthSetting.IsUserAuthAndTrack(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            blnIsTrackWithUserAuth = True
        End If
        '端末のカウンタ制限時の動作
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_CounterLimitAction"), TypeSetting.ctlCounterLimitAction)
        'ユーザカウンタ割り当て数
        If blnIsTrackWithUserAuth = True Then
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_UserCounter"), TypeSetting.ctlUserCounter)
        End If
        '拡張サーバー利用可 かつ制限機能 = デバイス及びサーバー認証
        If CAuthSetting.IsDevAndExtServer(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) = True Then
            ' Set only when CAuthSetting.IsDevAndExtServer accepts the auth mode. The extension
            ' counter row depends on it and sits right after the user counter row.
            blnIsExtensionAuth = True
        End If
        '拡張カウンタ割り当て数
        If blnIsExtensionAuth = True Then
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_ExtensionCounter"), TypeSetting.ctlExtencionCounter)
        End If
        'ユーザー認証と部門認証を連動する
        If blnIsTrackWithUserAuth = True Then
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_Connect"), TypeSetting.ctlConnect)
        End If
        '非認証ユーザー印刷許可
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_NotSpecify"), TypeSetting.ctlNotSpecify)
        'IPフィルタリング許可設定
        If Me.myIsAllowIPFilterSetting = True Then
            ' ObjectToGUI fills myIsAllowIPFilterSetting before calling InitForm, so this row
            ' follows the DeviceDataB02 SupportFunction flag.
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_AllowIPFilterSetting"), TypeSetting.ctlIPFilteringInfo)
        End If
        '認証&プリント有効設定を許可する
        If Me.m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist = True Then
            ' The auth-and-print row checks the HDD part status in AdminDeviceInfo. The public box
            ' limit row below tests LoadingOption.Hdd.IsInstalled instead, so the two rows read
            ' HDD state from different objects.
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_AuthAndPrintSetting"), TypeSetting.ctlAuthAndPrintSetting)
        End If
        'リストボックスに表示する
        If (intUserMode And 2) = 2 Then
            ' The user list, public user, auth method and authority permission rows all need the
            ' user-settings bit of intUserMode.
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_UserList"), TypeSetting.ctlUserList)
        End If
        'ログアウト確認画面を表示する
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_LogOut"), TypeSetting.ctlLogOut)
        'パブリックアカウントを使用で複数選択可能
        If (intUserMode And 2) = 2 Then
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_PublicUser"), TypeSetting.ctlPublicUser)
        End If
        ' The public box limit row exists only with an installed HDD and without local file
        ' management. ctlPublicUser_DataChanged, the reprocessing block in ObjectToGUI and the
        ' public-user error cascade in DataChengedProcess test the same pair before touching this
        ' row.
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
            If Not Me.m_DeviceManagementInfo.IsLocalFileManagement Then
                'パブリックボックスの制限を有効にする
                Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_PublicBoxLimit"), TypeSetting.ctlPublicBoxLimit)
            End If
        End If
        '制限機能使用時のログインを要求する
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_SelectLimitFunctionLogin"), TypeSetting.ctlSelectLimitFunctionLogin)
        'モノカラーと2色のカウンタ割り当て
        If Me.myIsMonochrom = False Then
            ' Colour devices only, using the flag set in myInit.
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_UandTColorManage"), TypeSetting.ctlUandTColorManage)
        End If

        'ユーザー認証方式
        If (intUserMode And 2) = 2 Then
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_UserMethod"), TypeSetting.ctlUserMethod)
        End If

        'デフォルト認証タイプ設定
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_DefaultAuthType"), TypeSetting.ctlDefaultAuthType)

        'IdP認証設定
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh = False Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable = True Then
                     Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_IdPAuthSetting"), TypeSetting.ctlIdPAuthSetting)
                End If
            End If
        End If
        'IdPキャッシュなし設定
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_IdPCacheUserSetting"), TypeSetting.ctlIdPCacheUserSetting)

        'URL有効設定
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_EnableURLDestination"), TypeSetting.ctlEnableURLDestination)

        '送信宛先制限を有効にする
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_SendAddressLimit"), TypeSetting.ctlSendAddressLimit)

        'プリント簡易認証設定
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_PrintEasyAuthEnable"), TypeSetting.ctlPrintEasyAuthEnable)
        'NFC認証設定
        Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_NfcAuthentication"), TypeSetting.ctlNfcAuthentication)
        'ユーザー認証 かつ キーモードがNone時にカードで権限移行を許可する表示
        If (intUserMode And 2) = 2 AndAlso "None".Equals(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode) = True Then
            'カードで権限移行を許可する
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_AuthorityPermission"), TypeSetting.ctlAuthorityPermission)
        End If
        'BluetoothLE認証設定
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsLocalInterfaceKit = True Then
            ' BluetoothLE row only when the device reports the local interface kit. The authority
            ' permission row above also needs KeyMode to equal "None" exactly, besides user mode.
            Me.CreateViewSubItem(Library.CResource.GetResource("ColumnName_BluetoothLeAuthentication"), TypeSetting.ctlBlueToothLeAuthentication)
        End If

        ' Runs after all rows exist and only changes editor Enabled states. Rows already created
        ' keep the colour SetForeColor gave them until DataChengedProcess refreshes that row.
        Me.ChangeUserMethodEnabled()

        ' On failure the validator supplies either a general message key, which GetErrorIndex()
        ' maps to one row, or parallel arrays of error items and message keys, each mapped to its
        ' own row. Both kinds get the error status and the message text in the result column.
        If CAuthSetting.Validator(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strErrorMsg, strErrorItemArray, intErrorItemArray, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) = False Then
            ' A validation failure on load flags the whole AuthSetting as Warning before any edit
            ' is made.
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Warning
            If strErrorMsg <> "" Then
                ' -1 means the error item has no row in this list, so nothing is marked.
                intErrorIndex = Me.GetErrorIndex()

                If intErrorIndex <> -1 Then
                    Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error")
                    Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strErrorMsg)
                End If
            End If
            If intErrorItemArray IsNot Nothing Then
                ' strErrorItemArray and intErrorItemArray are read with the same index, so the
                ' validator has to return them with equal length.
                For i As Integer = 0 To intErrorItemArray.GetUpperBound(0)
                    intErrorIndex = Me.GetErrorIndex(intErrorItemArray(i))

                    If intErrorIndex <> -1 Then
                        Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error")
                        Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strErrorItemArray(i))
                    End If
                Next
            End If
            intErrorIndex = 0
            ' Refreshes the tree so the Warning state is shown. The three False arguments differ
            ' from the True, True call made after each edit in DataChengedProcess.
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Appends one row for enmType: the status is the update marker when the editor's comparable
    ''' value differs from the DeviceDataB02 value, followed by the name, the readable value and an
    ''' empty result. The enum goes into the row Tag for the selection handler. The row index goes
    ''' into the editor Tag for GetErrorIndex and the DataChanged handlers. GetControl must return
    ''' an editor for enmType, or the Tag assignment throws.
    ''' </summary>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        Dim strDisplayData As String
        Dim strDefaultData As String
        Dim strSetValue As String
        Dim objListViewItem As ListViewItem
        strDisplayData = Me.GetDisplayData(enmType)
        strDefaultData = Me.GetDefaultData(enmType)
        strSetValue = Me.GetDisplayValue(enmType)
        ' Example: a counter limit action changed from its DeviceDataB02 value yields two
        ' different strings, so the row starts with the update marker. For the user and extension
        ' counter rows both sides are empty, so the marker never appears from this comparison.
        objListViewItem = Me.lstSetting.Items.Add(Me.GetEditMode(strDisplayData, strDefaultData))
        objListViewItem.SubItems.Add(strName)
        objListViewItem.SubItems.Add(strSetValue)
        objListViewItem.SubItems.Add("")
        objListViewItem.Tag = enmType
        ' The colour reflects the editor's Enabled state at this moment, so ObjectToGUI sets
        ' enabled states through SetData before InitForm builds the rows.
        Me.SetForeColor(objListViewItem, enmType)
        Me.GetControl(enmType).Tag = Me.myListIndex.ToString
        Me.myListIndex = Me.myListIndex + 1

    End Sub

    ''' <summary>
    ''' Greys a row whose editor is disabled (ControlDark) and uses normal window text otherwise. It
    ''' is called when a row is created and when DataChengedProcess refreshes the edited row.
    ''' </summary>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        If (Me.GetControl(enmType).Enabled = True) Then
            objListViewItem.ForeColor = System.Drawing.SystemColors.WindowText
        Else
            objListViewItem.ForeColor = System.Drawing.SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>
    ''' Toggles only the editor. The row colour follows when DataChengedProcess next refreshes that
    ''' row.
    ''' </summary>
    Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
        Me.GetControl(enmType).Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Ordinal string comparison of the current and DeviceDataB02 values. Any exception, such as
    ''' one from the resource lookup, yields an empty status instead of propagating.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            If strValue <> strDefaultValue Then
                Return Library.CResource.GetResource("EditMode_Update")
            Else
                Return ""
            End If
        Catch
        End Try
        Return ""
    End Function


    ''' <summary>
    ''' Same status text, chosen from a ready-made dirty flag instead of a comparison.
    ''' </summary>
    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        Try
            If isDirty Then
                Return Library.CResource.GetResource("EditMode_Update")
            Else
                Return ""
            End If
        Catch
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Returns the editor's current value in the same string form that GetDefaultData builds from
    ''' DeviceDataB02, so the two can be compared with &lt;&gt;. The user and extension counter rows
    ''' always return empty and so never compare as changed. A value without a case also returns
    ''' empty.
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        GetDisplayData = ""

        Select Case enmType
                '端末のカウンタ制限時の動作
            Case TypeSetting.ctlCounterLimitAction
                GetDisplayData = Me.ctlCounterLimitAction.GetValue()

                'ユーザカウンタ割り当て数
            Case TypeSetting.ctlUserCounter
                GetDisplayData = ""

                'ユーザー認証と部門認証を連動する
            Case TypeSetting.ctlConnect
                GetDisplayData = Me.ctlConnect.GetValue()

                '非認証ユーザー印刷許可
            Case TypeSetting.ctlNotSpecify
                GetDisplayData = Me.ctlNotSpecifyEx.GetValue()

                'IPフィルタリング許可設定
            Case TypeSetting.ctlIPFilteringInfo
                GetDisplayData = Me.ctlIPFilteringInfo.GetValue()

                '認証&プリント有効設定を許可する
            Case TypeSetting.ctlAuthAndPrintSetting
                GetDisplayData = Me.ctlAuthAndPrintSetting.GetValue()

                'ユーザー認証方式
            Case TypeSetting.ctlUserMethod
                GetDisplayData = Me.ctlUserMethod.GetValue()

                'リストボックスに表示する
            Case TypeSetting.ctlUserList
                GetDisplayData = Me.ctlUserList.GetValue()

                'ログアウト確認画面を表示する
            Case TypeSetting.ctlLogOut
                GetDisplayData = Me.ctlLogOut.GetValue()

                'パブリックアカウントを使用で複数選択可能
            Case TypeSetting.ctlPublicUser
                GetDisplayData = Me.ctlPublicUser.GetValue()

                'パブリックボックスの制限を有効にする
            Case TypeSetting.ctlPublicBoxLimit
                ' Without an installed HDD the box limit yields no value, and GetDefaultData also
                ' returns empty, so the row compares as unchanged.
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    GetDisplayData = Me.ctlPublicBoxLimit.GetValue(Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)
                End If
                'モノカラーと2色のカウンタ割り当て
            Case TypeSetting.ctlUandTColorManage
                GetDisplayData = Me.ctlUandTColorManage.GetValue()

                'URL有効設定
            Case TypeSetting.ctlEnableURLDestination
                GetDisplayData = Me.ctlEnableURLDestination.GetValue()

                '送信宛先制限を有効にする
            Case TypeSetting.ctlSendAddressLimit
                GetDisplayData = Me.ctlSendAddressLimit.GetValue()

                'デフォルト認証タイプ設定
            Case TypeSetting.ctlDefaultAuthType
                GetDisplayData = Me.ctlDefaultAuthType.GetValue()

                'IdP認証設定
            Case TypeSetting.ctlIdPAuthSetting
                GetDisplayData = Me.ctlIdPAuthSetting.GetValue()
            Case TypeSetting.ctlIdPCacheUserSetting
                ' With caching off the value is the cache setting text alone. With caching on the
                ' operation text is appended, for example "True" then "False" gives "TrueFalse".
                ' Convert.ToBoolean needs Boolean text here and throws FormatException for
                ' anything else.
                GetDisplayData = Me.ctlIdPCacheUserSetting.GetValueCacheSetting()
                If System.Convert.ToBoolean(Me.ctlIdPCacheUserSetting.GetValueCacheSetting()) = True Then
                    GetDisplayData = GetDisplayData + Me.ctlIdPCacheUserSetting.GetValueCacheOperation()
                End If
            Case TypeSetting.ctlPrintEasyAuthEnable
                GetDisplayData = Me.ctlPrintEasyAuthEnable.GetValue()

                '制限機能使用時ログイン
            Case TypeSetting.ctlSelectLimitFunctionLogin
                GetDisplayData = Me.ctlSelectLimitFunctionLogin.GetValue()

                '拡張カウンタ割り当て数
            Case TypeSetting.ctlExtencionCounter
                GetDisplayData = ""
            Case TypeSetting.ctlNfcAuthentication
                GetDisplayData = Me.ctlNfcAuthentication.GetValue()

            Case TypeSetting.ctlAuthorityPermission
                'カードで権限移行を許可する
                GetDisplayData = Me.ctlAuthorityPermission.GetValue()

            Case TypeSetting.ctlBlueToothLeAuthentication
                'BluetoothLE認証 
                GetDisplayData = Me.ctlBluetoothLeAuthentication.GetValue()

        End Select

    End Function

    ''' <summary>
    ''' Builds the DeviceDataB02 value for enmType in the format GetDisplayData produces, so an
    ''' unchanged setting compares equal. Each case here has to change together with its
    ''' GetDisplayData case.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        GetDefaultData = ""

        Select Case enmType
                '端末のカウンタ制限時の動作
            Case TypeSetting.ctlCounterLimitAction
                GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.LimitAction

                'ユーザカウンタ割り当て数
            Case TypeSetting.ctlUserCounter
                GetDefaultData = ""


                'ユーザー認証と部門認証を連動する
            Case TypeSetting.ctlConnect
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.TrackMode.CanWithUserAuthentication)

                '非認証ユーザー印刷許可
            Case TypeSetting.ctlNotSpecify
                ' TryParse normalises Boolean text, for example "true" or "TRUE" becomes "True",
                ' while any other text is used verbatim. ObjectToGUI applies the same
                ' normalisation before SetData, so both sides of the comparison agree.
                Dim blnIsNotSpecifyValue As Boolean = False
                If Boolean.TryParse(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.NoAuthPrintOn, blnIsNotSpecifyValue) = True Then
                    GetDefaultData = blnIsNotSpecifyValue.ToString
                Else
                    GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.NoAuthPrintOn

                End If

                'IpFilteringInfo
            Case TypeSetting.ctlIPFilteringInfo
                ' Built by the editor itself from the allow flag and the range settings, so the
                ' string format is whatever ctlIPFilteringInfo.GetValue also produces.
                GetDefaultData = Me.ctlIPFilteringInfo.CreateValueList(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings)

                '認証&プリント有効設定を許可する
            Case TypeSetting.ctlAuthAndPrintSetting
                ' Five values joined with "/": enable flag, public user job, action,
                ' force-to-basic-display flag and default action. The joined string must match
                ' what ctlAuthAndPrintSetting.GetValue returns for an unchanged setting.
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable) + "/"
                GetDefaultData = GetDefaultData + Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.PublicUserJob + "/"
                GetDefaultData = GetDefaultData + Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction + "/"
                GetDefaultData = GetDefaultData + CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay) + "/"
                GetDefaultData = GetDefaultData + Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction

                'ユーザー認証方式
            Case TypeSetting.ctlUserMethod
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType)

                'リストボックスに表示する
            Case TypeSetting.ctlUserList
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsListOn)

                'ログアウト確認画面を表示する
            Case TypeSetting.ctlLogOut
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.IsLogoutDisplaySetting)

                'パブリックボックスの制限を有効にする
            Case TypeSetting.ctlPublicBoxLimit
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    GetDefaultData = Me.ctlPublicBoxLimit.GetDefaultValue(Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)
                End If

                'パブリックアカウントを使用で複数選択可能
            Case TypeSetting.ctlPublicUser
                ' With the HDD part present the value list also includes EnableFaxSend2 and
                ' IsEnableBox. Without it those two arguments are left out, matching the HDD flag
                ' that InitControl passes to ctlPublicUser.
                If Me.m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist Then
                    GetDefaultData = Me.ctlPublicUser.CreateValueList(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableCopy2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScan2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2, CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableBox), Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrint2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileUpload, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileDownload, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput)
                Else
                    GetDefaultData = Me.ctlPublicUser.CreateValueList(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableCopy2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScan2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrint2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileUpload, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileDownload, Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput)
                End If

                'モノカラーと2色のカウンタ割り当て
            Case TypeSetting.ctlUandTColorManage
                GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.UserAndTrack.ColorManage

                'URL宛先有効設定
            Case TypeSetting.ctlEnableURLDestination
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsEnableURLDestination)

                '送信宛先制限を有効にする
            Case TypeSetting.ctlSendAddressLimit
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsSendAddressLimit)

                'デフォルト認証タイプ設定
            Case TypeSetting.ctlDefaultAuthType
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.DefaultAuthType)

            Case TypeSetting.ctlIdPAuthSetting
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting)
            Case TypeSetting.ctlIdPCacheUserSetting
                ' Mirrors the cache case of GetDisplayData: the setting as "True" or "False", with
                ' the operation appended only when caching is on. For example, True and True give
                ' "TrueTrue".
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting)

                If Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting = True Then
                    GetDefaultData = GetDefaultData + CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheOperation)
                End If

            Case TypeSetting.ctlPrintEasyAuthEnable
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable)

                '制限機能使用時のログインを要求する
            Case TypeSetting.ctlSelectLimitFunctionLogin
                GetDefaultData = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.SelectLimitFunctionLogin)
            ' The extension counter, like the user counter, has an empty DeviceDataB02 value and
            ' never shows the update marker.
            Case TypeSetting.ctlExtencionCounter
                GetDefaultData = ""
            Case TypeSetting.ctlNfcAuthentication
                ' NFC, authority permission and BluetoothLE use the Boolean ToString form "True"
                ' or "False".
                GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsNfcAuthentication.ToString
            Case TypeSetting.ctlAuthorityPermission
                GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsAuthorityPermission.ToString

            Case TypeSetting.ctlBlueToothLeAuthentication
                GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication.ToString


        End Select

    End Function

    ''' <summary>
    ''' Produces the readable text for the value column. Each editor receives the localised word
    ''' pair that suits it: use or don't use, enabled or disabled, on or off, limits or no limits,
    ''' permission or disapproval. Only the public box limit case depends on the HDD, and unmapped
    ''' values return empty.
    ''' </summary>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        GetDisplayValue = ""

        Select Case enmType
                '端末のカウンタ制限時の動作
            Case TypeSetting.ctlCounterLimitAction
                GetDisplayValue = Me.ctlCounterLimitAction.GetText()

                'ユーザカウンタ割り当て数
            Case TypeSetting.ctlUserCounter
                GetDisplayValue = Me.ctlUserCounter.GetText()

                'ユーザー認証と部門認証を連動する
            Case TypeSetting.ctlConnect
                GetDisplayValue = Me.ctlConnect.GetText()

                '非認証ユーザー印刷許可
            Case TypeSetting.ctlNotSpecify
                GetDisplayValue = Me.ctlNotSpecifyEx.GetText()

                'IPフィルタリング許可設定
            Case TypeSetting.ctlIPFilteringInfo
                ' The IP filtering editor receives the use/don't-use pair, while the IdP cache
                ' case further down receives on/off and true/false pairs.
                GetDisplayValue = Me.ctlIPFilteringInfo.GetText(Me.m_ParameterInfo.DoUseMessage, Me.m_ParameterInfo.DoNotUseMessage)

                '認証&プリント有効設定を許可する
            Case TypeSetting.ctlAuthAndPrintSetting
                GetDisplayValue = Me.ctlAuthAndPrintSetting.GetText(Me.m_ParameterInfo.DoUseMessage, Me.m_ParameterInfo.DoNotUseMessage, Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)

                'ユーザー認証方式
            Case TypeSetting.ctlUserMethod
                GetDisplayValue = Me.ctlUserMethod.GetText()

                'リストボックスに表示する
            Case TypeSetting.ctlUserList
                GetDisplayValue = Me.ctlUserList.GetText(Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)

                'ログアウト確認画面を表示する
            Case TypeSetting.ctlLogOut
                GetDisplayValue = Me.ctlLogOut.GetText(Me.m_ParameterInfo.ManageOnMessage, Me.m_ParameterInfo.ManageOffMessage)

                'パブリックアカウントを使用で複数選択可能
            Case TypeSetting.ctlPublicUser
                GetDisplayValue = Me.ctlPublicUser.GetText(Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)

                'パブリックボックスの制限を有効にする
            Case TypeSetting.ctlPublicBoxLimit
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    GetDisplayValue = Me.ctlPublicBoxLimit.GetText(Me.m_ParameterInfo.EnabledMessage, Me.m_ParameterInfo.DisabledMessage)
                End If

                'モノカラーと2色のカウンタ割り当て
            Case TypeSetting.ctlUandTColorManage
                GetDisplayValue = Me.ctlUandTColorManage.GetText()

                'URL宛先有効設定
            Case TypeSetting.ctlEnableURLDestination
                GetDisplayValue = Me.ctlEnableURLDestination.GetText(Me.m_ParameterInfo.OnMessage, Me.m_ParameterInfo.OffMessage)

                '送信宛先制限を有効にする
            Case TypeSetting.ctlSendAddressLimit
                GetDisplayValue = Me.ctlSendAddressLimit.GetText(Me.m_ParameterInfo.LimitsMessage, Me.m_ParameterInfo.NotLimitsMessage)

                'デフォルト認証タイプ設定
            Case TypeSetting.ctlDefaultAuthType
                GetDisplayValue = Me.ctlDefaultAuthType.GetText()

            Case TypeSetting.ctlIdPAuthSetting
                GetDisplayValue = Me.ctlIdPAuthSetting.GetText(Me.m_ParameterInfo.OnMessage, Me.m_ParameterInfo.OffMessage)
            Case TypeSetting.ctlIdPCacheUserSetting
                GetDisplayValue = Me.ctlIdPCacheUserSetting.GetText(Me.m_ParameterInfo.OnMessage, Me.m_ParameterInfo.OffMessage, Me.m_ParameterInfo.TrueMessage, Me.m_ParameterInfo.FalseMessage)

            Case TypeSetting.ctlPrintEasyAuthEnable
                GetDisplayValue = Me.ctlPrintEasyAuthEnable.GetText(Me.m_ParameterInfo.OnMessage, Me.m_ParameterInfo.OffMessage)

                '制限機能使用時ログイン
            Case TypeSetting.ctlSelectLimitFunctionLogin
                GetDisplayValue = Me.ctlSelectLimitFunctionLogin.GetText()
            Case TypeSetting.ctlExtencionCounter
                GetDisplayValue = Me.CtlExtensionCounter.GetText()
            Case TypeSetting.ctlNfcAuthentication
                GetDisplayValue = Me.ctlNfcAuthentication.GetText(Me.m_ParameterInfo.DoUseMessage, Me.m_ParameterInfo.DoNotUseMessage)
            Case TypeSetting.ctlAuthorityPermission
                GetDisplayValue = Me.ctlAuthorityPermission.GetText(Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
            Case TypeSetting.ctlBlueToothLeAuthentication
                GetDisplayValue = Me.ctlBluetoothLeAuthentication.GetText(Me.m_ParameterInfo.DoUseMessage, Me.m_ParameterInfo.DoNotUseMessage)

        End Select

    End Function

    ''' <summary>
    ''' Maps a row type to its editor; ctlNotSpecify returns ctlNotSpecifyEx. noData and any
    ''' unlisted value return Nothing. Every caller in this class dereferences the result, so only
    ''' mapped values may be passed.
    ''' </summary>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        Select Case enmType
            '端末のカウンタ制限時の動作
            Case TypeSetting.ctlCounterLimitAction
                Return Me.ctlCounterLimitAction

                'ユーザカウンタ割り当て数
            Case TypeSetting.ctlUserCounter
                Return Me.ctlUserCounter

                'ユーザー認証と部門認証を連動する
            Case TypeSetting.ctlConnect
                Return Me.ctlConnect

                '非認証ユーザー印刷許可
            Case TypeSetting.ctlNotSpecify
                Return Me.ctlNotSpecifyEx
                'IPフィルタリング許可設定
            Case TypeSetting.ctlIPFilteringInfo
                Return Me.ctlIPFilteringInfo

                '認証&プリント有効設定を許可する
            Case TypeSetting.ctlAuthAndPrintSetting
                Return Me.ctlAuthAndPrintSetting

                'ユーザー認証方式
            Case TypeSetting.ctlUserMethod
                Return Me.ctlUserMethod

                'リストボックスに表示する
            Case TypeSetting.ctlUserList
                Return Me.ctlUserList

                'ログアウト確認画面を表示する
            Case TypeSetting.ctlLogOut
                Return Me.ctlLogOut

                'パブリックボックスの制限を有効にする
            Case TypeSetting.ctlPublicBoxLimit
                Return Me.ctlPublicBoxLimit

                'パブリックアカウントを使用で複数選択可能
            Case TypeSetting.ctlPublicUser
                Return Me.ctlPublicUser

                'モノカラーと2色のカウンタ割り当て
            Case TypeSetting.ctlUandTColorManage
                Return Me.ctlUandTColorManage

                'URL有効設定
            Case TypeSetting.ctlEnableURLDestination
                Return Me.ctlEnableURLDestination

                '送信宛先制限を有効にする
            Case TypeSetting.ctlSendAddressLimit
                Return Me.ctlSendAddressLimit


                'デフォルト認証タイプ設定
            Case TypeSetting.ctlDefaultAuthType
                Return Me.ctlDefaultAuthType

                'IdP認証設定
            Case TypeSetting.ctlIdPAuthSetting
                Return Me.ctlIdPAuthSetting

                'IdPキャッシュなし設定
            Case TypeSetting.ctlIdPCacheUserSetting
                Return Me.ctlIdPCacheUserSetting

                'プリント簡易設定
            Case TypeSetting.ctlPrintEasyAuthEnable
                Return Me.ctlPrintEasyAuthEnable

                '制限機能使用時のログインを要求する
            Case TypeSetting.ctlSelectLimitFunctionLogin
                Return Me.ctlSelectLimitFunctionLogin
                '拡張カウンタ割り当て数
            Case TypeSetting.ctlExtencionCounter
                Return Me.CtlExtensionCounter
                'NFC認証を使用する
            Case TypeSetting.ctlNfcAuthentication
                Return Me.ctlNfcAuthentication
            Case TypeSetting.ctlAuthorityPermission
                'カードで権限移行を許可する
                Return Me.ctlAuthorityPermission
            Case TypeSetting.ctlBlueToothLeAuthentication
                Return Me.ctlBluetoothLeAuthentication
        End Select

        ' Reached only for noData or a value outside the enum.
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills the drop-down editors. It runs inside ObjectToGUI before SetData so that each stored
    ''' value can be selected. The auth type and default auth type lists are built from the current
    ''' auth mode, and the default action list from the force-to-basic-display flag.
    ''' </summary>
    Private Sub InitCombo()
        '非認証ユーザー印刷許可
        If Me.myIsMonochrom = False Then
            ' Colour devices get the true/false/black list, monochrome devices the
            ' function-permission list.
            Me.ctlNotSpecifyEx.InitCombo(CAuthSetting.GetFunctionTrueFalseBlackItemList())
        Else
            Me.ctlNotSpecifyEx.InitCombo(CAuthSetting.GetFunctionPermissionItemList())
        End If
        '端末のカウンタ制限時の動作
        Me.ctlCounterLimitAction.InitCombo(CAuthSetting.GetLimitActionItemList())
        'ユーザー認証方式
        Me.ctlUserMethod.InitCombo(CAuthSetting.GetAuthTypeItemList(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode))
        'ユーザー認証と部門認証を連動する
        Me.ctlConnect.InitCombo(CAuthSetting.GetConnectTypeItemList())
        'モノカラーと2色のカウンタ割り当て
        Me.ctlUandTColorManage.InitCombo(CAuthSetting.GetUserAndTrackColorManageItemList())
        '認証&プリント有効設定を許可する
        Me.ctlAuthAndPrintSetting.InitCombo(CAuthSetting.GetPublicUserJobList(), CAuthSetting.GetAuthAndPrintActionList(), CAuthSetting.GetAuthDefaultActionList(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay))
        'パブリックアカウントを使用で複数選択可能
        Me.ctlPublicUser.InitCombo(CAuthSetting.GetAddressManualInputList(False))
        'デフォルト認証タイプ設定
        Me.ctlDefaultAuthType.InitCombo(CAuthSetting.GetDefaultAuthTypeItemList(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode))
        '制限機能使用時のログインを要求する
        Me.ctlSelectLimitFunctionLogin.InitCombo(CAuthSetting.GetSelectLimitFunctionLoginItemList())
        '　キャッシュの操作
        Me.ctlIdPCacheUserSetting.InitCombo(CAuthSetting.GetCacheOperationItemList())

    End Sub

    ''' <summary>
    ''' Copies DeviceData into the editors and builds the list. When DoAuthSetting accepts the
    ''' setting, all editors are filled, InitForm rebuilds the rows, the DataChanged handlers are
    ''' attached and row zero is selected. Otherwise some editors are filled disabled and the detail
    ''' panel is hidden. Handlers are attached only at the end, so SetData calls made while filling
    ''' cannot reach DataChengedProcess through them.
    ''' </summary>
    Private Sub ObjectToGUI()
        ' Must be set before InitForm, which uses it to decide whether the IP filtering row
        ' exists.
        Me.myIsAllowIPFilterSetting = Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting
        Dim iPublicBoxCount As Integer

        Me.lblSettingMode.Text = Me.m_ParameterInfo.GetAuthModeDisplayExpression_ZusBK(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting)
        ' The middle-auth panel is hidden by default; only the all-app case of the non-auth branch
        ' shows it again.
        Me.SetMiddleAuth(False)
        If Me.m_ParameterInfo.DoAuthSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) = True Then
            Me.SetSettingPanelVisible(True)

            ' Combos are filled before any SetData below that selects a value in them.
            Me.InitCombo()

            ' The counter editors take the whole Authentication object and the extension server
            ' allocation. They have no DataChanged handler, and their rows always compare as
            ' unchanged.
            Me.ctlUserCounter.SetData(Me.m_DeviceInfo.DeviceData.Authentication)
            Me.CtlExtensionCounter.ExtensionCounterSetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation)
            '13.　端末のカウンタ制限時の動作
            Me.ctlCounterLimitAction.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction, True)

            '非認証ユーザー印刷許可
            Dim blnIsNotSpecifyValue As Boolean = False
            ' Same Boolean normalisation as GetDefaultData, so an unedited value compares equal to
            ' the DeviceDataB02 value.
            If Boolean.TryParse(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn, blnIsNotSpecifyValue) = True Then
                Me.ctlNotSpecifyEx.SetData(blnIsNotSpecifyValue.ToString, True)
            Else
                Me.ctlNotSpecifyEx.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn, True)
            End If

            'IpFilteringInfo
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.NoAuthPrintOn.ToLower = "false" Then
                ' IP filtering is editable unless NoAuthPrintOn reads "false" in any letter case.
                ' Any other value, including non-Boolean text, enables it.
                ' ctlNotSpecify_DataChanged applies the same rule after edits.
                blnIsNotSpecifyValue = False
            Else
                blnIsNotSpecifyValue = True
            End If
            Me.ctlIPFilteringInfo.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings, blnIsNotSpecifyValue)

            Me.ctlLogOut.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.IsLogoutDisplaySetting, True)
            Me.ctlSelectLimitFunctionLogin.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.SelectLimitFunctionLogin, True)
            '認証&プリント有効設定を許可する
            Me.ctlAuthAndPrintSetting.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable, _
                                              Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.PublicUserJob, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction, True)

            ' The user/track link and the auth method editors are enabled only outside PKI mode.
            Me.ctlConnect.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.CanWithUserAuthentication, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = False)

            Dim Server As Boolean = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer

            Me.ctlUserMethod.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = False)
            Me.ctlUserList.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsListOn, True)
            Me.ctlNfcAuthentication.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsNfcAuthentication, True)
            Me.ctlAuthorityPermission.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthorityPermission, True)
            Me.ctlBluetoothLeAuthentication.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication, True)

            ' Counts public boxes in the DeviceDataB02 box list. The count is passed to
            ' ctlPublicBoxLimit, and DataChengedProcess recomputes the same count as the smallest
            ' limit it accepts.
            iPublicBoxCount = CUser.GetPublicBoxCount(Me.m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, Me.m_ParameterInfo.IsAuthTypeServer(Me.m_DeviceInfo, False))

            ' The default auth type is editable only for the two combined device-and-server auth
            ' types. ChangeEnableADReusableTime and ctlUserMethod_DataChanged apply the same rule.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" OrElse _
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                'ADの再利用
                'ユーザー認証時に サーバー化の設定を利用する の設定
                Me.ctlDefaultAuthType.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType, True)
            Else
                Me.ctlDefaultAuthType.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType, False)
            End If

            ' Same three-part IdP test as InitControl and InitForm; without it the IdP editor
            ' keeps its previous data.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh = False Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable = True Then
                        'IdP認証設定
                        Me.ctlIdPAuthSetting.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting, True)
                    End If
                End If
            End If


            ' Cache setting and operation are loaded separately. The cache setting editor is
            ' always enabled, in both branches.
            Me.ctlIdPCacheUserSetting.SetDataCacheSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting, True)
            Me.ctlIdPCacheUserSetting.SetDataCacheOperation(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheOperation)

            ' Print-easy editing is enabled outside PKI mode for the Device, Server and
            ' DeviceAndServer auth types.
            Me.ctlPrintEasyAuthEnable.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable, Me.isAuthModeSupportPrintEasySetting)

            Me.ctlEnableURLDestination.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsEnableURLDestination, True)

            Me.ctlSendAddressLimit.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsSendAddressLimit, True)

            '21.　モノカラーと2色のカウンタ制限時の動作
            Me.ctlUandTColorManage.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack.ColorManage, True)

            ' For ModeGoToAccountAllowOnHdd3 the box limit editor is set only with an installed
            ' HDD; in every other mode it is set regardless. Both branches enable the box limit to
            ' match the public-user checkbox and process it once while the list is still empty. At
            ' that point DataChengedProcess only works out the edit flags, because its row refresh
            ' and row scan are skipped when the list has no items.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd3 Then
                Me.ctlPublicUser.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting, True, _
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode)
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    Me.ctlPublicBoxLimit.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit, iPublicBoxCount, True)
                    Me.ChangeEnabled(TypeSetting.ctlPublicBoxLimit, Me.ctlPublicUser.DataCheck)
                    ' The editor Tag is still unset here on the first load, and CInt of Nothing
                    ' gives 0; the index is not used because the list is empty.
                    Me.DataChengedProcess(CInt(Me.ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
                End If
            Else
                Me.ctlPublicUser.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting, True, _
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode)

                Me.ctlPublicBoxLimit.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit, _
                          iPublicBoxCount, True)

                Me.ChangeEnabled(TypeSetting.ctlPublicBoxLimit, Me.ctlPublicUser.DataCheck)
                Me.DataChengedProcess(CInt(Me.ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
            End If


            'パブリックユーザは前回取得したオブジェクトとしてプログラムを呼び出している為、
            'このタイミングで再チェックを行わないと正しい状態を取得できない。
            'この為、ボックスが存在する場合はイベントを発生させる。
            Me.InitForm()
            ' With public users checked and a limit on, the box limit is processed again now that
            ' rows exist, as the note above explains. Under local file management it has no row.
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled AndAlso Not Me.m_DeviceManagementInfo.IsLocalFileManagement Then
                If Me.ctlPublicUser.DataCheck = True Then
                    If Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
                        ' A fresh CUserBoxLimit is filled from the editor only to read whether the
                        ' limit is on; DeviceData is not written here.
                        Dim objBoxLimit As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CUserBoxLimit
                        Me.ctlPublicBoxLimit.GetData(objBoxLimit)
                        If objBoxLimit.IsLimitOn = True Then
                            Me.DataChengedProcess(CInt(Me.ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
                        End If
                    End If
                End If
            End If

            ' Attached only now. The template path calls RemoveHandlerProcess before it runs
            ' ObjectToGUI again, so the handlers are not attached twice.
            Me.AddHandlerProcess()
            ' Selecting row zero raises SelectedIndexChanged, which shows that row's editor. Row
            ' zero always exists because InitForm adds the counter limit action row first and
            ' unconditionally.
            Me.lstSetting.Items.Item(0).Selected = True

        Else

            ' Settings that DoAuthSetting does not accept: several editors are filled with editing
            ' disabled (the IdP and cache setting editors still get True), no rows are built and
            ' no handlers are attached, so nothing in this branch reaches DataChengedProcess.
            Dim intOldPublicBoxCount As Integer
            intOldPublicBoxCount = CUser.GetPublicBoxCount(Me.m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, Me.m_ParameterInfo.IsAuthTypeServer(Me.m_DeviceInfo, False))

            '16.  認証設定
            Me.ctlUserList.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsListOn, False)

            '17.	パブリックアカウント を使用
            Me.ctlPublicUser.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser, _
                      Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting, False, _
                      Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode)

            '18.	パブリックボックス制限を有効にする
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                ' Unlike the enabled branch, the box limit here depends only on the installed HDD,
                ' not on the simple mode.
                Me.ctlPublicBoxLimit.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit, _
                          intOldPublicBoxCount, False)
            End If

            '19.	URL有効設定
            Me.ctlEnableURLDestination.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsEnableURLDestination, False)
            '19.	送信宛先制限を有効にする
            Me.ctlSendAddressLimit.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsSendAddressLimit, False)

            'デフォルト認証タイプ設定
            Me.ctlDefaultAuthType.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType, False)
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh = False Then
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable = True Then
                        'IdP認証設定
                        Me.ctlIdPAuthSetting.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting, True)
                    End If
                End If
            End If
            '　キャッシュの操作
            Me.ctlIdPCacheUserSetting.SetDataCacheSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting, True)
            Me.ctlIdPCacheUserSetting.SetDataCacheOperation(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IdPCacheUserSetting.IsCacheOperation)
            'プリント簡易設定
            Me.ctlPrintEasyAuthEnable.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable, False)

            ' In the all-app mode the middle auth server panel replaces the detail panel and the
            ' label text is replaced. In other modes the detail panel is simply hidden.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd_AllApp Then
                Me.SetSettingPanelVisible(False)
                Me.SetMiddleAuth(True)
                Me.lblSettingMode.Text = Library.CResource.GetResource("AuthModeSimple_MiddleAuthServer")
            Else
                Me.SetSettingPanelVisible(False)
            End If
        End If
        ' Applies after both branches: the mode button panel is shown only in EnableForAllUserAuth
        ' mode, and the tree is refreshed only in that case.
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.EnableForAllUserAuth Then
            Me.pnlModeButton.Visible = True
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
        Else
            Me.pnlModeButton.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' True when not in PKI mode and the stored auth type is DeviceAndServer, Server or Device; it
    ''' decides whether the print-easy editor is enabled. Example: "Device" gives True here but
    ''' False in isAuthModeSupportPrintEasyDetailSetting.
    ''' </summary>
    Private Function isAuthModeSupportPrintEasySetting() As Boolean

        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
            Return False
        End If
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" OrElse _
           Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" OrElse _
           Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Device" Then

            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Narrower test without "Device". It decides whether turning print-easy on also adds its
    ''' detail settings node to the tree.
    ''' </summary>
    Private Function isAuthModeSupportPrintEasyDetailSetting() As Boolean
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
            Return False
        End If

        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" OrElse _
           Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then

            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' The list, splitter, title and detail panel are always shown or hidden together.
    ''' </summary>
    Private Sub SetSettingPanelVisible(ByVal blnVisible As Boolean)
        Me.pnlDetail.Visible = blnVisible
        Me.Splitter1.Visible = blnVisible
        Me.lblTitle_Acs.Visible = blnVisible
        Me.lstSetting.Visible = blnVisible
    End Sub

    ''' <summary>
    ''' Only visibility depends on the argument; both docks are set to Fill on every call.
    ''' </summary>
    Private Sub SetMiddleAuth(ByVal pVisible As Boolean)
        Me.pnlMiddle.Visible = pVisible

        Me.pnlMiddle.Dock = DockStyle.Fill
        Me.ctlMiddleAuthServer.Dock = DockStyle.Fill

    End Sub
    ''' <summary>
    ''' Reads every editor back into objAuthSetting. Boolean values pass through locals that start
    ''' from the stored value and are written back together at the end. A setting therefore keeps
    ''' its value when its editor's GetData leaves the argument unchanged. Reads that depend on a
    ''' row existing (IP filtering, user/track link, auth method, box limit, IdP) use the same
    ''' conditions as InitForm, evaluated on DeviceData's AuthSetting.
    ''' </summary>
    Private Sub GUIToObject(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
        Me.ctlCounterLimitAction.GetData(objAuthSetting.CommonMode.LimitAction)

        Dim blnIsLogoutDisplaySetting As Boolean = objAuthSetting.CommonMode.IsLogoutDisplaySetting

        Me.ctlNotSpecifyEx.GetData(objAuthSetting.CommonMode.NoAuthPrintOn)

        If Me.myIsAllowIPFilterSetting = True Then
            Me.ctlIPFilteringInfo.GetData(objAuthSetting.CommonMode.IPAddressRangeSettings)
        End If
        Me.ctlLogOut.GetData(blnIsLogoutDisplaySetting)
        Me.ctlSelectLimitFunctionLogin.GetData(objAuthSetting.CommonMode.SelectLimitFunctionLogin)
        ' Logout is written back immediately; the other Booleans are written in one block at the
        ' end of the method.
        objAuthSetting.CommonMode.IsLogoutDisplaySetting = blnIsLogoutDisplaySetting
        '認証&プリント有効設定を許可する
        Dim blnIsAuthAndPrintSetting As Boolean = objAuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable
        Dim blnIsAuthActionForceToBasicDisplay As Boolean = objAuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay

        Dim blnIsListOn As Boolean = objAuthSetting.AuthMode.IsListOn
        Dim blnIsPublicUser As Boolean = objAuthSetting.AuthMode.IsPublicUser
        Dim blnIsUrlDestination As Boolean = objAuthSetting.AuthMode.IsEnableURLDestination
        Dim blnIsSendAddressLimit As Boolean = objAuthSetting.AuthMode.IsSendAddressLimit
        Dim blnIsPublicUserDefaultLogin As Boolean = objAuthSetting.AuthMode.IsPublicUserDefaultLogin
        Dim blnIsPrintEasyEnable As Boolean = objAuthSetting.PrintEasyAuthentication.IsEnable

        Dim blnIsNfcAuthentication As Boolean = objAuthSetting.AuthMode.IsNfcAuthentication
        Dim blnIsAuthorityPermission As Boolean = objAuthSetting.AuthMode.IsAuthorityPermission
        Dim blnIsBluetoothLeAuthentication As Boolean = objAuthSetting.AuthMode.IsBluetoothLeAuthentication

        Dim blnIsIdPAuthSetting As Boolean = objAuthSetting.AuthMode.IsIdPAuthSetting
        Dim blnIsIdpCacheSetting As Boolean = objAuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting
        Dim blnIsIdpCacheOperation As Boolean = objAuthSetting.AuthMode.IdPCacheUserSetting.IsCacheOperation

        Dim strIsWithUserAuth As String = objAuthSetting.TrackMode.CanWithUserAuthentication

        Me.ctlAuthAndPrintSetting.GetData(blnIsAuthAndPrintSetting, objAuthSetting.AuthAndPrintSetting.PublicUserJob, objAuthSetting.AuthAndPrintSetting.AuthAndPrintAction, blnIsAuthActionForceToBasicDisplay, objAuthSetting.AuthAndPrintSetting.AuthDefaultAction)

        ' These conditions read DeviceData's AuthSetting, which is also objAuthSetting when
        ' DataChengedProcess calls this method. The IdP test further down therefore already sees
        ' an auth type just read from ctlUserMethod.
        If CAuthSetting.IsUserAuthAndTrack(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            Me.ctlConnect.GetData(strIsWithUserAuth)
            objAuthSetting.TrackMode.CanWithUserAuthentication = strIsWithUserAuth
        End If
        If Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            Me.ctlUserMethod.GetData(objAuthSetting.AuthMode.AuthType)
        End If
        Me.ctlUserList.GetData(blnIsListOn)

        ' The public user editor writes PublicUserSetting directly, while the public-user switch
        ' and default login go through locals.
        Me.ctlPublicUser.GetData(blnIsPublicUser, objAuthSetting.PublicUserSetting, blnIsPublicUserDefaultLogin)
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
            Me.ctlPublicBoxLimit.GetData(objAuthSetting.PublicUserSetting.BoxNumberLimit)
        End If
        Me.ctlUandTColorManage.GetData(objAuthSetting.UserAndTrack.ColorManage)
        Me.ctlEnableURLDestination.GetData(blnIsUrlDestination)
        Me.ctlSendAddressLimit.GetData(blnIsSendAddressLimit)
        Me.ctlDefaultAuthType.GetData(objAuthSetting.AuthMode.DefaultAuthType)

        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType <> "None" Then
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh = False Then
                If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.InternalWebServer.IsEnable = True Then
                    Me.ctlIdPAuthSetting.GetData(blnIsIdPAuthSetting)
                End If
            End If
        End If
        ' The IdP cache values are read unconditionally, unlike the IdP setting just above.
        Me.ctlIdPCacheUserSetting.GetDataCacheSetting(blnIsIdpCacheSetting)
        Me.ctlIdPCacheUserSetting.GetDataCacheOperation(blnIsIdpCacheOperation)
        Me.ctlPrintEasyAuthEnable.GetData(blnIsPrintEasyEnable)
        Me.ctlNfcAuthentication.GetData(blnIsNfcAuthentication)
        Me.ctlAuthorityPermission.GetData(blnIsAuthorityPermission)
        Me.ctlBluetoothLeAuthentication.GetData(blnIsBluetoothLeAuthentication)
        objAuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable = blnIsAuthAndPrintSetting
        objAuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay = blnIsAuthActionForceToBasicDisplay
        objAuthSetting.AuthMode.IsListOn = blnIsListOn
        objAuthSetting.AuthMode.IsPublicUser = blnIsPublicUser
        objAuthSetting.AuthMode.IsPublicUserDefaultLogin = blnIsPublicUserDefaultLogin
        objAuthSetting.AuthMode.IsEnableURLDestination = blnIsUrlDestination
        objAuthSetting.AuthMode.IsSendAddressLimit = blnIsSendAddressLimit
        objAuthSetting.PrintEasyAuthentication.IsEnable = blnIsPrintEasyEnable
        objAuthSetting.AuthMode.IsNfcAuthentication = blnIsNfcAuthentication
        objAuthSetting.AuthMode.IsAuthorityPermission = blnIsAuthorityPermission
        objAuthSetting.AuthMode.IsBluetoothLeAuthentication = blnIsBluetoothLeAuthentication
        objAuthSetting.AuthMode.IsIdPAuthSetting = blnIsIdPAuthSetting
        objAuthSetting.AuthMode.IdPCacheUserSetting.IsCacheSetting = blnIsIdpCacheSetting
        objAuthSetting.AuthMode.IdPCacheUserSetting.IsCacheOperation = blnIsIdpCacheOperation

    End Sub

#End Region

#Region "Event"
    ''' <summary>
    ''' Rows, editor data and handlers are built on Load rather than in the constructor.
    ''' </summary>
    Private Sub MfpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Hides all editors and shows the one for the selected row's TypeSetting. When the selection
    ''' becomes empty nothing is hidden, so the last editor stays visible.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        Dim eTmp As TypeSetting

        If (lstSetting.SelectedIndices.Count > 0) Then
            Me.AllOff()
            ' Row Tags hold the TypeSetting values written by CreateViewSubItem.
            eTmp = CType(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
            Select Case eTmp
                    '端末のカウンタ制限時の動作
                Case TypeSetting.ctlCounterLimitAction
                    Me.ctlCounterLimitAction.Visible = True

                    'ユーザカウンタ割り当て数
                Case TypeSetting.ctlUserCounter
                    Me.ctlUserCounter.Visible = True

                    'ユーザー認証と部門認証を連動
                Case TypeSetting.ctlConnect
                    Me.ctlConnect.Visible = True

                    '非認証ユーザー印刷許可
                Case TypeSetting.ctlNotSpecify
                    Me.ctlNotSpecifyEx.Visible = True
                    'IPフィルタリング許可設定
                Case TypeSetting.ctlIPFilteringInfo
                    Me.ctlIPFilteringInfo.Visible = True

                    '認証&プリント有効設定を許可する
                Case TypeSetting.ctlAuthAndPrintSetting
                    Me.ctlAuthAndPrintSetting.Visible = True

                    'ユーザー認証方式
                Case TypeSetting.ctlUserMethod
                    Me.ctlUserMethod.Visible = True

                    'リストボックスに表示する
                Case TypeSetting.ctlUserList
                    Me.ctlUserList.Visible = True

                    'ログアウト確認画面を表示する
                Case TypeSetting.ctlLogOut
                    Me.ctlLogOut.Visible = True

                    'パブリックボックスの制限を有効にする
                Case TypeSetting.ctlPublicBoxLimit
                    ' The box limit editor is shown only with an installed HDD, matching the other
                    ' HDD checks for that row.
                    If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                        Me.ctlPublicBoxLimit.Visible = True
                    End If

                    'パブリックアカウントを使用で複数選択可能
                Case TypeSetting.ctlPublicUser
                    Me.ctlPublicUser.Visible = True

                    'モノカラーと2色のカウンタ割り当て
                Case TypeSetting.ctlUandTColorManage
                    Me.ctlUandTColorManage.Visible = True

                    'URL有効設定
                Case TypeSetting.ctlEnableURLDestination
                    Me.ctlEnableURLDestination.Visible = True

                    '送信宛先制限を有効設定
                Case TypeSetting.ctlSendAddressLimit
                    Me.ctlSendAddressLimit.Visible = True

                    'デフォルト認証タイプ設定
                Case TypeSetting.ctlDefaultAuthType
                    Me.ctlDefaultAuthType.Visible = True


                    'IdP認証設定
                Case TypeSetting.ctlIdPAuthSetting
                    Me.ctlIdPAuthSetting.Visible = True
                Case TypeSetting.ctlIdPCacheUserSetting
                    Me.ctlIdPCacheUserSetting.Visible = True


                    'プリント簡易設定
                Case TypeSetting.ctlPrintEasyAuthEnable
                    Me.ctlPrintEasyAuthEnable.Visible = True

                    '制限機能使用時ログインを要求
                Case TypeSetting.ctlSelectLimitFunctionLogin
                    Me.ctlSelectLimitFunctionLogin.Visible = True
                Case TypeSetting.ctlExtencionCounter
                    Me.CtlExtensionCounter.Visible = True
                Case TypeSetting.ctlNfcAuthentication
                    Me.ctlNfcAuthentication.Visible = True
                Case TypeSetting.ctlAuthorityPermission
                    'カードで権限移行を許可する
                    Me.ctlAuthorityPermission.Visible = True
                Case TypeSetting.ctlBlueToothLeAuthentication
                    Me.ctlBluetoothLeAuthentication.Visible = True


            End Select
        End If
    End Sub


#Region "Validate"

    ''' <summary>
    ''' Disables the auth method editor when server settings do not apply or PKI mode is on; this
    ''' method never re-enables it. With user settings active it also sets the default auth type and
    ''' print-easy enabled states from the stored auth type.
    ''' </summary>
    Private Sub ChangeUserMethodEnabled()
        If Me.m_ParameterInfo.DoServerSetting(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) = False Then
            Me.ChangeEnabled(TypeSetting.ctlUserMethod, False)
        End If
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
            Me.ChangeEnabled(TypeSetting.ctlUserMethod, False)
        End If

        If Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True Then
            Me.ChangeEnableADReusableTime()
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rules as ctlUserMethod_DataChanged, but based on the stored AuthType rather
    ''' than the editor's current selection.
    ''' </summary>
    Private Sub ChangeEnableADReusableTime()
        'ADの再利用
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" OrElse _
        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
            'ユーザー認証時に サーバー化の設定を利用する の設定
            Me.ChangeEnabled(TypeSetting.ctlDefaultAuthType, True)
        Else
            Me.ChangeEnabled(TypeSetting.ctlDefaultAuthType, False)
        End If

        'プリント簡易認証有効設定
        Me.ChangeEnabled(TypeSetting.ctlPrintEasyAuthEnable, isAuthModeSupportPrintEasySetting)

    End Sub

    ''' <summary>
    ''' Hides every editor, including ctlNotSpecify, which never has a row. Called at start-up and
    ''' before each selection shows a single editor.
    ''' </summary>
    Private Sub AllOff()
        '端末のカウンタ制限時の動作
        Me.ctlCounterLimitAction.Visible = False

        'ユーザカウンタ割り当て数
        Me.ctlUserCounter.Visible = False

        'ユーザー認証と部門認証を連動
        Me.ctlConnect.Visible = False

        '非認証ユーザー印刷許可
        Me.ctlNotSpecify.Visible = False
        Me.ctlNotSpecifyEx.Visible = False

        'IPフィルタリング許可設定
        Me.ctlIPFilteringInfo.Visible = False

        '認証&プリント有効設定を許可する
        Me.ctlAuthAndPrintSetting.Visible = False

        'ユーザー認証方式
        Me.ctlUserMethod.Visible = False

        'リストボックスに表示する
        Me.ctlUserList.Visible = False

        'ログアウト確認画面を表示する
        Me.ctlLogOut.Visible = False

        'パブリックボックスの制限を有効にする
        Me.ctlPublicBoxLimit.Visible = False

        'パブリックアカウントを使用で複数選択可能
        Me.ctlPublicUser.Visible = False

        'モノカラーと2色のカウンタ割り当て
        Me.ctlUandTColorManage.Visible = False

        'URL有効設定
        Me.ctlEnableURLDestination.Visible = False

        '送信宛先制限を有効にする
        Me.ctlSendAddressLimit.Visible = False

        'デフォルト認証タイプ設定
        Me.ctlDefaultAuthType.Visible = False

        'プリント簡易設定
        Me.ctlPrintEasyAuthEnable.Visible = False
        'IdP認証設定
        Me.ctlIdPAuthSetting.Visible = False
        Me.ctlIdPCacheUserSetting.Visible = False

        '制限機能使用時のログインを要求する
        Me.ctlSelectLimitFunctionLogin.Visible = False
        '拡張カウンタ割り当て数
        Me.CtlExtensionCounter.Visible = False


        'NFC認証を使用する
        Me.ctlNfcAuthentication.Visible = False
        'カードで権限移行を許可する
        Me.ctlAuthorityPermission.Visible = False
        'BluetoothLE認証を使用する
        Me.ctlBluetoothLeAuthentication.Visible = False
    End Sub

    ''' <summary>
    ''' Attaches a DataChanged handler to every row editor except the user and extension counters;
    ''' ctlNotSpecifyEx is the editor of the non-specified print row. Each AddHandler needs a
    ''' matching RemoveHandler in RemoveHandlerProcess, or a rebuild after the template dialog would
    ''' attach a handler twice and process each change twice.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler Me.ctlCounterLimitAction.DataChanged, AddressOf Me.ctlCounterLimitAction_DataChanged
        AddHandler Me.ctlConnect.DataChanged, AddressOf Me.ctlConnect_DataChanged
        AddHandler Me.ctlNotSpecifyEx.DataChanged, AddressOf Me.ctlNotSpecify_DataChanged
        AddHandler Me.ctlIPFilteringInfo.DataChanged, AddressOf Me.ctlIPFilteringInfo_DataChanged
        AddHandler Me.ctlAuthAndPrintSetting.DataChanged, AddressOf Me.ctlAuthAndPrintSetting_DataChanged
        AddHandler Me.ctlUserMethod.DataChanged, AddressOf Me.ctlUserMethod_DataChanged
        AddHandler Me.ctlUserList.DataChanged, AddressOf Me.ctlUserList_DataChanged
        AddHandler Me.ctlLogOut.DataChanged, AddressOf Me.ctlLogOut_DataChanged
        AddHandler Me.ctlPublicUser.DataChanged, AddressOf Me.ctlPublicUser_DataChanged
        AddHandler Me.ctlPublicBoxLimit.DataChanged, AddressOf Me.ctlPublicBoxLimit_DataChanged
        AddHandler Me.ctlUandTColorManage.DataChanged, AddressOf Me.ctlUandTColorManage_DataChanged
        AddHandler Me.ctlEnableURLDestination.DataChanged, AddressOf Me.ctlEnableURLDestination_DataChanged
        AddHandler Me.ctlSendAddressLimit.DataChanged, AddressOf Me.ctlSendAddressLimit_DataChanged
        AddHandler Me.ctlDefaultAuthType.DataChanged, AddressOf Me.ctlDefaultAuthType_DataChanged
        AddHandler Me.ctlIdPAuthSetting.DataChanged, AddressOf Me.ctlIdPAuthSetting_DataChanged
        AddHandler Me.ctlIdPCacheUserSetting.DataChanged, AddressOf Me.ctlIdPCacheUserSetting_DataChanged
        AddHandler Me.ctlPrintEasyAuthEnable.DataChanged, AddressOf Me.ctlPrintEasyAuthEnable_DataChanged
        AddHandler Me.ctlSelectLimitFunctionLogin.DataChanged, AddressOf Me.ctlSelectLimitFunctionLogin_DataChanged
        AddHandler Me.ctlNfcAuthentication.DataChanged, AddressOf Me.ctlNfcAuthentication_DataChanged
        AddHandler Me.ctlAuthorityPermission.DataChanged, AddressOf Me.ctlAuthorityPermission_DataChanged
        AddHandler Me.ctlBluetoothLeAuthentication.DataChanged, AddressOf Me.ctlBluetoothLeAuthentication_DataChanged

    End Sub
    ''' <summary>
    ''' Mirror of AddHandlerProcess, used before ObjectToGUI runs again after a template is applied.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler Me.ctlCounterLimitAction.DataChanged, AddressOf Me.ctlCounterLimitAction_DataChanged
        RemoveHandler Me.ctlConnect.DataChanged, AddressOf Me.ctlConnect_DataChanged
        RemoveHandler Me.ctlNotSpecifyEx.DataChanged, AddressOf Me.ctlNotSpecify_DataChanged
        RemoveHandler Me.ctlIPFilteringInfo.DataChanged, AddressOf Me.ctlIPFilteringInfo_DataChanged
        RemoveHandler Me.ctlAuthAndPrintSetting.DataChanged, AddressOf Me.ctlAuthAndPrintSetting_DataChanged
        RemoveHandler Me.ctlUserMethod.DataChanged, AddressOf Me.ctlUserMethod_DataChanged
        RemoveHandler Me.ctlUserList.DataChanged, AddressOf Me.ctlUserList_DataChanged
        RemoveHandler Me.ctlLogOut.DataChanged, AddressOf Me.ctlLogOut_DataChanged
        RemoveHandler Me.ctlPublicUser.DataChanged, AddressOf Me.ctlPublicUser_DataChanged
        RemoveHandler Me.ctlPublicBoxLimit.DataChanged, AddressOf Me.ctlPublicBoxLimit_DataChanged
        RemoveHandler Me.ctlUandTColorManage.DataChanged, AddressOf Me.ctlUandTColorManage_DataChanged
        RemoveHandler Me.ctlEnableURLDestination.DataChanged, AddressOf Me.ctlEnableURLDestination_DataChanged
        RemoveHandler Me.ctlSendAddressLimit.DataChanged, AddressOf Me.ctlSendAddressLimit_DataChanged
        RemoveHandler Me.ctlDefaultAuthType.DataChanged, AddressOf Me.ctlDefaultAuthType_DataChanged
        RemoveHandler Me.ctlIdPAuthSetting.DataChanged, AddressOf Me.ctlIdPAuthSetting_DataChanged
        RemoveHandler Me.ctlIdPCacheUserSetting.DataChanged, AddressOf Me.ctlIdPCacheUserSetting_DataChanged
        RemoveHandler Me.ctlPrintEasyAuthEnable.DataChanged, AddressOf Me.ctlPrintEasyAuthEnable_DataChanged
        RemoveHandler Me.ctlSelectLimitFunctionLogin.DataChanged, AddressOf Me.ctlSelectLimitFunctionLogin_DataChanged
        RemoveHandler Me.ctlNfcAuthentication.DataChanged, AddressOf Me.ctlNfcAuthentication_DataChanged
        RemoveHandler Me.ctlAuthorityPermission.DataChanged, AddressOf Me.ctlAuthorityPermission_DataChanged
        RemoveHandler Me.ctlBluetoothLeAuthentication.DataChanged, AddressOf Me.ctlBluetoothLeAuthentication_DataChanged

    End Sub
    ''' <summary>
    ''' Decides whether the general path of DataChengedProcess may overwrite EditFlag. It returns
    ''' False only when the box limit branch has produced a flag since InitForm and public users are
    ''' on under user settings; that branch's flag is then kept. This affects only the flag set
    ''' before the row scan, which replaces it whenever the list has rows.
    ''' </summary>
    Private Function CanChangeFlag() As Boolean
        If Me.PublicUserBoxLimitFlag = EEditFlag.Unspecified Then
            Return True
        End If
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso _
           Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True AndAlso _
           Me.PublicUserBoxLimitFlag <> EEditFlag.Unspecified Then
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Central change handler for row intListIndex of type enmType. It writes all editors into
    ''' DeviceData, validates, refreshes that row's status, value and result columns, then derives
    ''' the AuthSetting EditFlag from all rows. IsNeedAllValidate False is used for chained calls so
    ''' that CCommon.AllValidator runs once, in the last call of the chain. It calls itself once for
    ''' the box limit row when the public user row has an error.
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
        Dim strErrorMsg As String = ""
        Dim strErrorItemArray() As String = Nothing
        Dim intErrorItemArray() As Constant.Fixed.AUTH_SETTING = Nothing

        Dim strStep1Value As String
        Dim strValue As String
        Dim intErrorIndex As Integer = -1
        Dim blnErrorFlag As Boolean
        Dim blnUpdateFlag As Boolean


        ' All editors, not only the changed one, are copied into DeviceData first, so every later
        ' comparison uses the current screen state.
        Me.GUIToObject(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting)

        If enmType = TypeSetting.ctlIdPAuthSetting Then
            ' The prompt appears only while the IdP checkbox holds focus, so calls that reprocess
            ' this row while focus is elsewhere, such as the rebuild after a template, do not
            ' prompt. It is also shown only when the setting is now on.
            If Me.ctlIdPAuthSetting.chkData_Acs.ContainsFocus = True Then
                If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting Then
                    Dim result As System.Windows.Forms.DialogResult = myMessageBox.ShowYesNoMsgDefaultNo("Message_IdPAuthSettingWarning")
                    If result = Windows.Forms.DialogResult.No Then
                        ' The handler is detached while the checkbox is cleared, so any
                        ' DataChanged raised by that change is not handled. The stored value is
                        ' copied from the checkbox because GUIToObject has already run.
                        RemoveHandler Me.ctlIdPAuthSetting.DataChanged, AddressOf Me.ctlIdPAuthSetting_DataChanged
                        Me.ctlIdPAuthSetting.chkData_Acs.Checked = False
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsIdPAuthSetting = Me.ctlIdPAuthSetting.chkData_Acs.Checked
                        AddHandler Me.ctlIdPAuthSetting.DataChanged, AddressOf Me.ctlIdPAuthSetting_DataChanged
                    End If
                End If
            End If
        End If

        ' Box limit path: used only when public users are on and user or track settings apply. It
        ' takes the place of the general Validator call for this row type, so when the condition
        ' fails nothing is validated for the box limit here.
        If enmType = TypeSetting.ctlPublicBoxLimit Then
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso _
                    (Me.m_ParameterInfo.DoUserSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True OrElse _
                     Me.m_ParameterInfo.DoTrackSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True) Then
                Dim intPublicBoxCount As Integer

                If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then

                    ' Turning the limit on when DeviceDataB02 had it off marks the setting as
                    ' added even before the value is checked.
                    If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = _
                        Not Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                    End If

                    intPublicBoxCount = CUser.GetPublicBoxCount(Me.m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, Me.m_ParameterInfo.IsAuthTypeServer(Me.m_DeviceInfo, False))

                    ' Checks in order, first failure wins: numeric by Double.TryParse, plain
                    ' integer by pattern, at least the DeviceDataB02 public box count, at most
                    ' 1000. Example with 12 public boxes: "1e3" passes TryParse but fails the
                    ' pattern (InputNumeric), "10" is below 12 and "1001" above 1000 (InputArea),
                    ' and "500" passes.
                    If Me.IsNumeric(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) = False Then
                        strErrorMsg = "ValidateError_InputNumeric"

                    ElseIf Me.chkPattern(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit, "[-]?[0-9]+[0-9]*") = False Then
                        strErrorMsg = "ValidateError_InputNumeric"
                    ElseIf System.Convert.ToInt32(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) < intPublicBoxCount Then
                        strErrorMsg = "ValidateError_InputArea"

                    ElseIf System.Convert.ToInt32(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) > 1000 Then
                        strErrorMsg = "ValidateError_InputArea"

                    End If
                    ' An error marks this row through intErrorIndex and sets Warning. Otherwise
                    ' the flag reverts to the DeviceDataB02 flag when the whole setting equals it,
                    ' and is Add when not.
                    If strErrorMsg <> "" Then
                        intErrorIndex = intListIndex
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Warning
                    Else
                        If Me.SettingValueEquals = True Then
                            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.EditFlag
                        Else
                            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                        End If
                    End If
                    ' Remembered so that CanChangeFlag can keep the general path from replacing
                    ' it.
                    Me.PublicUserBoxLimitFlag = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag
                Else
                    ' Limit off: if DeviceDataB02 had it on, the change is Add. Otherwise only a
                    ' change of the public-user switch counts: turning public users on at security
                    ' level "High" gives Warning, and any other change of it gives Add. With the
                    ' switch unchanged and a flag already decided, the flag is cleared once the
                    ' setting equals DeviceDataB02 again.
                    If Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                    Else
                        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsPublicUser) = False Then
                            'バージョン間で差異が発生しない為
                            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Warning
                            Else
                                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                            End If
                        Else
                            '判定開始用フラグが初期状態ではない場合
                            If Me.PublicUserBoxLimitFlag <> EEditFlag.Unspecified Then
                                '取得時と完全に一致する場合
                                If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = True Then
                                    'Flag不要状態にする
                                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Unspecified
                                End If
                            End If
                        End If
                    End If
                    Me.PublicUserBoxLimitFlag = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag
                End If
            End If
        Else
            ' General path: a valid setting takes the DeviceDataB02 flag when SettingValueEquals
            ' holds and Add when not, unless CanChangeFlag keeps a box limit decision. An invalid
            ' setting becomes Warning, and a general message is mapped to its row.
            If CAuthSetting.Validator(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strErrorMsg, strErrorItemArray, intErrorItemArray, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) = True Then
                If Me.SettingValueEquals() = True Then
                    If Me.CanChangeFlag() = True Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.EditFlag
                    End If
                Else
                    If Me.CanChangeFlag() = True Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                    End If
                End If
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Warning
                If strErrorMsg <> "" Then
                    intErrorIndex = Me.GetErrorIndex()
                End If
            End If
        End If

        ' The row refresh runs only when the list has rows. During ObjectToGUI, before InitForm,
        ' it is skipped and only the flags above are computed.
        If Me.lstSetting.Items.Count > 0 Then
            ' The edited row's status and result are cleared first; error and update markers are
            ' reapplied below.
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = Me.GetDisplayValue(enmType)
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
            Me.SetForeColor(Me.lstSetting.Items(intListIndex), enmType)
            ' Every validator error item is marked on its row. An error on the public user row,
            ' matched by its displayed name, disables an enabled box limit editor and reprocesses
            ' that row. The nested call takes the box limit path, which does not run the
            ' validator, so the recursion stops there.
            If intErrorItemArray IsNot Nothing Then
                Dim intErrorIndexTmp As Integer
                For i As Integer = 0 To intErrorItemArray.GetUpperBound(0)
                    intErrorIndexTmp = Me.GetErrorIndex(intErrorItemArray(i))

                    If intErrorIndexTmp <> -1 Then
                        Me.lstSetting.Items(intErrorIndexTmp).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error")
                        Me.lstSetting.Items(intErrorIndexTmp).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strErrorItemArray(i))

                        If Me.lstSetting.Items(intErrorIndexTmp).SubItems(COLUMN_ITEM).Text = Library.CResource.GetResource("ColumnName_PublicUser") Then
                            If Me.GetControl(TypeSetting.ctlPublicBoxLimit).Enabled = True AndAlso Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled AndAlso Not Me.m_DeviceManagementInfo.IsLocalFileManagement Then
                                Me.ChangeEnabled(TypeSetting.ctlPublicBoxLimit, False)
                                Me.DataChengedProcess(CInt(Me.ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
                            End If
                        End If
                    End If
                Next
            End If

            ' General error message row, coming either from the box limit check (the edited row)
            ' or from GetErrorIndex() on the general path.
            If intErrorIndex <> -1 Then
                Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error")
                Me.lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strErrorMsg)
            End If

            ' Update marker for the edited row, skipped when it is the error row or already marked
            ' as an error. Differing DeviceDataB02 and current values with an enabled editor show
            ' the update marker, a disabled editor shows nothing, and equal values keep the empty
            ' status set above. The box limit row is always cleared while public users are off.
            If intErrorIndex <> intListIndex Then
                If Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> Library.CResource.GetResource("EditMode_Error") Then
                    strStep1Value = Me.GetDefaultData(enmType)
                    strValue = Me.GetDisplayData(enmType)
                    If (strStep1Value <> strValue) And Me.GetControl(enmType).Enabled = True Then
                        Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Update")
                    ElseIf Me.GetControl(enmType).Enabled = False Then
                        Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If
                    If enmType = TypeSetting.ctlPublicBoxLimit And Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = False Then
                        Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If
                End If
            End If

            ' The final flag comes from all rows and replaces whatever was computed above. Any
            ' error row gives Warning, and the scan stops at the first one; otherwise any update
            ' row gives Add, and otherwise Unspecified. Example: one row marked as updated and
            ' none in error gives Add.
            blnErrorFlag = False
            blnUpdateFlag = False
            If Me.lstSetting.Items.Count > 0 Then
                For i As Integer = 0 To Me.lstSetting.Items.Count - 1
                    If Me.lstSetting.Items(i).SubItems(COLUMN_STATUS).Text.Equals(Library.CResource.GetResource("EditMode_Error")) = True Then
                        blnErrorFlag = True
                        Exit For
                    End If
                    If Me.lstSetting.Items(i).SubItems(COLUMN_STATUS).Text.Equals(Library.CResource.GetResource("EditMode_Update")) = True Then
                        blnUpdateFlag = True
                    End If
                Next
                If blnErrorFlag = True Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Warning
                ElseIf blnUpdateFlag = True AndAlso blnErrorFlag = False Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                ElseIf blnErrorFlag = False AndAlso blnUpdateFlag = False Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Unspecified
                End If

            End If
        End If

        ' Outside Warning, two checks not tied to rows still apply: DoChangeAuthSetting returning
        ' False clears the flag, and a differing AuthenticateMode then sets Add again.
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag <> EEditFlag.Warning Then
            If CAuthSetting.DoChangeAuthSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = False Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Unspecified
            End If
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthenticateMode.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthenticateMode) = False AndAlso _
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Unspecified Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
            End If
        End If

        If IsNeedAllValidate = True Then
            CCommon.AllValidator(Me.m_DeviceInfo.DeviceData, Me.m_DeviceInfo)
        End If
        ' The tree is refreshed after every processed change, including each call of a chain.
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, True, True)
    End Sub

    ''' <summary>
    ''' Row for the general validation error item held in Validater.ErrorItem_AUTH_SETTING.
    ''' </summary>
    Private Function GetErrorIndex() As Integer
        Return Me.GetErrorIndex(Validater.ErrorItem_AUTH_SETTING)
    End Function

    ''' <summary>
    ''' Maps a validation item to its row through the editor Tag written by CreateViewSubItem. Items
    ''' with empty cases and any unlisted item return -1, so their errors are not shown on a row.
    ''' </summary>
    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Constant.Fixed.AUTH_SETTING) As Integer
        Dim intIndex As Integer = -1


        Select Case objSecurityErrorItemList

                '12.	端末のカウンタ制限時の動作
            Case Constant.Fixed.AUTH_SETTING.CommonMode_LimitAction
                intIndex = CInt(Me.ctlCounterLimitAction.Tag)

                '非認証ユーザー印刷許可
            Case Constant.Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn
                intIndex = CInt(Me.ctlNotSpecifyEx.Tag)

                'IP Filtering
            Case Constant.Fixed.AUTH_SETTING.CommonMode_IPAddressRangeSettings
                intIndex = CInt(Me.ctlIPFilteringInfo.Tag)

                '17. ユーザ認証 
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ListOn
                intIndex = CInt(Me.ctlUserList.Tag)

                '17 1.	パブリックアカウントを使用
            Case Constant.Fixed.AUTH_SETTING.AuthMode_PublicUser
                intIndex = CInt(Me.ctlPublicUser.Tag)

                '17 1.	URL有効設定
            Case Constant.Fixed.AUTH_SETTING.AuthMode_EnableURLDestination
                intIndex = CInt(Me.ctlEnableURLDestination.Tag)

            Case Constant.Fixed.AUTH_SETTING.AuthMode_SendAddressLimit
                intIndex = CInt(Me.ctlSendAddressLimit.Tag)

            Case Constant.Fixed.AUTH_SETTING.AuthMode_DefaultAuthType
                intIndex = CInt(Me.ctlDefaultAuthType.Tag)
            Case Constant.Fixed.AUTH_SETTING.AuthMode_IdPAuthSetting
                intIndex = CInt(Me.ctlIdPAuthSetting.Tag)
            Case Constant.Fixed.AUTH_SETTING.AuthMode_IdPCacheUserSetting
                intIndex = CInt(Me.ctlIdPCacheUserSetting.Tag)

            Case Constant.Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationEnable
                intIndex = CInt(Me.ctlPrintEasyAuthEnable.Tag)
            Case Constant.Fixed.AUTH_SETTING.CommonMode_NoAuthPullScanOn
            Case Constant.Fixed.AUTH_SETTING.CommonMode_LogoutDisplaySetting

            Case Constant.Fixed.AUTH_SETTING.AuthMode_AuthType
            Case Constant.Fixed.AUTH_SETTING.AuthMode_AssignedAuthUser

            Case Constant.Fixed.AUTH_SETTING.AuthMode_BoxAdmin
            Case Constant.Fixed.AUTH_SETTING.AuthMode_EnableHomeAddress

            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTimeV2

            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ServerType
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_DefaultActiveDirectoryDomain
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ArraySize
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Index
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_Entry
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryDomain
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryDomainInfoList_ActiveDirectoryDomainInfo_ActiveDirectoryTimeout
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_NtlmDomain
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_AuthenticationWithPassword
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnablePrint
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScan
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnablePrintSend
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableCopy
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableFaxSend
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableBox
            Case Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_FunctionLimit_EnableScanToUsb

            Case Constant.Fixed.AUTH_SETTING.TrackMode_TrackType


        End Select

        Return intIndex
    End Function

    ''' <summary>
    ''' True only when the whole AuthSetting equals DeviceDataB02 by Equals and the
    ''' IsWithUserAuthentication values also match.
    ''' </summary>
    Private Function SettingValueEquals() As Boolean
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = False Then
            Return False
        End If
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication Then
            Return True
        End If
        Return False
    End Function


#End Region

    ''' <summary>
    ''' Each simple handler passes the sender's Tag, which holds the row index written by
    ''' CreateViewSubItem, together with its own TypeSetting.
    ''' </summary>
    Private Sub ctlCounterLimitAction_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlCounterLimitAction)
    End Sub

    Private Sub ctlUandTColorManage_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlUandTColorManage)
    End Sub

    ''' <summary>
    ''' The public user row is reprocessed first without AllValidator, then the link row with it.
    ''' Both rows end up current, and AllValidator runs once.
    ''' </summary>
    Private Sub ctlConnect_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(Me.ctlPublicUser.Tag), TypeSetting.ctlPublicUser, False)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlConnect)
    End Sub

    Private Sub ctlNotSpecify_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        '非認証ユーザー印刷許可
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlNotSpecify)
        ' Runs after the non-specified print row has been processed. IP filtering is enabled
        ' unless the new value is "false" in any letter case, and its row is then reprocessed
        ' without AllValidator so its colour and status follow.
        If Me.myIsAllowIPFilterSetting = True Then
            Dim strValue As String = String.Empty
            Dim value As Boolean = False
            If (Me.ctlNotSpecifyEx.GetValue.ToLower <> Boolean.FalseString.ToLower) Then

                value = True
            End If
            Me.ChangeEnabled(TypeSetting.ctlIPFilteringInfo, value)
            Me.DataChengedProcess(CInt(Me.ctlIPFilteringInfo.Tag), TypeSetting.ctlIPFilteringInfo, False)
        End If
    End Sub

    Private Sub ctlIPFilteringInfo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'IPフィルタリング許可設定
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlIPFilteringInfo)
    End Sub

    Private Sub ctlAuthAndPrintSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlAuthAndPrintSetting)
    End Sub

    Private Sub ctlPublicBoxLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlPublicBoxLimit)
    End Sub

    ''' <summary>
    ''' The box limit editor follows the public-user checkbox. The box limit row is reprocessed
    ''' before the public user row only when that row exists (installed HDD, no local file
    ''' management), so the box limit flag is decided first.
    ''' </summary>
    Private Sub ctlPublicUser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim blnPublicUserFlag As Boolean = Me.ctlPublicUser.DataCheck
        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
            Me.ChangeEnabled(TypeSetting.ctlPublicBoxLimit, blnPublicUserFlag)
        End If

        If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled AndAlso Not Me.m_DeviceManagementInfo.IsLocalFileManagement Then
            Me.DataChengedProcess(CInt(Me.ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
        End If
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlPublicUser)

    End Sub

    Private Sub ctlUserList_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlUserList)
    End Sub

    Private Sub ctlLogOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlLogOut)
    End Sub

    ''' <summary>
    ''' Reacts to a new auth method using the editor's current value, before DataChengedProcess
    ''' stores it. Server methods add the LDAP and print-easy tree nodes when card auth or
    ''' print-easy need them; other methods remove them and restore the card write settings from
    ''' DeviceDataB02. It then sets the default auth type and print-easy enabled states and
    ''' processes those two rows without AllValidator before the auth method row itself.
    ''' </summary>
    Private Sub ctlUserMethod_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Me.ctlUserMethod.GetValue = "Server" OrElse Me.ctlUserMethod.GetValue = "DeviceAndServer" Then

            'サーバーを使用に関する警告を表示するようにする
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then
                ' Nodes are added only when not already present and PKI mode is not running, so
                ' selecting a server method again does not add them twice.
                If Me.m_ParameterInfo.FDeviceView.ExistsAuthLdapSetingNode = False AndAlso _
                   Me.m_ParameterInfo.FDeviceView.PKIModeRuning = False Then
                    Me.m_ParameterInfo.FDeviceView.AddAuthLdapServerSettingNode()
                End If
            End If

            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then

                ' Only the plain "Server" method turns auth data search on. Its edit flag is
                ' Unspecified while it still equals DeviceDataB02, and Add otherwise.
                If Me.ctlUserMethod.GetValue() = "Server" Then

                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.IsEnable = True

                    '1.1.5.	LDAPのカード認証に関する設定が存在しない場合、デフォルトで追加する
                    Me.m_ParameterInfo.FDeviceView.AddAuthLdapCardInformationWriteSettingNode()

                    'カード認証を利用する設定に変更が加わった場合のカード認証の情報書き込み設定の更新フラグをセットする
                    If Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch) Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = EEditFlag.Unspecified
                    Else
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = EEditFlag.Add
                    End If

                End If

            End If

            ' Reads the stored print-easy flag, which reflects the last processed change rather
            ' than a pending one.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable = True Then
                If Me.m_ParameterInfo.FDeviceView.ExsitPrintEasySettingNode = False AndAlso _
                   Me.m_ParameterInfo.FDeviceView.PKIModeRuning = False Then

                    If Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication) Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Unspecified

                    Else
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Add

                    End If

                    Me.m_ParameterInfo.FDeviceView.AddPrintEasySettingNode()
                End If
            End If

        Else
            'サーバーを使用のチェックを外す場合
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.IsCardAuth = True Then
                If Me.m_ParameterInfo.FDeviceView.ExistsAuthLdapSetingNode = True Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = EEditFlag.Unspecified
                    ' Leaving the server methods removes the card write node and, just below,
                    ' replaces the card write settings with a copy of the DeviceDataB02 ones,
                    ' discarding edits made to them.
                    Me.m_ParameterInfo.FDeviceView.RemoveAuthLdapCardInformationWriteSettingNode()

                    'ローカル認証装置設定（認証＆プリントの利用可能にしたタイミングで状態を作る）
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.Copy()
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.EditFlag = EEditFlag.Unspecified

                    Me.m_ParameterInfo.FDeviceView.RemoveAuthLdapServerSettingNode()
                End If
            End If
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable = True Then
                If Me.m_ParameterInfo.FDeviceView.ExsitPrintEasySettingNode = True Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Unspecified
                    Me.m_ParameterInfo.FDeviceView.RemovePrintEasySettingNode()
                End If
            End If
        End If

        ' Same rules as ChangeEnableADReusableTime and isAuthModeSupportPrintEasySetting, applied
        ' to the editor's current value; the PKI mode test of the latter is not part of this
        ' check.
        If Me.ctlUserMethod.GetValue = "DeviceAndServer" OrElse Me.ctlUserMethod.GetValue = "DeviceAndExtServer" Then
            'ADの再利用
            'ユーザー認証時に サーバー化の設定を利用する の設定
            Me.ChangeEnabled(TypeSetting.ctlDefaultAuthType, True)

        Else
            Me.ChangeEnabled(TypeSetting.ctlDefaultAuthType, False)
        End If

        'プリント簡易認証有効設定
        If Me.ctlUserMethod.GetValue = "DeviceAndServer" OrElse _
           Me.ctlUserMethod.GetValue = "Server" OrElse _
           Me.ctlUserMethod.GetValue = "Device" Then


            Me.ChangeEnabled(TypeSetting.ctlPrintEasyAuthEnable, True)
        Else
            Me.ChangeEnabled(TypeSetting.ctlPrintEasyAuthEnable, False)
        End If

        'ADの再利用
        Me.DataChengedProcess(CInt(Me.ctlDefaultAuthType.Tag), TypeSetting.ctlDefaultAuthType, False)

        'プリント簡易認証
        Me.DataChengedProcess(CInt(Me.ctlPrintEasyAuthEnable.Tag), TypeSetting.ctlPrintEasyAuthEnable, False)

        ' Processed last and with AllValidator, so validation covers the method and the two
        ' dependent rows processed just before.
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlUserMethod)
    End Sub

    Private Sub ctlEnableURLDestination_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlEnableURLDestination)
    End Sub

    Private Sub ctlSendAddressLimit_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlSendAddressLimit)
    End Sub

    Private Sub ctlDefaultAuthType_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlDefaultAuthType)
    End Sub

    Private Sub ctlIdPAuthSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlIdPAuthSetting)
    End Sub

    Private Sub ctlIdPCacheUserSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlIdPCacheUserSetting)
    End Sub

    ''' <summary>
    ''' Detail node handling uses the stored auth type through
    ''' isAuthModeSupportPrintEasyDetailSetting. Turning print-easy on for DeviceAndServer or Server
    ''' outside PKI mode adds the node if absent, with its flag Unspecified while it equals
    ''' DeviceDataB02. Turning it off, or any other auth type, removes an existing node and clears
    ''' its flag. Convert.ToBoolean needs Boolean text from GetValue.
    ''' </summary>
    Private Sub ctlPrintEasyAuthEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If System.Convert.ToBoolean(Me.ctlPrintEasyAuthEnable.GetValue()) AndAlso Me.isAuthModeSupportPrintEasyDetailSetting = True Then
            ' プリント簡易認証有効が有効の場合

            'プリント簡易認証ノードが存在していない場合　と pkiモードでないときのみ
            If Me.m_ParameterInfo.FDeviceView.ExsitPrintEasySettingNode = False AndAlso _
               Me.m_ParameterInfo.FDeviceView.PKIModeRuning = False Then

                If Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PrintEasyAuthentication.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication) Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Unspecified
                Else
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Add
                End If
                Me.m_ParameterInfo.FDeviceView.AddPrintEasySettingNode()

            End If
        Else
            ' プリント簡易認証有効が無効の場合

            'プリント簡易認証ノードが存在している場合
            If Me.m_ParameterInfo.FDeviceView.ExsitPrintEasySettingNode = True Then

                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PrintEasyAuthentication.EditFlag = EEditFlag.Unspecified
                Me.m_ParameterInfo.FDeviceView.RemovePrintEasySettingNode()
            End If

        End If
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlPrintEasyAuthEnable)

    End Sub

    Private Sub ctlSelectLimitFunctionLogin_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlSelectLimitFunctionLogin)
    End Sub

    ''' <summary>
    ''' Re-reads counter limit action, auth method and colour management from DeviceData with
    ''' editing enabled, reapplies the auth method enabling rules and re-evaluates the mode button.
    ''' Other editors and the list rows are left as they are.
    ''' </summary>
    Public Sub Refrash()
        Me.ctlCounterLimitAction.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.LimitAction, True)

        'ユーザー認証方式
        Me.ctlUserMethod.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthType, True)

        'モノカラーと2色のカウンタ割り当て
        Me.ctlUandTColorManage.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack.ColorManage, True)
        Me.ChangeUserMethodEnabled()
        'ウィザード押下時のボタン有効可判断を行います
        Me.DisablebtnChangeMode()
    End Sub
    ''' <summary>
    ''' The mode button is enabled only when no AuthSetting, track or user data is edited or in
    ''' error in either DeviceDataVLAN or DeviceData, and DeviceData's server setting is neither
    ''' edited nor in error. Any pending edit or error disables it.
    ''' </summary>
    Private Sub DisablebtnChangeMode()
        Dim blnIsEnable As Boolean = False

        blnIsEnable = _
            Not CAuthSetting.IsEdited(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
           Not CAuthSetting.IsError(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) AndAlso _
            Not CTrack.IsEdited(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
           Not CTrack.IsError(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection) AndAlso _
           Not CUser.IsEdited(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection) AndAlso _
           Not CUser.IsError(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection)
        blnIsEnable = blnIsEnable AndAlso _
                      Not CAuthSetting.IsEdited(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) AndAlso _
                     Not CAuthSetting.IsError(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) AndAlso _
                      Not CTrack.IsEdited(Me.m_DeviceInfo.DeviceData.Authentication.TrackCollection) AndAlso _
                     Not CTrack.IsError(Me.m_DeviceInfo.DeviceData.Authentication.TrackCollection) AndAlso _
                     Not CUser.IsEdited(Me.m_DeviceInfo.DeviceData.Authentication.UserCollection) AndAlso _
                     Not CUser.IsError(Me.m_DeviceInfo.DeviceData.Authentication.UserCollection) AndAlso _
                      Not CAuthSetting.IsEditedServerSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) AndAlso _
                     Not CAuthSetting.IsErrorServerSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting)
        Me.btnChangeMode_Acs.Enabled = blnIsEnable
    End Sub
    ''' <summary>
    ''' Replaces the AuthSetting with a template chosen in a dialog. It refuses up front when
    ''' DeviceDataVLAN holds more than 500 users with an HDD installed in DeviceDataB02, or more
    ''' than 50 without one. On OK the template is converted, parts of the previous and
    ''' DeviceDataB02 settings are carried over, user limits are set, and the view is rebuilt with
    ''' every row reprocessed.
    ''' </summary>
    Private Sub btnChangeMode_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode_Acs.Click
        '認証モード変更のTemplateを取得し、ダイアログを表示
        If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
            ' Example: 501 users with an HDD, or 51 without, shows the error and leaves everything
            ' unchanged.
            If Me.m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count > 500 Then
                Me.myMessageBox.ShowErrorMsg("Message_MoreUserInNW2")
                Exit Sub
            End If
        Else
            If Me.m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection.Count > 50 Then
                Me.myMessageBox.ShowErrorMsg("Message_MoreUserInNW2")
                Exit Sub
            End If
        End If

        Me.m_ParameterInfo.FDeviceView.GetTemplate()

        Dim objForm As New GUI.Setting.Authentication.Auth.Template.FList(Me.m_ParameterInfo, Me.m_DeviceInfo, False)

        If objForm.ShowDialog = DialogResult.OK Then


            Dim objOldServerInfoList As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList

            ' Reference to the current server list, kept so that template servers can be merged
            ' into it after the AuthSetting object is replaced.
            objOldServerInfoList = Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList

            ' ca is passed as Nothing to ConvertItem, and the converted result is copied before it
            ' becomes DeviceData's AuthSetting.
            Dim ca As DataObjectV719.Device.UserAuth.CAuthSetting = Nothing

            '読み込んだテンプレートにサーバを設定する
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting = DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(objForm.SelectedTemplate.Template, ca, Me.m_DeviceInfo.IsMonoMachine).Copy

            ' For these two template names the public user function limits come from DeviceDataB02
            ' instead of the template.
            If objForm.SelectedTemplate.TemplateName = "system3" OrElse objForm.SelectedTemplate.TemplateName = "system4" Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.PublicUserSetting.FunctionLimit = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.Copy
            End If

            ' The IP address range list always comes from DeviceDataB02, so a template never
            ' changes it.
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Copy

            'ユーザー登録上限数設定
            If Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                ' DeviceDataVLAN gets MaxEntry and AssignedAuthUser of 500/500 with an HDD, or
                ' 50/50 without, when its own simple mode is ModeGoToAccountAllowOnHdd2, and 0/0
                ' otherwise. DeviceData follows the new mode: Hdd2 or AllApp are set to the
                ' maximum for both, Hdd3 assigns four fifths of it, the two NoAuth modes get the
                ' maximum with 0 assigned, and any other mode gets 0/0.
                If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode) Then

                    '切り替えたモードが全員認証可の場合
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "500"
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "500"
                    ' With the VLAN side at 500 the DeviceData maximum is also 500: 500/500, Hdd3
                    ' 500/400, NoAuth modes 500/0.
                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                       DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd_AllApp.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'グループ毎承認可・全アプリ使用制限可
                        'で選んだテンプレートがグループ毎承認可・全アプリ使用制限可か全員認証可
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "500"

                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd3.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        '指定のアプリケーションのみ制限可でテンプレートが指定のアプリケーションのみ制限可の場合（認証アプリケーション部門数を設定）
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "400"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                           DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd_RUserCounterOff.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode OptionHDDあり カウンターあり
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        'Devicemode filtering Devicemode OptionHDDなし カウンターなし
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If

                Else
                    '切り替えたモードが全員認証可以外の場合
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "0"
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"

                    ' With the VLAN side at 0 the DeviceData maximum rises to 1000: 1000/1000,
                    ' Hdd3 1000/800, NoAuth modes 1000/0.
                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                       DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd_AllApp.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode filtering Devicemode on hdd
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "1000"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "1000"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd3.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "1000"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "800"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                           DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd_RUserCounterOff.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode Optionhdd カウンターあり
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "1000"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        'Devicemode filtering
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If
                End If
            Else
                'opヒッヂなしならば
                If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                    '切り替えたモードが全員認証可の場合
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "50"
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "50"
                    ' Without an HDD and with the VLAN side at 50, DeviceData gets 50/50, Hdd3
                    ' 50/40, NoAuth modes 50/0, otherwise 0/0.
                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                       DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd_AllApp.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode filtering Devicemode on hdd
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "50"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd3.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "40"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                           DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd_RUserCounterOff.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode Optionhdd　カウンタあり
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        'Devicemode filtering
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If
                Else
                    '切り替えたモードが全員認証可以外の場合
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "0"
                    Me.m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    ' Without an HDD and with the VLAN side at 0, DeviceData gets 100/100, Hdd3
                    ' 100/80, NoAuth modes 100/0, otherwise 0/0.
                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                       DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd_AllApp.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode filterings Devicemode on hdd
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "100"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "100"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeGoToAccountAllowOnHdd3.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "100"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "80"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd2.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Or _
                           DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.ModeNoAuthOnHdd_RUserCounterOff.Equals(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) Then
                        'Devicemode optionhdd
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "100"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        'Devicemode filtering
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"
                        Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If

                End If
            End If
            ' Called with the whole Authentication object after the limits are set, passing the
            ' DeviceDataB02 HDD installed flag.
            CAuthSetting.UpdateAuthSettingForHdd(Me.m_DeviceInfo.DeviceData.Authentication, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)

            '★なぜか同じサーバーがテンプレートに追加される
            For Each objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo In Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                'テンプレートサーバ 群の登録されていないサーバをセットしていく
                If objAuthenticationServerInfo.IsEntry Then

                    ' Each entered template server goes into the first free (non-entry) slot of
                    ' the previous list, and its Index becomes the slot number counted from 1.
                    ' Example: slots entry, free, free and one template server put it in the
                    ' second slot with Index "2". With no free slot the server is dropped. A
                    ' filled slot now counts as an entry, so the next server takes the next free
                    ' one.
                    For i As Integer = 0 To objOldServerInfoList.Count - 1
                        If objOldServerInfoList.Item(i).IsEntry = False Then
                            objOldServerInfoList.Item(i) = objAuthenticationServerInfo
                            objOldServerInfoList.Item(i).Index = (i + 1).ToString
                            Exit For
                        End If
                    Next

                End If
            Next


            '機能制限使用許諾を制限機能の以下に設定
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableCopy = True Then
                ' Each Boolean server function limit is mirrored into its string counterpart for
                ' copy, fax send, print, print send and scan: True gives "All", False gives "Off".
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2 = "All"
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2 = "Off"
            End If

            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFaxSend = True Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2 = "All"
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2 = "Off"
            End If

            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrint = True Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2 = "All"
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2 = "Off"
            End If

            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrintSend = True Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2 = "All"
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2 = "Off"
            End If

            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScan = True Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2 = "All"
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2 = "Off"
            End If

            ' The merged list becomes the server list and the AD ticket reuse time comes from
            ' DeviceDataB02, so the template contributes added servers but not these two values.
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList = objOldServerInfoList
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2

            ' FromAddressLock2 is forced to "PriorityUserAddr". Only an actual change flags
            ' OperationLevel as Add and refreshes the template view.
            If Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2.Equals("PriorityUserAddr") = False Then
                Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2 = "PriorityUserAddr"
                Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag = EEditFlag.Add
                Me.m_ParameterInfo.FDeviceView.refresh2Template(Me.m_DeviceInfo)
            End If
            '再表示するために一旦Handle_Removeする。
            Me.RemoveHandlerProcess()
            ' The handlers were removed first because ObjectToGUI attaches them again. The list is
            ' cleared because InitForm appends rows and restarts indexes at zero.
            Me.lstSetting.Items.Clear()
            Me.ObjectToGUI()

            '認証以後のステータスを確実に更新する
            Me.lstSetting.BeginUpdate()
            ' Every row is reprocessed with AllValidator so its status reflects the new setting;
            ' BeginUpdate suspends repainting for the loop.
            For i As Integer = 0 To Me.lstSetting.Items.Count - 1
                DataChengedProcess(i, CType(Me.lstSetting.Items(i).Tag, TypeSetting), True)
            Next
            Me.lstSetting.EndUpdate()

            ' Unless a Warning was set, the flag is finally decided by plain equality with
            ' DeviceDataB02, replacing the row-based result.
            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag <> EEditFlag.Warning Then
                If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.Equals(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = True Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Unspecified
                Else
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.EditFlag = EEditFlag.Add
                End If
            End If
            CCommon.AllValidator(Me.m_DeviceInfo.DeviceData, Me.m_DeviceInfo)
            ' Server entries are validated separately. ServerEditFlag becomes Add when the server
            ' setting differs from DeviceDataB02, unless it is already Warning.
            CAuthServerSetting.AllValidator(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList)

            If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.IsSameServerSetting(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = False Then
                If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag <> EEditFlag.Warning Then
                    Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = EEditFlag.Add
                End If
            End If

            'Update TreeView
            Me.m_ParameterInfo.FDeviceView.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType)
            ' The tree is refreshed at the auth root, then the selected node is expanded; that
            ' last call needs a selected node after FormRefrash.
            Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, True, True, False)
            Me.m_ParameterInfo.FDeviceView.treFunc.SelectedNode.ExpandAll()

        End If

        ' Reached for both dialog results.
        objForm.Dispose()
        objForm = Nothing
    End Sub

    Private Sub ctlNfcAuthentication_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlNfcAuthentication)
    End Sub

    Private Sub ctlAuthorityPermission_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlAuthorityPermission)
    End Sub

    Private Sub ctlBluetoothLeAuthentication_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlBlueToothLeAuthentication)
    End Sub
    ''' <summary>
    ''' Anchors the pattern with ^ and $ so the whole string has to match. With the box limit
    ''' pattern, "-5" and "0012" match, while "1.5", " 7" and "" do not.
    ''' </summary>
    Private Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean
        Return System.Text.RegularExpressions.Regex.Match(tgtVal, "^" & tgtPattern & "$").Success
    End Function
    ''' <summary>
    ''' Double.TryParse uses the current culture and accepts forms such as "1e3" or, where commas
    ''' group digits, "1,000"; the pattern check that follows it in DataChengedProcess rejects
    ''' those. Declared here, it hides Visual Basic's own IsNumeric inside this class.
    ''' </summary>
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim tmp As Double = 0
        Return Double.TryParse(sCheck, tmp)
    End Function
#End Region

#End Region


End Class
End Namespace
