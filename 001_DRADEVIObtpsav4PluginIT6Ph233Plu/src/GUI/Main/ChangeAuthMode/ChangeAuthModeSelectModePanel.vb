' Shows a wizard page where the user picks the authentication mode a device should switch to, and
' decides what happens to boxes and registered users. The host assigns WizardSetting before the
' page loads. Load then fills the list from the device's current mode, reading the VLAN data when
' IsVLAN_Detail is set and the normal data otherwise, and reselects the mode already chosen. Each
' selection change stores the chosen mode in the shared setting, updates the Next state and
' recomputes which option groups are enabled. Reading WizardSetting writes the radio-button
' choices back into the setting, and DoNext checks user and track counts before the wizard may
' advance.
Imports DRADEVIO.bt.psa.v2.Library.GUI.ListViewLibrary 'CListViewControl用
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template 'リスト用
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth
Imports CAuthSetting = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeSelectModePanel
    Implements IWizardPanel

    ''' <summary>
    ''' Stored by InitParameter; DoNext shows its errors under the title passed to it instead.
    ''' </summary>
    Private myMessageBoxTitle As String

    '2013.05.29 エラーメッセージソート対応
    Private myErrorMessageRes As String


    ''' <summary>
    ''' Shared wizard state, assigned through the WizardSetting property setter. It must be set
    ''' before Load, because myInit and every handler dereference it without a null check.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting

#Region "フィールド変数"
    ''' <summary>認証テンプレートリストビューコントロール</summary>
    Private m_ListViewControl As CListViewControl

    ''' <summary>次へボタンが使用可能か</summary>
    Private m_NextEnable As Boolean = True

