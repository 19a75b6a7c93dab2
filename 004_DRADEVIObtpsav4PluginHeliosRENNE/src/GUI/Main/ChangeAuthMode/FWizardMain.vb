' Hosts the authentication mode change wizard as a modal form that shows its four pages one at a
' time inside pnlClient_No. Load reads the page titles and page class names, then loadPanel
' creates each page by reflection, hands it the shared CWizardSetting and wires its two events.
' Next, Back and a page's own OnNextEvent all read the setting back from the current page before
' changing the index. The caller must assign WizardSetting before showing the form, and reads it
' back after the last page sets DialogResult to OK.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.Main.ChangeAuthMode

    ''' <summary>
    ''' The authentication mode change wizard: select the new mode, confirm, write, result. Built
    ''' like the super restore wizard: each page is created by type name and the setting object is
    ''' handed from page to page; a page may refuse to move on (DoNext) and may ask for its buttons
    ''' to be read again (OnButtonEnableChanged).
    ''' </summary>
    Public Class FWizardMain
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Each page gets this object in loadPanel, and it is read back from the current page
        ''' before every move, so each page's changes carry forward to the next page.
        ''' </summary>
        Private m_WizardSetting As CWizardSetting
        Private m_CurrentPageIndex As Integer
        ''' <summary>
        ''' Sizes both sTopComment and m_PanelNameList, so the four entries filled in Load must
        ''' match it. The last index, 3, is where Next closes the wizard instead of moving on.
        ''' </summary>
        Private Const TOTAL_PAGE_COUNT As Integer = 4

        Private sTopComment() As String
        Private sCaptionNext As String
        Private sCaptionCancel As String
        ''' <summary>
        ''' Page counter format. For index 2, loadPanel shows 3 / 4.
        ''' </summary>
        Private sProcessLabel As String = "{0} / {1}"
        Private m_PanelNameList() As String

        Public Sub New(ByVal _HelpFolderPath As String)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnNext_Acs, btnCancel, btnBack_Acs, _
                        Me.ttpWizardBase, Me.hlpWizardBase, _HelpFolderPath, True, False, True)
            ' Hides the title bar's close box. Form_KeyDown also marks Alt+F4 as handled.
            ControlBox = False
            CFormUtility.ChangeFontNameToDefaultFontName((lblProcess_No.Font))
        End Sub

        Public Property WizardSetting() As CWizardSetting
            Get
                Return m_WizardSetting
            End Get
            Set(ByVal Value As CWizardSetting)
                m_WizardSetting = Value
            End Set
        End Property

        Private Sub FWizardMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ReDim sTopComment(TOTAL_PAGE_COUNT - 1)
            sTopComment(0) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_SelectNewMode", "", "")
            sTopComment(1) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_WriteStart", "", "")
            sTopComment(2) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_Writting", "", "")
            sTopComment(3) = CResource.GetResource("GUI.Main.ChangeAuthMode.Title_WizardComplete", "", "")

            btnBack_Acs.Text = CResource.GetResource("GUI.Main.ChangeAuthMode.btnBack_AcsD", "", "")
            sCaptionNext = CResource.GetResource("GUI.Main.ChangeAuthMode.btnNext_AcsD", "", "")
            sCaptionCancel = CResource.GetResource("GUI.Main.ChangeAuthMode.btnCancel_AcsD", "", "")

            ReDim m_PanelNameList(TOTAL_PAGE_COUNT - 1)
            ' These are class names only, resolved inside this form's namespace by loadPanel. If a
            ' page class is renamed without updating its string here, the lookup returns Nothing
            ' and creating the page fails at run time.
            m_PanelNameList(0) = "ChangeAuthModeSelectModePanel"
            m_PanelNameList(1) = "ChangeAuthModeWriteStartPanel"
            m_PanelNameList(2) = "ChangeAuthModeWriteProgressPanel"
            m_PanelNameList(3) = "ChangeAuthModeWriteCompletePanel"
            m_CurrentPageIndex = 0

            loadPanel(m_CurrentPageIndex)
        End Sub

        ''' <summary>Shows page index: header, the page itself with the setting, its buttons.</summary>
        Private Sub loadPanel(ByVal index As Integer)
            Me.lblProcess_No.Text = String.Format(sProcessLabel, index + 1, TOTAL_PAGE_COUNT)
            ' A literal backslash-n sequence in the resource title is turned into a real line
            ' break.
            lblTitle_No.Text = sTopComment(index).Replace("\n", Environment.NewLine)

            ' Type.GetType with a namespace-qualified name and no assembly name searches only the
            ' calling assembly and mscorlib, so every page class must be defined in this assembly.
            Dim panelType As Type = Type.GetType(Me.GetType().Namespace + "." + m_PanelNameList(index))
            Dim panel As IWizardPanel = CType(Activator.CreateInstance(panelType), IWizardPanel)
            panel.WizardSetting = m_WizardSetting

            ' The new page's handlers are attached before the old page is detached and removed.
            ' After this step pnlClient_No holds exactly one page again, which is what
            ' currentPanel relies on.
            AddHandler panel.OnNextEvent, AddressOf panel_onNext
            AddHandler panel.OnButtonEnableChanged, AddressOf panel_onButtonEnableChanged
            If pnlClient_No.Controls.Count > 0 Then
                Dim oldPanel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
                RemoveHandler oldPanel.OnNextEvent, AddressOf panel_onNext
                RemoveHandler oldPanel.OnButtonEnableChanged, AddressOf panel_onButtonEnableChanged
                pnlClient_No.Controls.RemoveAt(0)
            End If
            CType(panel, Control).Dock = DockStyle.Fill
            pnlClient_No.Controls.Add(CType(panel, Control))

            ' Buttons are read from the page only after it has been added. A page that changes its
            ' buttons later raises OnButtonEnableChanged, which reads them again.
            setButtons(panel)
            btnNext_Acs.Focus()
        End Sub

        Private Sub setButtons(ByVal panel As IWizardPanel)
            ' An empty caption from the page means the wizard's default caption.
            btnNext_Acs.Text = If(String.IsNullOrEmpty(panel.CaptionNext), sCaptionNext, panel.CaptionNext)
            btnCancel.Text = If(String.IsNullOrEmpty(panel.CaptionCancel), sCaptionCancel, panel.CaptionCancel)
            btnNext_Acs.Enabled = panel.EnableNext
            btnBack_Acs.Enabled = panel.EnableBack
            btnCancel.Enabled = panel.EnableCancel
        End Sub

        Private Function currentPanel() As IWizardPanel
            ' Assumes loadPanel has already run, so the page at index 0 is the only control in
            ' pnlClient_No.
            Return CType(pnlClient_No.Controls.Item(0), IWizardPanel)
        End Function

        Private Sub panel_onButtonEnableChanged()
            setButtons(currentPanel())
        End Sub

        ''' <summary>A page that finished by itself (the write) moves the wizard on.</summary>
        Private Sub panel_onNext()
            ' The progress page raises this event through Me.Invoke, so it runs on the UI thread.
            ' The setting read back here already holds the results that TaskEnd copied in.
            m_WizardSetting = currentPanel().WizardSetting
            gotoNext()
        End Sub

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            Dim panel As IWizardPanel = currentPanel()
            ' Reading the setting back takes the page's choices over.
            m_WizardSetting = panel.WizardSetting
            ' If the page returns False, the wizard stays on the same page, though the setting has
            ' already been read back.
            If Not panel.DoNext(m_WizardSetting.MessageBoxTitle) Then
                Return
            End If
            gotoNext()
        End Sub

        Private Sub gotoNext()
            ' On the last page Next closes the wizard.
            If m_CurrentPageIndex = TOTAL_PAGE_COUNT - 1 Then
                ' Setting DialogResult on a modal form closes it, and ShowDialog then returns OK
                ' to the caller.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Return
            End If
            m_CurrentPageIndex = m_CurrentPageIndex + 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
            ' The setting is read back even on the first page, where Back then changes nothing
            ' else.
            m_WizardSetting = currentPanel().WizardSetting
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
