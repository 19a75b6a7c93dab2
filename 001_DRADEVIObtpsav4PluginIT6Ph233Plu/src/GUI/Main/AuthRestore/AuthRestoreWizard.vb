' A two-page wizard that holds one page at a time in the client panel: loadPanel creates the page
' by class name, hands it the current AuthRestoreSetting and listens for its OnNextEvent, and
' setButtons takes captions and enabled states from that page. gotoNext and Back read the setting
' back from the outgoing page before moving, so whatever a page changed or replaced reaches the
' next page. On the last page gotoNext sets DialogResult instead of moving on.
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

Namespace GUI.Main.AuthRestore

    ''' <summary>
    ''' The authentication-data restore wizard (shown by AuthRestoreControl.Execute): confirm what
    ''' is restored, then write it (the progress page moves on by itself when the write ends).
    ''' Like FSuperRestoreWizard, each page is created by type name and the AuthRestoreSetting is
    ''' handed from page to page. The wizard closes with OK when the write succeeded and with
    ''' Cancel when it failed, so the caller takes the result only after a successful write.
    ''' </summary>
    Public Class AuthRestoreWizard
        Inherits System.Windows.Forms.Form

        Private m_AuthRestoreSetting As AuthRestoreSetting
        ''' <summary>
        ''' IsVendorKM and CanIpfilterNow are copied into the setting only in Load, so they must be
        ''' set before the wizard is shown; setting them later does not reach the pages.
        ''' </summary>
        Private m_IsVendorKM As Boolean
        Private m_CanIpfilterNow As Boolean
        Private m_CurrentPageIndex As Integer
        ''' <summary>
        ''' Parallel to m_TitleList: index i gives page i's class name and title resource key, and
        ''' the length is the page count shown as "1 / 2".
        ''' </summary>
        Private ReadOnly m_PanelNameList() As String = {"AuthRestoreConfirmPanel", "AuthRestoreProgressPanel"}
        Private ReadOnly m_TitleList() As String = {"GUI.Main.AuthRestore.Title_Restore", "GUI.Main.AuthRestore.Title_Restoring"}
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
            ' SetFormStyle is given the buttons and tooltip that InitializeComponent creates, so
            ' it must run after it.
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
            Me.Name = "AuthRestoreWizard"
        End Sub

        Public Property AuthRestoreSetting() As AuthRestoreSetting
            Get
                Return m_AuthRestoreSetting
            End Get
            Set(ByVal Value As AuthRestoreSetting)
                m_AuthRestoreSetting = Value
            End Set
        End Property

        ''' <summary>Handed on to the pages in AuthRestoreSetting when the wizard opens.</summary>
        Public WriteOnly Property IsVendorKM() As Boolean
            Set(ByVal Value As Boolean)
                m_IsVendorKM = Value
            End Set
        End Property

        Public WriteOnly Property CanIpfilterNow() As Boolean
            Set(ByVal Value As Boolean)
                m_CanIpfilterNow = Value
            End Set
        End Property

        Private Sub AuthRestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Me.Text = CResource.GetResource("GUI.Main.AuthRestore.AuthRestoreWizard", "", "")
            btnBack_Acs.Text = CResource.GetResource("GUI.Main.SuperRestore.btnBack_AcsD", "", "")
            ' Default captions are read before loadPanel below, because setButtons falls back to
            ' them when a page leaves its caption empty.
            sCaptionNext = CResource.GetResource("GUI.Main.SuperRestore.btnNext_AcsD", "", "")
            sCaptionCancel = CResource.GetResource("GUI.Main.SuperRestore.btnCancel_AcsD", "", "")
            m_AuthRestoreSetting.m_IsDeviceVendorKM = m_IsVendorKM
            m_AuthRestoreSetting.m_CanIpfilterNow = m_CanIpfilterNow
            m_CurrentPageIndex = 0
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub loadPanel(ByVal index As Integer)
            lblProcess_No.Text = String.Format("{0} / {1}", index + 1, m_PanelNameList.Length)
            lblTitle_No.Text = CResource.GetResource(m_TitleList(index), "", "")
            ' Type.GetType with a name that has no assembly part finds the page only in this
            ' assembly, so each page class must live in this namespace there; an unknown name
            ' gives Nothing and CreateInstance then throws.
            Dim panel As IWizardPanel = CType(Activator.CreateInstance(Type.GetType(Me.GetType().Namespace & "." & m_PanelNameList(index))), IWizardPanel)
            panel.AuthRestoreSetting = m_AuthRestoreSetting
            ' The page's OnNextEvent goes to the same gotoNext as the Next button, which is how
            ' the progress page moves on by itself.
            AddHandler panel.OnNextEvent, AddressOf gotoNext
            ' The outgoing page loses its handler and its place before the new one is added, so
            ' Controls(0) is always the current page, as setButtons, gotoNext and Back expect.
            If pnlClient_No.Controls.Count > 0 Then
                Dim oldPanel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
                RemoveHandler oldPanel.OnNextEvent, AddressOf gotoNext
                pnlClient_No.Controls.RemoveAt(0)
            End If
            CType(panel, Control).Dock = DockStyle.Fill
            pnlClient_No.Controls.Add(CType(panel, Control))
            setButtons()
            btnNext_Acs.Focus()
        End Sub

        ''' <summary>Captions and enabled state of the footer buttons from the current page.</summary>
        Private Sub setButtons()
            Dim panel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
            btnNext_Acs.Text = If(panel.CaptionNext = "", sCaptionNext, panel.CaptionNext)
            btnCancel.Text = If(panel.CaptionCancel = "", sCaptionCancel, panel.CaptionCancel)
            btnNext_Acs.Enabled = panel.EnableNext
            ' Back stays disabled on the first page whatever the page reports.
            btnBack_Acs.Enabled = panel.EnableBack AndAlso m_CurrentPageIndex > 0
            btnCancel.Enabled = panel.EnableCancel
        End Sub

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            gotoNext()
        End Sub

        Private Sub gotoNext()
            Dim panel As IWizardPanel = CType(pnlClient_No.Controls.Item(0), IWizardPanel)
            ' Take back the setting the page now holds before moving on or closing.
            m_AuthRestoreSetting = panel.AuthRestoreSetting
            If m_CurrentPageIndex = m_PanelNameList.Length - 1 Then
                ' On the last page EndWithSuccess picks OK or Cancel; setting DialogResult closes
                ' the wizard when it is shown modally.
                Me.DialogResult = If(m_AuthRestoreSetting.EndWithSuccess, DialogResult.OK, DialogResult.Cancel)
                Return
            End If
            m_CurrentPageIndex += 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
            If m_CurrentPageIndex = 0 Then Return
            ' A new instance of the earlier page is created, so only what this setting holds
            ' carries back to it.
            m_AuthRestoreSetting = CType(pnlClient_No.Controls.Item(0), IWizardPanel).AuthRestoreSetting
            m_CurrentPageIndex -= 1
            loadPanel(m_CurrentPageIndex)
        End Sub

    End Class
End Namespace