#End Region
    ''' <summary>
    ''' Only styling happens here. Building the list needs m_WizardSetting, which does not exist
    ''' yet, so that work waits until Load.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'コントロールの初期化
        InitControl()
    End Sub

    ''' <summary>コントロールの初期化をおこなう</summary>
    Private Sub myInit()

        'リストビューの初期化
        'リストビューテンプレートコントロールの初期化
        Dim strowii As String() _
              = New String() {CResource.GetResource("GUI.Main.ChangeAuthMode.ColTitle", "", "")}
        ' The list has one column, filled from a resource string. Its header is made non-clickable
        ' below, so the user cannot re-sort the items out of the order UpdateList adds them.
        m_ListViewControl = New CListViewControl
        m_ListViewControl.ListViewColumnDefineCollection.Add(New CListViewColumnDefine( _
                                                                "Name", strowii(0), 180, HorizontalAlignment.Left, _
                                                                 CListViewControl.EComparerMode.String))


        ' Binds the column definitions to the designer ListView. Items are added afterwards
        ' directly through lstAuthTemplate.Items.
        m_ListViewControl.InitListView(lstAuthTemplate)
        lstAuthTemplate.HeaderStyle = ColumnHeaderStyle.Nonclickable
        '単数選択
        lstAuthTemplate.MultiSelect = False

        '画面の表示を更新する
        If m_WizardSetting.IsVLAN_Detail Then
            ' The read-only box shows the device's current mode. In VLAN detail mode it comes from
            ' DeviceDataB02VLAN, otherwise from DeviceDataB02, matching the list builder chosen
            ' below.
            txtAuthModeValue.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)

            UpdateListVLAN()
        Else
            txtAuthModeValue.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)

            UpdateList()
        End If

    End Sub

    ''' <summary>
    ''' Applies the shared control style and tooltip setup to every control on this panel.
    ''' </summary>
    Private Sub InitControl()
        'スタイルの設定
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub


    Public Sub InitParameter(ByVal objParameterInfo As CParameterInfo)

        ' Only the title is kept from the parameter object.
        myMessageBoxTitle = objParameterInfo.MessageBoxTitle

    End Sub

    ''' <summary>選択可能な認証モードをリストに表示する</summary>
    Private Sub UpdateList()

        Dim selectedIndex As Integer
        If lstAuthTemplate.SelectedIndices.Count > 0 Then
            selectedIndex = lstAuthTemplate.SelectedIndices(0)
        End If

        ' BeginUpdate/EndUpdate suppress repainting while the list is cleared and rebuilt item by
        ' item.
        lstAuthTemplate.BeginUpdate()
        lstAuthTemplate.Items.Clear()

        Dim strDisplay As String
        ' Every branch offers only target modes, never the current one. Each item's Tag holds the
        ' enum value that the selection handler reads back. A current mode that no Case matches,
        ' such as Specify_ZusBK, leaves the list empty, so nothing can be selected and Next stays
        ' disabled.
        Select Case m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK

            ' Example: the current mode is NormalAuthentication_ZusBK and AuthType is "Server".
            ' The list becomes LocalAuth, LocalAuthAndTrack, ExternalServerAuth,
            ' ExternalServerAuthAndTrack, NormalAdminAuthentication and Off, which is six items.
            ' If AuthType were "Device", the two local entries would be dropped and four items
            ' would remain.
            Case CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK
                ' Local targets are hidden when AuthType is "Device" or "DeviceAndServer". Like
                ' the rest of UpdateList, this check reads
                ' DeviceDataB02.
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") _
                    AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") Then
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK) Then
                        strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK)
                        lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK
                    End If
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK) Then
                        strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK)
                        lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK
                    End If
                End If
                ' Both external-server targets are added unconditionally in this branch, because
                ' the current mode here is never an external-server mode.
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK
                ' The remaining three checks skip whichever of Normal, NormalAdmin or Off is the
                ' current mode, so at most two of them are added.
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK
                End If

            ' From an external-server mode the list holds the other external variant, then both
            ' local modes. The track-based and Off modes follow only when the device is not in PKI
            ' mode.
            Case CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK
                End If
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK
                ' In PKI mode the list ends after the two local entries. No track-based or Off
                ' target can then be chosen from an external-server mode.
                If Not m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK
                End If

            ' From an IEEE 802.1X mode the list holds the other 802.1X variant plus
            ' NormalAuthentication, NormalAdminAuthentication and Off. Local and external-server
            ' targets are never offered here.
            Case CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK
                End If
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK) Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK
                End If
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK

            ' The three user and track modes switch only among themselves. Track_ZusBK is offered
            ' only when the current mode is UserAuth_ZusBK, because the nested checks exclude both
            ' Track and UserAuthAndTrack.
            Case CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK) Then
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK) Then
                        strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK)
                        lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK
                    End If
                End If
                ' UserAuth and UserAuthAndTrack depend on the same AuthType test as the local
                ' modes. From Track with AuthType "Device", no item is added and the list stays
                ' empty.
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") _
                    AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") Then
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK) Then
                        strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK)
                        lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK
                    End If
                    If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK.Equals(CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK) Then
                        strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK)
                        lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK
                    End If
                End If
        End Select

        lstAuthTemplate.EndUpdate()

    End Sub

    ''' <summary>選択可能な認証モードをリストに表示する(VLAN)</summary>
    Private Sub UpdateListVLAN()

        Dim selectedIndex As Integer
        If lstAuthTemplate.SelectedIndices.Count > 0 Then
            selectedIndex = lstAuthTemplate.SelectedIndices(0)
        End If

        lstAuthTemplate.BeginUpdate()
        lstAuthTemplate.Items.Clear()

        Dim strDisplay As String
        ' The VLAN list is narrower. LocalAuth offers ExternalServerAuth and Off; Off offers
        ' LocalAuth; ExternalServerAuth offers LocalAuth and Off; IEEE802Dot1xAuth offers only
        ' Off. Any other current mode gives an empty list.
        Select Case m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK

            Case CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK

            Case CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK
                ' Three AuthType values are excluded here, one more than in UpdateList. The
                ' AuthType is read from DeviceDataB02, not from the VLAN data.
                If Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("Device") _
                    AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndServer") _
                    AndAlso Not m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.AuthType.Equals("DeviceAndExtServer") Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK
                End If

            Case CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK
                ' The PKI flag also comes from DeviceDataB02. In PKI mode an external-server VLAN
                ' device gets an empty list.
                If Not m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode Then
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK
                    strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                    lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK
                End If

            Case CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK
                strDisplay = CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK)
                lstAuthTemplate.Items.Add(strDisplay).Tag = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK
        End Select

        lstAuthTemplate.EndUpdate()

    End Sub

    ''' <summary>対象のテンプレートかどうかを返す</summary>
    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As CAuthSettingTemplate) As Boolean

        ' Only system templates count as targets. User-defined templates make this return False.
        If Not _AuthSettingTemplate.IsSystemTemplate Then
            Return False
        End If

        Return True
    End Function

    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' myInit runs here rather than in the constructor so the host has already assigned
        ' WizardSetting. The loop below needs the list it fills.
        myInit()

        '変更後の認証モードを選択状態にする
        For Each item As ListViewItem In lstAuthTemplate.Items
            ' Tag is a boxed enum and AffterSimpleAuthenticateMode is an enum, so both are
            ' converted to Int32 for a value comparison. Selecting an item here raises
            ' SelectedIndexChanged, which re-runs validation for the restored choice.
            If Convert.ToInt32(item.Tag) = Convert.ToInt32(m_WizardSetting.AffterSimpleAuthenticateMode) Then
                item.Selected = True
            Else
                item.Selected = False
            End If
        Next

        ' Called again so the option groups match the restored selection, including the case where
        ' nothing matched and no item is selected.
        SetOptionEnable()
    End Sub

