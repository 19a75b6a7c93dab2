' Edits the LDAP server settings of authentication data search for one device, as a list of rows
' beside a panel of per-setting editor controls, one shown at a time. On load, values from the
' edited device data are pushed into the editors and one list row is built per setting. Each
' editor's Tag is set to its row index before DataChanged handlers are attached. Every change
' copies all editors back into the edited data, validates it, sets its edit flag and rewrites the
' affected rows. A row is marked as updated by comparing its editor's value with the same value
' rebuilt from the baseline device data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' Works on two copies of the device data: DeviceData is edited by this view, while DeviceDataB02
''' is only read here, as the baseline for change marks and for the edit flag restored when nothing
''' differs.
''' </summary>
Public Class MfpAuthLdapServerSetting
    Inherits AbstractMfpView

    '変数定義
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Pixels taken off the list width before the columns are sized, so the four columns fit beside
    ''' a vertical scroll bar; InitListView shows the split.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22
    ''' <summary>
    ''' Sub-item indexes for the four columns. Index 0 is the item's own text, so the status column
    ''' is the text given to Items.Add in CreateViewSubItem; the other three follow the order of the
    ''' SubItems.Add calls there.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3
    ''' <summary>
    ''' Row index for the next row built. InitForm resets it to 0, and CreateViewSubItem copies it
    ''' into the editor's Tag and then increments it. Rows are numbered by build order, not by
    ''' TypeSetting value, so the enable row is row 0 while its enum value is 1.
    ''' </summary>
    Private myListIndex As Integer
    ''' <summary>
    ''' Set only after ObjectToGUI has built the rows and attached handlers. Refrash does nothing
    ''' until then, because the row-index Tags it relies on are not yet set.
    ''' </summary>
    Private myFirstCreated As Boolean

    ''' <summary>
    ''' Identifies each setting. It is stored in ListViewItem.Tag and mapped to its editor by
    ''' GetControl and the Select blocks. noData has no editor, so GetControl returns Nothing for
    ''' it; DataChengedProcess uses it only as a starting value.
    ''' </summary>
    Public Enum TypeSetting As Integer
        noData
        ctlLdapServerEnable
        ctlTimeOut
        ctlServerAddress
        ctlSearchBase
        ctlSearchBase2
        ctlSearchBase3
        ctlSearchAttribute
        ctlGetUserName
        ctlSslOn
        ctlVerificationStrength
        ctlPortNo
        ctlLdapUser
        ctlReferral
        ctlSynchronizedServer
    End Enum

