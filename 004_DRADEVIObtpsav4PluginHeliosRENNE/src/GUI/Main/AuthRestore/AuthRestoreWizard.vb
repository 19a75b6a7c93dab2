Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.AuthRestore

    ''' <summary>
    ''' The settings restore wizard: choose what to restore, confirm, write. Built like the super
    ''' restore wizard: each page is created by type name and the AuthRestoreSetting is handed from
    ''' page to page. The write page moves on by itself when it is done; the wizard then closes.
    ''' </summary>
    Public Class AuthRestoreWizard
        Inherits System.Windows.Forms.Form

        Private m_AuthRestoreSetting As New AuthRestoreSetting
        Private m_CurrentPageIndex As Integer
        Private Const TOTAL_PAGE_COUNT As Integer = 3

        Private sTopComment() As String
        Private sCaptionNext As String
        Private sCaptionCancel As String
        Private sProcessLabel As String = "{0} / {1}"
        Private m_PanelNameList() As String
        Private m_IsVendorKM As Boolean
        Private m_CanIpfilterNow As Boolean

        Public Sub New(ByVal _HelpFolderPath As String)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnNext_Acs, btnCancel, btnBack_Acs, _
                        Me.ttpWizardBase, Me.hlpWizardBase, _HelpFolderPath, True, False, True)
            ControlBox = False
            CFormUtility.ChangeFontNameToDefaultFontName((lblProcess_No.Font))
        End Sub

        Public Property AuthRestoreSetting() As AuthRestoreSetting
            Get
                Return m_AuthRestoreSetting
            End Get
            Set(ByVal Value As AuthRestoreSetting)
                m_AuthRestoreSetting = Value
            End Set
        End Property

        ''' <summary>The accounting device is of the own vendor (handed to the pages through the setting).</summary>
        Public Property IsVendorKM() As Boolean
            Get
                Return m_IsVendorKM
            End Get
            Set(ByVal Value As Boolean)
                m_IsVendorKM = Value
            End Set
        End Property

        ''' <summary>IP filtering may be set now (handed to the pages through the setting).</summary>
        Public Property CanIpfilterNow() As Boolean
            Get
                Return m_CanIpfilterNow
            End Get
            Set(ByVal Value As Boolean)
                m_CanIpfilterNow = Value
            End Set
        End Property

        Private Sub AuthRestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            m_AuthRestoreSetting.IsDeviceVendorKM = m_IsVendorKM
            m_AuthRestoreSetting.CanIpfilterNow = m_CanIpfilterNow

            ReDim sTopComment(TOTAL_PAGE_COUNT - 1)
            sTopComment(0) = CResource.GetResource("GUI.Main.AuthRestore.Title_Restore", "", "")
            sTopComment(1) = CResource.GetResource("GUI.Main.AuthRestore.Title_Restore", "", "")
            sTopComment(2) = CResource.GetResource("GUI.Main.AuthRestore.Title_Restoring", "", "")

            btnBack_Acs.Text = CResource.GetResource("GUI.Main.AuthRestore.btnBack_AcsD", "", "")
            sCaptionNext = CResource.GetResource("GUI.Main.AuthRestore.btnNext_AcsD", "", "")
            sCaptionCancel = CResource.GetResource("GUI.Main.AuthRestore.btnCancel_AcsD", "", "")

            ReDim m_PanelNameList(TOTAL_PAGE_COUNT - 1)
            m_PanelNameList(0) = "AuthRestoreStartPanel"
            m_PanelNameList(1) = "AuthRestoreConfirmPanel"
            m_PanelNameList(2) = "AuthRestoreProgressPanel"
            m_CurrentPageIndex = 0

            loadPanel(m_CurrentPageIndex)
        End Sub

        ''' <summary>Shows page index: header, the page itself with the setting, its buttons.</summary>
        Private Sub loadPanel(ByVal index As Integer)
            Me.lblProcess_No.Text = String.Format(sProcessLabel, index + 1, TOTAL_PAGE_COUNT)
            lblTitle_No.Text = sTopComment(index).Replace("\n", Environment.NewLine)

            Dim panelType As Type = Type.GetType(Me.GetType().Namespace + "." + m_PanelNameList(index))
            Dim panel As IWizardPanel = CType(Activator.CreateInstance(panelType), IWizardPanel)
            panel.AuthRestoreSetting = m_AuthRestoreSetting

            ' An empty caption from the page means the wizard's default caption.
            btnNext_Acs.Text = If(String.IsNullOrEmpty(panel.CaptionNext), sCaptionNext, panel.CaptionNext)
            btnCancel.Text = If(String.IsNullOrEmpty(panel.CaptionCancel), sCaptionCancel, panel.CaptionCancel)
            btnNext_Acs.Enabled = panel.EnableNext
            btnBack_Acs.Enabled = panel.EnableBack
            btnCancel.Enabled = panel.EnableCancel

            AddHandler panel.OnNextEvent, AddressOf panel_onNext
            If pnlClient_No.Controls.Count > 0 Then
                Dim oldPanel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
                RemoveHandler oldPanel.OnNextEvent, AddressOf panel_onNext
                pnlClient_No.Controls.RemoveAt(0)
            End If
            CType(panel, Control).Dock = DockStyle.Fill
            pnlClient_No.Controls.Add(CType(panel, Control))

            btnNext_Acs.Focus()
        End Sub

        Private Function currentPanel() As IWizardPanel
            Return CType(pnlClient_No.Controls.Item(0), IWizardPanel)
        End Function

        Private Sub panel_onNext()
            gotoNext()
        End Sub

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            gotoNext()
        End Sub

        ''' <summary>
        ''' Takes the page's setting back (the pages copy their choices into it when it is read) and
        ''' moves on; after the write page the wizard closes with OK.
        ''' </summary>
        Private Sub gotoNext()
            m_AuthRestoreSetting = currentPanel().AuthRestoreSetting
            If m_CurrentPageIndex = TOTAL_PAGE_COUNT - 1 Then
                If Not m_AuthRestoreSetting.EndWithSuccess Then
                    Dim objMessageBox As New CMessageBox(Me.Text)
                    objMessageBox.ShowErrorMsg("Message_Error_Write", m_AuthRestoreSetting.LastErrorInfo.ToString())
                End If
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Return
            End If
            m_CurrentPageIndex = m_CurrentPageIndex + 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
            m_AuthRestoreSetting = currentPanel().AuthRestoreSetting
            If m_CurrentPageIndex = 0 Then Return
            m_CurrentPageIndex = m_CurrentPageIndex - 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
            CFormUtility.DoShowHelp(Me, Me.hlpWizardBase)
        End Sub

        Private Sub Form_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' ALT + F4を無効化する
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                e.Handled = True
            End If
        End Sub
    End Class
End Namespace