#Region "IWizardPanelインターフェースの実装"

    ''' <summary>
    ''' Declared for the wizard interface; this panel never raises it.
    ''' </summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' An empty caption leaves the wizard's default button text in place.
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
    ''' The interface always reports Next as enabled. The real gate is m_NextEnable, which DoNext
    ''' checks when the button is pressed.
    ''' </summary>
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get

    End Property

    Private Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            ' Reading the property has a side effect. updateData first copies the current
            ' radio-button and group states into the setting, so the wizard always receives the
            ' latest choices.
            updateData()
            Return m_WizardSetting
        End Get

        Set(ByVal Value As CWizardSetting)
            ' The setter only stores the reference; no UI refresh happens until Load.
            m_WizardSetting = Value
        End Set
    End Property

    ''' <summary>
    ''' Raised by the selection handler only when m_NextEnable actually flips.
    ''' </summary>
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged


    ''' <summary>
    ''' Decides from the current mode and the chosen target whether the box-handling and
    ''' user-handling groups are enabled. Each branch that returns early leaves any group it did not
    ''' enable disabled, because SetControlDisable ran first.
    ''' </summary>
    Private Sub SetOptionEnable()

        'すべてのコントロールをFalseに
        SetControlDisable()

        'リストの選択項目がない場合
        If lstAuthTemplate.SelectedIndices.Count <= 0 Then
            '取得できるデータがないので入力コントロールは使用不能
            ChgBoxOptionEnable(False)
            ChgBoxUserHandlingEnable(False)
            ' DoNext later shows this key if the user presses Next without a selection.
            myErrorMessageRes = "Message_SelectAddressItem"
            m_NextEnable = False
            Return
        End If


        '現在の認証モード
        Dim authMode As CAuthSetting.EAuthModeSimple_ZusBK

        ' The current mode comes from the same data set that filled the list, VLAN or normal.
        If m_WizardSetting.IsVLAN_Detail Then
            authMode = m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
        Else
            authMode = m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
        End If

        '現在の認証モードが OFF もしくは 指定なし の場合、すべて使用不可
        If authMode = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK _
            OrElse authMode = CAuthSetting.EAuthModeSimple_ZusBK.Specify_ZusBK Then
            ' With no authentication currently in force there are no boxes or users to handle, so
            ' both groups stay off whatever target is chosen.
            ChgBoxOptionEnable(False)
            ChgBoxUserHandlingEnable(False)
            Return
        End If

        ' When the selection was rejected, for example by chkVendorKM in the selection handler,
        ' both groups stay disabled even though a mode is selected.
        If m_NextEnable = False Then
            ChgBoxOptionEnable(m_NextEnable)
            ChgBoxUserHandlingEnable(m_NextEnable)
            Return
        End If

        ' Modes without a Case, and Cases whose If does not match, fall through to the final
        ' lines, which disable both groups.
        Select Case authMode

            '現在の認証モードが部門管理認証の場合
            Case CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK
                ' Leaving track-based authentication for LocalAuth or Off enables only the box
                ' options. Any other target falls through and disables both groups.
                If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK) Then
                    ChgBoxOptionEnable(True)
                    ChgBoxUserHandlingEnable(False)
                    Return
                End If

            ' Example: current LocalAuth, target Off, enables box options and disables user
            ' handling. Current LocalAuth, target ExternalServerAuth, enables user handling while
            ' box options stay disabled from SetControlDisable.
            Case CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK      '現在の認証モード：Local認証の場合
                If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK) Then
                    ChgBoxOptionEnable(True)
                    ChgBoxUserHandlingEnable(False)
                End If

                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK Then

                    ChgBoxUserHandlingEnable(True)
                End If
                ' Always returns in this Case, so a target such as LocalAuthAndTrack keeps both
                ' groups disabled.
                Return

            Case CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK   '現在の認証モード:IEEE802.1X認証の場合
                If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK _
                      OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK _
                      OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK) Then
                    ChgBoxOptionEnable(True)
                    ChgBoxUserHandlingEnable(False)
                    Return
                End If

            ' Box options are enabled only for track-based or Off targets. User handling is
            ' enabled only for the two local targets. Any other combination ends here with user
            ' handling off.
            Case CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK   '現在の認証モード:外部サーバー認証の場合
                If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK _
                      OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK _
                      OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Off_ZusBK) Then
                    ChgBoxOptionEnable(True)
                End If
                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK Then
                    ChgBoxUserHandlingEnable(True)
                    Return
                End If
                ChgBoxUserHandlingEnable(False)
                Return

            ' From UserAuth, only a switch to Track enables anything, namely the box options.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK
                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK Then
                    ChgBoxOptionEnable(True)
                    ChgBoxUserHandlingEnable(False)
                    Return
                End If

            ' From UserAuthAndTrack, switching to Track or UserAuth enables box options only.
            Case CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK
                If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.Track_ZusBK _
                    OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK Then
                    ChgBoxOptionEnable(True)
                    ChgBoxUserHandlingEnable(False)
                    Return
                End If

            ' Any track-combined current mode always enables box options. User handling is added
            ' only when moving between the local and external-server families, for example
            ' LocalAuthAndTrack to ExternalServerAuth.
            Case CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK, _
                 CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK
                ChgBoxOptionEnable(True)
                If authMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK Then
                    If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK _
                        OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK Then
                        ChgBoxUserHandlingEnable(True)
                    End If
                End If
                If authMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK Then
                    If m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK _
                        OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK Then
                        ChgBoxUserHandlingEnable(True)
                    End If
                End If
                Return
        End Select

        ' Reached by every current mode and target pair not handled above.
        ChgBoxOptionEnable(False)
        ChgBoxUserHandlingEnable(False)

    End Sub

    'ボックスの処理方法コントロール使用可否設定
    Private Sub ChgBoxOptionEnable(ByVal bCanSet As Boolean)
        ' For the device kinds tested here the group is hidden and its Enabled flag is left
        ' untouched. updateData repeats the same device tests and forces "Public" for them.
        If m_WizardSetting.Device.IsSparrow_1_2_SFP_Device OrElse m_WizardSetting.Device.IsSparrowBK_SFP_0 Then
            'Sparrow1.2, SparrowBK_SFP_0では、非表示。
            grpBoxOption.Visible = False
            Return
        End If

        ' The next two hiding rules apply only when both the market-area flag and the matching
        ' device flag are set.
        If m_WizardSetting.Device.IsOthersMarketArea2 Then
            If m_WizardSetting.Device.IsFalconBK3Device OrElse m_WizardSetting.Device.IsFalcon3Device Then
                'Falcon3BK、Falcon3_FXでは、非表示。
                grpBoxOption.Visible = False
                Return
            End If
        End If

        '2012/11/08 #3278対応 Start
        If m_WizardSetting.Device.IsOthersChinaMarketArea2 Then
            If m_WizardSetting.Device.IsFalcon25And3Device Then
                'Falcon2.5,Falcon3_FX、Falcon3_Jでは、非表示。
                grpBoxOption.Visible = False
                Return
            End If
        End If
        '2012/11/08 #3278対応 End

        grpBoxOption.Enabled = bCanSet
    End Sub

    'ユーザーの処理方法コントロール使用可否設定
    Private Sub ChgBoxUserHandlingEnable(ByVal bCanSet As Boolean)
        ' User handling has no device-based hiding, unlike the box group.
        grpBoxUserHandling.Enabled = bCanSet
    End Sub

    ''' <summary>
    ''' WizardSettingに値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateData()

        'リストが選択されていなければリターン
        If lstAuthTemplate.SelectedItems.Count = 0 Then
            ' With no selection the setting keeps whatever values it held before. This is why the
            ' WizardSetting getter can be read at any time.
            Return
        End If

        'Sparrow1.2、SparrowBK_SFP_0、および対象地域のFalcon3系ではボックスの処理方法をセットしない
        If Not m_WizardSetting.Device.IsSparrow_1_2_SFP_Device _
            AndAlso Not m_WizardSetting.Device.IsSparrowBK_SFP_0 _
            AndAlso Not (m_WizardSetting.Device.IsOthersMarketArea2 _
                         AndAlso (m_WizardSetting.Device.IsFalconBK3Device OrElse m_WizardSetting.Device.IsFalcon3Device)) _
            AndAlso Not (m_WizardSetting.Device.IsOthersChinaMarketArea2 _
                         AndAlso m_WizardSetting.Device.IsFalcon25And3Device) Then

            'ボックスの処理方法用後処理ラジオボタンから処理モードを設定
            If grpBoxOption.Enabled = False Then
                ' A disabled box group always means "Public". When the group is enabled but
                ' neither radio is checked, BoxDeleteOption keeps its previous value.
                m_WizardSetting.BoxDeleteOption = "Public"
            Else
                If rdoBoxChgPublic.Checked = True Then
                    m_WizardSetting.BoxDeleteOption = "Public"
                ElseIf rdoBoxDelete.Checked = True Then
                    m_WizardSetting.BoxDeleteOption = "Delete"
                End If
            End If

            'ボックスの処理方法用後処理コントロール使用可否設定
            If grpBoxOption.Enabled = False Then
                m_WizardSetting.CanSetBoxDeleteOption = False
            Else
                m_WizardSetting.CanSetBoxDeleteOption = True
            End If
        Else
            ' For the hidden-group devices the option is fixed to "Public" and marked as not
            ' settable, whatever state the hidden radios are in.
            m_WizardSetting.BoxDeleteOption = "Public"
            m_WizardSetting.CanSetBoxDeleteOption = False
        End If
        'ユーザーの処理方法用後処理ラジオボタンから処理モードを設定
        If grpBoxUserHandling.Enabled = False Then
            ' AuthDataClear becomes "On" only when the user group is enabled and "delete user" is
            ' checked; every other state gives "Off".
            m_WizardSetting.AuthDataClear = "Off"
        Else
            If rdoDeleteUser.Checked = True Then
                m_WizardSetting.AuthDataClear = "On"
            Else
                m_WizardSetting.AuthDataClear = "Off"
            End If
        End If

        'ユーザーの処理方法用後処理コントロール使用可否設定
        If grpBoxUserHandling.Enabled = False Then
            m_WizardSetting.CanSetUserHandling = False
        Else
            m_WizardSetting.CanSetUserHandling = True
        End If

    End Sub