#Region "初期処理"
    ''' <summary>
    ''' InitializeComponent must run before myInit, because myInit configures controls that the
    ''' designer code creates.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As V4.DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' Order matters: editors are configured before they are docked and hidden. The list gets its
    ''' columns here, but its rows wait for InitForm, which needs loaded values. Ends with every
    ''' editor hidden until a row is selected.
    ''' </summary>
    Private Sub myInit()
        'メッセージボックス初期化
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'フローティングヘルプ初期化
        CFormUtility.SetControlStyle(Me, ToolTip1)

        'コントロールの初期化
        InitControl()

        'コントロールのオーナードロウの初期処理
        AllInitialize()

        'リストビュー初期化
        InitListView(SCROLLBAR_WIDTH)

        'すべてのコントロールを非表示にする
        AllOff()
    End Sub

    ''' <summary>
    ''' Binds each editor to its validation definition in Validater, the shared tooltip and the
    ''' parameter info. The two Nothing locals are passed unchanged to ctlGetUserName and ctlSslOn.
    ''' </summary>
    Private Sub InitControl()
        Dim objDetailInfoSearchABaseDetailButton As Label = Nothing
        Dim objDetailInfoGetUserNameDetailButton As Label = Nothing

        ctlLdapServerEnable.InitControl(ToolTip1, m_ParameterInfo)

        '20080401 Add Start
        ctlTimeOut.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.TimeOut, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        '20080401 Add End

        '20070401 Add Start
        ctlServerAddress.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.ServerAddress, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        '20070401 Add End

        '20080401 Add Start
        ctlSearchBase.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.SearchBase, GUI.UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase.lblTitle, m_ParameterInfo)

        ctlSearchBase2.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.SearchBase2, GUI.UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase2.lblTitle, m_ParameterInfo)
        ctlSearchBase3.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.SearchBase3, GUI.UserComponent.PsaInputText.ControlType.ValueArea, ToolTip1, ctlSearchBase3.lblTitle, m_ParameterInfo)
        '20080401 Add End

        '20070401 Add Start
        ctlSearchAttribute.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.SearchAttribute, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        '20070401 Add End

        ctlGetUserName.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.UserNameAttribute, PsaInputText.ControlType.DigitStringRange, ToolTip1, objDetailInfoGetUserNameDetailButton, m_ParameterInfo, CResource.GetResource("AuthDataSearch_GetUserName_Setting", "", ""), CResource.GetResource("AuthDataSearch_GetUserName_UseNameAttribute", "", ""), CResource.GetResource("AuthDataSearch_GetUserName_CardId", "", ""), CResource.GetResource("AuthDataSearch_GetUserName_UserName", "", ""))

        '20080401 Add Start
        ctlSslOn.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.SslPortNo, GUI.UserComponent.PsaInputText.ControlType.ValueArea, objDetailInfoSearchABaseDetailButton, ToolTip1, m_ParameterInfo)
        '20080401 Add End

        '20070401 Add Start
        ctlVerificationStrength.InitControl(Nothing, Nothing, Nothing, Nothing, Nothing, ToolTip1, m_ParameterInfo)
        '20070401 Add End

        '20070401 Add Start
        ctlPortNo.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting.PortNo, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        '20070401 Add End

        ctlLdapUser.InitControl(Validater.DefAuth_AuthSetting.AuthDataSearch.ServerSetting, CAuthLdapServerSetting.GetAuthenticationMethodItemList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable), ToolTip1, m_ParameterInfo)
        ' Applied after InitControl, so this 64-character limit on the LDAP user name overrides
        ' whatever InitControl set. The authentication-method choices given to ctlLdapUser just
        ' above depend on the device's FIPS mode flag.
        ctlLdapUser.txtUserName.MaxLength = 64

        ctlReferral.InitControl(ToolTip1, m_ParameterInfo)

        ' The synchronized-server editor gets the server list from the group settings of the
        ' edited data. lstSetting_SelectedIndexChanged reassigns the list each time its row is
        ' chosen.
        ctlSynchronizedServer.InitControl(m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, ToolTip1, m_ParameterInfo, m_DeviceInfo)
    End Sub

    ''' <summary>
    ''' Each editor fills its container. Which one the user sees is decided by Visible in AllOff and
    ''' lstSetting_SelectedIndexChanged, not by layout.
    ''' </summary>
    Private Sub AllInitialize()
        ctlLdapServerEnable.Dock = DockStyle.Fill

        '20070401 Add Start
        ctlTimeOut.Dock = DockStyle.Fill
        '20070401 Add End

        '20070401 Add Start
        ctlServerAddress.Dock = DockStyle.Fill
        '20070401 Add End

        '20080401 Add Start
        ctlSearchBase.Dock = DockStyle.Fill
        ctlSearchBase2.Dock = DockStyle.Fill
        ctlSearchBase3.Dock = DockStyle.Fill
        '20080401 Add End

        '20070401 Add Start
        ctlSearchAttribute.Dock = DockStyle.Fill
        '20070401 Add End

        ctlGetUserName.Dock = DockStyle.Fill

        '20080401 Add Start
        ctlSslOn.Dock = DockStyle.Fill
        '20080401 Add End

        '20070401 Add Start
        ctlVerificationStrength.Dock = DockStyle.Fill
        '20070401 Add End

        '20070401 Add Start
        ctlPortNo.Dock = DockStyle.Fill
        '20070401 Add End

        ctlLdapUser.Dock = DockStyle.Fill

        ctlReferral.Dock = DockStyle.Fill

        ctlSynchronizedServer.Dock = DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Splits the list width minus the scroll bar as 10, 15 and 30 percent. The result column takes
    ''' the remainder, so rounding never leaves a gap or an overflow. With Width 522 and 22 for the
    ''' bar, the total is 500, the widths are 50, 75 and 150, and the result column gets 500 - 275 =
    ''' 225. Columns are appended, and myInit calls this once.
    ''' </summary>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        Dim dblTotalWidth As Double = CType(lstSetting.Width - intScrollBarWidth, Double)
        ' CType from Double to Integer rounds to the nearest whole number, which is why the last
        ' column is computed by subtraction rather than by its own percentage.
        Dim intColumnWidth_Status As Integer = CType(dblTotalWidth * 0.1, Integer)
        Dim intColumnWidth_Item As Integer = CType(dblTotalWidth * 0.15, Integer)
        Dim intColumnWidth_Value As Integer = CType(dblTotalWidth * 0.3, Integer)
        Dim intColumnWidth_Result As Integer = CType(dblTotalWidth, Integer) - (intColumnWidth_Status + intColumnWidth_Item + intColumnWidth_Value)

        ' BeginUpdate and EndUpdate hold off repainting while the view mode and columns are
        ' changed.
        lstSetting.BeginUpdate()

        lstSetting.View = View.Details
        lstSetting.MultiSelect = False
        lstSetting.GridLines = True
        lstSetting.CheckBoxes = False
        lstSetting.HideSelection = False
        lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstSetting.FullRowSelect = True
        lstSetting.HoverSelection = False

        ' Header texts come from resources, and the order of these Add calls is what gives the
        ' COLUMN_ constants their meaning.
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), intColumnWidth_Status, HorizontalAlignment.Left)
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), intColumnWidth_Item, HorizontalAlignment.Left)
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), intColumnWidth_Value, HorizontalAlignment.Left)
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), intColumnWidth_Result, HorizontalAlignment.Left)

        lstSetting.EndUpdate()
    End Sub

    ''' <summary>
    ''' Hides every editor. lstSetting_SelectedIndexChanged calls this before showing the editor for
    ''' the selected row, so at most one editor is visible.
    ''' </summary>
    Private Sub AllOff()
        ctlLdapServerEnable.Visible = False
        ctlTimeOut.Visible = False
        ctlServerAddress.Visible = False
        ctlSearchBase.Visible = False
        ctlSearchBase2.Visible = False
        ctlSearchBase3.Visible = False
        ctlSearchAttribute.Visible = False
        ctlGetUserName.Visible = False
        ctlSslOn.Visible = False
        ctlVerificationStrength.Visible = False
        ctlPortNo.Visible = False
        ctlLdapUser.Visible = False
        ctlReferral.Visible = False
        ctlSynchronizedServer.Visible = False
    End Sub
#End Region

