' Shows the outcome of a restore on the wizard's final page. When the wizard hands over the
' setting, the setter copies the device details and the backup's function type, date and user into
' labels, then shows either the success or the failure message. The interface members are private,
' so the wizard reaches them only through IWizardPanel; they disable Back and Cancel and relabel
' Next so that it completes the wizard. A separate button opens the restore log file if it exists.
#Region "using"
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.BackupV751
#End Region

Namespace GUI.Main.SuperRestore
Public Class SuperRestoreCompletePanel
    Implements IWizardPanel

    Private m_SuperRestoreSetting As CSuperRestoreSetting


    '-------------------------------------------------------------------
    ' Constructor
    '-------------------------------------------------------------------

#Region "Constructor"
    Public Sub New()
        InitializeComponent()

        InitControl()

    End Sub

#End Region

#Region "コントロール ユーザー ドロップの初期化"

    ''' <summary>
    ''' The getter runs updateToData before returning, so the wizard's read in gotoNext passes
    ''' through it. The setter needs ManagementInfo and CommonBackupContainer filled in, because
    ''' updateToDisplay reads them at once.
    ''' </summary>
    Private Property SuperRestoreSetting() As CSuperRestoreSetting Implements IWizardPanel.SuperRestoreSetting
        Get
            updateToData()
            Return m_SuperRestoreSetting
        End Get
        Set(ByVal Value As CSuperRestoreSetting)
            m_SuperRestoreSetting = Value
            updateToDisplay()
        End Set
    End Property

    Private Sub updateToDisplay()
        lblGroup.Text = m_SuperRestoreSetting.ManagementInfo.GroupName
        lblRegistname.Text = m_SuperRestoreSetting.ManagementInfo.RegisterName
        lblMfpAddress.Text = m_SuperRestoreSetting.ManagementInfo.HostAddress
        ' Only three function types are mapped; for any other value lblFunctionName keeps its
        ' current text.
        If m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = CBackupConst.EFunctionType.ChangeCounter Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeCounter
        ElseIf m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = CBackupConst.EFunctionType.ChangeMode Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeMode
        ElseIf m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = CBackupConst.EFunctionType.AuthInfoBackup Then
            lblFunctionName.Text = CSuperRestoreResource.Function_AuthRestore
        End If
        lblBackupDate.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupDate.ToString
        lblOperatorName.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupUser

        If m_SuperRestoreSetting.EndWithSuccess Then
            '終了ステータスがSuccedならば
            lblSuccessMessage.Visible = True
            lblFailsMessage.Visible = False

        Else
            lblSuccessMessage.Visible = False
            lblFailsMessage.Visible = True
            ' The failure label is moved onto the success label's position, so whichever message
            ' is visible appears in the same place.
            lblFailsMessage.Location = lblSuccessMessage.Location
        End If

    End Sub

    Private Sub updateToData()

    End Sub

    ''' <summary>
    ''' With Back and Cancel both disabled, Next is the only enabled wizard button, and on this last
    ''' page the wizard treats it as finish.
    ''' </summary>
    Private ReadOnly Property EnableBack() As Boolean Implements IWizardPanel.EnableBack
        Get
            Return False
        End Get
    End Property
    Private ReadOnly Property EnableNext() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Private ReadOnly Property CaptionCancel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext() As String Implements IWizardPanel.CaptionNext
        Get
            ' 本リソースは制限登録情報コード一覧管理CSVに追加不要。
            ' "完了(&C)"
            Return CResource.GetResource("btnComplete_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return False
        End Get
    End Property

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

#End Region

    Private Sub btnLog_Acs_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnLog_Acs.Click

        ' The path is built by plain concatenation with a backslash. Process.Start opens the file
        ' with its associated program, and nothing happens when the file is missing.
        Dim myLogFilePath As String = m_SuperRestoreSetting.LogFolderPath + "\" + m_SuperRestoreSetting.LogFilename
        If System.IO.File.Exists(myLogFilePath) Then
            Process.Start(myLogFilePath)
        End If


    End Sub

    Private Sub InitControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

End Class
End Namespace