#End Region

    ''' <summary>
    ''' A ListView can raise this event while no item is selected, for example between deselecting
    ''' the old item and selecting the new one. The Next state can therefore briefly flip to False
    ''' and back.
    ''' </summary>
    Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged

        '入力チェック
        Dim checked As Boolean
        If lstAuthTemplate.SelectedItems.Count > 0 Then
            checked = True
        Else
            checked = False
            ' The key is set only as a message; a cleared selection leaves
            ' AffterSimpleAuthenticateMode at the last chosen value.
            myErrorMessageRes = "Message_SelectAddressItem"
        End If

        '選択があったときだけ、値を設定する
        If checked Then
            ' The chosen target is written to the shared setting at once. Later checks in
            ' SetOptionEnable, chkVendorKM and UserAccountCountCheck all read it from there.
            m_WizardSetting.AffterSimpleAuthenticateMode = CType(lstAuthTemplate.SelectedItems(0).Tag, CAuthSetting.EAuthModeSimple_ZusBK)

            'VendorKMの場合、部門管理を伴う認証モードへの変更はエラー
            If chkVendorKM() = False Then
                ' A rejected target stays stored in the setting, but Next is blocked and DoNext
                ' shows this message.
                myErrorMessageRes = "Message.Error.VendorKM"
                checked = False
            End If
        End If

        '入力が正しい場合には「次へ」ボタンを使用可能にする
        If checked <> m_NextEnable Then
            ' OnButtonEnableChanged is raised only when the value actually changes. This avoids
            ' redundant button refreshes when moving between two valid items.
            m_NextEnable = checked
            RaiseEvent OnButtonEnableChanged()

        End If
        ' Runs after m_NextEnable is updated, because SetOptionEnable reads it to decide whether
        ' to disable both groups.
        SetOptionEnable()
    End Sub

    ''' <summary>
    ''' 機器が満杯かどうかを返す
    ''' </summary>
    ''' <param name="_DeviceData"></param>
    ''' <returns></returns>
    ''' <remarks>機器認証でない場合にはfalseを返す</remarks>
    Private Function isFullEntry(ByVal _DeviceData As CDeviceData) As Boolean

        Dim maxCount As Integer
        ' This check uses the EAuthModeSimple enum and the SimpleAuthenticateMode property, not
        ' the _ZusBK variants used elsewhere on this page.
        If _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.LocalAuth Then
            'ローカル認証（簡易）の場合（ローカル認証だがユーザー単位）
            maxCount = _DeviceData.Authentication.GetUserMaxEntryCount()

            ' Example: maximum 1000 and 1000 users registered returns True; 999 returns False. The
            ' >= comparison also reports full when the count exceeds the maximum.
            If _DeviceData.Authentication.UserCollection.GetEntryCount() >= maxCount Then
                Return True
            End If

        ElseIf _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.NormalAuthentication _
               OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode = CAuthSetting.EAuthModeSimple.NormalAdminAuth Then
            '標準認証（拡張）,標準、管理者機能付き認証の場合(トラック単位)

            maxCount = _DeviceData.Authentication.GetTrackMaxEntryCount()

            ' For the track-based modes, capacity is measured in tracks instead of users, with the
            ' same >= rule.
            If _DeviceData.Authentication.TrackCollection.GetEntryCount() >= maxCount Then
                Return True
            End If

        End If

        ' Any other mode is never treated as full.
        Return False
    End Function

    ''' <summary>
    ''' 次のパネルに進める前の処理：パネルに入力データの検証を行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext

        'MessageBoxクラスのインスタンス
        Dim objMessageBox As CMessageBox

        '入力データが正しいかどうか

        If m_NextEnable Then
            ' The count check always uses DeviceDataB02, even when the page is working in VLAN
            ' detail mode.
            If UserAccountCountCheck(m_WizardSetting.Device.DeviceDataB02) = False Then
                objMessageBox = New CMessageBox(strMessageBoxTitle)
                ' On failure UserAccountCountCheck has just set myErrorMessageRes, so the specific
                ' reason is shown.
                objMessageBox.ShowErrorMsg(myErrorMessageRes, "")

                Return False
            Else
                Return True
            End If
        Else
            'エラーメッセージをポップアップ表示してこの先に進まないようにする
            objMessageBox = New CMessageBox(strMessageBoxTitle)
            ' Shows whichever key was set last: no selection, the key-mode rejection, or an
            ' earlier count failure.
            objMessageBox.ShowErrorMsg(myErrorMessageRes, "")
            Return False
        End If

    End Function


    ''' <summary>
    ''' 認証方式がサーバー認証であるかを返す
    ''' </summary>
    Private Function IsAuthTypeServer(ByVal objDeviceData As CDeviceData) As Boolean

        ' Exact, case-sensitive string comparison; only "Server" counts.
        If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            Return True
        End If

        Return False
    End Function

    'VendorKM対策
    Private Function chkVendorKM() As Boolean
        ' Defaults to allowed, so the check matters only when the device's key mode string
        ' matches.
        Dim beforeModeSelect As Boolean = True

        'ベンダーKMの場合、書込時に、不具合があるため、書込を行わない
        If (m_WizardSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.SystemPermanentSetting.KeyMode.Equals("VendorKM")) Then
            ' Six target modes are refused. They are the four track-combined modes plus
            ' NormalAuthentication and NormalAdminAuthentication. This set differs from the four
            ' modes checked in UserAccountCountCheck.
            If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK) Then

                beforeModeSelect = False
            End If
        End If

        Return beforeModeSelect
    End Function

    ''' <summary>
    ''' Resets both groups so each SetOptionEnable branch has to turn on only what it needs.
    ''' </summary>
    Private Sub SetControlDisable()
        'すべてのコントロールをfalseに
        ChgBoxOptionEnable(False)
        ChgBoxUserHandlingEnable(False)
    End Sub

    'ユーザー登録数をチェックし、認証モードを変更できるかを返す
    Private Function UserAccountCountCheck(ByVal _DeviceData As CDeviceData) As Boolean

        '変更後の設定が部門管理を伴う認証モードの場合のみ
        If (m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuthAndTrack_ZusBK _
                     OrElse m_WizardSetting.AffterSimpleAuthenticateMode = CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrack_ZusBK) Then

            'それぞれのユーザー登録数
            Dim UserCount As Integer = 0
            ' All counts start at zero. If the current mode matches neither branch below, they
            ' stay zero and the check passes.
            Dim TrackCount As Integer = 0
            Dim JudgeCount As Integer = 0
            Dim GetJudgeCount As Integer = 0

            '変更前の設定がユーザー認証の場合
            'ユーザーの登録数をカウント
            If _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.LocalAuth_ZusBK _
                    OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK _
                    OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.IEEE802Dot1xAuth_ZusBK _
                    OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.UserAuth_ZusBK Then

                ' For user-based current modes the counts are gathered by CUser.DataCount; for
                ' track-based modes, by CTrack.DataCount below.
                CUser.DataCount(_DeviceData.Authentication, UserCount, TrackCount, JudgeCount, GetJudgeCount)

                '変更前の設定が部門管理認証の場合
                '部門の登録数をカウント
            ElseIf _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.NormalAuthentication_ZusBK _
                       OrElse _DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.NormalAdminAuthentication_ZusBK Then

                CTrack.DataCount(_DeviceData.Authentication, UserCount, TrackCount, JudgeCount, GetJudgeCount)

            End If

            'ユーザー登録数と部門登録数が一致していて、ユーザーの処理方法が無効もしくは「ユーザーを削除」が未選択の場合
            If UserCount <> 0 Then
                ' Example: 5 users and 5 tracks with "delete user" not chosen fails with
                ' Message_Error_UnselectableAuthMode. With 5 users and 3 tracks, or with 0 users,
                ' it passes.
                If UserCount = TrackCount Then
                    ' Failure occurs when the user group is disabled or enabled without "delete
                    ' user" checked. Choosing deletion in an enabled group lets the check pass.
                    If grpBoxUserHandling.Enabled = False OrElse rdoDeleteUser.Checked = False Then

                        'エラーメッセージ表示
                        myErrorMessageRes = "Message_Error_UnselectableAuthMode"
                        Return False

                    End If
                End If
            End If

        End If
        ' Targets that are not track-combined skip the count check entirely and always pass.
        Return True
    End Function

End Class
End Namespace
