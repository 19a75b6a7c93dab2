' Shows a confirmation step of an authentication-mode change wizard and, while initializing,
' builds the new authentication setting into the wizard's device data. All state is shared through
' m_WizardSetting, which must be assigned via the WizardSetting property before myInit runs.
' myInit fills the before and after mode boxes and then takes one of two paths:
' SetDeDeviceDataVLAN reads DeviceDataB02VLAN and writes DeviceDataVLAN, while SetDeDeviceData
' reads DeviceDataB02 and writes DeviceData. Each path converts a template picked by the target
' mode, clamps and derives user counts, carries over settings from the current data, and sets
' which summary rows are visible. DoNext always returns True, so advancing does no further work
' here.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteStartPanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel

    ''' <summary>
    ''' Wizard state handed in through the WizardSetting property; myInit and both builder methods
    ''' dereference it without a check, so it must be assigned before initialization or a
    ''' NullReferenceException is thrown.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting

    ''' <summary>
    ''' InitControl runs after InitializeComponent because it passes ToolTip1 and the panel's child
    ''' controls, which are created by the designer code.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Private Sub myInit()
        ' IsVLAN_Detail decides which pair of device data objects is read and written; both
        ' branches fill the same two text boxes and then hand off to the matching builder.
        If m_WizardSetting.IsVLAN_Detail Then
            ' The before text comes from the mode stored in the current VLAN data, and the after
            ' text from the wizard's chosen target mode, so both are shown side by side.
            Me.txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(Me.m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
            Me.txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(Me.m_WizardSetting.AffterSimpleAuthenticateMode)

            ' Builds DeviceDataVLAN from the target mode and sets the box-delete and user-handling
            ' rows; only this branch touches the VLAN objects.
            SetDeDeviceDataVLAN()

        Else
            ' Same display as the VLAN branch, but the current mode is read from DeviceDataB02.
            Me.txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
            Me.txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(Me.m_WizardSetting.AffterSimpleAuthenticateMode)

            ' Builds DeviceData instead, leaving the VLAN objects untouched.
            SetDeDeviceData()

        End If
    End Sub

    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only delegates to myInit; whoever runs it must have set WizardSetting first, because myInit
    ''' reads m_WizardSetting straight away.
    ''' </summary>
    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        myInit()
    End Sub

#Region "フォーム制御"

    Private Sub InitControl()
        ' Applies the shared control style to this panel and its tooltip component.
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
    End Sub

#End Region

    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent
    Public Event OnButtonEnableChanged As IWizardPanel.OnButtonEnableChangedEventHandler Implements IWizardPanel.OnButtonEnableChanged


#Region "IWizardPanel 実装"

    Private ReadOnly Property IWizardPanel_CaptionBack() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property IWizardPanel_CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' The Next button caption is looked up from resources by key, with empty second and
            ' third arguments.
            Return CResource.GetResource("btnWriteStart_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property IWizardPanel_EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' Back, Cancel and Next report True unconditionally; nothing in this panel turns them
            ' off.
            Return True
        End Get
    End Property

    Private ReadOnly Property IWizardPanel_EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    Private ReadOnly Property IWizardPanel_EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' The setter is the only place in this class that assigns m_WizardSetting.
    ''' </summary>
    Private Property IWizardPanel_WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return Me.m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            Me.m_WizardSetting = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns True without validation or writing; strMessageBoxTitle is not used, and the device
    ''' data the caller proceeds with is whatever SetDeDeviceData or SetDeDeviceDataVLAN built
    ''' during myInit.
    ''' </summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        Return True
    End Function

    ''' <summary>
    ''' Builds the new non-VLAN authentication setting in DeviceData from
    ''' AffterSimpleAuthenticateMode, using DeviceDataB02 as the current state. Steps run in order:
    ''' choose fallback counts from the current mode, convert the template, clamp the assigned user
    ''' count, fix up extension-server counts, carry over current settings, then show or hide the
    ''' summary rows. Later steps read what earlier ones wrote, so reordering changes the result.
    ''' </summary>
    Private Sub SetDeDeviceData()
        Dim tmpAuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate
        ' tmpCAuthSetting_v10 is declared Nothing and never assigned, so every ConvertItem call
        ' below receives Nothing as its second argument along with IsMonoMachine.
        Dim tmpCAuthSetting_v10 As v4.DataObjectV751.Device.UserAuth.CAuthSetting = Nothing
        ' Fallback counts used only in the extension-server step when MaxEntry or
        ' ExtServerAllocation cannot be used; the first Select always assigns both, since it has a
        ' Case Else.
        Dim DefaultGeneralUserCnt As Integer = 0
        Dim AllocationExtCnt As Integer = 0
        ' Only a current mode of AUTO gets the smaller pair; every other current mode gets the
        ' larger one. IsUserControlCnt multiplies both counts by ten. Example: current USER with
        ' IsUserControlCnt False gives 100 and 30; current AUTO with it True gives 500 and 300.
        Select Case Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.AUTO
                If Me.m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                    DefaultGeneralUserCnt = 500
                    AllocationExtCnt = 300
                Else
                    DefaultGeneralUserCnt = 50
                    AllocationExtCnt = 30
                End If
            Case Else
                If Me.m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                    DefaultGeneralUserCnt = 1000
                    AllocationExtCnt = 300
                Else
                    DefaultGeneralUserCnt = 100
                    AllocationExtCnt = 30
                End If
        End Select
        ' Picks a template by target mode and replaces the whole AuthSetting with its converted
        ' form: AUTO uses entry 0, USER 1, PUBLIC 2, ServerAuth 3 and NONE 4, so AuthTemplateList
        ' needs five entries when NONE is the target. Server and extension-server modes reuse
        ' entry 0 or 1 and then overwrite AuthType and DefaultAuthType. A target mode matched by
        ' no case leaves the existing AuthSetting in place, and the steps below still run on it.
        Select Case Me.m_WizardSetting.AffterSimpleAuthenticateMode
            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.AUTO
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.USER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                ' USER-type targets take the wizard's AssignedAuthUser as text; the clamp below
                ' may lower it.
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.PUBLIC
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(2)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuth
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(3)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.NONE
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(4)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADAll
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                ' Same template as AUTO, with only the auth type switched to "Server".
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefault
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                ' Device and server combined, with server as the default type.
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefaultUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                ' This target keeps template 0 like ExtentionServerAuthDefault and differs from it
                ' only in AuthType.
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

        End Select
        ' Clamp step, run after conversion so GetMaxCount sees the new Authentication. A
        ' non-numeric or empty AssignedAuthUser fails TryParse and is left untouched. Example:
        ' "1200" with a maximum of 1000 becomes "1000"; "800" stays.
        Dim AssignedAuthUserCnt As Integer
        If Integer.TryParse(Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser, AssignedAuthUserCnt) = True Then
            Dim maxCountUser As Integer = CUser.GetMaxCount(Me.m_WizardSetting.Device.DeviceData.Authentication)
            If AssignedAuthUserCnt > maxCountUser Then
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = maxCountUser.ToString
            End If
        End If
        ' Only the three extension-server targets reach this block. ExtServerAllocation is first
        ' copied from the current data, replacing whatever the template gave, then validated.
        If Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll OrElse Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault OrElse Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER Then
            Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ExtServerAllocation
            Dim DefaultGeneralUserCnt_int As Integer = -1
            Dim AllocationExtCnt_int As Integer = -1
            ' The general user total comes from the current device's MaxEntry capability; a value
            ' that fails to parse or is below 1 falls back to DefaultGeneralUserCnt from the first
            ' Select.
            If Integer.TryParse(Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry, DefaultGeneralUserCnt_int) Then
                If DefaultGeneralUserCnt_int < 1 Then
                    DefaultGeneralUserCnt_int = DefaultGeneralUserCnt
                End If
            Else
                DefaultGeneralUserCnt_int = DefaultGeneralUserCnt
            End If
            ' An allocation that fails to parse or is below 1 is replaced by AllocationExtCnt and
            ' written back, so after this block the stored text is a positive integer.
            If Integer.TryParse(Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation, AllocationExtCnt_int) Then
                If AllocationExtCnt_int < 1 Then
                    AllocationExtCnt_int = AllocationExtCnt
                    Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
                End If
            Else
                AllocationExtCnt_int = AllocationExtCnt
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
            End If
            ' For ExtentionServerAuthDefault the assigned user count is total minus allocation.
            ' Example: MaxEntry "1000" and allocation "300" give "700"; MaxEntry "" with current
            ' AUTO and IsUserControlCnt False falls back to 50, allocation "0" falls back to 30,
            ' giving "20". This value is written after the clamp above, so GetMaxCount does not
            ' limit it.
            If Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault Then
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = (DefaultGeneralUserCnt_int - AllocationExtCnt_int).ToString
                Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
            Else
                Select Case Me.m_WizardSetting.AffterSimpleAuthenticateMode
                    Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll
                    Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER
                End Select
            End If
        End If
        ' Carries the current server settings over as a Copy for every target, replacing the
        ' template's values.
        Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting = Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.Copy
        ' IsPublicUser is forced False for every target, PUBLIC included.
        Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = False
        ' The box operation and data-clear choices come straight from the wizard, and the summary
        ' rows below display these same values.
        Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = Me.m_WizardSetting.BoxDeleteOption
        Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthDataClear = Me.m_WizardSetting.AuthDataClear
        ' IdPAuthSetting is carried over from the current data unless the target is NONE, PUBLIC,
        ' ServerAuth or ExtentionServerAllocation; for those four the converted value stays.
        ' ExtentionServerAllocation matches no case in the template Select, so on that target this
        ' check sees the AuthSetting left unconverted.
        If Not Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.NONE AndAlso
            Not Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.PUBLIC AndAlso
            Not Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuth AndAlso
            Not Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAllocation Then
            Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IdPAuthSetting = Me.m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.IdPAuthSetting
        End If
        ' When the box-delete option is allowed, the row shows resource text for "Delete" or
        ' "Public"; any other BoxOperation value keeps whatever text the box already had.
        If Not Me.m_WizardSetting.CanSetBoxDeleteOption Then
            Me.txtBoxDeleteOption.Visible = False
            Me.lblBoxDeleteOption.Visible = False
        Else
            Me.txtBoxDeleteOption.Visible = True
            Me.lblBoxDeleteOption.Visible = True
            If Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = "Delete" Then
                Me.txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Delete", "", "")
            ElseIf Me.m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = "Public" Then
                Me.txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Public", "", "")
            End If
        End If
        ' The user-handling text reads the wizard's AuthDataClear: exactly "On" shows the
        ' delete-user text, and anything else, including empty, shows the keep-user text.
        If Not Me.m_WizardSetting.CanSetUserHandling Then
            Me.txtUserHandling.Visible = False
            Me.lblUserHandling.Visible = False
        Else
            Me.txtUserHandling.Visible = True
            Me.lblUserHandling.Visible = True
            If Me.m_WizardSetting.AuthDataClear = "On" Then
                Me.txtUserHandling.Text = CResource.GetResource("UserHandling_DeleteUser", "", "")
            Else
                Me.txtUserHandling.Text = CResource.GetResource("UserHandling_NotDeleteUser", "", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' VLAN counterpart of SetDeDeviceData with the same step order, but it reads the current state
    ''' from DeviceDataB02VLAN and replaces DeviceDataVLAN's AuthSetting. It differs in the fallback
    ''' choice, where six current modes get the smaller pair, and it has no IdPAuthSetting
    ''' carry-over, so whatever the conversion produced for IdPAuthSetting stands for every target.
    ''' </summary>
    Private Sub SetDeDeviceDataVLAN()
        Dim tmpAuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate
        Dim tmpCAuthSetting_v10 As v4.DataObjectV751.Device.UserAuth.CAuthSetting = Nothing
        Dim DefaultGeneralUserCnt As Integer = 0
        Dim AllocationExtCnt As Integer = 0
        ' Here the current mode is read from DeviceDataB02VLAN. AUTO, USER and the Default and
        ' DefaultUSER server modes get the smaller fallback pair, and every other mode gets the
        ' larger one.
        Select Case Me.m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK
            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.AUTO,
                DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault,
                DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefault,
                DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.USER,
                DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER,
                DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefaultUSER
                ' Example: current ServerAuthADDefault with IsUserControlCnt True gives 500 and
                ' 300; current ServerAuthADAll with it False falls to Case Else and gives 100 and
                ' 30.
                If Me.m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                    DefaultGeneralUserCnt = 500
                    AllocationExtCnt = 300
                Else
                    DefaultGeneralUserCnt = 50
                    AllocationExtCnt = 30
                End If
            Case Else
                If Me.m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                    DefaultGeneralUserCnt = 1000
                    AllocationExtCnt = 300
                Else
                    DefaultGeneralUserCnt = 100
                    AllocationExtCnt = 30
                End If
        End Select
        ' Same template mapping as the non-VLAN path (AUTO 0, USER 1, PUBLIC 2, ServerAuth 3, NONE
        ' 4, server variants 0 or 1), applied to DeviceDataVLAN; an unmatched target leaves its
        ' AuthSetting as it was.
        Select Case Me.m_WizardSetting.AffterSimpleAuthenticateMode
            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.AUTO
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.USER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.PUBLIC
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(2)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuth
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(3)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.NONE
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(4)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADAll
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefault
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAuthADDefaultUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(0)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER
                tmpAuthSettingTemplate = Me.m_WizardSetting.AuthTemplateList(1)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = v4.DataConvertV751.UnityToUnity.V20toV751.UserAuth.CAuthSetting.ConvertItem(tmpAuthSettingTemplate.Template, tmpCAuthSetting_v10, Me.m_WizardSetting.Device.IsMonoMachine)
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = Me.m_WizardSetting.AssignedAuthUser.ToString

        End Select
        ' Clamps against GetMaxCount of the VLAN Authentication that was just replaced; unparsable
        ' values are left alone.
        Dim AssignedAuthUserCnt As Integer
        If Integer.TryParse(Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser, AssignedAuthUserCnt) = True Then
            Dim maxCountUser As Integer = CUser.GetMaxCount(Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication)
            If AssignedAuthUserCnt > maxCountUser Then
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = maxCountUser.ToString
            End If
        End If
        ' Extension-server targets take the allocation from DeviceDataB02VLAN, then validate it as
        ' the non-VLAN path does.
        If Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll OrElse Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault OrElse Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER Then
            Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = Me.m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation
            Dim DefaultGeneralUserCnt_int As Integer = -1
            Dim AllocationExtCnt_int As Integer = -1
            ' MaxEntry comes from the current VLAN data's capability; a value below 1 or one that
            ' fails to parse falls back to the pair chosen above.
            If Integer.TryParse(Me.m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry, DefaultGeneralUserCnt_int) Then
                If DefaultGeneralUserCnt_int < 1 Then
                    DefaultGeneralUserCnt_int = DefaultGeneralUserCnt
                End If
            Else
                DefaultGeneralUserCnt_int = DefaultGeneralUserCnt
            End If
            If Integer.TryParse(Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation, AllocationExtCnt_int) Then
                If AllocationExtCnt_int < 1 Then
                    AllocationExtCnt_int = AllocationExtCnt
                    Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
                End If
            Else
                AllocationExtCnt_int = AllocationExtCnt
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
            End If
            ' Example: MaxEntry "500" and allocation "300" give AssignedAuthUser "200", written
            ' after the clamp.
            If Me.m_WizardSetting.AffterSimpleAuthenticateMode = DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefault Then
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = (DefaultGeneralUserCnt_int - AllocationExtCnt_int).ToString
                Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = AllocationExtCnt_int.ToString
            Else
                Select Case Me.m_WizardSetting.AffterSimpleAuthenticateMode
                    Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthADAll
                    Case DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExtentionServerAuthDefaultUSER
                End Select
            End If
        End If
        ' Server settings, IsPublicUser, box operation and data-clear are set as on the non-VLAN
        ' path, but on DeviceDataVLAN.
        Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting = Me.m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.ServerSetting.Copy
        Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser = False
        Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = Me.m_WizardSetting.BoxDeleteOption
        Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthDataClear = Me.m_WizardSetting.AuthDataClear
        ' The box-delete row reads BoxOperation from DeviceDataVLAN, which was just set from the
        ' wizard; values other than "Delete" or "Public" leave the text unchanged.
        If Not Me.m_WizardSetting.CanSetBoxDeleteOption Then
            Me.txtBoxDeleteOption.Visible = False
            Me.lblBoxDeleteOption.Visible = False
        Else
            Me.txtBoxDeleteOption.Visible = True
            Me.lblBoxDeleteOption.Visible = True
            If Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = "Delete" Then
                Me.txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Delete", "", "")
            ElseIf Me.m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = "Public" Then
                Me.txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Public", "", "")
            End If
        End If
        ' Same user-handling display as the non-VLAN path, driven by the wizard's AuthDataClear.
        If Not Me.m_WizardSetting.CanSetUserHandling Then
            Me.txtUserHandling.Visible = False
            Me.lblUserHandling.Visible = False
        Else
            Me.txtUserHandling.Visible = True
            Me.lblUserHandling.Visible = True
            If Me.m_WizardSetting.AuthDataClear = "On" Then
                Me.txtUserHandling.Text = CResource.GetResource("UserHandling_DeleteUser", "", "")
            Else
                Me.txtUserHandling.Text = CResource.GetResource("UserHandling_NotDeleteUser", "", "")
            End If
        End If
    End Sub

#End Region

End Class
End Namespace
