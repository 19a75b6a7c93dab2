' Builds a wizard start panel where the user picks what to restore using three pairs of radio
' buttons, with a warning text shown above them. The wizard assigns the shared setting through the
' interface property, and the setter copies its flags onto the radios. Reading the property copies
' the radio states back into the same object and returns it. Load and the licence radio handlers
' rebuild the warnings from the current setting, so the setting must be assigned before the panel
' loads.
Imports System.Text

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.AuthRegist

Namespace GUI.Main.AuthRestore
Public Class AuthRestoreStartPanel
    Implements IWizardPanel

    ''' <summary>
    ''' Stays Nothing until the wizard assigns the setting property, yet Load, GetMessage and the
    ''' radio handlers all use it.
    ''' </summary>
    Private m_AuthRestoreSetting As AuthRestoreSetting

    Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        initControl()

    End Sub

#Region "初期化処理"
#Region "フォームロード時の処理"
    ''' <summary>
    ''' フォームロード時処理。データセットを実施します。
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e">イベント情報</param>
    Private Sub AuthRestoreStartPanel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'ドキュメントのコントロールは親パネルで実施

        txtDescription.Text = GetMessage()
        ' Either condition below disables the device group, and GetMessage adds the device warning
        ' on the same two conditions.
        If Not m_AuthRestoreSetting.EnableAuthDevice Then grpAuthDevice.Enabled = False
        If m_AuthRestoreSetting.DeviceConflict Then grpAuthDevice.Enabled = False
    End Sub
#End Region

#End Region

#Region "company implementation of IWizardPanel "


    ''' <summary>
    ''' Each read pushes the current radio selections into the shared object first, so the caller
    ''' always gets what the user last chose.
    ''' </summary>
    Private Property IWizardPanelAuthRestoreSetting() As AuthRestoreSetting Implements IWizardPanel.AuthRestoreSetting
        Get
            Call dataSetToRestoreSetting()
            Return m_AuthRestoreSetting
        End Get
        Set(ByVal value As AuthRestoreSetting)
            m_AuthRestoreSetting = value
            dataSetToRdo()
        End Set
    End Property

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

    ''' <summary>
    ''' Each flag is read from the first radio of its pair only, so the other radio counts only by
    ''' leaving this one unchecked.
    ''' </summary>
    Private Sub dataSetToRestoreSetting()
        m_AuthRestoreSetting.CanRestoreAuthCounter = rdoBackup.Checked
        m_AuthRestoreSetting.CanRestoreReferLicence = rdoDoRestore.Checked
        m_AuthRestoreSetting.CanRestoreAuthDevice = rdoDoRestoreAuthDevice.Checked
    End Sub

    ''' <summary>
    ''' Both radios of each pair are set explicitly. For example, CanRestoreAuthCounter = False
    ''' checks rdoZero and unchecks rdoBackup.
    ''' </summary>
    Private Sub dataSetToRdo()
        rdoBackup.Checked = m_AuthRestoreSetting.CanRestoreAuthCounter
        rdoZero.Checked = Not m_AuthRestoreSetting.CanRestoreAuthCounter

        rdoDoRestore.Checked = m_AuthRestoreSetting.CanRestoreReferLicence
        rdoNotRestore.Checked = (Not m_AuthRestoreSetting.CanRestoreReferLicence)

        rdoDoRestoreAuthDevice.Checked = m_AuthRestoreSetting.CanRestoreAuthDevice
        rdoNotRestoreAuthDevice.Checked = (Not m_AuthRestoreSetting.CanRestoreAuthDevice)
    End Sub

    ''' <summary>
    ''' Back is always disabled on this panel, while Cancel and Next are always enabled.
    ''' </summary>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

#End Region

    Private Sub initControl()
        'デフォルトフォントとスタイルを設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
    End Sub

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    ''' <summary>
    ''' Returns up to three warning lines, with a newline only between entries, or an empty string
    ''' when no warning applies.
    ''' </summary>
    Private Function GetMessage() As String
        Dim msg As New StringBuilder
        ' Warns when the security level of DeviceData differs from that of DeviceDataB02.
        If Not m_AuthRestoreSetting.Device.DeviceData.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals(m_AuthRestoreSetting.Device.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security.SecurityLevel) Then
            If (0 < msg.Length) Then
                msg.Append(Environment.NewLine)
            End If
            msg.Append(CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_SecurityLevel", "", ""))
        End If
        If m_AuthRestoreSetting.CanRestoreReferLicence Then
            If (0 < msg.Length) Then
                msg.Append(Environment.NewLine)
            End If
            msg.Append(CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_CanRestoreReferLicence", "", ""))
        End If
        If m_AuthRestoreSetting.DeviceConflict OrElse (Not m_AuthRestoreSetting.EnableAuthDevice) Then
            If (0 < msg.Length) Then
                msg.Append(Environment.NewLine)
            End If
            msg.Append(CResource.GetResource("GUI.Main.AuthRestore.WarningMsg_DeviceAuthMethod", "", ""))
        End If
        Return msg.ToString()
    End Function

    ''' <summary>
    ''' Updates the setting at once, so the licence warning appears or disappears as the choice
    ''' changes.
    ''' </summary>
    Private Sub rdoDoRestore_CheckedChanged(sender As Object, e As EventArgs) Handles rdoDoRestore.CheckedChanged
        m_AuthRestoreSetting.CanRestoreReferLicence = rdoDoRestore.Checked
        txtDescription.Text = GetMessage()
    End Sub

    ''' <summary>
    ''' Reads the paired rdoDoRestore, which is unchecked after this click, so the flag becomes
    ''' False.
    ''' </summary>
    Private Sub rdoNotRestore_Click(sender As Object, e As EventArgs) Handles rdoNotRestore.Click
        m_AuthRestoreSetting.CanRestoreReferLicence = rdoDoRestore.Checked
        txtDescription.Text = GetMessage()
    End Sub
End Class
End Namespace
