' Shows the outcome of an authentication capacity change as the last wizard page. Assigning
' WizardSetting fills the page: on success it shows the device's maximum entry count, the user and
' track maximum entry counts before and after the change, and the allowed range for each. On
' failure it hides the result panel and may show an error dialog. Reading WizardSetting, and
' loading the control, show the log button only when management is not local-file based. Back and
' Cancel are disabled, so Next, captioned from a resource, is the only way out.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.ChangeCounterArea
Public Class ChangeCounterAreaCompletePanel
    Inherits System.Windows.Forms.UserControl
    Implements IWizardPanel
#Region "Variables"
    ''' <summary>
    ''' Matched exactly against OpenApiErrorInfo to decide whether to show the over-limit error
    ''' dialog after a failure.
    ''' </summary>
    Private Const OverInspectLogLimit As String = "GeneralOverInspectLogLimit"
    Private m_WizardSetting As ChangeAuthMode.CWizardSetting
    ''' <summary>
    ''' Lower and upper bounds of the user count range, set together with the range labels on
    ''' success.
    ''' </summary>
    Private m_Min As Integer
    Private m_Max As Integer
    ''' <summary>
    ''' Total entry capacity shared by users and tracks, so each range's upper bound is this minus
    ''' the other kind's count.
    ''' </summary>
    Private m_maxEntry As Integer
#End Region

#Region "Constructors & Destructor"
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化処理を追加します。
        InitControl()
    End Sub
#End Region

#Region "IWizardPanel Implements"
#Region "Public Event"
    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent
#End Region

#Region "Initialize"
    Private Sub InitControl()
        '全てのコントロールにデフォルトのスタイルを設定する
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
    End Sub
#End Region

#Region "Implement Read/Write Property"
    Public Property WizardSetting() As ChangeAuthMode.CWizardSetting Implements IWizardPanel.WizardSetting
        Get
            ' The getter only refreshes log button visibility and does not change the setting, so
            ' reading it has a visible side effect.
            updateToData()
            Return m_WizardSetting
        End Get
        Set(ByVal Value As ChangeAuthMode.CWizardSetting)
            m_WizardSetting = Value
            ' The display refresh reads many members of the setting, so a Nothing value fails
            ' here.
            updateToDisplay()
        End Set
    End Property
#End Region

#Region "Setting to Display"
    Private Sub updateToDisplay()
        If (m_WizardSetting.EndWithSuccess) Then
            pnlResult.Visible = True
            ' Get Max count of user and track
            Dim UserCount, TrackCount As Integer
            Dim beforeAuth As DataObjectV751.Device.CAuthentication
            Dim afterAuth As DataObjectV751.Device.CAuthentication
            ' "Before" figures come from DeviceDataB01 and "after" figures from DeviceData.
            beforeAuth = m_WizardSetting.Device.DeviceDataB01.Authentication
            afterAuth = m_WizardSetting.Device.DeviceData.Authentication
            m_maxEntry = Convert.ToInt32(beforeAuth.AuthCapability.MaxEntry)
            UserCount = beforeAuth.UserCollection.GetEntryCount()
            TrackCount = beforeAuth.TrackCollection.GetEntryCount()
            lblMaxEntryCount_No.Text = m_maxEntry.ToString()
            lblUserBeforeCount_No.Text = beforeAuth.GetUserMaxEntryCount().ToString()
            lblTrackBeforeCount_No.Text = beforeAuth.GetTrackMaxEntryCount().ToString()
            lblUserAfterCount_No.Text = afterAuth.GetUserMaxEntryCount().ToString()
            lblTrackAfterCount_No.Text = afterAuth.GetTrackMaxEntryCount().ToString()
            ' With MaxEntry 100, 30 users and 20 tracks, the user range is (30-80) and the track
            ' range is (20-70), and m_Min = 30, m_Max = 80.
            lblUserCountRange_No.Text = _
                    String.Format("({0}-{1})", UserCount, m_maxEntry - TrackCount)
            lblTrackCountRange_No.Text = _
                    String.Format("({0}-{1})", TrackCount, m_maxEntry - UserCount)
            m_Min = UserCount
            m_Max = m_maxEntry - TrackCount
            lblResult_No.Text = ChangeAuthMode.CWizardResource.SuccessMessage
        Else
            lblResult_No.Text = ChangeAuthMode.CWizardResource.FailsMessage
            pnlResult.Visible = False
            ' The dialog appears only for this one error string; other failures show just the fail
            ' message.
            If m_WizardSetting.OpenApiErrorInfo = OverInspectLogLimit Then
                Dim msgbox As New CMessageBox(m_WizardSetting.MessageBoxTitle)
                msgbox.ShowErrorMsg("Message_OverInspectLogLimit", "")
            End If
        End If
    End Sub
#End Region

#Region "Setting to Data"
    Private Sub updateToData()
        ' set log button
        If m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
            btnLog_Acs.Visible = False
        Else
            btnLog_Acs.Visible = True
        End If
    End Sub
#End Region

#Region "Implement Read/Write Only Property"

    ''' <summary>
    ''' Back and Cancel are disabled because the change has already run when this page shows.
    ''' </summary>
    Public ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Public ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Public ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Public ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' Next is relabelled from the resource key so it reads as a completion button.
            Return CResource.GetResource("btnComplete_AcsD", "", "")
        End Get

    End Property

#End Region

#End Region

#Region "Implements Event OnButtonEnableChanged"
    Public Event OnButtonEnableChanged As IWizardPanel.OnButtonEnableChangedEventHandler _
              Implements IWizardPanel.OnButtonEnableChanged

#End Region

    Private Sub btnLog_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLog_Acs.Click
        Dim logfile As String = m_WizardSetting.LogFilename
        ' Process.Start opens the log with its associated program; a missing file shows an OK-only
        ' error message instead.
        If System.IO.File.Exists(logfile) Then
            System.Diagnostics.Process.Start(logfile)
        Else
            Dim messBox As New CMessageBox("")
            messBox.ShowConfirmMsg("Error_MissingLogFile", System.Windows.Forms.MessageBoxButtons.OK, "")
        End If
    End Sub

    ''' <summary>
    ''' Repeats the visibility rule so the button is right before WizardSetting is read; the setting
    ''' must be assigned before Load runs.
    ''' </summary>
    Private Sub ChangeCounterAreaCompletePanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If m_WizardSetting.ManagementInfo.IsLocalFileManagement Then
            Me.btnLog_Acs.Visible = False
        Else
            Me.btnLog_Acs.Visible = True
        End If
    End Sub

End Class
End Namespace
