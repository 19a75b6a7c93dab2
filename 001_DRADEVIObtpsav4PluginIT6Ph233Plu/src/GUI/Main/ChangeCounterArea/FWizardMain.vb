' Runs the counter-area wizard as a modal dialog that shows one freshly created page at a time in
' its client panel. Load shows page 0. Next, whether clicked or raised by a page, goes straight to
' gotoNext, which takes the setting back from the page and loads the next one; Back reloads the
' previous page the same way. The current page is always the first control of the client panel,
' and setButtons reads it to set the footer captions and enabled states. Cancel ends the dialog
' through the button's own DialogResult, which CWizardControl.Execute reports as False.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.ChangeCounterArea

    ''' <summary>
    ''' The counter-area change wizard (shown by CWizardControl.Execute): start, choose the share of
    ''' users and tracks, write progress, complete. Like the other wizards, each page is created by
    ''' type name and the CWizardSetting (ChangeAuthMode's) is handed from page to page; a page
    ''' signals that its buttons changed (OnButtonEnableChanged) or moves on by itself (OnNextEvent).
    ''' Next on the last page closes the wizard with OK.
    ''' </summary>
    Public Class FWizardMain
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Carried from page to page. The caller must set it through WizardSetting before the form
        ''' loads, and each step replaces it with the page's WizardSetting.
        ''' </summary>
        Private m_WizardSetting As ChangeAuthMode.CWizardSetting
        ''' <summary>
        ''' Zero-based step, 0 to 3, indexing both lists below.
        ''' </summary>
        Private m_CurrentPageIndex As Integer
        ''' <summary>
        ''' Page class names, looked up in this form's namespace, in step order. The length drives
        ''' the header counter and the last-page test.
        ''' </summary>
        Private ReadOnly m_PanelNameList() As String = {"ChangeCounterAreaStartPanel", "ChangeCounterAreaEditPanel", "ChangeCounterAreaWriteProgressPanel", "ChangeCounterAreaCompletePanel"}
        ''' <summary>
        ''' Title resource keys, one per page in the same order. loadPanel indexes both arrays with
        ''' the same index, so their lengths must match.
        ''' </summary>
        Private ReadOnly m_TitleList() As String = {"GUI.Main.ChangeCounterArea.Title_WizardStart", "GUI.Main.ChangeCounterArea.Title_ChengeCounterValue", "GUI.Main.ChangeCounterArea.Title_Writting", "GUI.Main.ChangeCounterArea.Title_WizardComplete"}
        ''' <summary>
        ''' Defaults for pages that return an empty caption.
        ''' </summary>
        Private sCaptionNext As String
        Private sCaptionCancel As String

        Friend WithEvents pnlHeader_No As Panel
        Friend WithEvents lblTitle_No As Label
        Friend WithEvents lblProcess_No As Label
        Friend WithEvents pnlClient_No As Panel
        Friend WithEvents pnlFooter_No As Panel
        Friend WithEvents btnBack_Acs As Button
        Friend WithEvents btnNext_Acs As Button
        Friend WithEvents btnCancel As Button
        Friend WithEvents ttpWizardBase As ToolTip
        Friend WithEvents hlpWizardBase As HelpProvider

        Public Sub New(ByVal _HelpFolderPath As String)
            InitializeComponent()
            ' Runs after InitializeComponent because the controls passed here are created there.
            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnNext_Acs, btnCancel, btnBack_Acs, _
                        Me.ttpWizardBase, Me.hlpWizardBase, _HelpFolderPath, True, False, True)
        End Sub

        Private Sub InitializeComponent()
            Me.ttpWizardBase = New ToolTip
            Me.hlpWizardBase = New HelpProvider
            Me.pnlHeader_No = New Panel With {.Dock = DockStyle.Top, .Height = 52, .BackColor = System.Drawing.SystemColors.Window}
            Me.lblTitle_No = New Label With {.Location = New System.Drawing.Point(4, 4), .Size = New System.Drawing.Size(530, 44), .Name = "lblTitle_No"}
            Me.lblProcess_No = New Label With {.Location = New System.Drawing.Point(536, 4), .Size = New System.Drawing.Size(56, 44), .Name = "lblProcess_No", .TextAlign = System.Drawing.ContentAlignment.MiddleCenter}
            Me.pnlHeader_No.Controls.AddRange(New Control() {Me.lblTitle_No, Me.lblProcess_No})
            Me.pnlClient_No = New Panel With {.Dock = DockStyle.Fill, .Name = "pnlClient_No"}
            Me.pnlFooter_No = New Panel With {.Dock = DockStyle.Bottom, .Height = 52}
            Me.btnBack_Acs = New Button With {.Name = "btnBack_Acs", .Location = New System.Drawing.Point(228, 16), .Size = New System.Drawing.Size(108, 25)}
            Me.btnNext_Acs = New Button With {.Name = "btnNext_Acs", .Location = New System.Drawing.Point(338, 16), .Size = New System.Drawing.Size(108, 25)}
            Me.btnCancel = New Button With {.Name = "btnCancel", .Location = New System.Drawing.Point(474, 16), .Size = New System.Drawing.Size(108, 25), .DialogResult = DialogResult.Cancel}
            Me.pnlFooter_No.Controls.AddRange(New Control() {Me.btnBack_Acs, Me.btnNext_Acs, Me.btnCancel})
            Me.ClientSize = New System.Drawing.Size(594, 415)
            Me.Controls.Add(Me.pnlClient_No)
            Me.Controls.Add(Me.pnlHeader_No)
            Me.Controls.Add(Me.pnlFooter_No)
            Me.CancelButton = Me.btnCancel
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.Name = "FWizardMain"
        End Sub

        ''' <summary>
        ''' Read by the caller after the dialog closes. It holds the setting as the last page left
        ''' it.
        ''' </summary>
        Public Property WizardSetting() As ChangeAuthMode.CWizardSetting
            Get
                Return m_WizardSetting
            End Get
            Set(ByVal Value As ChangeAuthMode.CWizardSetting)
                m_WizardSetting = Value
            End Set
        End Property

        Private Sub FWizardMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.Text = CResource.GetResource("GUI.Main.ChangeCounterArea.Title_ChangeCounterAreaWizard", "", "")
            btnBack_Acs.Text = CResource.GetResource("GUI.Main.SuperRestore.btnBack_AcsD", "", "")
            sCaptionNext = CResource.GetResource("GUI.Main.SuperRestore.btnNext_AcsD", "", "")
            sCaptionCancel = CResource.GetResource("GUI.Main.SuperRestore.btnCancel_AcsD", "", "")
            ' Every load starts from the first page.
            m_CurrentPageIndex = 0
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub loadPanel(ByVal index As Integer)
            ' For example, index 1 of four pages shows "2 / 4".
            lblProcess_No.Text = String.Format("{0} / {1}", index + 1, m_PanelNameList.Length)
            lblTitle_No.Text = CResource.GetResource(m_TitleList(index), "", "")
            ' The page's type is resolved by name in this form's namespace. An unknown name makes
            ' Type.GetType return Nothing, and Activator.CreateInstance then throws.
            Dim panel As IWizardPanel = CType(Activator.CreateInstance(Type.GetType(Me.GetType().Namespace & "." & m_PanelNameList(index))), IWizardPanel)
            ' The page sees the current setting before it is shown.
            panel.WizardSetting = m_WizardSetting
            ' The new page is wired before the old one is dropped. OnNextEvent lets a page advance
            ' without a click.
            AddHandler panel.OnNextEvent, AddressOf gotoNext
            AddHandler panel.OnButtonEnableChanged, AddressOf setButtons
            ' Skipped only on the first load. Unhooking keeps a discarded page from moving the
            ' wizard or changing the buttons.
            If pnlClient_No.Controls.Count > 0 Then
                Dim oldPanel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
                RemoveHandler oldPanel.OnNextEvent, AddressOf gotoNext
                RemoveHandler oldPanel.OnButtonEnableChanged, AddressOf setButtons
                pnlClient_No.Controls.RemoveAt(0)
            End If
            CType(panel, Control).Dock = DockStyle.Fill
            pnlClient_No.Controls.Add(CType(panel, Control))
            ' Reads Controls.Item(0), so it must follow the Add.
            setButtons()
            btnNext_Acs.Focus()
        End Sub

        ''' <summary>Captions and enabled state of the footer buttons from the current page.</summary>
        Private Sub setButtons()
            Dim panel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
            ' An empty page caption falls back to the form's default.
            btnNext_Acs.Text = If(panel.CaptionNext = "", sCaptionNext, panel.CaptionNext)
            btnCancel.Text = If(panel.CaptionCancel = "", sCaptionCancel, panel.CaptionCancel)
            btnNext_Acs.Enabled = panel.EnableNext
            ' Back stays disabled on the first page even if the page allows it.
            btnBack_Acs.Enabled = panel.EnableBack AndAlso m_CurrentPageIndex > 0
            btnCancel.Enabled = panel.EnableCancel
        End Sub

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            ' There is no DoNext check here, so a page can hold the wizard only by disabling Next
            ' through EnableNext.
            gotoNext()
        End Sub

        Private Sub gotoNext()
            Dim panel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
            ' The page's setting is taken back before leaving, so its changes reach the next page
            ' and the caller.
            m_WizardSetting = panel.WizardSetting
            ' On the last page (index 3) the modal form closes with OK instead of loading another
            ' page.
            If m_CurrentPageIndex = m_PanelNameList.Length - 1 Then
                Me.DialogResult = DialogResult.OK
                Return
            End If
            m_CurrentPageIndex += 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
            ' A guard only; Back is already disabled on page 0.
            If m_CurrentPageIndex = 0 Then Return
            ' Edits made on the page survive going back. The earlier page is then created anew
            ' from that setting.
            m_WizardSetting = CType(pnlClient_No.Controls.Item(0), IWizardPanel).WizardSetting
            m_CurrentPageIndex -= 1
            loadPanel(m_CurrentPageIndex)
        End Sub

    End Class
End Namespace