#Region "Init Form"
    ''' <summary>
    ''' Builds one row per setting in a fixed order. That order fixes the row indices stored in
    ''' editor Tags and returned by GetErrorIndex, so inserting a row here shifts every later index.
    ''' Must run after the editors hold loaded values, since each row's status and value are read
    ''' from them.
    ''' </summary>
    Private Sub InitForm()
        myListIndex = 0

        'リストビューを作ります。
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_Enable", "", ""), TypeSetting.ctlLdapServerEnable)

        '20080401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_TimeOut", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlTimeOut)
        '20080401 Add End

        '20070401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_ServerAddress", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlServerAddress)
        '20070401 Add End

        '20080401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SearchBase1", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSearchBase)
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SearchBase2", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSearchBase2)
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SearchBase3", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSearchBase3)
        '20080401 Add End

        '20070401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SearchAttribute", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSearchAttribute)
        '20070401 Add End

        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_GetUserName", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlGetUserName)

        '20080401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SslOn", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSslOn)
        '20080401 Add End

        '20070401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_VerificationStrength", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlVerificationStrength)
        '20070401 Add End

        '20070401 Add Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_PortNo", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlPortNo)
        '20070401 Add End

        '20080222 Add Start
        '20080426 Mod Start
        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_LdapUser", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlLdapUser)
        '20080426 Mod End

        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_Referral", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlReferral)

        CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataSearch_SynchronizedServer", "", ""), MfpAuthLdapServerSetting.TypeSetting.ctlSynchronizedServer)
        '20080222 Add End

        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Adds one row: a status text, then the name, the displayed value and an empty result. The
    ''' status is the update mark when the editor's comparable value differs from the one rebuilt
    ''' from baseline data. For example, a timeout editor reading 30 against a baseline of 60 yields
    ''' the EditMode_Update text, while equal values yield an empty string.
    ''' </summary>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        Dim strText As String = Me.GetDisplayData(enmType)
        Dim strDefault As String = GetDefaultData(enmType)
        Dim strValue As String = Me.GetDisplayValue(enmType)
        Dim objListViewItem As ListViewItem = lstSetting.Items.Add(Me.GetEditMode(strText, strDefault))

        objListViewItem.SubItems.Add(strName)                                                               '項目
        objListViewItem.SubItems.Add(strValue)                                                    '値
        objListViewItem.SubItems.Add("")                                              '結果
        ' The item Tag holds the TypeSetting, and the editor Tag below holds the row index as
        ' text. The handlers, DataChengedProcess and GetErrorIndex depend on both.
        objListViewItem.Tag = enmType
        Me.SetForeColor(objListViewItem, enmType)
        '表示用コントロールを設定する
        Me.GetControl(enmType).Tag = Me.myListIndex.ToString

        Me.myListIndex += 1
    End Sub

    ''' <summary>
    ''' Greys a row whose editor is disabled. Enabled is driven by SetDetailEnabled and by
    ''' ObjectToGUI's SetData calls, so the row colour follows the search switch once those have
    ''' run.
    ''' </summary>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        If Me.GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = System.Drawing.SystemColors.WindowText
        Else
            objListViewItem.ForeColor = System.Drawing.SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>
    ''' Returns each editor's value in a comparable form, matching the format GetDefaultData builds
    ''' from the baseline. The two must stay in the same format, or rows show as updated when
    ''' nothing changed. The search-base editors take their own title text. Values without a case,
    ''' such as noData, give an empty string.
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        Dim returnValue As String = ""
        Select Case enmType
            Case TypeSetting.ctlLdapServerEnable
                returnValue = ctlLdapServerEnable.GetValue()
            Case TypeSetting.ctlTimeOut
                returnValue = ctlTimeOut.GetValue()
            Case TypeSetting.ctlServerAddress
                returnValue = ctlServerAddress.GetValue()
            Case TypeSetting.ctlSearchBase
                returnValue = ctlSearchBase.GetValue(ctlSearchBase.lblTitle.Text)
            Case TypeSetting.ctlSearchBase2
                returnValue = ctlSearchBase2.GetValue(ctlSearchBase2.lblTitle.Text)
            Case TypeSetting.ctlSearchBase3
                returnValue = ctlSearchBase3.GetValue(ctlSearchBase3.lblTitle.Text)
            Case TypeSetting.ctlSearchAttribute
                returnValue = ctlSearchAttribute.GetValue()
            Case TypeSetting.ctlGetUserName
                returnValue = ctlGetUserName.GetValue()
            Case TypeSetting.ctlSslOn
                returnValue = ctlSslOn.GetValue()
            Case TypeSetting.ctlVerificationStrength
                returnValue = ctlVerificationStrength.GetValue()
            Case TypeSetting.ctlPortNo
                returnValue = ctlPortNo.GetValue()
            Case TypeSetting.ctlLdapUser
                returnValue = ctlLdapUser.GetValue()
            Case TypeSetting.ctlReferral
                returnValue = ctlReferral.GetValue()
            Case TypeSetting.ctlSynchronizedServer
                returnValue = ctlSynchronizedServer.GetValue()
        End Select
        Return returnValue
    End Function

    ''' <summary>
    ''' Rebuilds each setting from DeviceDataB02 in the format GetDisplayData returns, for
    ''' comparison only. Booleans become True or False through Convert.ToString.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        Dim returnValue As String = ""
        Select Case enmType
            Case TypeSetting.ctlLdapServerEnable
                returnValue = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.IsEnable)
            Case TypeSetting.ctlTimeOut
                returnValue = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.TimeOut
            Case TypeSetting.ctlServerAddress
                returnValue = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.ServerAddress
            Case TypeSetting.ctlSearchBase
                ' A SearchRange of EntireTree uses the subtree option's caption. Any other value,
                ' including the OneHierarchy written by GUIToObject, uses the one-level caption.
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange = "EntireTree" Then
                    returnValue = ctlSearchBase.CtlSearchBase.CreateValueList(ctlSearchBase.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase, ctlSearchBase.CtlSearchBase.rdoSubTree.Text)
                Else
                    returnValue = ctlSearchBase.CtlSearchBase.CreateValueList(ctlSearchBase.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase, ctlSearchBase.CtlSearchBase.rdoOneLevel.Text)
                End If
            Case TypeSetting.ctlSearchBase2
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange2 = "EntireTree" Then
                    returnValue = ctlSearchBase2.CtlSearchBase.CreateValueList(ctlSearchBase2.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase2, ctlSearchBase.CtlSearchBase.rdoSubTree.Text)
                Else
                    returnValue = ctlSearchBase2.CtlSearchBase.CreateValueList(ctlSearchBase2.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase2, ctlSearchBase.CtlSearchBase.rdoOneLevel.Text)
                End If
            Case TypeSetting.ctlSearchBase3
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange3 = "EntireTree" Then
                    returnValue = ctlSearchBase3.CtlSearchBase.CreateValueList(ctlSearchBase3.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase3, ctlSearchBase.CtlSearchBase.rdoSubTree.Text)
                Else
                    returnValue = ctlSearchBase3.CtlSearchBase.CreateValueList(ctlSearchBase3.lblTitle.Text, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase3, ctlSearchBase.CtlSearchBase.rdoOneLevel.Text)
                End If
            Case TypeSetting.ctlSearchAttribute
                returnValue = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchAttribute
            Case TypeSetting.ctlGetUserName
                ' Only the exact string CardId selects the card ID form, which carries an empty
                ' attribute. Any other value includes UserNameAttribute. ObjectToGUI and
                ' GUIToObject test and write the same string.
                If "CardId".Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.GetUserName) Then
                    returnValue = ctlGetUserName.CreateValueList(False, "")
                Else
                    returnValue = ctlGetUserName.CreateValueList(True, m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.UserNameAttribute)
                End If
            Case TypeSetting.ctlSslOn
                ' With SSL off, only the flag is compared, so a stored SSL port does not count.
                ' With SSL on, the port is appended: True and 636 give True,636. ctlSslOn.GetValue
                ' must produce the same shape for the row to compare equal.
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsSslOn = False Then
                    returnValue = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsSslOn)
                Else
                    returnValue = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsSslOn) & "," & m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SslPortNo
                End If
            Case TypeSetting.ctlVerificationStrength
                returnValue = ctlVerificationStrength.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsExpirationDate _
                                                                     , m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsCN _
                                                                     , m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsKeyDirections _
                                                                     , m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsChain _
                                                                     , m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsLapseConfirmation)
            Case TypeSetting.ctlPortNo
                returnValue = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.PortNo
            ' The baseline method, user, password and domain are combined by the editor itself, so
            ' the comparison covers all four in one string.
            Case TypeSetting.ctlLdapUser
                returnValue = ctlLdapUser.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.AuthenticationMethod,
                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.LdapUser.User,
                                                            False,
                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.LdapUser.Password,
                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.LdapUser.DomainName)
            Case TypeSetting.ctlReferral
                returnValue = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsReferral)
            Case TypeSetting.ctlSynchronizedServer
                returnValue = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SynchronizedServer
        End Select
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns the human-readable text for the value column, using the on/off and use/don't-use
    ''' message pairs from the parameter info. This text is for display only; change detection uses
    ''' GetDisplayData.
    ''' </summary>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        Dim returnValue As String = ""
        Select Case enmType
            Case TypeSetting.ctlLdapServerEnable
                returnValue = ctlLdapServerEnable.GetText(m_ParameterInfo.OnMessage, m_ParameterInfo.OffMessage)
            Case TypeSetting.ctlTimeOut
                returnValue = ctlTimeOut.GetText(False)
            Case TypeSetting.ctlServerAddress
                returnValue = ctlServerAddress.GetText(False)
            Case TypeSetting.ctlSearchBase
                returnValue = ctlSearchBase.GetText(ctlSearchBase.lblTitle.Text)
            Case TypeSetting.ctlSearchBase2
                returnValue = ctlSearchBase2.GetText(ctlSearchBase2.lblTitle.Text)
            Case TypeSetting.ctlSearchBase3
                returnValue = ctlSearchBase3.GetText(ctlSearchBase3.lblTitle.Text)
            Case TypeSetting.ctlSearchAttribute
                returnValue = ctlSearchAttribute.GetText(False)
            Case TypeSetting.ctlGetUserName
                returnValue = ctlGetUserName.GetText(m_ParameterInfo.ManageOnCardID, m_ParameterInfo.ManageOnUserNameAttribute)
            Case TypeSetting.ctlSslOn
                returnValue = ctlSslOn.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)
            Case TypeSetting.ctlVerificationStrength
                returnValue = ctlVerificationStrength.GetText()
            Case TypeSetting.ctlPortNo
                returnValue = ctlPortNo.GetText(False)
            Case TypeSetting.ctlLdapUser
                returnValue = ctlLdapUser.GetText()
            Case TypeSetting.ctlReferral
                returnValue = ctlReferral.GetText(m_ParameterInfo.ManageOnMessage, m_ParameterInfo.ManageOffMessage)
            Case TypeSetting.ctlSynchronizedServer
                returnValue = ctlSynchronizedServer.GetText()
        End Select
        Return returnValue
    End Function


#End Region

    ''' <summary>
    ''' Maps a setting to its editor. SetForeColor and updateListViteItemValue read Enabled from the
    ''' result, so they must not pass noData, for which Nothing is returned.
    ''' </summary>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        Select Case enmType
            Case TypeSetting.ctlLdapServerEnable
                Return ctlLdapServerEnable
            Case TypeSetting.ctlTimeOut
                Return ctlTimeOut
            Case TypeSetting.ctlServerAddress
                Return ctlServerAddress
            Case TypeSetting.ctlSearchBase
                Return ctlSearchBase
            Case TypeSetting.ctlSearchBase2
                Return ctlSearchBase2
            Case TypeSetting.ctlSearchBase3
                Return ctlSearchBase3
            Case TypeSetting.ctlSearchAttribute
                Return ctlSearchAttribute
            Case TypeSetting.ctlGetUserName
                Return ctlGetUserName
            Case TypeSetting.ctlSslOn
                Return ctlSslOn
            Case TypeSetting.ctlVerificationStrength
                Return ctlVerificationStrength
            Case TypeSetting.ctlPortNo
                Return ctlPortNo
            Case TypeSetting.ctlLdapUser
                Return ctlLdapUser
            Case TypeSetting.ctlReferral
                Return ctlReferral
            Case TypeSetting.ctlSynchronizedServer
                Return ctlSynchronizedServer
            Case Else
                Return Nothing
        End Select
    End Function

#Region "編集モードを設定する"
    ''' <summary>
    ''' Gives the NoSpecification text when dirty and an empty string otherwise. A failing resource
    ''' lookup is caught and also yields an empty string.
    ''' </summary>
    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        Try
            If isDirty Then
                Return CResource.GetResource("NoSpecification", "", "")
            End If
        Catch
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Status text for a new row: EditMode_Update when the two comparable strings differ, otherwise
    ''' empty. VB string equality treats Nothing and an empty string as equal. A failing resource
    ''' lookup yields an empty string.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            If Not strValue = strDefaultValue Then
                Return CResource.GetResource("EditMode_Update", "", "")
            End If
        Catch
        End Try

        Return ""
    End Function

#End Region

#Region "オブジェクトをGUIに値を表示する"

    Private Sub InitCombo()
    End Sub

    ''' <summary>
    ''' Loads the edited device data into every editor, then builds the rows and attaches handlers.
    ''' The search-enable flag becomes each detail editor's enabled state.
    ''' </summary>
    Private Sub ObjectToGUI()
        'コンボボックスの値を設定する。
        '値の設定をする
        InitCombo()

        ' Read from the edited data. This one flag decides whether every detail editor starts
        ' enabled.
        Dim bolIsAuthDataSearchEnable As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.IsEnable

        ' Along with its value, the switch receives Not IsAuthTypeServer, which ties its state to
        ' the authentication mode.
        ctlLdapServerEnable.SetData(bolIsAuthDataSearchEnable, (Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer))
        ctlTimeOut.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.TimeOut, bolIsAuthDataSearchEnable)
        ctlServerAddress.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.ServerAddress, bolIsAuthDataSearchEnable)
        Dim bolIsEntireTree As Boolean = False
        ' Each search range becomes two radio states: EntireTree sets the first, and any other
        ' value sets the second.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange = "EntireTree" Then
            bolIsEntireTree = True
        End If
        ctlSearchBase.SetData(bolIsEntireTree, Not bolIsEntireTree, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase, bolIsAuthDataSearchEnable)

        ' Reset before each base, so one base's range cannot carry over to the next.
        bolIsEntireTree = False
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange2 = "EntireTree" Then
            bolIsEntireTree = True
        End If
        ctlSearchBase2.SetData(bolIsEntireTree, Not bolIsEntireTree, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase2, bolIsAuthDataSearchEnable)

        bolIsEntireTree = False
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchRange3 = "EntireTree" Then
            bolIsEntireTree = True
        End If
        ctlSearchBase3.SetData(bolIsEntireTree, Not bolIsEntireTree, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchBase3, bolIsAuthDataSearchEnable)

        ctlSearchAttribute.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SearchAttribute, bolIsAuthDataSearchEnable)

        Dim bolIsCardId As Boolean = False
        ' Only the exact string CardId selects the first option. Otherwise the attribute option is
        ' selected and UserNameAttribute is shown.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.GetUserName = "CardId" Then
            bolIsCardId = True
        End If
        ctlGetUserName.SetData(bolIsCardId, Not bolIsCardId, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.UserNameAttribute, bolIsAuthDataSearchEnable)

        ctlSslOn.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsSslOn, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SslPortNo, bolIsAuthDataSearchEnable)

        ctlVerificationStrength.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsExpirationDate _
                                      , m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsCN _
                                      , m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsKeyDirections _
                                      , m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsChain _
                                      , m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.VerificationStrength.IsLapseConfirmation)
        ' This SetData takes no enabled flag, so Enabled is set separately.
        ctlVerificationStrength.Enabled = bolIsAuthDataSearchEnable

        ctlPortNo.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.PortNo, bolIsAuthDataSearchEnable)

        ' The stored LdapUser object and method are passed in. GUIToObject reads them back through
        ' the same pair.
        ctlLdapUser.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.LdapUser, _
                                     m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.AuthenticationMethod, bolIsAuthDataSearchEnable)

        ctlReferral.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.IsReferral, bolIsAuthDataSearchEnable)

        ctlSynchronizedServer.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.SynchronizedServer, bolIsAuthDataSearchEnable)

        ' Rows are built only now, after all SetData calls, because each row reads its editor's
        ' current value and Enabled state.
        InitForm()

        ' Handlers are attached after InitForm, so the SetData calls above cannot reach
        ' DataChengedProcess before the row-index Tags exist.
        AddHandlerProcess()

        ' Selects the first row, which is the search switch, and marks the view as built so
        ' Refrash can run.
        Me.lstSetting.Items(0).Selected = True
        myFirstCreated = True
    End Sub
#End Region

    ''' <summary>
    ''' Runs the whole load sequence through ObjectToGUI.
    ''' </summary>
    Private Sub MfpAuthLdapServerSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub

