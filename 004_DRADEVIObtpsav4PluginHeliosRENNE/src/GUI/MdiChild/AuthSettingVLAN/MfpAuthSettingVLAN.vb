' Edits the authentication settings held in DeviceDataVLAN through a four-column list (status,
' item, value, result). Each row has a docked editor control, and only the editor for the selected
' row is shown. Load calls ObjectToGUI. When the mode allows authentication settings, ObjectToGUI
' fills the combos, loads data, builds rows through InitForm and only then attaches the
' DataChanged handlers. CreateViewSubItem stores each row's list index in its editor's Tag, and
' the handlers and GetErrorIndex read it back. On every edit DataChengedProcess writes editor
' values into DeviceDataVLAN, compares them with DeviceDataB02VLAN and settles the EditFlag as
' NoChange, NotEdited or NeedAll. The change-mode button replaces the settings with a template and
' rebuilds the whole view.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common


Namespace GUI.MdiChild.AuthSettingVLAN
    ''' <summary>
    ''' 認証設定画面。本体装置認証用
    ''' </summary>
    Public Class MfpAuthSettingVLAN
        Inherits AbstractMfpView

        ''' <summary>
        ''' Subtracted from the list view width before the columns are sized, so the four columns
        ''' together leave room for a vertical scrollbar instead of overflowing horizontally.
        ''' </summary>
        Private Const SCROLLBAR_WIDTH As Integer = 22

        ''' <summary>
        ''' Indices into ListViewItem.SubItems. Index 0 is the item's own text, so the status column
        ''' is the text passed to Items.Add and the other three are appended in this order by
        ''' CreateViewSubItem.
        ''' </summary>
        Private Const COLUMN_STATUS As Integer = 0
        Private Const COLUMN_ITEM As Integer = 1
        Private Const COLUMN_VALUE As Integer = 2
        Private Const COLUMN_RESULT As Integer = 3

        ''' <summary>
        ''' メッセージボックス
        ''' </summary>
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' Row index handed to the next row created. InitForm resets it to 0 and CreateViewSubItem
        ''' stores it in the editor's Tag before incrementing it, so the first row's editor gets
        ''' "0", the second "1", and so on.
        ''' </summary>
        Private myListIndex As Integer
        ''' <summary>
        ''' Copied from the device at start-up. InitCombo uses it to choose which item list
        ''' ctlNotSpecifyEx receives, and myInit passes it to ctlPublicUser.InitControl.
        ''' </summary>
        Private myIsMonochrom As Boolean
        ''' <summary>
        ''' Read from the device's supported functions in ObjectToGUI. When True, a change to the
        ''' not-specified editor also switches the IP filtering editor on or off and refreshes its
        ''' row.
        ''' </summary>
        Private myIsAllowIPFilterSetting As Boolean

        ''' <summary>
        ''' パブリックユーザーボックス制限数に対するEditFlag格納用(一覧のオートコンプリートのisDirty用)
        ''' </summary>
        Private myPublicUserBoxLimitFlag As CEnumDefine.EEditFlag = CEnumDefine.EEditFlag.NoChange
        ''' <summary>
        ''' Holds the EditFlag that the public box limit branch of DataChengedProcess last produced.
        ''' CanChangeFlag consults it so later edits of other rows do not overwrite that result.
        ''' InitForm puts it back to NoChange whenever rows are rebuilt.
        ''' </summary>
        Private Property PublicUserBoxLimitFlag() As CEnumDefine.EEditFlag
            Get
                Return myPublicUserBoxLimitFlag
            End Get
            Set(ByVal Value As CEnumDefine.EEditFlag)
                myPublicUserBoxLimitFlag = Value
            End Set
        End Property

        ''' <summary>
        ''' myInit reads m_DeviceInfo and m_ParameterInfo and touches designer controls, so it has
        ''' to run after the base constructor has taken the arguments and after InitializeComponent
        ''' has created the controls.
        ''' </summary>
        Public Sub New(ByVal _DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _
                                ByVal _DeviceInfo As DataObjectV719.CDevice, _
                                ByVal _ParameterInfo As CParameterInfo)
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            '初期化処理をここに追加します。
            myInit()
        End Sub

        ''' <summary>
        ''' このフォーム初期処理
        ''' </summary>
        ''' <remarks>カラー・モノクロ機差を吸収。</remarks>
        Private Sub myInit()
            ' カラー機フラグ設定
            myIsMonochrom = m_DeviceInfo.IsMonoMachine

            ' メッセージインスタンス生成
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            '共通部初期設定
            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            'サービスのコンボを初期化する
            InitControl()

            ' 操作パネル設定用リストビュー初期処理
            AllInitialize()
            ' Adds the four columns with Columns.Add and never clears them, so it is meant to run
            ' once here. Rows are added only later, from Load through ObjectToGUI and InitForm,
            ' and each row needs these columns to exist to show its three sub-items.
            InitListView(SCROLLBAR_WIDTH)

            ' フォーム初期化
            AllOff()

            '認証設定モード変更ボタンDisable
            DisablebtnChangeMode()
        End Sub

        ''' <summary>
        ''' 操作パネル設定用リストビュー初期処理
        ''' </summary>
        Private Sub AllInitialize()
            ' Every editor fills the same detail area and they overlap one another. The form stays
            ' usable only because AllOff hides them all and the selection handler then shows
            ' exactly one.
            ctlCounterLimitAction.Dock = DockStyle.Fill
            ctlUserCounter.Dock = DockStyle.Fill
            ctlConnect.Dock = DockStyle.Fill
            ' Every lookup in this class routes TypeSetting.ctlNotSpecify to ctlNotSpecifyEx.
            ' ctlNotSpecify itself is only docked here and hidden in AllOff.
            ctlNotSpecify.Dock = DockStyle.Fill
            ctlNotSpecifyEx.Dock = DockStyle.Fill
            ctlIPFilteringInfo.Dock = DockStyle.Fill
            ctlAuthAndPrintSetting.Dock = DockStyle.Fill
            ctlUserMethod.Dock = DockStyle.Fill
            ctlUserList.Dock = DockStyle.Fill
            ctlLogOut.Dock = DockStyle.Fill
            ctlPublicUser.Dock = DockStyle.Fill
            ctlPublicBoxLimit.Dock = DockStyle.Fill
            ctlUandTColorManage.Dock = DockStyle.Fill
            ctlEnableURLDestination.Dock = DockStyle.Fill
            ctlSendAddressLimit.Dock = DockStyle.Fill
            ctlDefaultAuthType.Dock = DockStyle.Fill
            ctlPrintEasyAuthEnable.Dock = DockStyle.Fill
            ctlSelectLimitFunctionLogin.Dock = DockStyle.Fill
            CtlExtensionCounter.Dock = DockStyle.Fill
            ctlNfcAuthentication.Dock = DockStyle.Fill
            ctlAuthorityPermission.Dock = DockStyle.Fill
            ctlBluetoothLeAuthentication.Dock = DockStyle.Fill
        End Sub

        ''' <summary>
        ''' サービスのコンボを初期化する
        ''' </summary>
        Private Sub InitControl()
            ' The editors differ in their InitControl signatures. Those taking a leading extra
            ' argument get Nothing, and all of them share the form's ToolTip1 and the parameter
            ' info.
            ctlCounterLimitAction.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlUserCounter.InitControl(ToolTip1, m_ParameterInfo)
            ctlConnect.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlNotSpecifyEx.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlIPFilteringInfo.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ' The flag is assigned before ctlAuthAndPrintSetting.InitControl runs below. The
            ' comparison is a case-sensitive string Equals, so only the exact value "None"
            ' disables the action.
            If m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod.Equals("None") = True Then
                ctlAuthAndPrintSetting.AuthAndPrintActionEnable = False
            Else
                ctlAuthAndPrintSetting.AuthAndPrintActionEnable = True
            End If
            ctlAuthAndPrintSetting.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlUserMethod.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlUserList.InitControl(ToolTip1, m_ParameterInfo)
            ctlLogOut.InitControl(ToolTip1, m_ParameterInfo)
            ' The public user editor also gets the monochrome flag and whether the HDD part
            ' exists. GetDefaultData branches on that same HDD flag when it builds the value list
            ' to compare with.
            ctlPublicUser.InitControl(ToolTip1, m_ParameterInfo, myIsMonochrom, m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist)
            ctlPublicBoxLimit.InitControl(ToolTip1, m_ParameterInfo)
            ctlUandTColorManage.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlEnableURLDestination.InitControl(ToolTip1, m_ParameterInfo)
            ctlSendAddressLimit.InitControl(ToolTip1, m_ParameterInfo)
            ctlDefaultAuthType.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            ctlPrintEasyAuthEnable.InitControl(ToolTip1, m_ParameterInfo)
            ctlSelectLimitFunctionLogin.InitControl(Nothing, ToolTip1, m_ParameterInfo)
            CtlExtensionCounter.InitControl(ToolTip1, m_ParameterInfo)
            ctlNfcAuthentication.InitControl(ToolTip1, m_ParameterInfo)
            ctlAuthorityPermission.InitControl(ToolTip1, m_ParameterInfo)
            ctlBluetoothLeAuthentication.InitControl(ToolTip1, m_ParameterInfo)
        End Sub

        ''' <summary>
        ''' 操作パネル設定用リストビュー初期処理
        ''' </summary>
        ''' <param name="intScrollBarWidth">縦スクロールバー幅</param>
        ''' <remarks>listview の項目「状況」「項目」「設定値」「結果」毎の列幅指定 全幅の 10% 15% 30% 45%</remarks>
        Public Sub InitListView(ByVal intScrollBarWidth As Integer)

            ' The result column absorbs rounding so the four widths sum to the full width.
            ' Convert.ToInt32 rounds halves to even. Example: width 527 gives 505, so status
            ' 50.5→50, item 75.75→76, value 151.5→152 and result 505−278=227.
            Dim intFullWidth As Double = Convert.ToDouble(lstSetting.Width - intScrollBarWidth) ' 全体の幅
            Dim intStatusWidth As Integer = Convert.ToInt32(intFullWidth * 0.1) ' 状況列の幅
            Dim intItemWidth As Integer = Convert.ToInt32(intFullWidth * 0.15) ' 項目列の幅
            Dim intValueWidth As Integer = Convert.ToInt32(intFullWidth * 0.3) ' 設定値列の幅
            Dim intResultWidth As Integer = Convert.ToInt32(intFullWidth) - (intStatusWidth + intItemWidth + intValueWidth) ' 結果列の幅

            ' 操作パネル設定 列の初期化
            lstSetting.BeginUpdate()

            ' Details view is required for the columns and sub-items to show. Single selection
            ' lets the selection handler rely on SelectedIndices(0) being the only chosen row.
            lstSetting.View = View.Details
            lstSetting.MultiSelect = False
            lstSetting.GridLines = True
            lstSetting.CheckBoxes = False
            ' The selected row stays highlighted while focus moves into the editor shown beside
            ' the list.
            lstSetting.HideSelection = False
            ' Row order has to stay as it was added, because each editor's Tag stores its row's
            ' index, so the headers are made non-clickable.
            lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
            lstSetting.FullRowSelect = True
            lstSetting.HoverSelection = False

            ' The column captions come from resources. The order of these Add calls has to match
            ' COLUMN_STATUS through COLUMN_RESULT.
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Status", "", ""), intStatusWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), intItemWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), intValueWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Result", "", ""), intResultWidth, HorizontalAlignment.Left)

            lstSetting.EndUpdate()
        End Sub

        ''' <summary>
        ''' データをセット
        ''' </summary>
        Private Sub InitForm()
            ' strMsg, arrMsg and arrError are filled by Validator below. strMsg names one message
            ' key, and arrMsg(i) is the message for error item arrError(i).
            Dim strMsg As String = String.Empty

            Dim arrMsg() As String = Nothing
            Dim arrError As Fixed.AUTH_SETTING() = Nothing
            ' NOTE 操作パネル設定リストの移行
            Dim intErrorIndex As Integer = -1
            ' Rows are being rebuilt, so any earlier box-limit result no longer applies. The
            ' change-mode button reaches this through ObjectToGUI after clearing the list.
            PublicUserBoxLimitFlag = CEnumDefine.EEditFlag.NoChange
            ' Restarting at 0 makes each editor's Tag match the row position in the freshly built
            ' list.
            myListIndex = 0

            '認証モードによって編集可能項目を変更する
            Dim listType As Integer = 0
            ' listType is a two-bit mask: 2 when user settings apply, plus 1 when track settings
            ' apply. Example: user and track gives 3, and track only gives 1, which skips the
            ' user-method row.
            If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = True Then
                listType = 2
            End If


            If m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = True Then
                listType += 1
            End If

            ' Only the user bit decides whether the user-method row is created, and when it is,
            ' that row becomes row 0.
            If (listType And 2) = 2 Then
                ' 認証方式のリストにアイテムを追加と、リストボックス連続選択使用不能
                CreateViewSubItem(Library.CResource.GetResource("ColumnName_UserMethod", "", ""), TypeSetting.ctlUserMethod)

            End If


            ' The default-authentication-type row is always created, so the list never ends up
            ' empty. ObjectToGUI relies on this when it selects item 0.
            CreateViewSubItem(Library.CResource.GetResource("ColumnName_DefaultAuthType", "", ""), TypeSetting.ctlDefaultAuthType)


            ' Runs after the rows exist. It may disable the user-method editor when server
            ' settings are off or the device is in PKI mode.
            ChangeUserMethodEnabled()

            ' On failure the whole AuthSetting is flagged NeedAll, and the rows that the errors
            ' map to are marked with the error status and message.
            If Not Utility.CAuthSetting.Validator(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strMsg, arrMsg, arrError, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) Then
                '正常に設定されていない項目があります。
                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NeedAll

                If strMsg <> "" Then

                    ' The parameterless overload maps the item recorded in
                    ' Validater.ErrorItem_AUTH_SETTING. It returns -1 when that item has no row in
                    ' this list, and then nothing is marked.
                    intErrorIndex = GetErrorIndex()
                    If intErrorIndex <> -1 Then
                        ' SubItems(COLUMN_STATUS) is the item's own text, so this overwrites the
                        ' "updated" label that CreateViewSubItem may have set.
                        lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                        lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strMsg, "", "")
                    End If

                End If

                If Not arrError Is Nothing Then
                    ' arrError and arrMsg are walked as parallel arrays up to arrError's upper
                    ' bound, so arrMsg must hold at least as many entries.
                    For i As Integer = 0 To CInt(arrError.GetUpperBound(0))
                        intErrorIndex = GetErrorIndex(arrError(i))
                        If intErrorIndex <> -1 Then
                            lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                            lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(arrMsg(i), "", "")
                        End If
                    Next
                End If
                intErrorIndex = 0
                ' The tree is refreshed here only when validation failed, after the NeedAll flag
                ' has been set.
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            End If
        End Sub

        ''' <summary>
        ''' The values are stored in each row's Tag and cast back in the selection handler and the
        ''' rebuild loop. noData is 0 and maps to no control. The rest number from 1 in declaration
        ''' order, so inserting a member shifts every later value.
        ''' </summary>
        Public Enum TypeSetting
            noData = 0
            ctlCounterLimitAction
            ctlUserCounter
            ctlConnect
            ctlNotSpecify
            ctlIPFilteringInfo
            ctlAuthAndPrintSetting
            ctlUserList
            ctlLogOut
            ctlPublicUser
            ctlPublicBoxLimit
            ctlUserMethod
            ctlUandTColorManage
            ctlEnableURLDestination
            ctlSendAddressLimit
            ctlDefaultAuthType
            ctlPrintEasyAuthEnable
            ctlSelectLimitFunctionLogin
            ctlExtencionCounter
            ctlNfcAuthentication
            ctlAuthorityPermission
            ctlBlueToothLeAuthentication
        End Enum

        ''' <summary>
        ''' アイテム追加
        ''' </summary>
        Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
            ' Three views of one setting: the comparable machine value from the editor, the device
            ' reference value from DeviceDataB02VLAN, and the human-readable text for the value
            ' column.
            Dim strValue As String = GetDisplayData(enmType)
            Dim strDefaultValue As String = GetDefaultData(enmType)
            Dim strSetting As String = GetDisplayValue(enmType)

            ' 認証方式の処理はリストが出来上がっている物とする。先頭にインデックスが必ず追加されている
            Dim objlist As ListViewItem = lstSetting.Items.Add(GetEditMode(strValue, strDefaultValue))
            objlist.SubItems.Add(strName)
            objlist.SubItems.Add(strSetting)
            objlist.SubItems.Add("")
            ' Keeps the setting type on the row so the selection handler and the rebuild loop can
            ' find the editor again without relying on position.
            objlist.Tag = enmType
            SetForeColor(objlist, enmType)

            ' Saves the row index on the editor as a string. Handlers convert it back with
            ' Convert.ToInt32 to know which row to refresh. Example: with both rows created, the
            ' user method gets "0" and the default auth type "1".
            GetControl(enmType).Tag = Me.myListIndex.ToString()
            myListIndex = myListIndex + 1
        End Sub

        ''' <summary>
        ''' The editor's Enabled state is the only input. A disabled editor greys its row with
        ''' ControlDark, and an enabled one uses the normal window text colour.
        ''' </summary>
        Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
            If GetControl(enmType).Enabled = True Then
                objListViewItem.ForeColor = System.Drawing.SystemColors.WindowText
            Else
                objListViewItem.ForeColor = System.Drawing.SystemColors.ControlDark
            End If
        End Sub

        ''' <summary>
        ''' Only the editor is toggled here. The row colour follows once SetForeColor runs again,
        ''' which DataChengedProcess does for the row it refreshes.
        ''' </summary>
        Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
            GetControl(enmType).Enabled = blnEnabled
        End Sub

        ''' <summary>
        ''' データの値から、編集モードを返す
        ''' </summary>
        Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
            ' Strings are compared exactly. Example: value "True" against reference "False"
            ' returns the resource text for an update, and equal strings return "". Any exception,
            ' such as from the resource lookup, is swallowed and also gives "".
            Try
                If strValue <> strDefaultValue Then
                    Return Library.CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch
                ' 必要時以外は例外を読み飛ばす。
            End Try
            Return ""

        End Function

        ''' <summary>
        ''' Same result as the string overload, but the caller has already decided whether the value
        ''' is dirty.
        ''' </summary>
        Private Function GetEditMode(ByVal isDirty As Boolean) As String
            Try
                If isDirty Then
                    Return Library.CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch
                ' 必要時以外は例外を読み飛ばす。
            End Try
            Return ""

        End Function

        ''' <summary>
        ''' データの取得
        ''' </summary>
        Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
            ' The string returned must use the same spelling as GetDefaultData for the same type,
            ' because the two are compared with <> to decide the "updated" status. Any type not
            ' listed, including noData, returns "".
            Dim strData As String = ""

            Select Case enmType
                Case TypeSetting.ctlCounterLimitAction
                    strData = ctlCounterLimitAction.GetValue()
                Case TypeSetting.ctlUserCounter
                    ' The user counter and extension counter rows return "" here and in
                    ' GetDefaultData, so they can never be marked updated.
                    strData = ""
                Case TypeSetting.ctlConnect
                    strData = ctlConnect.GetValue()
                Case TypeSetting.ctlNotSpecify
                    strData = ctlNotSpecifyEx.GetValue()
                Case TypeSetting.ctlIPFilteringInfo
                    strData = ctlIPFilteringInfo.GetValue()
                Case TypeSetting.ctlAuthAndPrintSetting
                    strData = ctlAuthAndPrintSetting.GetValue()
                Case TypeSetting.ctlUserMethod
                    strData = ctlUserMethod.GetValue()
                Case TypeSetting.ctlUserList
                    strData = ctlUserList.GetValue()
                Case TypeSetting.ctlLogOut
                    strData = ctlLogOut.GetValue()
                Case TypeSetting.ctlPublicUser
                    strData = ctlPublicUser.GetValue()
                Case TypeSetting.ctlPublicBoxLimit
                    ' Without an installed HDD the box limit stays "", which matches the "" that
                    ' GetDefaultData returns under the same condition.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                        strData = ctlPublicBoxLimit.GetValue(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                    End If
                Case TypeSetting.ctlUandTColorManage
                    strData = ctlUandTColorManage.GetValue()
                Case TypeSetting.ctlEnableURLDestination
                    strData = ctlEnableURLDestination.GetValue()
                Case TypeSetting.ctlSendAddressLimit
                    strData = ctlSendAddressLimit.GetValue()

                Case TypeSetting.ctlDefaultAuthType
                    strData = ctlDefaultAuthType.GetValue()
                Case TypeSetting.ctlPrintEasyAuthEnable
                    strData = ctlPrintEasyAuthEnable.GetValue()
                Case TypeSetting.ctlSelectLimitFunctionLogin
                    strData = ctlSelectLimitFunctionLogin.GetValue()
                Case TypeSetting.ctlExtencionCounter
                    strData = ""
                Case TypeSetting.ctlNfcAuthentication
                    strData = ctlNfcAuthentication.GetValue()
                Case TypeSetting.ctlAuthorityPermission
                    strData = ctlAuthorityPermission.GetValue()
                Case TypeSetting.ctlBlueToothLeAuthentication
                    strData = ctlBluetoothLeAuthentication.GetValue()

            End Select

            Return strData
        End Function

        ''' <summary>
        ''' 装置から取得したデフォルトデータの取得
        ''' </summary>
        Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
            ' Reads the reference copy DeviceDataB02VLAN, not the edited DeviceDataVLAN, so a row
            ' shows as updated when the editor drifts from these values.
            Dim strData As String = ""

            Select Case enmType
                Case TypeSetting.ctlCounterLimitAction
                    strData = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.LimitAction
                Case TypeSetting.ctlUserCounter
                    strData = ""
                Case TypeSetting.ctlConnect
                    ' Convert.ToString of a Boolean gives "True" or "False", so the connect
                    ' editor's GetValue has to return that exact casing to compare equal.
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.TrackMode.CanWithUserAuthentication)
                Case TypeSetting.ctlNotSpecify
                    Dim objBoolean As Boolean = False
                    ' Normalises the stored text when it parses as a Boolean. TryParse ignores
                    ' case and surrounding blanks, so "true" becomes "True". Any other text is
                    ' kept unchanged for the comparison.
                    If System.Boolean.TryParse(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.NoAuthPrintOn, objBoolean) = True Then
                        strData = objBoolean.ToString()
                    Else
                        strData = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.NoAuthPrintOn
                    End If
                Case TypeSetting.ctlIPFilteringInfo
                    ' The IP filter reference is formatted by the editor's own CreateValueList, so
                    ' it follows the same format as that editor's GetValue.
                    strData = ctlIPFilteringInfo.CreateValueList(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IsIPFilterAllow, m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings)
                Case TypeSetting.ctlAuthAndPrintSetting
                    ' Five fields joined with "/". Example: with IsAuthAndPrintEnable True and
                    ' IsAuthActionForceToBasicDisplay False, the first and fourth fields read
                    ' "True" and "False". A change in any one field makes the whole string differ.
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthAndPrintEnable) _
                            & "/" & m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthAndPrintSetting.PublicUserJob _
                            & "/" & m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthAndPrintSetting.AuthAndPrintAction _
                            & "/" & Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay) _
                            & "/" & m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthAndPrintSetting.AuthDefaultAction
                Case TypeSetting.ctlUserMethod
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.AuthType)
                Case TypeSetting.ctlUserList
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsListOn)
                Case TypeSetting.ctlLogOut
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.IsLogoutDisplaySetting)
                Case TypeSetting.ctlPublicBoxLimit
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                        strData = ctlPublicBoxLimit.GetDefaultValue(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                    End If
                Case TypeSetting.ctlPublicUser
                    ' With the HDD present, fourteen values are passed, including EnableFaxSend2
                    ' and IsEnableBox. Without it, twelve values are passed and those two are left
                    ' out. Each form must line up with what ctlPublicUser.GetValue produces on the
                    ' same machine.
                    If m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist = True Then
                        strData = ctlPublicUser.CreateValueList(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsPublicUser, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableCopy2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScan2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFaxSend2, _
                                                               Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.IsEnableBox), _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrint2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileUpload, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileDownload, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput)
                    Else
                        strData = ctlPublicUser.CreateValueList(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsPublicUser, _
                                                                m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsPublicUserDefaultLogin, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableCopy2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScan2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrint2, _
                                                               m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnablePrintSend2, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableScanToUsb, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableUsbRead, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableWebBrowser, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileUpload, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableFileDownload, _
                                                              m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.EnableAddressManualInput)
                    End If
                Case TypeSetting.ctlUandTColorManage
                    strData = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.UserAndTrack.ColorManage
                Case TypeSetting.ctlEnableURLDestination
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsEnableURLDestination)
                Case TypeSetting.ctlSendAddressLimit
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsSendAddressLimit)
                Case TypeSetting.ctlDefaultAuthType
                    strData = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType
                Case TypeSetting.ctlPrintEasyAuthEnable
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PrintEasyAuthentication.IsEnable)
                Case TypeSetting.ctlSelectLimitFunctionLogin
                    strData = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.SelectLimitFunctionLogin
                Case TypeSetting.ctlExtencionCounter
                    strData = ""
                Case TypeSetting.ctlNfcAuthentication
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsNfcAuthentication)
                Case TypeSetting.ctlAuthorityPermission
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsAuthorityPermission)
                Case TypeSetting.ctlBlueToothLeAuthentication
                    strData = Convert.ToString(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsBluetoothLeAuthentication)

            End Select

            Return strData
        End Function

        ''' <summary>
        ''' 表示/編集データ用の表示値取得
        ''' </summary>
        Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
            ' Produces the text for the value column. Boolean-like editors receive a pair of
            ' localized words from m_ParameterInfo, such as use/do-not-use or on/off, to render
            ' their state.
            Dim strData As String = ""

            Select Case enmType
                Case TypeSetting.ctlCounterLimitAction
                    strData = ctlCounterLimitAction.GetText()
                Case TypeSetting.ctlUserCounter
                    strData = ctlUserCounter.GetText()
                Case TypeSetting.ctlConnect
                    strData = ctlConnect.GetText()
                Case TypeSetting.ctlNotSpecify
                    strData = ctlNotSpecifyEx.GetText()
                Case TypeSetting.ctlIPFilteringInfo
                    ' Several editors take different word pairs, for example limits/not-limits for
                    ' the send address limit and permission/disapproval for the authority editor.
                    strData = ctlIPFilteringInfo.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)
                Case TypeSetting.ctlAuthAndPrintSetting
                    strData = ctlAuthAndPrintSetting.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage, m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                Case TypeSetting.ctlUserMethod
                    strData = ctlUserMethod.GetText()
                Case TypeSetting.ctlUserList
                    strData = ctlUserList.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                Case TypeSetting.ctlLogOut
                    strData = ctlLogOut.GetText(m_ParameterInfo.ManageOnMessage, m_ParameterInfo.ManageOffMessage)
                Case TypeSetting.ctlPublicUser
                    strData = ctlPublicUser.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                Case TypeSetting.ctlPublicBoxLimit
                    ' Without an installed HDD the box limit row shows an empty value.
                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                        strData = ctlPublicBoxLimit.GetText(m_ParameterInfo.EnabledMessage, m_ParameterInfo.DisabledMessage)
                    End If
                Case TypeSetting.ctlUandTColorManage
                    strData = ctlUandTColorManage.GetText()
                Case TypeSetting.ctlEnableURLDestination
                    strData = ctlEnableURLDestination.GetText(m_ParameterInfo.OnMessage, m_ParameterInfo.OffMessage)
                Case TypeSetting.ctlSendAddressLimit
                    strData = ctlSendAddressLimit.GetText(m_ParameterInfo.LimitsMessage, m_ParameterInfo.NotLimitsMessage)
                Case TypeSetting.ctlDefaultAuthType
                    strData = ctlDefaultAuthType.GetText()
                Case TypeSetting.ctlPrintEasyAuthEnable
                    strData = ctlPrintEasyAuthEnable.GetText(m_ParameterInfo.OnMessage, m_ParameterInfo.OffMessage)
                Case TypeSetting.ctlSelectLimitFunctionLogin
                    strData = ctlSelectLimitFunctionLogin.GetText()
                Case TypeSetting.ctlExtencionCounter
                    ' The extension counter shows text here even though its comparable value is
                    ' always "".
                    strData = CtlExtensionCounter.GetText()
                Case TypeSetting.ctlNfcAuthentication
                    strData = ctlNfcAuthentication.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)
                Case TypeSetting.ctlAuthorityPermission
                    strData = ctlAuthorityPermission.GetText(m_ParameterInfo.Permission, m_ParameterInfo.Disapproval)
                Case TypeSetting.ctlBlueToothLeAuthentication
                    strData = ctlBluetoothLeAuthentication.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)

            End Select

            Return strData
        End Function

        ''' <summary>
        ''' 種別に対応するコントロールを返す
        ''' </summary>
        Public Function GetControl(ByVal enmType As TypeSetting) As Control
            ' Maps a setting type to its editor, and noData or any unlisted value gives Nothing.
            ' Callers in this class read .Enabled or .Tag on the result straight away, so they
            ' must pass a type that has a control.
            Select Case enmType
                Case TypeSetting.ctlCounterLimitAction
                    Return ctlCounterLimitAction
                Case TypeSetting.ctlUserCounter
                    Return ctlUserCounter
                Case TypeSetting.ctlConnect
                    Return ctlConnect
                Case TypeSetting.ctlNotSpecify
                    Return ctlNotSpecifyEx
                Case TypeSetting.ctlIPFilteringInfo
                    Return ctlIPFilteringInfo
                Case TypeSetting.ctlAuthAndPrintSetting
                    Return ctlAuthAndPrintSetting
                Case TypeSetting.ctlUserMethod
                    Return ctlUserMethod
                Case TypeSetting.ctlUserList
                    Return ctlUserList
                Case TypeSetting.ctlLogOut
                    Return ctlLogOut
                Case TypeSetting.ctlPublicBoxLimit
                    Return ctlPublicBoxLimit
                Case TypeSetting.ctlPublicUser
                    Return ctlPublicUser
                Case TypeSetting.ctlUandTColorManage
                    Return ctlUandTColorManage
                Case TypeSetting.ctlEnableURLDestination
                    Return ctlEnableURLDestination
                Case TypeSetting.ctlSendAddressLimit
                    Return ctlSendAddressLimit
                Case TypeSetting.ctlDefaultAuthType
                    Return ctlDefaultAuthType
                Case TypeSetting.ctlPrintEasyAuthEnable
                    Return ctlPrintEasyAuthEnable
                Case TypeSetting.ctlSelectLimitFunctionLogin
                    Return ctlSelectLimitFunctionLogin
                Case TypeSetting.ctlExtencionCounter
                    Return CtlExtensionCounter
                Case TypeSetting.ctlNfcAuthentication
                    Return ctlNfcAuthentication
                Case TypeSetting.ctlAuthorityPermission
                    Return ctlAuthorityPermission
                Case TypeSetting.ctlBlueToothLeAuthentication
                    Return ctlBluetoothLeAuthentication
                Case Else
                    Return Nothing
            End Select
        End Function

        Private Sub InitCombo()
            ' Called from ObjectToGUI only, before any SetData, so each combo already has its
            ' items when a value is selected. Colour machines and monochrome machines get
            ' different item lists for the not-specified editor.
            If Not myIsMonochrom Then
                ctlNotSpecifyEx.InitCombo(Utility.CAuthSetting.GetFunctionTrueFalseBlackItemList())

            Else
                ctlNotSpecifyEx.InitCombo(Utility.CAuthSetting.GetFunctionPermissionItemList())
            End If
            ' 同じ調整。オリジナルサイズADD BEGIN
            ctlCounterLimitAction.InitCombo(Utility.CAuthSetting.GetLimitActionItemList())
            ' 同じ調整。オリジナルサイズADD END
            ctlUserMethod.InitCombo(Utility.CAuthSetting.GetAuthTypeItemList(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode))
            ' The user-method list, the default-action list and the default-auth-type list depend
            ' on the current AuthMode or AuthAndPrintSetting. Those combos therefore reflect the
            ' data as it stood when this ran.
            ctlConnect.InitCombo(Utility.CAuthSetting.GetConnectTypeItemList())
            ctlUandTColorManage.InitCombo(Utility.CAuthSetting.GetUserAndTrackColorManageItemList())
            ctlAuthAndPrintSetting.InitCombo(Utility.CAuthSetting.GetPublicUserJobList(), Utility.CAuthSetting.GetAuthAndPrintActionList(), Utility.CAuthSetting.GetAuthDefaultActionList(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthAndPrintSetting.IsAuthActionForceToBasicDisplay))
            ctlPublicUser.InitCombo(Utility.CAuthSetting.GetAddressManualInputList(False))
            ctlDefaultAuthType.InitCombo(Utility.CAuthSetting.GetDefaultAuthTypeItemList(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode))
            ctlSelectLimitFunctionLogin.InitCombo(Utility.CAuthSetting.GetSelectLimitFunctionLoginItemList())
        End Sub

        ''' <summary>
        ''' オブジェクトからGUI項目への変換
        ''' </summary>
        Private Sub ObjectToGUI()
            ' Cached for the not-specified handler, which uses it to decide whether the IP
            ' filtering editor follows that choice.
            myIsAllowIPFilterSetting = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsAllowIPFilterSetting
            lblSettingMode.Text = m_ParameterInfo.GetAuthModeDisplayExpression_ZusBK(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting)
            ' The middle panel starts hidden, and only the HMEnableTogglePIN case below shows it.
            SetMiddleAuth(False)
            ' The first branch builds the full editor list. The other branch hides it and adds no
            ' rows and no handlers.
            If m_ParameterInfo.DoAuthSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode) = True Then
                SetSettingPanelVisible(True)
                ' Combos must be filled before the SetData calls that select values in them.
                InitCombo()
                ctlUserCounter.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication)
                ' The second argument is the inverse of PKI mode, the same condition
                ' ChangeUserMethodEnabled uses to disable the editor.
                ctlUserMethod.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType, Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)
                ' The second argument is True only for DeviceAndServer or DeviceAndExtServer.
                ' ctlUserMethod_DataChanged applies the same rule when it enables the
                ' default-auth-type editor.
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" _
                    OrElse m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                    ctlDefaultAuthType.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType, True)
                Else
                    ctlDefaultAuthType.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType, False)
                End If
                ' Rows and editor Tags are created here, before any handler is attached, so
                ' DataChanged raised during loading reaches none of this class's handlers.
                InitForm()
                AddHandlerProcess()
                ' Selecting row 0 raises SelectedIndexChanged, which shows that row's editor.
                ' InitForm always adds at least the default-auth-type row, so item 0 exists.
                lstSetting.Items(0).Selected = True
            Else
                ' パブリックボックス数を取得する
                Utility.CUser.GetPublicBoxCount(m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False))
                ' デフォルト認証タイプを設定する
                ctlDefaultAuthType.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType, False)

                ' 追加 20230705 Start
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.HMEnableTogglePIN Then
                    ' Do not user 状態なら、Do not use設定画面のみ表示
                    SetSettingPanelVisible(False)
                    ' In this simple mode the middle-authentication panel replaces the list, and
                    ' the caption comes from a fixed resource instead of the mode expression set
                    ' earlier.
                    SetMiddleAuth(True)
                    lblSettingMode.Text = Library.CResource.GetResource("AuthModeSimple_MiddleAuthServer", "", "")
                Else
                    SetSettingPanelVisible(False)
                End If
                ' 追加 20230705 End
            End If

            ' m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode の修正値確認は、
            ' m_DeviceInfo.DeviceDataVLAN.XXX.YYYY.IsSame***の結果が必要で、その処理で一度UpdateTree()を呼び出す必要あり
            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.SimpleAuthenticateMode = DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.None Then
                ' The mode-change panel shows only while SimpleAuthenticateMode is None, and only
                ' then is the tree refreshed here.
                pnlModeButton.Visible = True
                m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
            Else
                pnlModeButton.Visible = False

            End If
        End Sub
        ''' <summary>
        ''' 認証モードがパブリック・ユーザー・カード認証の場合
        ''' 簡単設定ボタンのcheck
        ''' </summary>
        Private Function isAuthModeSupportPrintEasySetting() As Boolean

            ' PKIモードの場合は常にFALSE
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then Return False

            ' Returns True for DeviceAndServer, Server or Device, and False for any other type,
            ' such as DeviceAndExtServer. PKI mode always gives False first. The string
            ' comparisons are case-sensitive.
            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then

                Return True
            ElseIf m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then

                Return True
            ElseIf m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Device" Then

                Return True
            End If

            Return False
        End Function
        ''' <summary>
        ''' Narrower than isAuthModeSupportPrintEasySetting: only DeviceAndServer and Server
        ''' qualify, and PKI mode again always gives False.
        ''' </summary>
        Private Function isAuthModeSupportPrintEasyDetailSetting() As Boolean
            ' PKIモードの場合は常にFALSE
            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then Return False


            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" Then

                Return True
            ElseIf m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then

                Return True
            End If


            Return False
        End Function
        ''' <summary>
        ''' 設定が表示を行う必要があればTrue
        ''' </summary>
        Private Sub SetSettingPanelVisible(ByVal blnVisible As Boolean)
            ' Shows or hides the detail panel, splitter, title and list together, so the list and
            ' the editors never show without each other.
            pnlDetail.Visible = blnVisible
            Splitter1.Visible = blnVisible
            lblTitle_Acs.Visible = blnVisible
            lstSetting.Visible = blnVisible
        End Sub

        ''' <summary>
        ''' ミドルウェア内での独自パラメーター入力用パネル描画制御
        ''' </summary>
        ''' <param name="pVisible">TRUEで描画</param>
        Private Sub SetMiddleAuth(ByVal pVisible As Boolean)

            ' Both are docked to fill even when the panel is being hidden, so a later call that
            ' shows it needs no layout step.
            pnlMiddle.Visible = pVisible
            pnlMiddle.Dock = DockStyle.Fill
            ctlMiddleAuthServer.Dock = DockStyle.Fill

        End Sub

        ''' <summary>
        ''' Copies the editor state back into objAuthSetting. The user method is taken only when
        ''' user settings apply, the same condition InitForm uses to create its row, while the
        ''' default auth type is always taken. The condition reads DeviceDataVLAN, which is the
        ''' object the only caller passes.
        ''' </summary>
        Private Sub GUIToObject(ByVal objAuthSetting As DataObjectV719.Device.UserAuth.CAuthSetting)
            If m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = True Then
                ' オブジェクトに反映
                ctlUserMethod.GetData(objAuthSetting.AuthMode.AuthType)
            End If

            ' デフォルト認証タイプを設定する
            ctlDefaultAuthType.GetData(objAuthSetting.AuthMode.DefaultAuthType)
        End Sub

        ''' <summary>
        ''' All data loading waits for Load, so the controls are laid out and initialised by myInit
        ''' before the rows are built.
        ''' </summary>
        Private Sub MfpAuthSettingVLAN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            ' オブジェクトからGUI項目への変換
            ObjectToGUI()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSetting.SelectedIndexChanged
            ' SelectedIndexChanged also fires when selection is cleared, so nothing is changed
            ' unless a row is selected.
            If lstSetting.SelectedIndices.Count > 0 Then
                ' Hides every editor first, so exactly one editor is visible after the switch
                ' below.
                AllOff()

                ' The row Tag holds a TypeSetting stored by CreateViewSubItem, and DirectCast
                ' unboxes it back to the enum.
                Select Case DirectCast(Me.lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                    Case TypeSetting.ctlCounterLimitAction
                        ctlCounterLimitAction.Visible = True
                    Case TypeSetting.ctlUserCounter
                        ctlUserCounter.Visible = True
                    Case TypeSetting.ctlConnect
                        ctlConnect.Visible = True
                    Case TypeSetting.ctlNotSpecify
                        ctlNotSpecifyEx.Visible = True
                    Case TypeSetting.ctlIPFilteringInfo
                        ctlIPFilteringInfo.Visible = True
                    Case TypeSetting.ctlAuthAndPrintSetting
                        ctlAuthAndPrintSetting.Visible = True
                    Case TypeSetting.ctlUserMethod
                        ctlUserMethod.Visible = True
                    Case TypeSetting.ctlUserList
                        ctlUserList.Visible = True
                    Case TypeSetting.ctlLogOut
                        ctlLogOut.Visible = True
                    Case TypeSetting.ctlPublicUser
                        ctlPublicUser.Visible = True
                    Case TypeSetting.ctlPublicBoxLimit
                        ' Without an installed HDD, selecting the box limit row leaves the detail
                        ' area empty.
                        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                            ctlPublicBoxLimit.Visible = True
                        End If
                    Case TypeSetting.ctlUandTColorManage
                        ctlUandTColorManage.Visible = True
                    Case TypeSetting.ctlEnableURLDestination
                        ctlEnableURLDestination.Visible = True
                    Case TypeSetting.ctlSendAddressLimit
                        ctlSendAddressLimit.Visible = True
                    Case TypeSetting.ctlDefaultAuthType
                        ctlDefaultAuthType.Visible = True
                    Case TypeSetting.ctlPrintEasyAuthEnable
                        ctlPrintEasyAuthEnable.Visible = True
                    Case TypeSetting.ctlSelectLimitFunctionLogin
                        ctlSelectLimitFunctionLogin.Visible = True
                    Case TypeSetting.ctlExtencionCounter
                        CtlExtensionCounter.Visible = True
                    Case TypeSetting.ctlNfcAuthentication
                        ctlNfcAuthentication.Visible = True
                    Case TypeSetting.ctlAuthorityPermission
                        ctlAuthorityPermission.Visible = True
                    Case TypeSetting.ctlBlueToothLeAuthentication
                        ctlBluetoothLeAuthentication.Visible = True

                End Select
            End If
        End Sub

        ''' <summary>
        ''' Can only disable the user-method editor, for a missing server setting or for PKI mode.
        ''' Nothing here re-enables it, so callers such as Refrash cannot turn it back on through
        ''' this method.
        ''' </summary>
        Private Sub ChangeUserMethodEnabled()
            ' サーバー認証の設定がない場合、認証方式の設定を編集不可にする
            If m_ParameterInfo.DoServerSetting(m_DeviceInfo.DeviceDataVLAN.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting) = False Then
                ' 認証方式が無効のとき、認証方式の設定を編集不可にする
                ChangeEnabled(TypeSetting.ctlUserMethod, False)
            End If


            If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode = True Then
                ChangeEnabled(TypeSetting.ctlUserMethod, False)
            End If
        End Sub

        Private Sub ChangeEnableADReusableTime()
            ' The default-auth-type editor is enabled only for the two device-plus-server types.
            ' The print-easy editor follows isAuthModeSupportPrintEasySetting.
            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer" _
                   OrElse m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer" Then
                ' 認証方式が「装置＆サーバー利用」のとき、デフォルト認証タイプを有効にする
                ChangeEnabled(TypeSetting.ctlDefaultAuthType, True)
            Else
                ' 上記以外のとき、デフォルト認証タイプの設定を編集不可にする
                ChangeEnabled(TypeSetting.ctlDefaultAuthType, False)
            End If

            ChangeEnabled(TypeSetting.ctlPrintEasyAuthEnable, isAuthModeSupportPrintEasySetting())
        End Sub

        ''' <summary>
        ''' サブ項目のコントロール設定をすべてオフにセットする
        ''' </summary>
        Private Sub AllOff()
            ' Hides all editors, including ctlNotSpecify, which otherwise only AllInitialize
            ' touches.
            ctlCounterLimitAction.Visible = False
            ctlUserCounter.Visible = False
            ctlConnect.Visible = False
            ctlNotSpecify.Visible = False
            ctlNotSpecifyEx.Visible = False
            ctlIPFilteringInfo.Visible = False
            ctlAuthAndPrintSetting.Visible = False
            ctlUserMethod.Visible = False
            ctlUserList.Visible = False
            ctlLogOut.Visible = False
            ctlPublicBoxLimit.Visible = False
            ctlPublicUser.Visible = False
            ctlUandTColorManage.Visible = False
            ctlEnableURLDestination.Visible = False
            ctlSendAddressLimit.Visible = False
            ctlDefaultAuthType.Visible = False
            ctlPrintEasyAuthEnable.Visible = False
            ctlSelectLimitFunctionLogin.Visible = False
            CtlExtensionCounter.Visible = False
            ctlNfcAuthentication.Visible = False
            ctlAuthorityPermission.Visible = False
            ctlBluetoothLeAuthentication.Visible = False
        End Sub

        ''' <summary>
        ''' Attaches nineteen DataChanged handlers. The user counter and extension counter editors
        ''' get none. ctlNotSpecifyEx is wired to ctlNotSpecify_DataChanged. Each call must be
        ''' balanced by RemoveHandlerProcess before the list is rebuilt, otherwise handlers stack up
        ''' and run twice per edit.
        ''' </summary>
        Private Sub AddHandlerProcess()
            AddHandler ctlCounterLimitAction.DataChanged, AddressOf ctlCounterLimitAction_DataChanged
            AddHandler ctlConnect.DataChanged, AddressOf ctlConnect_DataChanged
            AddHandler ctlNotSpecifyEx.DataChanged, AddressOf ctlNotSpecify_DataChanged
            AddHandler ctlIPFilteringInfo.DataChanged, AddressOf ctlIPFilteringInfo_DataChanged
            AddHandler ctlAuthAndPrintSetting.DataChanged, AddressOf ctlAuthAndPrintSetting_DataChanged
            AddHandler ctlUserMethod.DataChanged, AddressOf ctlUserMethod_DataChanged
            AddHandler ctlUserList.DataChanged, AddressOf ctlUserList_DataChanged
            AddHandler ctlLogOut.DataChanged, AddressOf ctlLogOut_DataChanged
            AddHandler ctlPublicUser.DataChanged, AddressOf ctlPublicUser_DataChanged
            AddHandler ctlPublicBoxLimit.DataChanged, AddressOf ctlPublicBoxLimit_DataChanged
            AddHandler ctlUandTColorManage.DataChanged, AddressOf ctlUandTColorManage_DataChanged
            AddHandler ctlEnableURLDestination.DataChanged, AddressOf ctlEnableURLDestination_DataChanged
            AddHandler ctlSendAddressLimit.DataChanged, AddressOf ctlSendAddressLimit_DataChanged
            AddHandler ctlDefaultAuthType.DataChanged, AddressOf ctlDefaultAuthType_DataChanged
            AddHandler ctlPrintEasyAuthEnable.DataChanged, AddressOf ctlPrintEasyAuthEnable_DataChanged
            AddHandler ctlSelectLimitFunctionLogin.DataChanged, AddressOf ctlSelectLimitFunctionLogin_DataChanged
            AddHandler ctlNfcAuthentication.DataChanged, AddressOf ctlNfcAuthentication_DataChanged
            AddHandler ctlAuthorityPermission.DataChanged, AddressOf ctlAuthorityPermission_DataChanged
            AddHandler ctlBluetoothLeAuthentication.DataChanged, AddressOf ctlBluetoothLeAuthentication_DataChanged

        End Sub

        ''' <summary>
        ''' Detaches exactly the handlers that AddHandlerProcess attached. The change-mode button
        ''' calls it before ObjectToGUI re-attaches them.
        ''' </summary>
        Private Sub RemoveHandlerProcess()
            RemoveHandler ctlCounterLimitAction.DataChanged, AddressOf ctlCounterLimitAction_DataChanged
            RemoveHandler ctlConnect.DataChanged, AddressOf ctlConnect_DataChanged
            RemoveHandler ctlNotSpecifyEx.DataChanged, AddressOf ctlNotSpecify_DataChanged
            RemoveHandler ctlIPFilteringInfo.DataChanged, AddressOf ctlIPFilteringInfo_DataChanged
            RemoveHandler ctlAuthAndPrintSetting.DataChanged, AddressOf ctlAuthAndPrintSetting_DataChanged
            RemoveHandler ctlUserMethod.DataChanged, AddressOf ctlUserMethod_DataChanged
            RemoveHandler ctlUserList.DataChanged, AddressOf ctlUserList_DataChanged
            RemoveHandler ctlLogOut.DataChanged, AddressOf ctlLogOut_DataChanged
            RemoveHandler ctlPublicUser.DataChanged, AddressOf ctlPublicUser_DataChanged
            RemoveHandler ctlPublicBoxLimit.DataChanged, AddressOf ctlPublicBoxLimit_DataChanged
            RemoveHandler ctlUandTColorManage.DataChanged, AddressOf ctlUandTColorManage_DataChanged
            RemoveHandler ctlEnableURLDestination.DataChanged, AddressOf ctlEnableURLDestination_DataChanged
            RemoveHandler ctlSendAddressLimit.DataChanged, AddressOf ctlSendAddressLimit_DataChanged
            RemoveHandler ctlDefaultAuthType.DataChanged, AddressOf ctlDefaultAuthType_DataChanged
            RemoveHandler ctlPrintEasyAuthEnable.DataChanged, AddressOf ctlPrintEasyAuthEnable_DataChanged
            RemoveHandler ctlSelectLimitFunctionLogin.DataChanged, AddressOf ctlSelectLimitFunctionLogin_DataChanged
            RemoveHandler ctlNfcAuthentication.DataChanged, AddressOf ctlNfcAuthentication_DataChanged
            RemoveHandler ctlAuthorityPermission.DataChanged, AddressOf ctlAuthorityPermission_DataChanged
            RemoveHandler ctlBluetoothLeAuthentication.DataChanged, AddressOf ctlBluetoothLeAuthentication_DataChanged
        End Sub

        ''' <summary>
        ''' 装置データのEditFlag変更が可能かを返す
        ''' </summary>
        ''' <remarks>パブリックユーザーボックス制限数は表示項目ではないため</remarks>
        Private Function CanChangeFlag() As Boolean
            ' PublicUserBoxLimitFlagがNoChange以外でかつ
            ' PublicUserBoxLimit-Chnageボタンにより装置データが更新されているとき
            ' NoChangeに戻る場合には変更する
            ' フラグ操作を行わない
            ' 例1： Public User Box Limitを制御するPubic User=offに設定させた状態でBox Limitを変更し、
            '       Chnageボタンを押して装置データを変更した後、Public User=onに戻すとEdittedに戻る場合に
            '       以前の状態にもどす（設定無変更）と、NoChangeにならずEdittedのままの場合。
            ' 例2： 同様の手順でChagneボタンを押さずにPublic User=onに戻した場合、PublicUserBoxMimitFlag=NoChange
            '　　　 でBoxLimit, Public Userの項目にisDirty=Trueとなり、　OKボタンが有効にならない場合。
            If PublicUserBoxLimitFlag = CEnumDefine.EEditFlag.NoChange Then Return True

            ' Returns False only when public user is on, user settings apply and the box-limit
            ' flag is not NoChange. Example: public user on, user settings on, flag NotEdited
            ' gives False, so the general path keeps the box-limit result. With public user off it
            ' gives True.
            If (m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = True AndAlso PublicUserBoxLimitFlag <> CEnumDefine.EEditFlag.NoChange) Then
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Central update for one row. It copies editor values into DeviceDataVLAN, validates them,
        ''' refreshes the row and any error rows, derives the EditFlag from all row statuses,
        ''' reconciles it against DeviceDataB02VLAN, optionally runs the full validation and
        ''' refreshes the tree. intListIndex is the row index read from the editor's Tag.
        ''' </summary>
        Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
            Dim strMsg As String = String.Empty

            Dim arrMsg() As String = Nothing
            Dim arrError As Fixed.AUTH_SETTING() = Nothing
            ' NOTE 操作パネル設定リストの移行
            Dim intErrorIndex As Integer = -1
            Dim strDefaultData As String
            Dim strData As String

            ' Editor values must reach the data object before anything below validates or compares
            ' them.
            GUIToObject(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting)
            ' The public box limit is validated here by hand and does not go through the general
            ' Validator.
            If enmType = TypeSetting.ctlPublicBoxLimit Then
                ' The box limit applies only when public user is on and user or track settings are
                ' active, otherwise this branch leaves the flags alone.
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser AndAlso (m_ParameterInfo.DoUserSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) OrElse m_ParameterInfo.DoTrackSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting)) Then
                    ' ユーザー・部門情報取得
                    If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then
                        ' パブリックユーザ制限を行う
                        If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = Not m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn Then
                            ' Turning the limit on when the reference has it off counts as an
                            ' edit.
                            m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                        End If

                        ' パブリックボックス数を取得する
                        Dim intPublicBoxCount As Integer = Utility.CUser.GetPublicBoxCount(m_DeviceInfo.DeviceDataB02.DeviceBox.UserBoxList, m_ParameterInfo.IsAuthTypeServer(m_DeviceInfo, False))

                        ' An entry must parse as a Double, match an optional minus followed by
                        ' digits only, and lie between the current public box count and 1000.
                        ' Example: "1.5" passes parsing but fails the pattern. With 12 public
                        ' boxes, "10" and "1001" give ValidateError_InputArea and "1000" passes.
                        If Not IsNumeric(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) Then
                            strMsg = "ValidateError_InputNumeric"
                        ElseIf Not chkPattern(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit, "[-]?[0-9]+[0-9]*") Then
                            strMsg = "ValidateError_InputNumeric"
                        ElseIf Convert.ToInt32(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) < intPublicBoxCount Then
                            strMsg = "ValidateError_InputArea"
                        ElseIf Convert.ToInt32(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.Limit) > 1000 Then
                            strMsg = "ValidateError_InputArea"
                        End If

                        ' An error marks this row and forces NeedAll. A valid entry restores the
                        ' reference flag when the settings match the reference, or NotEdited when
                        ' they differ.
                        If strMsg <> "" Then
                            ' エラーあり
                            intErrorIndex = intListIndex
                            m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NeedAll
                        Else
                            If SettingValueEquals() = True Then
                                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.EditFlag
                            Else
                                ' 変更あり
                                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                            End If
                        End If
                        ' Remembered so CanChangeFlag can stop later edits from overwriting this
                        ' outcome.
                        PublicUserBoxLimitFlag = m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag
                    Else
                        ' With the limit switched off, a reference that had it on means the user
                        ' changed it.
                        If m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.BoxNumberLimit.IsLimitOn = True Then
                            ' 編集された
                            m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                        Else
                            ' If the public user switch itself differs from the reference, turning
                            ' it on at security level "High" forces NeedAll, and any other
                            ' difference gives NotEdited.
                            If Not m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser.Equals(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.IsPublicUser) Then
                                ' アウトストア機種かつセキュリティHighの場合
                                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser = True AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel = "High" Then
                                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NeedAll
                                Else
                                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                                End If
                            ElseIf PublicUserBoxLimitFlag <> CEnumDefine.EEditFlag.NoChange AndAlso _
                                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.Equals(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting) Then
                                ' Returns to NoChange only when a box-limit flag was pending and
                                ' the whole setting again equals the reference, for example after
                                ' switching public user off and back on.
                                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoChange
                            End If

                        End If
                        ' Stored even when unchanged, so the next call sees the latest state of
                        ' this branch.
                        PublicUserBoxLimitFlag = m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag
                    End If
                End If
            Else
                ' Validator reports one message key in strMsg and parallel lists of error items
                ' and message keys in arrError and arrMsg.
                If Utility.CAuthSetting.Validator(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, _
                                                  m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, _
                                                  strMsg, arrMsg, arrError, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) = True Then

                    '正常に設定されてた。
                    If SettingValueEquals() = True Then
                        ' The flag is only touched when CanChangeFlag allows it, so a pending
                        ' public-box-limit result is not overwritten. When the settings match the
                        ' reference, the reference's own flag is restored.
                        If CanChangeFlag() Then
                            m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.EditFlag
                        End If
                    Else
                        ' 変更があった
                        If CanChangeFlag() Then
                            m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                        End If
                    End If
                Else
                    ' Any validation failure forces NeedAll. The single-message case is then
                    ' mapped to a row for marking below.
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NeedAll

                    If strMsg <> "" Then

                        intErrorIndex = GetErrorIndex()
                    End If
                End If
            End If
            ' Clears this row's status and result, renders its new value and recolours it before
            ' errors are re-marked. A row that stays in error is therefore marked again below.
            If lstSetting.Items.Count > 0 Then
                lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
                lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
                SetForeColor(lstSetting.Items(intListIndex), enmType)

                ' Marks every row that an error item maps to. Items without a row give -1 and are
                ' skipped.
                If Not arrError Is Nothing Then
                    For i As Integer = 0 To CInt(arrError.GetUpperBound(0))
                        Dim intItemErrorIndex As Integer = GetErrorIndex(arrError(i))
                        If intItemErrorIndex <> -1 Then
                            lstSetting.Items(intItemErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                            lstSetting.Items(intItemErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(arrMsg(i), "", "")
                            ' Errors on the public user row are matched by caption text. If the
                            ' box limit editor is still enabled on an HDD machine, it is disabled
                            ' first and its row refreshed. Because it is already disabled when
                            ' that nested call runs, the recursion stops after one level.
                            If lstSetting.Items(intItemErrorIndex).SubItems(COLUMN_ITEM).Text = Library.CResource.GetResource("ColumnName_PublicUser", "", "") Then
                                ' PublicUserBoxLimitの値は表示しないためisDirty=Trueにならない。このため表示状態の変更から直接にエラーチェックを行う
                                If GetControl(TypeSetting.ctlPublicBoxLimit).Enabled = True Then
                                    If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                                        ChangeEnabled(TypeSetting.ctlPublicBoxLimit, False)
                                        DataChengedProcess(Convert.ToInt32(ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
                                    End If
                                End If
                            End If
                        End If
                    Next

                End If
                ' The single message from Validator or from the box-limit check is written on its
                ' row last, after the list-based marks.
                If intErrorIndex <> -1 Then
                    lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                    lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strMsg, "", "")
                End If

                ' 正常ではなくて、変更を行っているなら
                If intErrorIndex <> intListIndex Then

                    ' A row already in error keeps its error. Otherwise it is marked updated when
                    ' its value differs from the reference and the editor is enabled, and blanked
                    ' when the editor is disabled. The box limit row is also blanked while public
                    ' user is off.
                    If lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> Library.CResource.GetResource("EditMode_Error", "", "") Then
                        strDefaultData = GetDefaultData(enmType)
                        strData = GetDisplayData(enmType)
                        If (strDefaultData <> strData And GetControl(enmType).Enabled = True) Then
                            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Update", "", "")
                        ElseIf GetControl(enmType).Enabled = False Then
                            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                        End If
                        If enmType = TypeSetting.ctlPublicBoxLimit And Not m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser Then
                            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                        End If
                    End If
                End If
            End If


            ' Derives the flag from all row statuses, overriding what the branches above set. The
            ' first error row stops the scan. Example: [Update, ""] gives NotEdited, [Error,
            ' Update] gives NeedAll, and ["", ""] gives NoChange.
            Dim blnError As Boolean = False
            Dim blnDirty As Boolean = False

            If lstSetting.Items.Count > 0 Then
                For i As Integer = 0 To lstSetting.Items.Count - 1
                    If lstSetting.Items(i).SubItems(COLUMN_STATUS).Text.Equals(Library.CResource.GetResource("EditMode_Error", "", "")) Then
                        blnError = True
                        Exit For
                    ElseIf lstSetting.Items(i).SubItems(COLUMN_STATUS).Text.Equals(Library.CResource.GetResource("EditMode_Update", "", "")) Then
                        blnDirty = True
                    End If
                Next

                If blnError Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NeedAll
                ElseIf blnDirty AndAlso Not blnError Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                ElseIf Not blnError AndAlso Not blnDirty Then
                    ' 変更がない時
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoChange
                End If
            End If

            ' Unless errors force NeedAll, an object comparison with the reference can still reset
            ' the flag to NoChange. A differing AuthenticateMode then lifts NoChange back to
            ' NotEdited, so a server change alone still counts as an edit.
            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag <> CEnumDefine.EEditFlag.NeedAll Then
                ' オブジェクト値を比較して、変更が無い場合、EditFlagをNoChangeにする
                If Not Utility.CAuthSetting.DoChangeAuthSetting(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting, _
                                                                m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting) Then

                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoChange
                End If

                ' サーバー設定の変更を判定する
                If Not m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthenticateMode.Equals(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.AuthenticateMode) Then
                    ' サーバー変更がある場合変更ありとする
                    If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoChange Then
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited
                    End If
                End If
            End If

            ' Some handlers chain two calls and pass False on one of them, so the full device
            ' validation is not repeated for that step.
            If IsNeedAllValidate Then
                Utility.CCommon.AllValidator(m_DeviceInfo.DeviceData, m_DeviceInfo)
            End If

            'UpdateTree
            m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
        End Sub

        ''' <summary>
        ''' Uses the error item recorded in Validater.ErrorItem_AUTH_SETTING and returns -1 when it
        ''' has no row.
        ''' </summary>
        Private Function GetErrorIndex() As Integer
            Return GetErrorIndex(Validater.ErrorItem_AUTH_SETTING)
        End Function

        ''' <summary>
        ''' Nine error items are mapped to the row index stored in the matching editor's Tag, and
        ''' any other item gives -1. Example: AuthMode_DefaultAuthType on a list where that row was
        ''' created second gives 1.
        ''' </summary>
        Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Fixed.AUTH_SETTING) As Integer
            Dim intErrorIndex As Integer = -1

            Select Case objSecurityErrorItemList
                Case Fixed.AUTH_SETTING.CommonMode_LimitAction
                    intErrorIndex = Convert.ToInt32(ctlCounterLimitAction.Tag)
                Case Fixed.AUTH_SETTING.CommonMode_NoAuthPrintOn
                    intErrorIndex = Convert.ToInt32(ctlNotSpecifyEx.Tag)
                Case Fixed.AUTH_SETTING.CommonMode_IPAddressRangeSettings
                    intErrorIndex = Convert.ToInt32(ctlIPFilteringInfo.Tag)
                Case Fixed.AUTH_SETTING.AuthMode_ListOn
                    intErrorIndex = Convert.ToInt32(ctlUserList.Tag)
                Case Fixed.AUTH_SETTING.AuthMode_PublicUser
                    intErrorIndex = Convert.ToInt32(ctlPublicUser.Tag)

                Case Fixed.AUTH_SETTING.AuthMode_EnableURLDestination
                    intErrorIndex = Convert.ToInt32(ctlEnableURLDestination.Tag)
                Case Fixed.AUTH_SETTING.AuthMode_SendAddressLimit
                    intErrorIndex = Convert.ToInt32(ctlSendAddressLimit.Tag)

                Case Fixed.AUTH_SETTING.AuthMode_DefaultAuthType
                    intErrorIndex = Convert.ToInt32(ctlDefaultAuthType.Tag)
                Case Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationEnable
                    intErrorIndex = Convert.ToInt32(ctlPrintEasyAuthEnable.Tag)

            End Select

            Return intErrorIndex
        End Function

        ''' <summary>
        ''' 認証設定の値が装置データと同じか？
        ''' </summary>
        ''' <remarks>統合認証とならない値を比較</remarks>
        Private Function SettingValueEquals() As Boolean
            ' Two checks must both hold: the AuthSetting Equals comparison, then
            ' TrackMode.IsWithUserAuthentication, which is compared on its own.
            If Not m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.Equals(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting) Then
                Return False
            End If

            If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.TrackMode.IsWithUserAuthentication Then
                Return True
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Handlers like this one pass the row index stored on the sender's Tag, so they work only
        ''' once CreateViewSubItem has run for that editor.
        ''' </summary>
        Private Sub ctlCounterLimitAction_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlCounterLimitAction)
        End Sub

        Private Sub ctlUandTColorManage_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlUandTColorManage)
        End Sub

        Private Sub ctlConnect_DataChanged(sender As Object, e As EventArgs)
            ' The public user row is refreshed first without the full validation, then the connect
            ' row itself is refreshed, which runs AllValidator.
            DataChengedProcess(Convert.ToInt32(ctlPublicUser.Tag), TypeSetting.ctlPublicUser, False)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlConnect)
        End Sub

        ' 変更内容：SettingFactoryを使わない
        Private Sub ctlNotSpecify_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            ' The not-specified row is processed first, then the IP filter row follows when the
            ' device supports IP filter settings.
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlNotSpecify)
            If myIsAllowIPFilterSetting Then
                Dim strValue As String = String.Empty
                Dim blnEnabled As Boolean = False
                ' Any value other than "false", compared case-insensitively, enables IP filtering.
                ' Example: "False" disables it, and "True" or any other text enables it.
                If ctlNotSpecifyEx.GetValue().ToLower() <> Boolean.FalseString.ToLower() Then
                    blnEnabled = True
                End If

                ' The editor is enabled or disabled before its row is refreshed, so SetForeColor
                ' and the status logic see the new state.
                ChangeEnabled(TypeSetting.ctlIPFilteringInfo, blnEnabled)
                DataChengedProcess(Convert.ToInt32(ctlIPFilteringInfo.Tag), TypeSetting.ctlIPFilteringInfo, False)
            End If
        End Sub

        ''' <summary>
        ''' Passes the IP filtering editor's own row index and uses the default full validation.
        ''' </summary>
        Private Sub ctlIPFilteringInfo_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlIPFilteringInfo)
        End Sub

        Private Sub ctlAuthAndPrintSetting_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlAuthAndPrintSetting)
        End Sub

        ''' <summary>
        ''' Runs the hand-written box-limit checks, because this type takes the dedicated branch in
        ''' DataChengedProcess.
        ''' </summary>
        Private Sub ctlPublicBoxLimit_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlPublicBoxLimit)
        End Sub

        Private Sub ctlPublicUser_DataChanged(sender As Object, e As EventArgs)
            ' Order matters here. The box limit editor is enabled to match the public user choice,
            ' its row is refreshed with that state, and the public user row is processed last.
            Dim blnIsPublic As Boolean = ctlPublicUser.DataCheck

            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                ChangeEnabled(TypeSetting.ctlPublicBoxLimit, blnIsPublic)
            End If

            If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled = True Then
                DataChengedProcess(Convert.ToInt32(ctlPublicBoxLimit.Tag), TypeSetting.ctlPublicBoxLimit)
            End If

            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlPublicUser)
        End Sub

        Private Sub ctlUserList_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlUserList)
        End Sub

        Private Sub ctlLogOut_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlLogOut)
        End Sub

        Private Sub ctlUserMethod_DataChanged(sender As Object, e As EventArgs)
            ' Decides from the editor's current value, which may differ from the stored data. The
            ' default-auth-type row is refreshed without full validation, then the user-method row
            ' is refreshed with it.
            If ctlUserMethod.GetValue = "DeviceAndServer" _
               OrElse ctlUserMethod.GetValue = "DeviceAndExtServer" Then
                ' 認証方式が「装置＆サーバー利用」のとき、デフォルト認証タイプを有効にする
                ChangeEnabled(TypeSetting.ctlDefaultAuthType, True)
            Else
                ' 上記以外のとき、デフォルト認証タイプの設定を編集不可にする
                ChangeEnabled(TypeSetting.ctlDefaultAuthType, False)
            End If
            ' 認証方式を変更した際にデフォルト認証方式のデータを更新する。
            DataChengedProcess(Convert.ToInt32(ctlDefaultAuthType.Tag), TypeSetting.ctlDefaultAuthType, False)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlUserMethod)
        End Sub

        Private Sub ctlEnableURLDestination_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlEnableURLDestination)
        End Sub

        Private Sub ctlSendAddressLimit_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSendAddressLimit)
        End Sub

        Private Sub ctlDefaultAuthType_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlDefaultAuthType)

        End Sub

        Private Sub ctlPrintEasyAuthEnable_DataChanged(sender As Object, e As EventArgs)

        End Sub

        Private Sub ctlSelectLimitFunctionLogin_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlSelectLimitFunctionLogin)
        End Sub

        ''' <summary>
        ''' Reloads the user method with True as the second argument, not the PKI-derived value
        ''' ObjectToGUI uses. It then reapplies the disabling rules and recomputes the mode button
        ''' state.
        ''' </summary>
        Public Sub Refrash()
            ' 認証方式関連項目のコントロール制御
            ctlUserMethod.SetData(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType, True)
            ChangeUserMethodEnabled()

            ' 同時が無効にする
            DisablebtnChangeMode()

        End Sub

        ''' <summary>
        ''' 統合認証モードチェンジのボタン
        ''' </summary>
        ''' <remarks>
        ''' DeviceAdminSettingとHelios管理領域内の情報は一括更新しないため、
        ''' それぞれで変更が無い時に有効化する。。
        ''' それぞれで認証関連情報が編集中ではなく、かつエラーでもない時に、ユーザー数100以下、トラック数20以下の場合enableに設定する。
        ''' 地一覧が0の時は、下限を適用する。
        ''' </remarks>
        Private Sub DisablebtnChangeMode()

            ' The mode button is enabled only when the VLAN data has no edited or erroneous auth
            ' setting, tracks or users. The DeviceData auth data, tracks, users and server setting
            ' must also have no edits and no errors. The remarks mention user and track limits,
            ' but these checks alone set the button state.
            Dim blnChecked As Boolean = (Utility.CAuthSetting.IsEdited(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = False AndAlso _
            Utility.CAuthSetting.IsError(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting) = False AndAlso _
            Utility.CTrack.IsEdited(m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection) = False AndAlso _
            Utility.CTrack.IsError(m_DeviceInfo.DeviceDataVLAN.Authentication.TrackCollection) = False AndAlso _
            Utility.CUser.IsEdited(m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection) = False AndAlso _
            Utility.CUser.IsError(m_DeviceInfo.DeviceDataVLAN.Authentication.UserCollection) = False)


            blnChecked = blnChecked AndAlso (Utility.CAuthSetting.IsEdited(m_DeviceInfo.DeviceData.Authentication.AuthSetting) = False AndAlso _
                    Utility.CAuthSetting.IsError(m_DeviceInfo.DeviceData.Authentication.AuthSetting) = False AndAlso _
                    Utility.CTrack.IsEdited(m_DeviceInfo.DeviceData.Authentication.TrackCollection) = False AndAlso _
                    Utility.CTrack.IsError(m_DeviceInfo.DeviceData.Authentication.TrackCollection) = False AndAlso _
                    Utility.CUser.IsEdited(m_DeviceInfo.DeviceData.Authentication.UserCollection) = False AndAlso _
                    Utility.CUser.IsError(m_DeviceInfo.DeviceData.Authentication.UserCollection) = False AndAlso _
                    Utility.CAuthSetting.IsEditedServerSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) = False AndAlso _
                    Utility.CAuthSetting.IsErrorServerSetting(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting) = False)

            btnChangeMode_Acs.Enabled = blnChecked

        End Sub


        Private Sub btnChangeMode_Acs_Click(sender As Object, e As EventArgs) Handles btnChangeMode_Acs.Click

            ' Combined users plus tracks are capped at 500 with an HDD and 50 without. Example:
            ' 480 users and 30 tracks make 510, so the error is shown and nothing changes.
            If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                If m_DeviceInfo.DeviceData.Authentication.UserCollection.Count + m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count > 500 Then
                    myMessageBox.ShowErrorMsg("Message_MoreUserORTrackInNW1", "")
                    Exit Sub
                End If
            Else
                If m_DeviceInfo.DeviceData.Authentication.UserCollection.Count + m_DeviceInfo.DeviceData.Authentication.TrackCollection.Count > 50 Then
                    myMessageBox.ShowErrorMsg("Message_MoreUserORTrackInNW1", "")
                    Exit Sub
                End If
            End If


            ' The rest of the handler runs only when the template dialog returns OK, and the
            ' dialog is disposed either way.
            Dim frmAuthTemplateSettingNewMode As New Setting.Authentication.Auth.Template.FList(m_ParameterInfo, m_DeviceInfo, True)
            If frmAuthTemplateSettingNewMode.ShowDialog() = DialogResult.OK Then

                ' The current server list is saved before AuthSetting is replaced, so configured
                ' servers survive the template swap and get merged below.
                Dim org_Sv As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfoList = m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                Dim dummy As DataObjectV719.Device.UserAuth.CAuthSetting = Nothing
                ' The selected template is converted and copied into a fresh AuthSetting for the
                ' edited data, with the monochrome flag passed to the conversion.
                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting = DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(frmAuthTemplateSettingNewMode.SelectedTemplate.Template, dummy, m_DeviceInfo.IsMonoMachine).Copy()
                ' 変更内容：SettingFactoryを使わない
                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.PublicUserSetting.FunctionLimit.Copy

                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList = m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting.CommonMode.IPAddressRangeSettings.IPAddressRangeList.Copy

                ' Sets entry capacity and assigned users for the edited data and for DeviceData,
                ' according to DeviceData's simple mode. With an HDD the base is 500; in the
                ' fallback case the edited data gets 1000 and DeviceData 0.
                If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "500"

                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "500"

                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.None.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True _
                     Or DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.HMDisableGate.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "500"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.DeviceGate.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"

                        ' Halves the current count and adds 0.5 before Convert.ToInt32, which
                        ' rounds halves to even. Example: "75" gives 38.0, so 38. "50" gives 25.5,
                        ' so 26.
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToInt32((CInt(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser) / 2.0R + 0.5)).ToString()
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.SSO_H.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True _
                     Or DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.SSO_M.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "500"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "1000"

                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "1000"

                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If
                Else
                    ' Without an HDD the same table applies with 50 as the base, and the fallback
                    ' gives the edited data 100 and DeviceData 0.
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "50"

                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "50"

                    If DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.None.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True _
                     Or DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.HMDisableGate.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "50"
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.DeviceGate.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Convert.ToInt32((CInt(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser) / 2.0R + 0.5)).ToString()
                    ElseIf DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.SSO_H.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True _
                     Or DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple.SSO_M.Equals(m_DeviceInfo.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode) = True Then
                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "50"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    Else
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthCapability.MaxEntry = "100"

                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "100"

                        m_DeviceInfo.DeviceData.Authentication.AuthCapability.MaxEntry = "0"

                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "0"
                    End If
                End If

                Utility.CAuthSetting.UpdateAuthSettingForHdd(m_DeviceInfo.DeviceDataVLAN.Authentication, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)

                ' Each entered server from the template goes into the first free slot of the saved
                ' list, and its Index becomes that slot's 1-based position. Example: slots [entry,
                ' free, free] put the first template server in slot 1 with Index "2". Servers that
                ' find no free slot are dropped.
                For Each objAuthenticationServerInfo As DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo In m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                    If objAuthenticationServerInfo.IsEntry = True Then
                        For intCnt As Integer = 0 To org_Sv.Count - 1
                            If org_Sv(intCnt).IsEntry = False Then
                                org_Sv(intCnt) = objAuthenticationServerInfo
                                org_Sv(intCnt).Index = (intCnt + 1).ToString()
                                Exit For
                            End If
                        Next
                    End If
                Next

                ' 拡張コピー・FAX・印刷・パーフェクト文書化設定の設定切替
                '[Bug #410] ADD BEGIN
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableCopy = True Then
                    ' The Boolean function limits of the template's server setting become "All" or
                    ' "Off" for copy, fax send, print, print send and scan. The saved server list
                    ' then replaces the template's list.
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2 = "All"
                Else
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2 = "Off"
                End If

                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFaxSend = True Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2 = "All"
                Else
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2 = "Off"
                End If

                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrint = True Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2 = "All"
                Else
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2 = "Off"
                End If
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnablePrintSend = True Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2 = "All"
                Else
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2 = "Off"
                End If

                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScan = True Then
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2 = "All"
                Else
                    m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2 = "Off"
                End If
                ' 外部サーバ関連項目ステータスを更新した後で実サーバーの情報を上書きするようにする
                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList = org_Sv
                '[Bug #410] ADD END
                '仕様変更 #2945
                m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2 = Define.Validater.DefAuth_AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2.Min

                ' Only when the from-address lock is not already "PriorityUserAddr" is it forced
                ' to that value, its operation-level section marked NotEdited and the device view
                ' refreshed.
                If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2.Equals("PriorityUserAddr") Then
                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2 = "PriorityUserAddr"

                    m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag = CEnumDefine.EEditFlag.NotEdited

                    m_ParameterInfo.FDeviceView.refresh2Template(m_DeviceInfo)
                End If
                ' Handlers come off before the list is cleared and rebuilt, because ObjectToGUI
                ' attaches them again. If ObjectToGUI takes its non-list branch, no rows exist and
                ' the loop below does nothing.
                RemoveHandlerProcess()
                lstSetting.Items.Clear()
                ObjectToGUI()
                lstSetting.BeginUpdate()
                ' Each row is run through DataChengedProcess so its status column reflects the new
                ' template.
                For i As Integer = 0 To lstSetting.Items.Count - 1
                    ' Each call also runs AllValidator and UpdateTree, so these run once per row.
                    DataChengedProcess(i, DirectCast(lstSetting.Items(i).Tag, TypeSetting))
                Next
                lstSetting.EndUpdate()

                ' Unless errors forced NeedAll, the flag is set from a direct comparison with the
                ' reference after all rows have been processed.
                If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag <> CEnumDefine.EEditFlag.NeedAll Then
                    ' オブジェクト値を比較して、変更が無い場合、EditFlagをNoChangeにする
                    If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.Equals(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting) Then
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NoChange
                    Else
                        ' 変更がある場合変更ありとする
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.EditFlag = CEnumDefine.EEditFlag.NotEdited

                    End If
                End If

                ' Validates the whole device data and then the merged server list, before server
                ' changes are flagged.
                Utility.CCommon.AllValidator(m_DeviceInfo.DeviceData, m_DeviceInfo)

                Utility.CAuthServerSetting.AllValidator(m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList)

                ' A server list that differs from the reference marks ServerEditFlag NotEdited,
                ' but never downgrades NeedAll.
                If Not m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.IsSameServerSetting(m_DeviceInfo.DeviceDataB02VLAN.Authentication.AuthSetting) Then
                    ' 変更があり
                    If m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerEditFlag <> CEnumDefine.EEditFlag.NeedAll Then
                        m_DeviceInfo.DeviceDataVLAN.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.NotEdited
                    End If
                End If
                ' Refreshes the auth node and the tree, then expands the selected node so the
                ' rebuilt settings show.
                m_ParameterInfo.FDeviceView.FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN)
                m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
                m_ParameterInfo.FDeviceView.treFunc.SelectedNode.ExpandAll()
            End If

            frmAuthTemplateSettingNewMode.Dispose()
            frmAuthTemplateSettingNewMode = Nothing
        End Sub

        Private Sub ctlNfcAuthentication_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlNfcAuthentication)
        End Sub

        Private Sub ctlAuthorityPermission_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlAuthorityPermission)
        End Sub

        Private Sub ctlBluetoothLeAuthentication_DataChanged(sender As Object, e As EventArgs)
            DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlBlueToothLeAuthentication)
        End Sub

        ''' <summary>
        ''' Anchors the pattern so the whole string must match. Example with "[-]?[0-9]+[0-9]*":
        ''' "-5" matches, while "5a" and "" do not.
        ''' </summary>
        Private Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean
            Return System.Text.RegularExpressions.Regex.Match(tgtVal, "^" + tgtPattern + "$").Success
        End Function

        ''' <summary>
        ''' Shadows the Visual Basic IsNumeric within this class. Double.TryParse uses the current
        ''' culture and accepts forms such as "1e3" or surrounding blanks, which is why the
        ''' box-limit check also applies chkPattern.
        ''' </summary>
        Private Function IsNumeric(ByVal sCheck As String) As Boolean
            Dim ret As Boolean
            Dim db As Double = 0.0

            ret = Double.TryParse(sCheck, db)

            Return (ret)
        End Function


    End Class
End Namespace
