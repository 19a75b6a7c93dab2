' Shows the device's group, registration name and address from ManagementInfo, and the function,
' date and operator from the backup file header. All of these come from the setting the wizard
' assigns. Reading the setting back hands out the same object, because updateToData does nothing.
' The user may go Back, Cancel or Next, and Next is captioned from the btnProcessStart_AcsD
' resource.
Namespace GUI.Main.SuperRestore

Public Class SuperRestoreStartPanel
    Inherits System.Windows.Forms.UserControl

    Implements IWizardPanel

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Stays Nothing until the wizard assigns SuperRestoreSetting, and no label is filled before
    ''' then.
    ''' </summary>
    Private m_SuperRestoreSetting As CSuperRestoreSetting = Nothing

    ''' <summary>
    ''' InitializeComponent has to come first, since InitControl styles the controls that it
    ''' creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        '初期化の処理を記述
        InitControl()

    End Sub

#End Region

#Region " IWizardPanel members "


    ''' <summary>
    ''' No method in this class raises this event, so leaving the page is left to the wizard's own
    ''' buttons.
    ''' </summary>
    Public Event OnNextEvent As IWizardPanel.OnNextEventEventHandler Implements IWizardPanel.OnNextEvent


#Region " IWizardPanel プロパティ "
    Private Property SuperRestoreSetting_IWizardPanel() As CSuperRestoreSetting Implements IWizardPanel.SuperRestoreSetting
        Get
            ' updateToData is empty, so the getter returns exactly the object the setter stored,
            ' unchanged by anything on the screen.
            Call updateToData()
            Return m_SuperRestoreSetting
        End Get
        Set(ByVal Value As CSuperRestoreSetting)
            ' Assigning refreshes every label at once, so the value must carry ManagementInfo and
            ' CommonBackupContainer.FileHeader, or updateToDisplay throws.
            m_SuperRestoreSetting = Value
            Call updateToDisplay()
        End Set
    End Property

    ''' <summary>
    ''' Called only from the setter. It fills labels and never reads them back.
    ''' </summary>
    Private Sub updateToDisplay()
        lblGroup.Text = m_SuperRestoreSetting.ManagementInfo.GroupName
        lblRegistname.Text = m_SuperRestoreSetting.ManagementInfo.RegisterName
        lblMfpAddress.Text = m_SuperRestoreSetting.ManagementInfo.HostAddress

        ' Only these three function types get a caption; any other type leaves lblFunctionName
        ' with whatever text it already had.
        If (m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = v4.BackupV719.CBackupConst.EFunctionType.ECounter) Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeCounter
        ElseIf (m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = v4.BackupV719.CBackupConst.EFunctionType.EDeviceMode) Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeMode
        ElseIf (m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = v4.BackupV719.CBackupConst.EFunctionType.EAuthSetting) Then
            lblFunctionName.Text = CSuperRestoreResource.Function_AuthRestore
        End If

        ' The date is shown through ToString() with no format given.
        lblBackupDate.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupDate.ToString()
        lblOperatorName.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupUser
    End Sub

    Private Sub updateToData()

    End Sub


    Private ReadOnly Property EnableBack_IWizardPanel() As Boolean Implements IWizardPanel.EnableBack
        Get
            ' Back and Cancel are both enabled here, while the confirm and complete panels return
            ' False for Back.
            Return True
        End Get
    End Property


    Private ReadOnly Property EnableNext_IWizardPanel() As Boolean Implements IWizardPanel.EnableNext
        Get
            Return True
        End Get
    End Property

    Private ReadOnly Property CaptionCancel_IWizardPanel() As String Implements IWizardPanel.CaptionCancel
        Get
            Return ""
        End Get
    End Property

    Private ReadOnly Property CaptionNext_IWizardPanel() As String Implements IWizardPanel.CaptionNext
        Get
            ' Same resource key as the progress panel's Next caption, looked up with empty second
            ' and third arguments.
            Return Library.CResource.GetResource("btnProcessStart_AcsD", "", "")
        End Get
    End Property

    Private ReadOnly Property EnableCancel_IWizardPanel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

#End Region

#End Region

    Private Sub InitControl()
        Library.CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

End Class

End Namespace
