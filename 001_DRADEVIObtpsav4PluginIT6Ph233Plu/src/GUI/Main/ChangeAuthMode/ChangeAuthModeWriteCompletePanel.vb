' Shows the last page of the authentication-mode change wizard from the CWizardSetting that the
' host assigns. That setting must be in place before Load, because myInit reads it without a null
' check. On Load, myInit uses EndWithSuccess to choose a success or failure layout. On success it
' shows the mode before and after the write. On failure it adds an error dialog when
' OpenApiErrorInfo matches the log-limit key. The log button opens LogFilename through the shell,
' and DoNext never blocks the Complete button.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.ChangeAuthMode
Public Class ChangeAuthModeWriteCompletePanel
    Implements IWizardPanel

    ''' <summary>
    ''' Error key compared with OpenApiErrorInfo, which the progress panel's TaskEnd fills from
    ''' LastOpenAPIErrorDetail when a non-local write fails.
    ''' </summary>
    Private Const OverInspectLogLimit As String = "GeneralOverInspectLogLimit"

    Private m_WizardSetting As CWizardSetting

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        InitControl()
    End Sub

#Region "Implements IWizardPanel"
    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' Next carries the Complete caption; with Back and Cancel disabled it is the only
            ' enabled button on this page.
            Return CResource.GetResource("btnComplete_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    Private Property WizardSetting() As CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            Return m_WizardSetting
        End Get
        Set(ByVal Value As CWizardSetting)
            m_WizardSetting = Value
        End Set
    End Property

    Public Event OnButtonEnableChanged() Implements IWizardPanel.OnButtonEnableChanged

    Private Property AuthRestoreSetting() As AuthRestore.AuthRestoreSetting

    Private Property SuperRestoreSetting() As SuperRestore.CSuperRestoreSetting

#End Region

    Private Sub myInit()
        ' Success shows the result panel with both modes, while failure hides it, so the mode
        ' boxes appear only after a successful write.
        If m_WizardSetting.EndWithSuccess Then
            pnlResult.Visible = True

            lblResult_No.Text = CWizardResource.SuccessMessage

            ' With VLAN detail the previous mode comes from the B01VLAN copy, otherwise from B01;
            ' the new mode and the formatting are the same on both paths.
            If m_WizardSetting.IsVLAN_Detail Then
                txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB01VLAN.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
                txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.AffterSimpleAuthenticateMode)
            Else
                txtAuthModeBefore.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.Device.DeviceDataB01.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
                txtAuthModeAfter.Text = CWizardResource.GetAuthModeDisplayExpression_ZusBK(m_WizardSetting.AffterSimpleAuthenticateMode)
            End If
        Else
            lblResult_No.Text = CWizardResource.FailsMessage
            pnlResult.Visible = False

            ' Only the log-limit error gets its own dialog; any other stored error leaves just the
            ' failure message.
            If (m_WizardSetting.OpenApiErrorInfo = OverInspectLogLimit) Then
                Dim objCmsgboxnew As New CMessageBox(m_WizardSetting.MessageBoxTitle)
                objCmsgboxnew.ShowErrorMsg("Message_OverInspectLogLimit", "")
            End If
        End If
        ' The log button is hidden under local file management whatever the result, and shown
        ' otherwise.
        btnLog_Acs.Visible = Not m_WizardSetting.ManagementInfo.IsLocalFileManagement
    End Sub

    Private Sub InitControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

    Private Function isTargetTemplate(ByVal _AuthSettingTemplate As v2.Plugin.InterfaceDefine.Template.CAuthSettingTemplate) As Boolean
        Return False
    End Function

    Private Sub ChangeAuthModeSelectModePanel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        '初期表示
        myInit()
    End Sub

    Private Sub btnLog_Acs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLog_Acs.Click

        Dim strLogFilename As String

        strLogFilename = m_WizardSetting.LogFilename

        ' Process.Start with a file path opens it in the application associated with its
        ' extension; a missing file gives an OK-only message instead.
        If System.IO.File.Exists(strLogFilename) Then
            System.Diagnostics.Process.Start(strLogFilename)
        Else
            Dim MsgBox1 As New CMessageBox("")
            MsgBox1.ShowConfirmMsg("Error_MissingLogFile", MessageBoxButtons.OK, "")
        End If
    End Sub

    ''' <summary>
    ''' Completeボタン押下後処理
    ''' </summary>
    Public Function DoNext(ByVal strMessageBoxTitle As String) As Boolean Implements IWizardPanel.DoNext
        ' Always True, so pressing Complete always lets the host proceed.
        Return True
    End Function


    Private Function IsAuthTypeServer(ByVal objDeviceData As DataObjectV751.Device.CDeviceData) As Boolean
        Dim bRet As Boolean = False

        '認証モードがサーバー認証かどうか
        If objDeviceData.Authentication.AuthSetting.AuthMode.AuthType = "Server" Then
            bRet = True
        End If

        Return bRet

    End Function
End Class
End Namespace
