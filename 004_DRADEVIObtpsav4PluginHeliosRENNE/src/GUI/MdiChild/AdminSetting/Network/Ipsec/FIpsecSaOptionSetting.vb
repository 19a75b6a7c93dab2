' Counterpart of plugin 001's FIpsecSaOptionSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AdminSetting.Network.Ipsec
''' <summary>
''' Lets the user pick the security protocol and the key exchange for an IPsec SA. The caller sets
''' SecurityProtocol and KeyExchange as strings, Load checks the matching radio buttons, and OK maps
''' the checked buttons back to the same strings.
''' </summary>
Public Class FIpsecSaOptionSetting

    Dim myParameterInfo As CParameterInfo
    Dim myMessageBox As CMessageBox
    Private myKeyExchange As String
    Private mySecurityProtocol As String
    Private myIsSparrowBKDevice As Boolean
    Private myIsSparrowDevice As Boolean
    ''' <summary>
    ''' The device flags are stored before InitializeComponent and myInit run, because myInit reads
    ''' myIsSparrowBKDevice to decide whether the manual option is shown.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal isSparrowBKDevice As Boolean, ByVal isSparrowDevice As Boolean)
        myIsSparrowBKDevice = isSparrowBKDevice
        myIsSparrowDevice = isSparrowDevice
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit(_ParameterInfo)
    End Sub

    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

        myParameterInfo = _ParameterInfo

        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_480_360, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        InitControl()
        ' Without the BK flag, manual key exchange is hidden and disabled, and a designer-checked
        ' manual button is switched to IKEv1 so some key exchange stays selected. This runs before
        ' Load, so ObjectToGUI can still check the hidden rdoManual_Acs when KeyExchange is
        ' "Manual" and myIsSparrowDevice is set.
        If Not myIsSparrowBKDevice Then
            If rdoManual_Acs.Checked = True Then
                rdoIke1_Acs.Checked = True
            End If
            rdoManual_Acs.Visible = False
            rdoManual_Acs.Enabled = False
        End If
    End Sub

    Public Property SecurityProtocol As String
        Get
            Return mySecurityProtocol
        End Get
        Set(ByVal Value As String)
            mySecurityProtocol = Value

        End Set
    End Property

    Public Property KeyExchange As String
        Get
            Return myKeyExchange
        End Get
        Set(ByVal Value As String)
            myKeyExchange = Value
        End Set
    End Property


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        GUIToObject()
        Me.DialogResult = DialogResult.OK
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub


    ''' <summary>
    ''' A value outside the listed strings matches no case and leaves the radios as the designer and
    ''' myInit set them. For "Manual", the button is checked only when myIsSparrowDevice is set.
    ''' </summary>
    Private Sub ObjectToGUI()

        ' ObjectをGUIに設定する
        'Authentication
        Select Case SecurityProtocol

            Case "Ah"
                rdoAh_Acs.Checked = True
            Case "Esp"
                rdoEsp_Acs.Checked = True
            Case "Off"
                rdoOff_Acs.Checked = True
        End Select

        Select Case KeyExchange

            Case "Ikev1"
                rdoIke1_Acs.Checked = True
            Case "Ikev2"
                rdoIke2_Acs.Checked = True
            Case "Manual"
                If myIsSparrowDevice Then
                    rdoManual_Acs.Checked = True
                Else
                    rdoManual_Acs.Checked = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each checked button overwrites its property; when no button in a group is checked, the
    ''' property keeps the value the caller set. Manual is written back only when myIsSparrowDevice
    ''' is not set, so on that device KeyExchange otherwise keeps its earlier value.
    ''' </summary>
    Private Sub GUIToObject()
        'Auth
        If rdoAh_Acs.Checked = True Then
            SecurityProtocol = "Ah"
        End If
        If rdoEsp_Acs.Checked = True Then
            SecurityProtocol = "Esp"
        End If
        If rdoOff_Acs.Checked = True Then
            SecurityProtocol = "Off"
        End If

        If rdoIke1_Acs.Checked = True Then
            KeyExchange = "Ikev1"
        End If
        If rdoIke2_Acs.Checked = True Then
            KeyExchange = "Ikev2"
        End If
        If Not myIsSparrowDevice AndAlso rdoManual_Acs.Checked = True Then
            KeyExchange = "Manual"
        End If
    End Sub


    Private Sub FSmtpAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Only the group captions come from resources here; the radio button captions are not set in
    ''' this method.
    ''' </summary>
    Private Sub InitControl()
        'Resource 設定
        grpKeyExchange.Text = CResource.GetResource("GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpKeyExchange", "", "")
        grpSecurityProtocol.Text = CResource.GetResource("GUI_MdiChild_AdminSetting_Network_Ipsec_FIpsecSaOptionSetting_grpSecurityProtocol", "", "")
    End Sub

End Class
End Namespace
