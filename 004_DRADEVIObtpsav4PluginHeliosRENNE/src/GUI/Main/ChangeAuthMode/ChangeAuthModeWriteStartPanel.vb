' Shows the authentication mode before and after the change, then builds the device authentication
' setting that will be written for the chosen mode. The wizard hands in a shared CWizardSetting
' through the WizardSetting property, and myInit later reads and rewrites it. myInit picks either
' the standard or the VLAN data pair. In each pair the B02 object is the source, read from the
' device, and the other object is the target that receives a setting converted from a template.
' Mode-specific strings, user counts and copied server settings are then laid on top. DoNext does
' nothing further, so the target data must already be complete once the panel has loaded.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template

Namespace GUI.Main.ChangeAuthMode
''' <summary>
''' Wizard page shown just before writing starts. It fills the target authentication data as a side
''' effect of loading and shows a summary of the change in text boxes.
''' </summary>
Public Class ChangeAuthModeWriteStartPanel
    Implements IWizardPanel


    ''' <summary>
    ''' Shared wizard state. It holds the device data pairs, the chosen after-mode, the template
    ''' list and the user's box and user-handling choices. Every method except the constructor reads
    ''' it without a null check.
    ''' </summary>
    Private m_WizardSetting As CWizardSetting
    ''' <summary>
    ''' Both events are required by IWizardPanel. The Enable properties below are constants, so
    ''' button state does not change while this panel is open.
    ''' </summary>
    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent
    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged


    ''' <summary>
    ''' The constructor does not read m_WizardSetting. The wizard assigns it later through
    ''' WizardSetting, before the load path reaches myInit.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

    ''' <summary>
    ''' The VLAN and standard branches do the same work on different objects. Each shows the current
    ''' mode from the B02 source and the requested mode from AffterSimpleAuthenticateMode, both
    ''' through the same formatter. Each then calls the builder that writes that pair's target data.
    ''' The text boxes are filled first, so they reflect the inputs even if the builder later
    ''' changes assigned counts.
    ''' </summary>
    Private Sub myInit()

        ' IsVLAN_Detail alone decides which pair is read and written.
        ' DeviceDataB02VLAN/DeviceDataVLAN are used when it is True, DeviceDataB02/DeviceData
        ' otherwise. The other pair is left untouched.
        If m_WizardSetting.IsVLAN_Detail Then
            txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)                'ここに読み取りした現在の認証モードを表示する
            txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.AffterSimpleAuthenticateMode)
            SetDeDeviceDataVLAN()
        Else
            txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)                'ここに読み取りした現在の認証モードを表示する
            txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.AffterSimpleAuthenticateMode)
            SetDeDeviceData()
        End If

    End Sub

    ''' <summary>
    ''' Returns False for any template passed in. The argument is not read.
    ''' </summary>
    Private Function isTargetTemplate(_AuthSettingTemplate As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate) As Boolean

        Return False

    End Function


    ''' <summary>
    ''' Its only work is calling myInit. So every time it runs, the target authentication data is
    ''' rebuilt from the template again.
    ''' </summary>
    Private Sub ChangeAuthModeSelectModePanel_Load(sender As Object, e As EventArgs)
        myInit()

    End Sub

    ''' <summary>
    ''' Applies the common form style and tooltip to this panel. It must run after
    ''' InitializeComponent because it uses ToolTip1 and the child controls created there.
    ''' </summary>
    Private Sub InitControl()

        CFormUtility.SetControlStyle(Me, ToolTip1)

    End Sub

    ''' <summary>
    ''' Returns True without using the message box title. All data preparation has already been done
    ''' in myInit, so advancing is never blocked here.
    ''' </summary>
    Public Function DoNext(strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext

        Return True

    End Function

    ''' <summary>
    ''' Builds DeviceData.Authentication.AuthSetting for the standard path. First it picks fallback
    ''' user counts, then converts the template that matches the after-mode. It then caps the
    ''' assigned user count and, for extension-server modes, derives the allocation split. Finally
    ''' it copies server settings and wizard choices in and sets label visibility. The steps depend
    ''' on order: each later step edits the object that the Select Case assignment just produced.
    ''' </summary>
    Private Sub SetDeDeviceData()

        ' Template is set only inside a matching Case. AuthSetting stays Nothing and is passed as
        ' the second argument to every ConvertItem call.
        Dim Template As CAuthSettingTemplate
        Dim AuthSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting = Nothing

        ' UserNum and ExtUserNum are fallbacks, used later only when the B02 MaxEntry or the
        ' ExtServerAllocation value is missing, non-numeric or below 1.
        Dim UserNum As Integer = 0
        Dim ExtUserNum As Integer = 0

        ' The fallback size depends on the current mode read from the device. If the current mode
        ' is SimpleAuthUser, UserNum becomes 500 or 50; any other current mode gives 1000 or 100.
        ' ExtUserNum is 300 or 30 in both cases. IsUserControlCnt chooses the larger values, e.g.
        ' current mode Server with IsUserControlCnt False gives UserNum 100 and ExtUserNum 30.
        If _
            m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthUser _
        Then

            If m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                UserNum = Convert.ToInt32(500)
                ExtUserNum = 300
            Else
                UserNum = Convert.ToInt32(50)
                ExtUserNum = 30
            End If

        Else
            If m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                UserNum = Convert.ToInt32(1000)
                ExtUserNum = 300
            Else
                UserNum = Convert.ToInt32(100)
                ExtUserNum = 30
            End If
        End If

        ' Maps the after-mode to a template slot. Slot 0 serves SimpleAuthUser, Server, DevAndSrv,
        ' Service and DevAndExtSrv. Slot 1 serves the AdvUser variants, slot 2 SimpleAuthNetCar,
        ' slot 3 SimpleAuthAdvNetCar and slot 4 None. AuthTemplateList must hold the slot being
        ' read. If no Case matches, the target AuthSetting keeps whatever it held before, and the
        ' later steps modify that object.
        Select Case m_WizardSetting.AffterSimpleAuthenticateMode
            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthUser
                Template = m_WizardSetting.AuthTemplateList(0)
                ' The whole target AuthSetting is replaced by the converted template. Any earlier
                ' per-field edits on DeviceData are therefore lost each time this runs.
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                ' AdvUser modes take the assigned user count from the wizard as text. That text is
                ' checked against the device maximum after the Select.
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthNetCar
                Template = m_WizardSetting.AuthTemplateList(2)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthAdvNetCar
                Template = m_WizardSetting.AuthTemplateList(3)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.None
                Template = m_WizardSetting.AuthTemplateList(4)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            ' Server-type modes reuse the slot 0 or slot 1 template and differ from the simple
            ' modes only in the AuthType, DefaultAuthType and AssignedAuthUser strings written
            ' after conversion.
            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Server
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            ' Combined device-and-server modes set both AuthType and DefaultAuthType. The pure
            ' Server modes set only AuthType and keep the template's DefaultAuthType.
            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrv
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrvAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            ' Service writes AuthType "MiddleServer" with DefaultAuthType "ExtentionServer". The
            ' spellings must match what the device data expects, so they are kept exactly.
            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrvAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

        End Select

        ' Caps AssignedAuthUser at the maximum computed from the newly built Authentication
        ' object. For example, "120" with a maximum of 100 becomes "100". A non-numeric or empty
        ' value is left as it is. This runs before the extension-server block, so the value
        ' written there for DevAndExtSrv is not capped.
        Dim intAstUserNum As Integer
        Dim MaxCont As Integer
        If Integer.TryParse(m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser, intAstUserNum) Then
            MaxCont = CUser.GetMaxCount(m_WizardSetting.Device.DeviceData.Authentication)
            If intAstUserNum > MaxCont Then
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = MaxCont.ToString
            End If
        End If

        ' Only the three modes that use an extension server get an allocation split. For every
        ' other mode, ExtServerAllocation keeps the value from the template.
        If m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service _
            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv _
            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrvAdvUser Then

            ' The current allocation from the device replaces the template's value, so an existing
            ' split survives the mode change.
            m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ExtServerAllocation

            Dim intMaxUserNumTmp As Integer = -1
            Dim intExtServerAllocationTmp As Integer = -1

            ' The device's MaxEntry is the total user capacity. If it is unparsable, or parses to
            ' 0 or less, UserNum from the fallback step is used instead.
            If Integer.TryParse(m_WizardSetting.Device.DeviceDataB02.Authentication.AuthCapability.MaxEntry, intMaxUserNumTmp) Then
                If 1 > intMaxUserNumTmp Then intMaxUserNumTmp = UserNum
            Else
                intMaxUserNumTmp = UserNum
            End If

            ' An allocation that is unparsable or below 1 is replaced by ExtUserNum and written
            ' back as text. A valid positive value is kept as read.
            If Integer.TryParse(m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation, intExtServerAllocationTmp) Then
                If 1 > intExtServerAllocationTmp Then
                    intExtServerAllocationTmp = ExtUserNum
                    m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString
                End If
            Else
                intExtServerAllocationTmp = ExtUserNum
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString

            End If

            ' For DevAndExtSrv the device-side users get whatever the extension server does not.
            ' For example, MaxEntry "0" with UserNum 100, and an allocation that does not parse
            ' with ExtUserNum 30, gives AssignedAuthUser "70" and ExtServerAllocation "30".
            ' Service and DevAndExtSrvAdvUser keep the AssignedAuthUser set earlier.
            If m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv Then
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = (intMaxUserNumTmp - intExtServerAllocationTmp).ToString()
                m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString()
            ElseIf m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service Then

            End If
        End If

        ' Server connection settings come from the device's current data via Copy(). This runs
        ' after the template conversion so the template's server settings do not take their place.
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting = m_WizardSetting.Device.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.Copy()

        ' Public user is turned off for every after-mode, whatever the template held.
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.IsPublicUser = False

        ' The box handling and user-data clearing chosen earlier in the wizard are written into
        ' the target, so they go to the device together with the new mode.
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = m_WizardSetting.BoxDeleteOption
        m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.AuthMode.AuthDataClear = m_WizardSetting.AuthDataClear


        ' Box handling text is shown only when the wizard allows that option. Only the values
        ' "Delete" and "Public" set the text; any other value leaves the text box as it was.
        If m_WizardSetting.CanSetBoxDeleteOption = False Then
            txtBoxDeleteOption.Visible = False
            lblBoxDeleteOption.Visible = False
        Else
            txtBoxDeleteOption.Visible = True
            lblBoxDeleteOption.Visible = True
            If (m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = "Delete") Then
                txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Delete", "", "")
            ElseIf (m_WizardSetting.Device.DeviceData.Authentication.AuthSetting.BoxOperation = "Public") Then
                txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Public", "", "")
            End If
        End If

        ' User handling text is shown only when the option is allowed. AuthDataClear "On" shows
        ' the delete message; any other value, including empty, shows the keep message.
        If m_WizardSetting.CanSetUserHandling = False Then

            txtUserHandling.Visible = False
            lblUserHandling.Visible = False

        Else

            txtUserHandling.Visible = True
            lblUserHandling.Visible = True
            If (m_WizardSetting.AuthDataClear = "On") Then
                txtUserHandling.Text = CResource.GetResource("UserHandling_DeleteUser", "", "")
            Else
                txtUserHandling.Text = CResource.GetResource("UserHandling_NotDeleteUser", "", "")
            End If
        End If

    End Sub

    ''' <summary>
    ''' VLAN counterpart of SetDeDeviceData. It follows the same steps in the same order on
    ''' DeviceDataVLAN, using DeviceDataB02VLAN as the source. The fallback-count rule differs, and
    ''' IsUserControlCnt is still read from the standard DeviceData. Changes to one builder are not
    ''' reflected in the other, so the two must be edited together.
    ''' </summary>
    Private Sub SetDeDeviceDataVLAN()

        Dim Template As CAuthSettingTemplate
        Dim AuthSetting As DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting = Nothing

        Dim UserNum As Integer = 0
        Dim ExtUserNum As Integer = 0

        ' The fallback size here depends on a set of six current modes: SimpleAuthUser,
        ' DevAndExtSrv, DevAndSrv, SimpleAuthAdvUser, DevAndExtSrvAdvUser and DevAndSrvAdvUser.
        ' Current modes outside the set get 1000 or 100; modes in the set get 500 or 50. For
        ' example, a current mode of DevAndSrv gives 500 or 50 here but 1000 or 100 in
        ' SetDeDeviceData.
        If _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthUser _
        AndAlso _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv _
        AndAlso _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrv _
        AndAlso _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthAdvUser _
        AndAlso _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrvAdvUser _
        AndAlso _
            m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK <> _
            DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrvAdvUser Then

            ' The IsUserControlCnt flag comes from DeviceData, not DeviceDataVLAN, so both paths
            ' size their fallbacks from the same flag.
            If m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                UserNum = Convert.ToInt32(1000)
                ExtUserNum = 300
            Else
                UserNum = Convert.ToInt32(100)
                ExtUserNum = 30
            End If

        Else

            If m_WizardSetting.Device.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.AppOption.IsUserControlCnt Then
                UserNum = Convert.ToInt32(500)
                ExtUserNum = 300
            Else
                UserNum = Convert.ToInt32(50)
                ExtUserNum = 30
            End If
        End If

        ' Same mode-to-slot mapping and string overrides as the standard path. Each branch
        ' replaces DeviceDataVLAN's AuthSetting with the converted template.
        Select Case m_WizardSetting.AffterSimpleAuthenticateMode
            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthUser
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthNetCar
                Template = m_WizardSetting.AuthTemplateList(2)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.SimpleAuthAdvNetCar
                Template = m_WizardSetting.AuthTemplateList(3)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.None
                Template = m_WizardSetting.AuthTemplateList(4)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Server
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ServerAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "Server"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrv
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndSrvAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "Server"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "MiddleServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv
                Template = m_WizardSetting.AuthTemplateList(0)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"

            Case DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrvAdvUser
                Template = m_WizardSetting.AuthTemplateList(1)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting = DRADEVIO.bt.psa.v4.DataConvertV719.UnityToUnity.V20toV719.UserAuth.CAuthSetting.ConvertItem(Template.Template, AuthSetting, m_WizardSetting.Device.IsMonoMachine)
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthType = "DeviceAndExtServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.DefaultAuthType = "ExtentionServer"
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = m_WizardSetting.AssignedAuthUser.ToString()

        End Select

        Dim intAstUserNum As Integer
        Dim MaxCont As Integer
        ' The maximum is computed from DeviceDataVLAN's Authentication. The cap therefore follows
        ' the VLAN capability, not the standard one.
        If Integer.TryParse(m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser, intAstUserNum) Then
            MaxCont = CUser.GetMaxCount(m_WizardSetting.Device.DeviceDataVLAN.Authentication)
            If intAstUserNum > MaxCont Then
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = MaxCont.ToString
            End If
        End If

        If m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service _
            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv _
            OrElse m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrvAdvUser Then

            ' The allocation is seeded from the VLAN source data. It is then checked and defaulted
            ' exactly as in the standard path.
            m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation

            Dim intMaxUserNumTmp As Integer = -1
            Dim intExtServerAllocationTmp As Integer = -1

            ' The VLAN MaxEntry falls back to UserNum when it is unparsable or below 1.
            If Integer.TryParse(m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthCapability.MaxEntry, intMaxUserNumTmp) Then
                If 1 > intMaxUserNumTmp Then intMaxUserNumTmp = UserNum
            Else
                intMaxUserNumTmp = UserNum
            End If

            ' An invalid VLAN allocation becomes ExtUserNum and is written back as text.
            If Integer.TryParse(m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation, intExtServerAllocationTmp) Then
                If 1 > intExtServerAllocationTmp Then
                    intExtServerAllocationTmp = ExtUserNum
                    m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString
                End If
            Else
                intExtServerAllocationTmp = ExtUserNum
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString

            End If

            ' For DevAndExtSrv the VLAN device-side count is MaxEntry minus the allocation. It is
            ' set after the cap above, so the cap does not apply to it.
            If m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.DevAndExtSrv Then
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AssignedAuthUser = (intMaxUserNumTmp - intExtServerAllocationTmp).ToString()
                m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ExtServerAllocation = intExtServerAllocationTmp.ToString()
            ElseIf m_WizardSetting.AffterSimpleAuthenticateMode = DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Service Then

            End If
        End If

        ' VLAN server settings come from the VLAN source through Copy(), after conversion, so the
        ' template does not replace them.
        m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.ServerSetting = m_WizardSetting.Device.DeviceDataB02VLAN.Authentication.AuthSetting.AuthMode.ServerSetting.Copy()

        ' Public user is forced off on the VLAN target as well.
        m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.IsPublicUser = False

        ' The same wizard choices for box handling and user-data clearing are written to the VLAN
        ' target.
        m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = m_WizardSetting.BoxDeleteOption
        m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.AuthMode.AuthDataClear = m_WizardSetting.AuthDataClear


        ' Shares the same text box and label as the standard path. Only "Delete" and "Public"
        ' change the displayed text.
        If m_WizardSetting.CanSetBoxDeleteOption = False Then
            txtBoxDeleteOption.Visible = False
            lblBoxDeleteOption.Visible = False
        Else
            txtBoxDeleteOption.Visible = True
            lblBoxDeleteOption.Visible = True
            If (m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = "Delete") Then
                txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Delete", "", "")
            ElseIf (m_WizardSetting.Device.DeviceDataVLAN.Authentication.AuthSetting.BoxOperation = "Public") Then
                txtBoxDeleteOption.Text = CResource.GetResource("BoxOperation_Public", "", "")
            End If
        End If

        ' Visibility and text follow CanSetUserHandling and AuthDataClear, exactly as in the
        ' standard path.
        If m_WizardSetting.CanSetUserHandling = False Then

            txtUserHandling.Visible = False
            lblUserHandling.Visible = False

        Else

            txtUserHandling.Visible = True
            lblUserHandling.Visible = True
            If (m_WizardSetting.AuthDataClear = "On") Then
                txtUserHandling.Text = CResource.GetResource("UserHandling_DeleteUser", "", "")
            Else
                txtUserHandling.Text = CResource.GetResource("UserHandling_NotDeleteUser", "", "")
            End If
        End If

    End Sub

    Private ReadOnly Property CaptionCancel As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext As String Implements IWizardPanel.CaptionNext
        Get
            ' The Next button on this panel shows the write-start caption. Pressing it reaches
            ' DoNext, which always allows the step.
            Return CResource.GetResource("btnWriteStart_AcsD", "", "")

        End Get
    End Property

    ''' <summary>
    ''' Back, Cancel and Next are always enabled. Nothing on this panel blocks them, which is
    ''' consistent with OnButtonEnableChanged not being needed here.
    ''' </summary>
    Private ReadOnly Property EnableBack As Boolean Implements IWizardPanel.EnableBack
        Get
            Return True

        End Get
    End Property

    Private ReadOnly Property EnableCancel As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True

        End Get
    End Property

    Private ReadOnly Property EnableNext As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' The wizard must assign this before the panel loads. myInit and both builders dereference
    ''' m_WizardSetting directly and would fail on Nothing.
    ''' </summary>
    Private Property WizardSetting As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(value As CWizardSetting)
            m_WizardSetting = value
        End Set
    End Property

End Class
End Namespace