#Region "controlsイベント追加"
    ''' <summary>
    ''' Attaches one handler per editor. Each handler passes the editor's Tag row index and its
    ''' TypeSetting to DataChengedProcess. RemoveHandlerProcess detaches the same fourteen handlers
    ''' and must be kept in step with this list.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlLdapServerEnable.DataChanged, AddressOf ctlLdapServerEnable_DataChanged
        AddHandler ctlTimeOut.DataChanged, AddressOf ctlTimeOut_DataChanged
        AddHandler ctlServerAddress.DataChanged, AddressOf ctlServerAddress_DataChanged
        AddHandler ctlSearchBase.DataChanged, AddressOf ctlSearchBase_DataChanged
        AddHandler ctlSearchBase2.DataChanged, AddressOf ctlSearchBase2_DataChanged
        AddHandler ctlSearchBase3.DataChanged, AddressOf ctlSearchBase3_DataChanged
        AddHandler ctlSearchAttribute.DataChanged, AddressOf ctlSearchAttribute_DataChanged
        AddHandler ctlGetUserName.DataChanged, AddressOf ctlGetUserName_DataChanged
        AddHandler ctlSslOn.DataChanged, AddressOf ctlSslOn_DataChanged
        AddHandler ctlVerificationStrength.DataChanged, AddressOf ctlVerificationStrength_DataChanged
        AddHandler ctlPortNo.DataChanged, AddressOf ctlPortNo_DataChanged
        AddHandler ctlLdapUser.DataChanged, AddressOf ctlLdapUser_DataChanged
        AddHandler ctlReferral.DataChanged, AddressOf ctlReferral_DataChanged
        AddHandler ctlSynchronizedServer.DataChanged, AddressOf ctlSynchronizedServer_DataChanged

    End Sub

    Private Sub ctlLdapServerEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Tag holds the row index text from CreateViewSubItem, and Convert.ToInt32 turns it back
        ' into an index, which is 0 for this row.
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlLdapServerEnable)
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
    End Sub

    ''' <summary>
    ''' Every handler below follows the same pattern with only the TypeSetting changed. The all-rows
    ''' path in DataChengedProcess is taken only for ctlLdapServerEnable.
    ''' </summary>
    Private Sub ctlTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlTimeOut)
    End Sub

    Private Sub ctlServerAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlServerAddress)
    End Sub

    Private Sub ctlSearchBase_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSearchBase)
    End Sub

    Private Sub ctlSearchBase2_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSearchBase2)
    End Sub

    Private Sub ctlSearchBase3_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSearchBase3)
    End Sub

    Private Sub ctlSearchAttribute_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSearchAttribute)
    End Sub

    Private Sub ctlGetUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlGetUserName)
    End Sub

    Private Sub ctlSslOn_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSslOn)
    End Sub

    Private Sub ctlVerificationStrength_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlVerificationStrength)
    End Sub

    Private Sub ctlPortNo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPortNo)
    End Sub

    Private Sub ctlLdapUser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlLdapUser)

    End Sub

    Private Sub ctlReferral_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlReferral)
    End Sub

    Private Sub ctlSynchronizedServer_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlSynchronizedServer)
    End Sub

    ''' <summary>
    ''' Detaches exactly the handlers AddHandlerProcess attaches. A handler added there without a
    ''' matching line here stays attached.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlLdapServerEnable.DataChanged, AddressOf ctlLdapServerEnable_DataChanged
        RemoveHandler ctlTimeOut.DataChanged, AddressOf ctlTimeOut_DataChanged
        RemoveHandler ctlServerAddress.DataChanged, AddressOf ctlServerAddress_DataChanged
        RemoveHandler ctlSearchBase.DataChanged, AddressOf ctlSearchBase_DataChanged
        RemoveHandler ctlSearchBase2.DataChanged, AddressOf ctlSearchBase2_DataChanged
        RemoveHandler ctlSearchBase3.DataChanged, AddressOf ctlSearchBase3_DataChanged
        RemoveHandler ctlSearchAttribute.DataChanged, AddressOf ctlSearchAttribute_DataChanged

        RemoveHandler ctlGetUserName.DataChanged, AddressOf ctlGetUserName_DataChanged
        RemoveHandler ctlSslOn.DataChanged, AddressOf ctlSslOn_DataChanged
        RemoveHandler ctlVerificationStrength.DataChanged, AddressOf ctlVerificationStrength_DataChanged
        RemoveHandler ctlPortNo.DataChanged, AddressOf ctlPortNo_DataChanged
        RemoveHandler ctlLdapUser.DataChanged, AddressOf ctlLdapUser_DataChanged

        RemoveHandler ctlReferral.DataChanged, AddressOf ctlReferral_DataChanged

        RemoveHandler ctlSynchronizedServer.DataChanged, AddressOf ctlSynchronizedServer_DataChanged

    End Sub
#End Region

#Region "データ変更処理"

    ''' <summary>
    ''' Handles any editor change. All editors, not just the changed one, are copied into the edited
    ''' AuthDataSearch, and the whole object is then validated. If it is valid and unchanged from
    ''' the baseline, the baseline's operation-level edit flag is restored. If it is valid and
    ''' changed, the flag is set to UpdateEnable. If it is invalid, the flag is set to UpdateDisable
    ''' combined with ReadEnable and the error row is looked up.
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
        Dim strErrorResource As String = ""
        Dim errorIndex As Integer = -1
        ' GUIToObject also calls SetDetailEnabled, so Enabled states are current before any row is
        ' recoloured below.
        GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch)

        ' Read after GUIToObject, so it reflects the switch as just set.
        Dim bolIsAuthDataSearchEnable As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.IsEnable

        ' strErrorResource is checked after Validator returns. When it is empty, errorIndex stays
        ' -1 and no row gets an error mark.
        If CAuthLdapServerSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch, strErrorResource) Then
            If Not SettingValueEquals() Then
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.UpdateEnable
            Else
                ' The edit flag is copied from the baseline's operation-level flag rather than set
                ' to a fixed value.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag
            End If
        Else
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.UpdateDisable Or DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ReadEnable
            If Not strErrorResource = "" Then
                ' The failing item comes from Validater.ErrorItem_AUTH_SETTING through
                ' GetErrorIndex.
                errorIndex = GetErrorIndex()
            End If
        End If

        ' Toggling the switch changes every editor's Enabled state, so every row is recoloured and
        ' rewritten. Any other change rewrites only its own row.
        If enmType = TypeSetting.ctlLdapServerEnable Then
            Dim enmTypeItemIndex = TypeSetting.noData
            For Each val As ListViewItem In lstSetting.Items
                ' The item Tag holds the TypeSetting set in CreateViewSubItem, converted here from
                ' Object.
                enmTypeItemIndex = val.Tag
                If Not enmTypeItemIndex = TypeSetting.ctlLdapServerEnable Then
                    SetForeColor(val, enmTypeItemIndex)
                End If
                updateListViteItemValue(bolIsAuthDataSearchEnable, val.Index, errorIndex, strErrorResource, CType(val.Tag, TypeSetting))
            Next

        Else
            updateListViteItemValue(bolIsAuthDataSearchEnable, intListIndex, errorIndex, strErrorResource, enmType)
        End If
        ' The tree is refreshed after every change, whether or not validation passed.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
    End Sub

    ''' <summary>
    ''' Rewrites one row: it clears the status and result, refreshes the value text and colour, then
    ''' reapplies marks. Marks are applied only for the switch row or while search is on, so with
    ''' search off a detail row is left blank. The error mark can land on a different row from the
    ''' one being rewritten.
    ''' </summary>
    Private Sub updateListViteItemValue(ByVal enableLdapSearch As Boolean, ByVal intListIndex As Integer, ByVal intErrorIndex As Integer, ByVal strErrorResource As String, ByVal enmType As TypeSetting)
        ' No rows exist before InitForm, so there is nothing to update.
        If lstSetting.Items.Count = 0 Then
            Exit Sub
        End If

        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
        lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = Me.GetDisplayValue(enmType)
        lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
        Me.SetForeColor(lstSetting.Items(intListIndex), CType(enmType, TypeSetting))

        If enmType = TypeSetting.ctlLdapServerEnable Or enableLdapSearch = True Then  'LDAPサーバー認証がON なら 処理を行う

            ' If the row being rewritten is itself the error row, its status was cleared above and
            ' is set again here.
            If Not intErrorIndex = -1 Then
                lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorResource, "", "")
            End If


            ' The update mark is considered only for a row that is not the error row.
            If Not intErrorIndex = intListIndex _
                AndAlso lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error", "", "") Then
                Dim strValue As String
                ' Compares the editor's comparable value with the one rebuilt from the baseline. A
                ' difference marks the row only when its editor is enabled, or when it is the
                ' switch. If baseline PortNo is 389 and the editor reads 10389 with search on, the
                ' row gets EditMode_Update.
                Dim strDefaultValue As String = Me.GetDefaultData(CType(enmType, TypeSetting))

                strValue = Me.GetDisplayData(CType(enmType, TypeSetting))
                '20080416 Mod Start
                If strDefaultValue <> strValue And (GetControl(enmType).Enabled OrElse enmType = MfpAuthLdapServerSetting.TypeSetting.ctlLdapServerEnable) Then

                    '20080416 Mod End
                    lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", "", "")
                Else
                    If Not GetControl(enmType).Enabled Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If

                End If
            End If
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Hides all editors, then shows the one whose TypeSetting is in the selected row's Tag. With
    ''' no row selected, the editors are left as they are.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If lstSetting.SelectedIndices.Count > 0 Then
            AllOff()
            ' The item Tag holds the TypeSetting set in CreateViewSubItem.
            Dim objDetailInfo As TypeSetting = lstSetting.Items(lstSetting.SelectedIndices(0)).Tag
            Select Case objDetailInfo

                Case TypeSetting.ctlLdapServerEnable
                    ctlLdapServerEnable.Visible = True
                Case TypeSetting.ctlTimeOut
                    ctlTimeOut.Visible = True
                Case TypeSetting.ctlServerAddress
                    ctlServerAddress.Visible = True
                Case TypeSetting.ctlSearchBase
                    ctlSearchBase.Visible = True
                Case TypeSetting.ctlSearchBase2
                    ctlSearchBase2.Visible = True
                Case TypeSetting.ctlSearchBase3
                    ctlSearchBase3.Visible = True
                Case TypeSetting.ctlSearchAttribute
                    ctlSearchAttribute.Visible = True
                Case TypeSetting.ctlGetUserName
                    ctlGetUserName.Visible = True
                Case TypeSetting.ctlSslOn
                    ctlSslOn.Visible = True
                Case TypeSetting.ctlVerificationStrength
                    ctlVerificationStrength.Visible = True
                Case TypeSetting.ctlPortNo
                    ctlPortNo.Visible = True
                Case TypeSetting.ctlLdapUser
                    ctlLdapUser.Visible = True
                Case TypeSetting.ctlReferral
                    ctlReferral.Visible = True
                Case TypeSetting.ctlSynchronizedServer
                    ' Reloads the server list from the group settings of the edited data and
                    ' recomputes the edit state each time this row is shown, instead of relying on
                    ' the list given at InitControl.
                    ctlSynchronizedServer.AuthServerList = m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                    ctlSynchronizedServer.ChangeEditStats()
                    ctlSynchronizedServer.Visible = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Copies every editor into the given object through GetData's output arguments. strValue and
    ''' isBool are reused across editors, so each GetData must set them. The range strings written
    ''' here, EntireTree and OneHierarchy, must match the tests in ObjectToGUI and GetDefaultData.
    ''' </summary>
    Private Sub GUIToObject(ByVal objAuthDataSearch As DataObjectV719.Device.UserAuth.Parameter.CAuthDataSearch)
        Dim strValue As String = ""
        Dim isBool As Boolean = False
        Dim isSameBool As Boolean = False
        With objAuthDataSearch.ServerSetting
            ctlLdapServerEnable.GetData(isBool)
            objAuthDataSearch.IsEnable = isBool

            ' Enable states are set from the switch before the rest is read, so later SetForeColor
            ' calls see them.
            SetDetailEnabled(objAuthDataSearch.IsEnable)
            'タイムアウト
            ctlTimeOut.GetData(strValue)
            .TimeOut = strValue
            'サーバーアドレス
            ctlServerAddress.GetData(strValue)
            .ServerAddress = strValue
            '検索ベース１
            ctlSearchBase.GetData(isBool, isSameBool, strValue)
            .SearchBase = strValue
            ' isSameBool receives the second radio state and is not used; the first flag alone
            ' picks the range.
            If isBool Then
                .SearchRange = "EntireTree"
            Else
                .SearchRange = "OneHierarchy"
            End If
            '検索ベース２
            ctlSearchBase2.GetData(isBool, isSameBool, strValue)
            .SearchBase2 = strValue
            If isBool Then
                .SearchRange2 = "EntireTree"
            Else
                .SearchRange2 = "OneHierarchy"
            End If
            '検索ベース３
            ctlSearchBase3.GetData(isBool, isSameBool, strValue)
            .SearchBase3 = strValue
            If isBool Then
                .SearchRange3 = "EntireTree"
            Else
                .SearchRange3 = "OneHierarchy"
            End If
            '検索属性
            ctlSearchAttribute.GetData(strValue)
            .SearchAttribute = strValue
            'ユーザー名の取得
            ctlGetUserName.GetData(isBool, isSameBool, strValue)
            ' Card ID mode leaves UserNameAttribute as it was, so a previously stored attribute
            ' survives switching modes.
            If isBool Then
                .GetUserName = "CardId"
            Else
                .GetUserName = "UserName"
                .UserNameAttribute = strValue
            End If
            'ポート番号
            ctlSslOn.GetData(isBool, strValue)
            .IsSslOn = isBool
            ' SslPortNo is written only while SSL is on. Turning SSL off keeps the old port, which
            ' GetDefaultData ignores while the flag is off.
            If .IsSslOn Then
                .SslPortNo = strValue
            End If

            '20080212 Add Start
            Dim bolIsExpirationDate As Boolean = .VerificationStrength.IsExpirationDate '証明書の有効性の検証
            Dim bolIsCN As Boolean = .VerificationStrength.IsCN 'サーバーの証明書に設定されているCNとサーバーアドレスの一致評価
            Dim bolIsKeyDirections As Boolean = .VerificationStrength.IsKeyDirections '鍵用法拡張鍵用法の検証
            Dim bolIsChain As Boolean = .VerificationStrength.IsChain '署名経路に含まれるすべてのCA証明書の検証
            Dim bolIsLapseConfirmation As Boolean = .VerificationStrength.IsLapseConfirmation '失効情報の確認
            ' The locals were seeded from the current values, so any flag GetData leaves alone
            ' keeps its stored value.
            ctlVerificationStrength.GetData(bolIsExpirationDate, bolIsCN, bolIsKeyDirections, bolIsChain, bolIsLapseConfirmation)
            .VerificationStrength.IsExpirationDate = bolIsExpirationDate '証明書の有効性の検証
            .VerificationStrength.IsCN = bolIsCN 'サーバーの証明書に設定されているCNとサーバーアドレスの一致評価
            .VerificationStrength.IsKeyDirections = bolIsKeyDirections '鍵用法拡張鍵用法の検証
            .VerificationStrength.IsChain = bolIsChain '署名経路に含まれるすべてのCA証明書の検証
            .VerificationStrength.IsLapseConfirmation = bolIsLapseConfirmation '失効情報の確認
            '20080212 Add End

            'Port番号
            ctlPortNo.GetData(strValue)
            .PortNo = strValue

            '20080221 Add Start
            ctlLdapUser.GetData(.LdapUser, .AuthenticationMethod)

            ctlReferral.GetData(isBool)
            .IsReferral = isBool

            ctlSynchronizedServer.GetData(strValue)
            .SynchronizedServer = strValue

            '20080221 Add End
        End With
    End Sub

    ''' <summary>
    ''' Compares the edited AuthDataSearch with the baseline using that type's Equals. The result
    ''' decides between UpdateEnable and the baseline edit flag in DataChengedProcess.
    ''' </summary>
    Private Function SettingValueEquals() As Boolean
        Dim auth = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch
        Dim authOriginal = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch
        If Not auth.Equals(authOriginal) Then
            Return False
        End If
        Return True

    End Function

    ''' <summary>
    ''' Sets the synchronized-server editor to the string 0 and enabled.
    ''' </summary>
    Public Sub Refresh2Temp()

        ctlSynchronizedServer.SetData(Convert.ToString(0), True)
    End Sub

    ''' <summary>
    ''' Reloads the search switch from the edited data, with its lock tied to the authentication
    ''' mode. It then runs the all-rows path of DataChengedProcess, using the switch's row index
    ''' from its Tag. It is skipped until ObjectToGUI has built the rows, because until then the Tag
    ''' holds no index.
    ''' </summary>
    Public Sub Refrash()
        If myFirstCreated Then
            Dim bolIsAuthDataSearchEnable As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.IsEnable
            ctlLdapServerEnable.SetData(bolIsAuthDataSearchEnable, (Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthTypeServer))
            DataChengedProcess(Convert.ToInt32(ctlLdapServerEnable.Tag), TypeSetting.ctlLdapServerEnable)
        End If

    End Sub

    ''' <summary>
    ''' Asks the synchronized-server editor to recompute its own edit state. Rows and data are not
    ''' touched.
    ''' </summary>
    Public Sub SetEnabled()
        ctlSynchronizedServer.ChangeEditStats()
    End Sub

    ''' <summary>
    ''' Every editor except the switch follows the flag. SetForeColor reads these Enabled values, so
    ''' this must run before rows are recoloured.
    ''' </summary>
    Private Sub SetDetailEnabled(ByVal bolIsAuthDataSearchEnable As Boolean)
        ctlTimeOut.Enabled = bolIsAuthDataSearchEnable
        ctlServerAddress.Enabled = bolIsAuthDataSearchEnable
        ctlSearchBase.Enabled = bolIsAuthDataSearchEnable
        ctlSearchBase2.Enabled = bolIsAuthDataSearchEnable
        ctlSearchBase3.Enabled = bolIsAuthDataSearchEnable
        ctlSearchAttribute.Enabled = bolIsAuthDataSearchEnable
        ctlGetUserName.Enabled = bolIsAuthDataSearchEnable
        ctlSslOn.Enabled = bolIsAuthDataSearchEnable
        ctlVerificationStrength.Enabled = bolIsAuthDataSearchEnable
        ctlPortNo.Enabled = bolIsAuthDataSearchEnable
        ctlLdapUser.Enabled = bolIsAuthDataSearchEnable
        ctlReferral.Enabled = bolIsAuthDataSearchEnable
        ctlSynchronizedServer.Enabled = bolIsAuthDataSearchEnable
    End Sub


    ''' <summary>
    ''' Maps the validator's current error item to a row index.
    ''' </summary>
    Private Function GetErrorIndex() As Integer
        Return GetErrorIndex(Validater.ErrorItem_AUTH_SETTING)
    End Function
    ''' <summary>
    ''' Several error items share one row. The user-name mode and attribute, the SSL flag and port,
    ''' the five certificate checks, and the LDAP user's method, name, password and domain each map
    ''' to a single editor's row. Rows come from editor Tags, so the result means something only
    ''' after InitForm. Items without a case give -1, and no row is marked.
    ''' </summary>
    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Fixed.AUTH_SETTING) As Integer
        Dim intIndex As Integer = -1

        Select Case objSecurityErrorItemList
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchEnable
                intIndex = Convert.ToInt32(ctlLdapServerEnable.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_TimeOut
                intIndex = Convert.ToInt32(ctlTimeOut.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_ServerAddress
                intIndex = Convert.ToInt32(ctlServerAddress.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase
                intIndex = Convert.ToInt32(ctlSearchBase.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase2
                intIndex = Convert.ToInt32(ctlSearchBase2.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchBase3
                intIndex = Convert.ToInt32(ctlSearchBase3.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SearchAttribute
                intIndex = Convert.ToInt32(ctlSearchAttribute.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_GetUserName _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_UserNameAttribute
                intIndex = Convert.ToInt32(ctlGetUserName.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SslOn _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SslPortNo
                intIndex = Convert.ToInt32(ctlSslOn.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_ExpirationDate _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_CN _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_KeyDirections _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_Chain _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_VerificationStrength_LapseConfirmation
                intIndex = Convert.ToInt32(ctlVerificationStrength.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_PortNo
                intIndex = Convert.ToInt32(ctlPortNo.Tag)

            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_AuthenticationMethod _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_User _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_Password _
                , Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_LdapUser_DomainName
                intIndex = Convert.ToInt32(ctlLdapUser.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_Referral
                intIndex = Convert.ToInt32(ctlReferral.Tag)
            Case Fixed.AUTH_SETTING.AuthMode_AuthDataSearchServerSetting_SynchronizedServer
                intIndex = Convert.ToInt32(ctlSynchronizedServer.Tag)
        End Select

        Return intIndex

    End Function

End Class
End Namespace
