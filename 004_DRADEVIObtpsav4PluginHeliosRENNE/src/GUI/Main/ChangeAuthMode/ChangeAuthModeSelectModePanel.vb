' Lets the user pick the authentication mode a device should switch to inside a wizard, and
' decides which follow-up options (box deletion and user handling) apply to that change. The host
' assigns the shared CWizardSetting through WizardSetting before the panel loads. The load step
' fills lstAuthTemplate with the modes offered from the current mode, tags each item with its enum
' value, and reselects any mode already stored as AffterSimpleAuthenticateMode. Each selection
' change writes the chosen mode back to the setting, updates m_NextEnable, raises
' OnButtonEnableChanged when the flag flips, and then recomputes which option groups are enabled.
' Reading WizardSetting copies the radio choices into the setting, and DoNext refuses to advance,
' showing a resource-keyed error, when no acceptable mode is selected or the entry count check
' fails.
Imports DRADEVIO.bt.psa.v2.Library.GUI
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports CAuthSetting = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Main.ChangeAuthMode
''' <summary>
''' Wizard page implementing IWizardPanel; the wizard framework drives it through WizardSetting,
''' DoNext and the button properties, while the ListView selection drives its internal state.
''' </summary>
Public Class ChangeAuthModeSelectModePanel
    Implements IWizardPanel

    ''' <summary>
    ''' Title received from the host through InitParameter.
    ''' </summary>
    Private myMessageBoxTitle As String
    ''' <summary>
    ''' Resource key of the error DoNext shows; it is set by whichever check last failed (empty
    ''' selection, key mode restriction or entry count) and is not cleared when a later check
    ''' passes.
    ''' </summary>
    Private myErrorMessageRes As String

    ''' <summary>
    ''' Shared wizard state injected through the WizardSetting setter; myInit and the list builders
    ''' dereference it, so it must be assigned before the panel's load step runs.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    ''' <summary>
    ''' Helper that defines and attaches the column layout of lstAuthTemplate.
    ''' </summary>
    Private m_ListViewControl As ListViewLibrary.CListViewControl
    ''' <summary>
    ''' Whether the wizard may advance. It starts True, is turned False by an empty selection or by
    ''' a mode rejected by chkVendorKM, and is read by SetOptionEnable to force both option groups
    ''' off.
    ''' </summary>
    Private m_NextEnable As Boolean = True

    ''' <summary>
    ''' Only builds the designer controls and applies the shared style; the list contents depend on
    ''' m_WizardSetting, which is still unassigned here, so they are built later in myInit.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

    ''' <summary>
    ''' Prepares the list and the current-mode text box. The current mode, and which list builder
    ''' runs, come from the VLAN device data when IsVLAN_Detail is set and from DeviceDataB02
    ''' otherwise.
    ''' </summary>
    Private Sub myInit()
        Dim ObjectNames() As String = {CResource.GetResource("GUI.Main.ChangeAuthMode.ColTitle", "", "")}

        m_ListViewControl = New ListViewLibrary.CListViewControl
        ' A single column, 180 pixels wide, left aligned, sorted as text, with its caption taken
        ' from resources.
        m_ListViewControl.ListViewColumnDefineCollection.Add _
            (New ListViewLibrary.CListViewColumnDefine("Name", ObjectNames(0), 180, HorizontalAlignment.Left, ListViewLibrary.CListViewControl.EComparerMode.Text))
        m_ListViewControl.InitListView(lstAuthTemplate)
        ' Header clicks are turned off and single selection is enforced, so SelectedItems(0) in
        ' the selection handler is the one chosen mode.
        lstAuthTemplate.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstAuthTemplate.MultiSelect = False

        ' Both branches show the current mode through the same display helper used for list
        ' entries, so the text box and the list read alike.
        If m_WizardSetting.IsVLAN_Detail Then
            txtAuthModeValue.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
            Call UpdateListVLAN()
        Else
            txtAuthModeValue.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
            Call UpdateList()
        End If
    End Sub

    ''' <summary>
    ''' Hands this panel and its tooltip to the shared form style helper.
    ''' </summary>
    Private Sub InitControl()
        ' 共通スタイルクラスにコントロールの設定を依頼する
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

    ''' <summary>
    ''' Called by the host with panel parameters; only the message box title is taken from them.
    ''' </summary>
    Public Sub InitParameter(ByVal objParameterInfo As CParameterInfo)
        myMessageBoxTitle = objParameterInfo.MessageBoxTitle
    End Sub

    ''' <summary>
    ''' Fills lstAuthTemplate with the modes the device may switch to from its current mode in
    ''' DeviceDataB02, tagging each item with its mode value. Most branches leave out the current
    ''' mode itself. A current mode outside the four case groups, such as NoAuth, produces an empty
    ''' list; with nothing to select, the load step then blocks advancing.
    ''' </summary>
    Private Sub UpdateList()
        Dim strItemName As String

        If lstAuthTemplate.SelectedIndices.Count > 0 Then
            Dim iIndex As Integer = lstAuthTemplate.SelectedIndices(0)
        End If

        ' BeginUpdate and EndUpdate suspend repainting while items are cleared and re-added; the
        ' pair must stay balanced, so no early exit belongs between them.
        lstAuthTemplate.BeginUpdate()
        lstAuthTemplate.Items.Clear()

        Select Case m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            ' Non-hybrid current modes. Example: current ServerMode with AuthType "Server" yields
            ' AccountMode, AccountServerMode, AccountHybridMode, AccountHybridServerMode, CardMode
            ' and OpenSecurity; with AuthType "Device" the two plain account entries are dropped,
            ' leaving four.
            Case CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity, CAuthSetting.EAuthModeSimple_ZusBK.AccountMode, CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode, CAuthSetting.EAuthModeSimple_ZusBK.ServerMode, CAuthSetting.EAuthModeSimple_ZusBK.CardMode
                'アカウント認証のチェック
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") Then
                    ' Reached only when AuthType is neither "Device" nor "DeviceAndServer"; each
                    ' of the two plain account modes is offered unless it is already the current
                    ' one.
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode) Then
                        strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
                        lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                    End If
                    'アカウントサーバー認証のチェック
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode) Then
                        strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode)
                        lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode
                    End If
                End If
                ' Both account hybrid modes are always offered from this group, since the current
                ' mode here is never one of them.
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode

                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode

                'サーバー認証のチェック
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.ServerMode) Then
                    ' Server, card and open security follow the same pattern: each is offered
                    ' unless it is already current.
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ServerMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode
                End If
                'カード認証のチェック
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.CardMode) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.CardMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.CardMode
                End If
                'オープンセキュリティー認証のチェック
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
                End If
            ' Account hybrid current modes: offers the other hybrid variant, both plain account
            ' modes, and, only when IsPkiMode is off, server, card and open security. Example:
            ' current AccountHybridMode without PKI gives AccountHybridServerMode, AccountMode,
            ' AccountServerMode, ServerMode, CardMode and OpenSecurity.
            Case CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode, CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode
                End If
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode
                ' With PKI mode on, only the account-based targets remain in the list.
                If Not m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ServerMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.CardMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.CardMode
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
                End If
            ' Card hybrid current modes: the other card hybrid variant plus server, card and open
            ' security, with no PKI or AuthType condition.
            Case CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode, CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode) Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode
                End If
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ServerMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.CardMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.CardMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
            ' Hybrid family. HybridMode is listed only when the current mode is HybridAccountMode,
            ' because the two nested checks exclude both HybridMode and HybridAccountServerMode.
            ' Example: current HybridAccountServerMode with AuthType "Server" yields only
            ' HybridAccountMode; with AuthType "Device" the list is empty.
            Case CAuthSetting.EAuthModeSimple_ZusBK.HybridMode, CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode, CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.HybridMode) Then
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode) Then
                        strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.HybridMode)
                        lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.HybridMode
                    End If
                End If
                ' Same AuthType gate as the first group: the hybrid account variants appear only
                ' when AuthType is neither "Device" nor "DeviceAndServer".
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") Then
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode) Then
                        strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode)
                        lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode
                    End If
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode) Then
                        strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode)
                        lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode
                    End If
                End If
        End Select

        lstAuthTemplate.EndUpdate()
    End Sub
    
    ''' <summary>
    ''' VLAN variant: the current mode comes from DeviceDataB02VLAN, while the AuthType and
    ''' IsPkiMode conditions are read from DeviceDataB02. Each handled current mode maps to a short
    ''' fixed set of targets; any other current mode leaves the list empty.
    ''' </summary>
    Private Sub UpdateListVLAN()
        Dim strItemName As String

        If lstAuthTemplate.SelectedIndices.Count > 0 Then
            Dim iIndex As Integer = lstAuthTemplate.SelectedIndices(0)
        End If

        lstAuthTemplate.BeginUpdate()
        lstAuthTemplate.Items.Clear()
        Select Case m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            ' From AccountMode: AccountHybridMode and OpenSecurity.
            Case CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
            ' From OpenSecurity: AccountMode only, and only when AuthType is none of "Device",
            ' "DeviceAndServer" and "DeviceAndExtServer"; otherwise the list stays empty.
            Case CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                End If
            ' From AccountHybridMode: AccountMode and OpenSecurity, unless PKI mode is on, which
            ' leaves the list empty.
            Case CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode
                If Not m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                    strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                    lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
                End If
            ' From CardHybridMode: OpenSecurity only.
            Case CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode
                strItemName = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity)
                lstAuthTemplate.Items.Add(strItemName).Tag = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity
        End Select

        lstAuthTemplate.EndUpdate()
    End Sub
    
    ''' <summary>
    ''' Accepts a template only when IsSystemTemplate is set.
    ''' </summary>
    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As CAuthSettingTemplate) As Boolean
        If Not _AuthSettingTemplate.IsSystemTemplate Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds the list, then selects the item whose tag matches AffterSimpleAuthenticateMode, so a
    ''' mode already stored in the setting shows as selected; tags and the stored mode are compared
    ''' as integers. If no item matches, nothing is selected and SetOptionEnable marks the page as
    ''' not ready.
    ''' </summary>
    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        myInit()

        For Each oItem As ListViewItem In lstAuthTemplate.Items
            If Convert.ToInt32(oItem.Tag) = Convert.ToInt32(m_WizardSetting.AffterSimpleAuthenticateMode) Then
                oItem.Selected = True
            Else
                oItem.Selected = False
            End If
        Next
        SetOptionEnable()
    End Sub

    ''' <summary>
    ''' Decides which option groups apply to the move from the current mode (VLAN or device data) to
    ''' the chosen AffterSimpleAuthenticateMode. Both groups start disabled, and only the matching
    ''' branch turns one on; branches that exit early keep what they set, and every other path ends
    ''' with both off.
    ''' </summary>
    Private Sub SetOptionEnable()
        SetControlDisable()
        If lstAuthTemplate.SelectedIndices.Count > 0 Then
            Dim AuthMode As DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK
            If m_WizardSetting.IsVLAN_Detail Then
                AuthMode = m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            Else
                AuthMode = m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            End If
            ' Open security or no authentication as the current mode never enables either group,
            ' whatever the target.
            Select Case AuthMode
                Case CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity, CAuthSetting.EAuthModeSimple_ZusBK.NoAuth
                    ChgBoxOptionEnable(False)
                    ChgBoxUserHandlingEnable(False)
                Case Else
                    ' A rejected or missing choice disables both groups without looking at the
                    ' target.
                    If m_NextEnable = False Then
                        ChgBoxOptionEnable(m_NextEnable)
                        ChgBoxUserHandlingEnable(m_NextEnable)
                        Exit Sub
                    End If
                    Select Case AuthMode
                        ' Example: current ServerMode to AccountMode enables the box option only;
                        ' to AccountHybridMode neither group is enabled, through the shared
                        ' fall-through at the end.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.ServerMode, CAuthSetting.EAuthModeSimple_ZusBK.CardMode
                            'ローカルアカウントまたはオープンセキュリティーのとき
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity Then
                                ChgBoxOptionEnable(True)
                                ChgBoxUserHandlingEnable(False)
                                Exit Sub
                            End If
                        ' From AccountMode, a move to server, card or open security enables the
                        ' box option, a move to either account hybrid mode enables only user
                        ' handling, and AccountServerMode leaves both off from the initial reset.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.AccountMode
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardMode _
                            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity Then
                                ChgBoxOptionEnable(True)
                                ChgBoxUserHandlingEnable(False)
                            End If
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode OrElse _
                            m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode Then
                                ChgBoxUserHandlingEnable(True)
                            End If
                            Exit Sub
                        ' Card hybrid to server, card or open security enables the box option
                        ' only; other targets fall through to both off.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardMode _
                            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity Then
                                ChgBoxOptionEnable(True)
                                ChgBoxUserHandlingEnable(False)
                                Exit Sub
                            End If
                        ' Example: AccountHybridMode to OpenSecurity enables the box option only;
                        ' to AccountMode it enables user handling while the box option stays off
                        ' from the initial reset.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardMode _
                            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity Then
                                ChgBoxOptionEnable(True)
                            End If
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode OrElse _
                            m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode Then
                                ChgBoxUserHandlingEnable(True)
                            Else
                                ChgBoxUserHandlingEnable(False)
                            End If
                            Exit Sub
                        ' Server-backed current modes always enable the box option. User handling
                        ' is enabled only when AccountServerMode moves to an account hybrid mode
                        ' or AccountHybridServerMode moves to a plain account mode; for
                        ' CardHybridServerMode it stays off.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode, CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode, CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode
                            ChgBoxOptionEnable(True)
                            If AuthMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode Then
                                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode OrElse _
                                m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode Then
                                    ChgBoxUserHandlingEnable(True)
                                End If

                            End If
                            If AuthMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode Then
                                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode OrElse _
                                m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode Then
                                    ChgBoxUserHandlingEnable(True)
                                End If
                            End If
                            Exit Sub
                        ' HybridAccountMode enables the box option only when moving to HybridMode.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.HybridMode Then
                                ChgBoxOptionEnable(True)
                                ChgBoxUserHandlingEnable(False)
                                Exit Sub
                            End If

                        ' HybridAccountServerMode enables the box option when moving to HybridMode
                        ' or HybridAccountMode.
                        Case CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode
                            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.HybridMode _
                            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode Then
                                ChgBoxOptionEnable(True)
                                ChgBoxUserHandlingEnable(False)
                                Exit Sub
                            End If

                    End Select
                    ' Shared end for every target not handled above: both groups off.
                    ChgBoxOptionEnable(False)
                    ChgBoxUserHandlingEnable(False)
            End Select

        Else
            ' Nothing selected: both groups go off, the select-item message is queued for DoNext,
            ' and advancing is blocked. m_NextEnable changes here without raising
            ' OnButtonEnableChanged.
            ChgBoxOptionEnable(False)
            ChgBoxUserHandlingEnable(False)
            myErrorMessageRes = "Message_SelectAddressItem"
            m_NextEnable = False
            Exit Sub
        End If
    End Sub

    Private Sub ChgBoxOptionEnable(ByVal bCanSet As Boolean)
        grpBoxOption.Enabled = bCanSet
    End Sub

    Private Sub ChgBoxUserHandlingEnable(ByVal bCanSet As Boolean)
        grpBoxUserHandling.Enabled = bCanSet
    End Sub

    ''' <summary>
    ''' Copies the option choices into the shared setting; the WizardSetting getter calls it. With
    ''' no selected mode it returns without touching the setting. A disabled group forces its
    ''' default ("Public" box option, "Off" data clear) and marks itself not settable, so choices
    ''' from inactive radios never reach the setting.
    ''' </summary>
    Private Sub updateData()
        If lstAuthTemplate.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        If grpBoxOption.Enabled = False Then
            m_WizardSetting.BoxDeleteOption = "Public"
        Else
            ' If neither radio is checked, the earlier BoxDeleteOption value stays as it was.
            If rdoBoxChgPublic.Checked = True Then
                m_WizardSetting.BoxDeleteOption = "Public"
            ElseIf rdoBoxDelete.Checked = True Then
                m_WizardSetting.BoxDeleteOption = "Delete"
            End If
        End If

        If grpBoxOption.Enabled = False Then
            m_WizardSetting.CanSetBoxDeleteOption = False
        Else
            m_WizardSetting.CanSetBoxDeleteOption = True
        End If

        If grpBoxUserHandling.Enabled = False Then
            m_WizardSetting.AuthDataClear = "Off"
        Else
            ' Only the delete-user radio turns clearing on; any other state means "Off".
            If rdoDeleteUser.Checked = True Then
                m_WizardSetting.AuthDataClear = "On"
            Else
                m_WizardSetting.AuthDataClear = "Off"
            End If
        End If

        If grpBoxUserHandling.Enabled = False Then
            m_WizardSetting.CanSetUserHandling = False
        Else
            m_WizardSetting.CanSetUserHandling = True
        End If
    End Sub

    ''' <summary>
    ''' Records the chosen mode and re-evaluates whether the wizard may advance. m_NextEnable is
    ''' updated before SetOptionEnable runs, because that method reads it to decide whether either
    ''' option group may be enabled.
    ''' </summary>
    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NewValue As Boolean

        If lstAuthTemplate.SelectedItems.Count > 0 Then
            NewValue = True

        Else
            myErrorMessageRes = "Message_SelectAddressItem"
            NewValue = False
        End If

        If NewValue Then
            ' The list builders set every item's Tag to a mode value, so the cast recovers the
            ' chosen mode; it is stored even when the key mode check below then rejects it.
            m_WizardSetting.AffterSimpleAuthenticateMode = DirectCast(lstAuthTemplate.SelectedItems(0).Tag, CAuthSetting.EAuthModeSimple_ZusBK)
            '機器が VendorKM のときサーバ,カード,カード版ハイブリッド,アカウント版ハイブリッドサーバは選択できない
            If Not chkVendorKM() Then
                ' Key mode restriction failed: the mode stays stored, but advancing is blocked
                ' with this message.
                myErrorMessageRes = "Message.Error.VendorKM"
                NewValue = False
            End If
        End If

        ' Example: the first selection after an empty one flips False to True and raises the event
        ' once; a further selection that also passes leaves the flag True and raises nothing.
        If NewValue <> m_NextEnable Then
            m_NextEnable = NewValue
            RaiseEvent OnButtonEnableChanged()
        End If
        Call SetOptionEnable()
    End Sub

    ''' <summary>
    ''' Reports whether the device's entry table for its current mode is full, judged by
    ''' SimpleAuthenticateMode rather than SimpleAuthenticateMode_ZusBK. Account mode compares user
    ''' entries with the user maximum, server and card modes compare track entries with the track
    ''' maximum, and any other mode returns False. Example: 1000 users with a maximum of 1000 gives
    ''' True.
    ''' </summary>
    Private Function isFullEntry(ByVal _DeviceData As DataObjectV719.Device.CDeviceData) As Boolean
        Dim iEntryMaxCount As Integer

        If _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.AccountMode Then
            iEntryMaxCount = _DeviceData.Authentication.GetUserMaxEntryCount
            If _DeviceData.Authentication.UserCollection.GetEntryCount >= iEntryMaxCount Then
                Return True
            End If
        ElseIf _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.ServerMode OrElse _
               _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.CardMode Then
            iEntryMaxCount = _DeviceData.Authentication.GetTrackMaxEntryCount
            If _DeviceData.Authentication.TrackCollection.GetEntryCount >= iEntryMaxCount Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Called by the wizard on Next. A blocked page shows the message key left by the failed check.
    ''' Otherwise the entry count check runs against DeviceDataB02, even in VLAN detail, and a
    ''' failure shows its own message. Returning True lets the wizard advance.
    ''' </summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        'ユーザー登録のチェック

        If m_NextEnable Then
            '次へボタンボタン処理

            If Not UserAccountCountCheck(m_WizardSetting.Device.DeviceDataB02) Then
                ' The title comes from the caller's argument, not from myMessageBoxTitle.
                Dim errMessage As New CMessageBox(strMessageBoxTitle)
                errMessage.ShowErrorMsg(myErrorMessageRes, "")
                Return False
            End If

            Return True
        Else
            Dim errMessage As New CMessageBox(strMessageBoxTitle)
            errMessage.ShowErrorMsg(myErrorMessageRes, "")

            Return False
        End If

    End Function

    ''' <summary>
    ''' True only when AuthType equals the string "Server".
    ''' </summary>
    Private Function IsAuthTypeServer(ByVal objDeviceData As DataObjectV719.Device.CDeviceData) As Boolean
        If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            'サーバー認証
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns False when the device's KeyMode is "VendorKM" and the chosen mode is one of six
    ''' server- or card-based modes (AccountServer, AccountHybridServer, CardHybridServer, Server,
    ''' HybridAccountServer, Card); any other key mode or target returns True.
    ''' </summary>
    Private Function chkVendorKM() As Boolean
        If m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode.Equals("VendorKM") Then
            '鍵モード:VendorKM 環境でサーバ,カード,カード版ハイブリッド,アカウント版ハイブリッドサーバはすべて選択させない
            If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode OrElse _
               m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode OrElse _
               m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode OrElse _
               m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode OrElse _
               m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode OrElse _
               m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardMode Then
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Resets both option groups; SetOptionEnable calls it first so that each branch only has to
    ''' turn groups on.
    ''' </summary>
    Private Sub SetControlDisable()
        ChgBoxOptionEnable(False)
        ChgBoxUserHandlingEnable(False)
    End Sub

    ''' <summary>
    ''' Entry count check that applies only to the targets AccountServerMode, CardHybridServerMode
    ''' and HybridAccountServerMode; every other target passes at once. The current mode chooses the
    ''' counter: user data for Account, CardHybrid and HybridAccount modes, track data for Server,
    ''' Card and AccountHybridServer modes.
    ''' </summary>
    Private Function UserAccountCountCheck(ByVal _DeviceData As DataObjectV719.Device.CDeviceData) As Boolean
        If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.AccountServerMode OrElse _
            m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.CardHybridServerMode OrElse _
            m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountServerMode Then

            Dim intCount As Integer
            Dim intMaxCount As Integer
            Dim intCountNG As Integer
            Dim intMaxCountNG As Integer

            ' A current mode outside both lists leaves the counts at zero, which passes the check
            ' below.
            If _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode _
            OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.CardHybridMode _
            OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.HybridAccountMode Then
                CUser.DataCount(_DeviceData.Authentication, intCount, intMaxCount, intCountNG, intMaxCountNG)
            ElseIf _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode _
            OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.CardMode _
            OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridServerMode Then
                CTrack.DataCount(_DeviceData.Authentication, intCount, intMaxCount, intCountNG, intMaxCountNG)
            End If

            ' Fails only when a non-zero count equals its maximum. Example: 500 entries with a
            ' maximum of 500 fails with Message_Error_UnselectableAuthMode; 0 entries with a
            ' maximum of 0 passes.
            If intCount <> 0 AndAlso intCount = intMaxCount Then
                ' 登録可能件数(MAX)の再確認
                'ユーザー数が仕向け地の登録可能件数を超えています。
                myErrorMessageRes = "Message_Error_UnselectableAuthMode"
                Return False
            End If

            Return True

        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Both caption properties return empty strings.
    ''' </summary>
    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            Return ""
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
    ''' Always True; whether Next actually proceeds is decided in DoNext from m_NextEnable and the
    ''' entry count check.
    ''' </summary>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Declared to satisfy IWizardPanel.
    ''' </summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' Reading this property first commits the radio-button state through updateData, so the host
    ''' sees the current choices. Setting it only stores the reference, and it must be set before
    ''' the panel's load step.
    ''' </summary>
    Private Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Call updateData()
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
        End Set
    End Property

    Private Property AuthRestoreSetting() As AuthRestore.AuthRestoreSetting

    Private Property SuperRestoreSetting() As SuperRestore.CSuperRestoreSetting

    ''' <summary>
    ''' Raised by the selection handler whenever m_NextEnable changes value, so the host can refresh
    ''' its buttons.
    ''' </summary>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged
End Class
End Namespace
