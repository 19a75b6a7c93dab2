' Shows the device and backup-file details of a super restore setting and lets the user choose
' whether to run the restore, as one page of a wizard driven through IWizardPanel. The wizard
' hands the setting in through the SuperRestoreSetting setter, which fills the labels and radio
' buttons. It reads the setting back through the getter, which first writes the radio choice into
' the same object. The page offers Next and Cancel; Back is disabled.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.BackupRestore
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.SdkLibV719.ComSequence
Namespace GUI.Main.SuperRestore
Public Class SuperRestoreConfirmPanel
    Implements IWizardPanel
    ''' <summary>
    ''' The setting shared with the wizard; it must be assigned through SuperRestoreSetting before
    ''' the getter is read, since both update methods dereference it.
    ''' </summary>
    Private m_SuperRestoreSetting As CSuperRestoreSetting

    Public Sub New()
        MyBase.New()

        InitializeComponent()
        InitControl()

    End Sub

    ''' <summary>
    ''' 設定の取得（WizardFormから取得されます）
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Private Property SuperRestoreSetting() As CSuperRestoreSetting Implements IWizardPanel.SuperRestoreSetting
        Get
            ' Reading the setting first pulls the current radio choice into it, so the wizard gets
            ' the user's latest decision rather than the value it handed in.
            updateToData()
            Return m_SuperRestoreSetting
        End Get
        Set(ByVal setting As CSuperRestoreSetting)
            m_SuperRestoreSetting = setting
            ' Displaying right after storing makes the labels and radio buttons show each setting
            ' as soon as it is handed in.
            updateToDisplay()
        End Set
    End Property

    ''' <summary>
    ''' データの内容を画面に反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateToDisplay()
        '確認項目（グループ、登録名、装置アドレス、処理名、処理日付、操作者）
        lblGroup.Text = m_SuperRestoreSetting.ManagementInfo.GroupName
        lblRegistname.Text = m_SuperRestoreSetting.ManagementInfo.RegisterName
        lblMfpAddress.Text = m_SuperRestoreSetting.ManagementInfo.HostAddress

        ' Only the three known function types set this label; any other type leaves whatever text
        ' the label already had.
        If m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = BackupV719.CBackupConst.EFunctionType.ChangeCounter Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeCounter
        ElseIf m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = BackupV719.CBackupConst.EFunctionType.ChangeMode Then
            lblFunctionName.Text = CSuperRestoreResource.Function_ChangeMode
        ElseIf m_SuperRestoreSetting.CommonBackupContainer.FileHeader.FunctionType = BackupV719.CBackupConst.EFunctionType.AuthRestore Then
            lblFunctionName.Text = CSuperRestoreResource.Function_AuthRestore
        End If

        lblBackupDate.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupDate.ToString()
        lblOperatorName.Text = m_SuperRestoreSetting.CommonBackupContainer.FileHeader.BackupUser

        ' Any process value other than DoRestore selects the "do not run" radio, so an unset or
        ' unknown value shows as not restoring.
        If m_SuperRestoreSetting.RestoreProcess = CSuperRestoreSetting.ERestoreProcess.DoRestore Then
            '実行処理を選択
            rdoDoSuperRestore_Acs.Checked = True
        Else
            '実行しない
            rdoWontSuperRestore_Acs.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' 画面に入力されたデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub updateToData()
        'ラジオボタンのTrueにより設定
        If rdoDoSuperRestore_Acs.Checked = True Then
            ' Only two states are written back: the "do" radio checked gives DoRestore, anything
            ' else gives WontRestore.
            m_SuperRestoreSetting.RestoreProcess = CSuperRestoreSetting.ERestoreProcess.DoRestore
        Else
            m_SuperRestoreSetting.RestoreProcess = CSuperRestoreSetting.ERestoreProcess.WontRestore
        End If


    End Sub

    ''' <summary>
    ''' The confirm page disables Back and enables Next and Cancel, returning empty captions for
    ''' Next and Cancel.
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
            Return ""
        End Get
    End Property

    Private ReadOnly Property EnableCancel() As Boolean Implements IWizardPanel.EnableCancel
        Get
            Return True
        End Get
    End Property

    Public Event OnNextEvent() Implements IWizardPanel.OnNextEvent

    Private Sub InitControl()
        CFormUtility.SetControlStyle(Me, ToolTip1)
    End Sub

End Class
End Namespace
