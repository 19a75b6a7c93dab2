' Counterpart of plugin 001's control of the same name, on V719 data.
Imports AbbrParameter = DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Address.Parameter.Abbr
Imports DeviceParameter = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
''' <summary>
''' Panel for one WebDAV destination. It copies values between a CWebDavMode and the controls, and
''' also sets the port whenever the SSL box changes.
''' </summary>
Public Class UCtlWebDav

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加してください
        myInit()
    End Sub

#End Region

    '追加領域始まり ==============================================================================

    Private mylblPasswordNesText As String

    ''' <summary>
    ''' [初期処理関数]
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()

    End Sub

    ''' <summary>
    ''' [初期処理関数]
    ''' </summary>
    ''' <param name="objWebDavMode">WebDavコントロール</param>
    ''' <remarks></remarks>
    Public Sub ObjectToGUI(ByVal objWebDavMode As DeviceParameter.CWebDavMode)

        txtHost.Text = objWebDavMode.Address
        txtFilePath.Text = objWebDavMode.Folder
        txtUserID.Text = objWebDavMode.User
        txtPassword.Text = objWebDavMode.Password
        chkProxy_Acs.Checked = objWebDavMode.IsProxy
        ' The SSL box must be set before the port. Setting it can raise CheckedChanged, which
        ' writes 80 or 443 into the port box, so the stored port below then replaces that default.
        chkSsl_Acs.Checked = objWebDavMode.IsSsl
        txtPortNo.Text = objWebDavMode.PortNo
        ' An empty or blank stored port becomes "80", even when SSL is on.
        If txtPortNo.Text.Trim = "" Then txtPortNo.Text = DEF_WEBDAV_PORTNO

    End Sub

    ''' <summary>
    ''' [初期処理関数]
    ''' </summary>
    ''' <param name="objWebDavMode">WebDavコントロール</param>
    ''' <remarks></remarks>
    Public Sub GUIToObject(ByRef objWebDavMode As DeviceParameter.CWebDavMode)

        objWebDavMode.Address = txtHost.Text
        objWebDavMode.Folder = txtFilePath.Text
        objWebDavMode.User = txtUserID.Text
        objWebDavMode.Password = txtPassword.Text
        objWebDavMode.IsProxy = chkProxy_Acs.Checked
        objWebDavMode.IsSsl = chkSsl_Acs.Checked
        ' The port text is stored as typed, with no range check here.
        objWebDavMode.PortNo = txtPortNo.Text

    End Sub

    ''' <summary>
    ''' [コントロール初期化]
    ''' </summary>
    ''' <param name="objDefine">定義</param>
    ''' <param name="objLabelNecessary"></param>
    ''' <remarks></remarks>
    Public Sub InitControl(ByVal objDefine As AbbrParameter.CWebDavMode, ByRef objLabelNecessary As Label, ByRef objToolTip As ToolTip)

        txtHost.InitControl(objDefine.Address, PsaInputText.ControlType.AlphabetAndNumeric, lblHost_Acs, objLabelNecessary, objToolTip)
        txtFilePath.InitControl(objDefine.Folder, PsaInputText.ControlType.AlphabetAndNumeric, lblFilePath_Acs, objLabelNecessary, objToolTip)
        txtUserID.InitControl(objDefine.User, PsaInputText.ControlType.AlphabetAndNumeric, lblUserID_Acs, objLabelNecessary, objToolTip)
        Me.mylblPasswordNesText = Me.lblPassword_Acs.Text + ":"
        txtPassword.InitControl(objDefine.Password, PsaInputText.ControlType.AlphabetAndNumeric, lblPassword_Acs, objLabelNecessary, objToolTip)
        txtPortNo.InitControl(objDefine.PortNo, PsaInputText.ControlType.PortNumber, lblPortNo_Acs, objLabelNecessary, objToolTip)
        CCheckBox.InitControl(chkSsl_Acs, objToolTip)
        CCheckBox.InitControl(chkProxy_Acs, objToolTip)

    End Sub

    '追加領域終わり  ==============================================================================

    Private Sub chkSsl_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSsl_Acs.CheckedChanged
        ' Any change of the box, by the user or by ObjectToGUI, discards a custom port. For
        ' example, 8080 becomes 443 when SSL is ticked and 80 when it is cleared.
        If chkSsl_Acs.Checked = True Then
            txtPortNo.Text = DEF_WEBDAV_PORTNO_ON
        Else
            txtPortNo.Text = DEF_WEBDAV_PORTNO
        End If
    End Sub

    Public WriteOnly Property IsSSLOn() As Boolean
        Set(ByVal Value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' These are strings because they go straight into the port box's Text.
    ''' </summary>
    Private Const DEF_WEBDAV_PORTNO As String = "80"
    Private Const DEF_WEBDAV_PORTNO_ON As String = "443"

End Class
End Namespace
