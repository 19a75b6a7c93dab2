' Runs a four-page restore wizard as a modal form, where each page is a control implementing
' IWizardPanel that is created by reflection from a type name and hosted alone in pnlClient_No.
' One CSuperRestoreSetting is carried from page to page: loadPanel hands it to the new page, and
' gotoNext and the Back handler read it back from the current page before switching. A page can
' move the wizard on by raising OnNextEvent, which takes the same gotoNext path as the Next
' button. The wizard finishes by setting DialogResult to OK.
#Region "using"
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library

#End Region


Namespace GUI.Main.SuperRestore

    Public Class FSuperRestoreWizard

#Region "メンバー変数"

        Inherits System.Windows.Forms.Form
        ''' <summary>
        ''' Shared state passed between pages; it is replaced by whatever the current page returns
        ''' each time the user moves forward or back.
        ''' </summary>
        Private m_SuperRestoreSetting As New CSuperRestoreSetting
        ''' <summary>
        ''' Zero-based page index from 0 to TOTAL_PAGE_COUNT - 1; it also indexes sTopComment,
        ''' m_PanelNameList and m_ToolTipMessage.
        ''' </summary>
        Private m_CurrentPageIndex As Integer
        ''' <summary>
        ''' Must match the length of the three per-page arrays filled in Load, each sized 0 to 3.
        ''' </summary>
        Private Const TOTAL_PAGE_COUNT As Integer = 4

        ' プロセス表示
        Private sTopComment() As String
        Private sCaptionBack As String
        Private sCaptionNext As String
        Private sCaptionCancel As String
        ''' <summary>
        ''' Page counter pattern; loadPanel fills it with the one-based page number and the total,
        ''' so index 2 shows "3 / 4".
        ''' </summary>
        Private sProcessLabel As String = "{0} / {1}"
        Private m_PanelNameList() As String
        Private m_ToolTipMessage() As String

#End Region
#Region "コンストラクタ"


        Public Sub New(ByVal _HelpFolderPath As String)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_HelpFolderPath)

        End Sub


#End Region

#Region "コンポーネントおよび初期化ルーチン(Base)"

        ''' <summary>
        ''' 幅、位置を変更する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit(ByVal _HelpFolderPath As String)

            CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, btnNext_Acs, btnCancel, btnBack_Acs, _
                        Me.ttpWizardBase, Me.hlpWizardBase, _HelpFolderPath, True, False, True)

            ' With the control box hidden and Alt+F4 swallowed in Form_KeyDown, the title bar
            ' offers no way to close the form.
            ControlBox = False 'ｺﾝﾄﾛｰﾙﾎﾞｯｸｽを表示しない
            CFormUtility.ChangeFontNameToDefaultFontName((lblProcess_No.Font))

        End Sub

#End Region


#Region "初期化・遷移処理"

        Public Property SuperRestoreSetting() As CSuperRestoreSetting
            Get
                Return m_SuperRestoreSetting
            End Get
            Set(ByVal Value As CSuperRestoreSetting)
                m_SuperRestoreSetting = Value
            End Set
        End Property

        ''' <summary>
        ''' Builds the per-page titles, captions and tooltip keys, then shows the first page;
        ''' loadPanel reads these arrays, so they must be filled before it runs.
        ''' </summary>
        Private Sub FSuperRestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            'プロセス表示    
            ReDim sTopComment(3)
            sTopComment(0) = CResource.GetResource("GUI.Main.SuperRestore.Title_ErrorPosition", "", "") ' Like "前回(**月**日**曜日**時*分)")
            sTopComment(1) = CResource.GetResource("GUI.Main.SuperRestore.Title_Restore", "", "")
            sTopComment(2) = CResource.GetResource("GUI.Main.SuperRestore.Title_Restoring", "", "")
            sTopComment(3) = CResource.GetResource("GUI.Main.SuperRestore.Title_WizardComplete", "", "")

            sCaptionBack = CResource.GetResource("GUI.Main.SuperRestore.btnBack_AcsD", "", "") '"戻る(&B)")
            sCaptionNext = CResource.GetResource("GUI.Main.SuperRestore.btnNext_AcsD", "", "") '"次へ(&N)")
            sCaptionCancel = CResource.GetResource("GUI.Main.SuperRestore.btnCancel_AcsD", "", "") '"キャンセル")

            ReDim m_PanelNameList(3)
            ' These are class names, not resource keys: getPanel prefixes each with this form's
            ' namespace and creates the type by reflection, so renaming a page class means
            ' changing this string too.
            m_PanelNameList(0) = "SuperRestoreConfirmPanel"
            m_PanelNameList(1) = "SuperRestoreStartPanel"
            m_PanelNameList(2) = "SuperRestoreProgressPanel"
            m_PanelNameList(3) = "SuperRestoreCompletePanel"

            ReDim m_ToolTipMessage(3)
            m_ToolTipMessage(0) = "GUI.Main.SuperRestore.FSuperRestoreWizard.pnlFooter_No.btnNext_Acs_ToolTip"
            ' Pages 1 and 2 share the same tooltip resource for the Next button.
            m_ToolTipMessage(1) = "GUI.Main.FWriteConfirm"
            m_ToolTipMessage(2) = "GUI.Main.FWriteConfirm"
            m_ToolTipMessage(3) = "GUI.Common.FFindKeyWord.btnClose_Acs_ToolTip"
            m_CurrentPageIndex = 0

            loadPanel(m_CurrentPageIndex)

        End Sub

        ''' <summary>
        ''' パネルを読み込む
        ''' </summary>
        ''' <param name="index"></param>
        ''' <remarks></remarks>
        Private Sub loadPanel(ByVal index As Integer)
            Me.lblProcess_No.Text = String.Format(sProcessLabel, index + 1, TOTAL_PAGE_COUNT)
            ' The resource text holds a literal backslash-n pair, because VB strings have no
            ' escapes, and it is turned into a real line break for the title label.
            lblTitle_No.Text = sTopComment(index).Replace("\n", Environment.NewLine)

            'Wizardのパネルを作成する

            Dim panel As IWizardPanel = getPanel(index)

            'パラメータの引き継ぎ
            panel.SuperRestoreSetting = m_SuperRestoreSetting

            ttpWizardBase.SetToolTip(btnNext_Acs, CResource.GetResource(m_ToolTipMessage(index), "", ""))
            ' An empty caption from the page means the wizard's default text is used; the
            ' completion page supplies its own Next caption this way.
            If panel.CaptionNext.Equals("") Then
                btnNext_Acs.Text = sCaptionNext
            Else
                btnNext_Acs.Text = panel.CaptionNext
            End If
            If panel.CaptionCancel.Equals("") Then
                btnCancel.Text = sCaptionCancel
            Else
                btnCancel.Text = panel.CaptionCancel
            End If
            ' Each page decides which buttons are usable while it is shown.
            btnNext_Acs.Enabled = panel.EnableNext
            btnBack_Acs.Enabled = panel.EnableBack
            btnCancel.Enabled = panel.EnableCancel

            ' The new page is subscribed before the old one is dropped, and the old page's handler
            ' is removed so a discarded page cannot move the wizard.
            AddHandler panel.OnNextEvent, AddressOf panel_onNext

            ' The client panel holds at most one page, at position 0; gotoNext and the Back
            ' handler rely on Controls.Item(0) being the current page.
            If pnlClient_No.Controls.Count > 0 Then
                Dim ctrlPanel As IWizardPanel = pnlClient_No.Controls.Item(0)
                RemoveHandler ctrlPanel.OnNextEvent, AddressOf panel_onNext
                pnlClient_No.Controls.RemoveAt(0)
                ' Disposing the replaced page releases its window handle and resources on each
                ' move.
                DirectCast(ctrlPanel, Control).Dispose()
            End If
            pnlClient_No.Controls.Add(panel)

            btnNext_Acs.Focus()

        End Sub

        ''' <summary>
        ''' 次のパネルへ遷移するためのイベントを作成する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub panel_onNext()
            gotoNext()
        End Sub


        ''' <summary>
        ''' パネルを作成する
        ''' </summary>
        ''' <param name="index"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function getPanel(ByVal index As Integer) As IWizardPanel
            ' Type.GetType with a namespace-qualified name that has no assembly part searches the
            ' calling assembly, so the page classes must live in this form's assembly and
            ' namespace; an unknown name gives Nothing.
            Dim panelType As Type = Type.GetType(Me.GetType().Namespace + "." + m_PanelNameList(index))
            If panelType IsNot Nothing Then
                ' The page type needs a public parameterless constructor; the created object is
                ' converted to IWizardPanel implicitly.
                Return Activator.CreateInstance(panelType)
            End If

            Return Nothing

        End Function

        Private Sub btnNext_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext_Acs.Click
            gotoNext()
        End Sub

        ''' <summary>
        ''' 次のパネルへ遷移する
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub gotoNext()

            ' Reading SuperRestoreSetting from the page runs its getter, which gives the page a
            ' chance to write its inputs back before the wizard stores the object.
            Dim panel As IWizardPanel = pnlClient_No.Controls.Item(0)
            m_SuperRestoreSetting = panel.SuperRestoreSetting

            ' Choosing not to restore ends the wizard from whatever page is showing: Yes sets
            ' DialogResult to OK, and No leaves the current page on screen.
            If m_SuperRestoreSetting.RestoreProcess = CSuperRestoreSetting.ERestoreProcess.WontRestore Then
                Dim dispMsgbox As New CMessageBox(Me.Text)
                Dim ret As DialogResult
                Try
                    ret = dispMsgbox.ShowYesNoMsg("Message_SuperRestore_Delete")
                Finally
                    dispMsgbox = Nothing
                End Try

                If ret = Windows.Forms.DialogResult.No Then
                    Return
                End If
                ' OKボタン押下とフォームを閉じる
                Me.DialogResult = DialogResult.OK
                Return
            End If

            ' On the last page, index 3, Next means finish, so the form returns OK instead of
            ' advancing.
            If m_CurrentPageIndex = TOTAL_PAGE_COUNT - 1 Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Return
            End If

            m_CurrentPageIndex = m_CurrentPageIndex + 1
            loadPanel(m_CurrentPageIndex)
        End Sub

        Private Sub btnBack_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack_Acs.Click
            Dim panel As IWizardPanel = pnlClient_No.Controls.Item(0)
            ' The setting is collected before the index check, even on the first page, so the
            ' stored object stays in step with what the page holds.
            m_SuperRestoreSetting = panel.SuperRestoreSetting

            If m_CurrentPageIndex = 0 Then Return
            m_CurrentPageIndex = m_CurrentPageIndex - 1
            loadPanel(m_CurrentPageIndex)
        End Sub
#End Region

#Region "ヘルプ"

        Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
            CFormUtility.DoShowHelp(Me, Me.hlpWizardBase)
        End Sub

#End Region

        Private Sub Form_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' ALT + F4を無効化する
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                ' Marking the key as handled keeps Alt+F4 from closing the wizard.
                e.Handled = True
            End If
        End Sub
    End Class
End Namespace
