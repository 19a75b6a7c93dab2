' Counterpart of plugin 001's FSmtpDomainFilterSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AdminSetting.Network.SmtpSetting
    ''' <summary>
    ''' Modal dialog that edits the domain text of one SMTP receive domain-filter entry, for either
    ''' the admission list or the rejection list; the caller picks the list through the mode,
    ''' assigns EditMailReceiveSmtpDomainInfo, shows the dialog, and on OK reads the same property
    ''' back with Domain and IsEntry filled from the text box.
    ''' </summary>
    Public Class FSmtpDomainFilterSetting

#Region " コンストラクタ "
        ''' <summary>
        ''' InitializeComponent must run before myInit, because myInit and InitControl use
        ''' designer-created controls (btnOK, btnCancel, ToolTip1, HelpProvider1, txtDomain, the
        ''' labels); reversing the order would hand Nothing to SetFormStyle and
        ''' txtDomain.InitControl.
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DomainModeType As UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType, _
                       ByVal _TempMailReceiveSmtpDomainInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
            MyBase.New()

            'この呼び出しは Windows フォーム デザイナで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化を追加します。
            myInit(_ParameterInfo, _DomainModeType, _TempMailReceiveSmtpDomainInfo)

        End Sub
#End Region

#Region "メンバー変数"
        '**********************************************************************************
        ' Name       : myParameterInfo
        ' Content    : パラメタを保持するクラス
        ' Value      : クラス
        '**********************************************************************************
        Private myParameterInfo As CParameterInfo
        '**********************************************************************************
        ' Name       : myDomainModeType
        ' Content    : ドメインタイプ
        ' Value      : EnumDomainModeType
        '**********************************************************************************
        Private myDomainModeType As UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType
        '**********************************************************************************
        ' Name       : myMessageBox
        ' Content    : メッセージボックス用クラス
        ' Value      : クラス
        '**********************************************************************************
        Private myMessageBox As Library.CMessageBox
        '**********************************************************************************
        ' Name       : myEditMailReceiveSmtpDomainInfo
        ' Content    : 編集後 メール受信SMTP - ドメイン情報
        ' Value      : CMailReceiveSmtpDomainInfo/Nothing
        '**********************************************************************************
        Private myEditMailReceiveSmtpDomainInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo
        '**********************************************************************************
        ' Name       : myTempMailReceiveSmtpDomainInfo
        ' Content    : ドメイン情報
        ' Value      : CMailReceiveSmtpDomainInfo/Nothing
        '**********************************************************************************
        Private myTempMailReceiveSmtpDomainInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo

#End Region

#Region "初期化処理"
        '********************************************************************************
        ' * Method      : myInit
        ' * overview    : 初期化処理
        ' * Arguments   : _ParameterInfo/CParameterInfo
        ' *             : _DomainModeType/EnumDomainModeType
        '             : _TempMailReceiveSmtpDomainInfo/CMailReceiveSmtpDomainInfo
        ' * Return      : 
        '********************************************************************************
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                           ByVal _DomainModeType As UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType, _
                           ByVal _TempMailReceiveSmtpDomainInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)

            'myParameterInfoの設定
            myParameterInfo = _ParameterInfo

            'DomainModeTypeの設定
            myDomainModeType = _DomainModeType

            'myTempMailReceiveSmtpDomainInfoの設定
            myTempMailReceiveSmtpDomainInfo = _TempMailReceiveSmtpDomainInfo

            'ポップアップ型メッセージクラスの設定
            myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

            'スタイル設定
            Library.CFormUtility.SetFormStyle(Me, _
                                              Library.CFormUtility.FormSizeType.Size_480_360, _
                                              Me.btnOK, _
                                              Me.btnCancel, _
                                              Nothing, _
                                              Me.ToolTip1, _
                                              Me.HelpProvider1, _
                                              myParameterInfo.HelpFolderPath, _
                                              True, _
                                              False, _
                                              True)

            'Dialog別にラベル等設定変更今回はDomainModeType
            Select Case myDomainModeType
                ' Admission and Rejection each get their own help anchor and window title; any
                ' other mode value keeps the designer's title and sets no help keyword.
                Case UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission

                    ' Both modes point at the same help page and differ only in the anchor after
                    ' '#', so the help link lands on the section for the chosen list.
                    Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetSMTPRXPrint.html#Allow")

                    ' The title comes from a resource key built from the full class name plus a
                    ' mode suffix; the two empty strings are the extra arguments GetResource takes
                    ' here, and they are empty for both modes.
                    Me.Text = Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting_Admission", "", "")

                Case UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection

                    Me.HelpProvider1.SetHelpKeyword(Me, "/data/PSDA_1deviceAdminNetSMTPRXPrint.html#Not")

                    Me.Text = Library.CResource.GetResource("DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting.FSmtpDomainFilterSetting_Rejection", "", "")
            End Select

            '初期値設定
            InitControl()

        End Sub
#End Region

#Region "プロパティ"
        '********************************************************************************
        ' * Property    : EditMailReceiveSmtpDomainInfo
        ' * Name        : プロパティ
        ' * overview    : 編集後 メール受信SMTP - ドメイン情報を設定する
        ' * Type        : CMailReceiveSmtpDomainInfo
        '********************************************************************************
        Public Property EditMailReceiveSmtpDomainInfo() As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo
            Get
                ' The getter returns the stored object itself, so after OK the caller reads the
                ' Domain and IsEntry values written by GUIToObject.
                Return myEditMailReceiveSmtpDomainInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo)
                ' The caller must assign this before the form loads or OK is pressed, because
                ' ObjectToGUI and GUIToObject both dereference the field and nothing else in this
                ' class sets it.
                myEditMailReceiveSmtpDomainInfo = Value
            End Set
        End Property
#End Region

#Region "イベント"
        '********************************************************************************
        ' * Method      : btnOK_Click
        ' * overview    : OKボタンクリック
        ' * Arguments   : sender/Object
        '             : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

            'GUIを内部保持オブジェクトへ
            GUIToObject()

            'チェック
            Dim strErrorResource As String = ""
            ' GUIToObject has already written the text box into the edited object, so the
            ' validator checks what the user typed; the error resource string it reports is what
            ' SetFocusErrorControl shows.
            Dim bRet As Boolean = CAdmin.SmtpDomainInfoValidator(myEditMailReceiveSmtpDomainInfo, strErrorResource)
            ' On failure the dialog stays open, and the edited object keeps the rejected text
            ' until the user corrects it and presses OK again or cancels.
            If bRet = False Then

                '入力エラー時、該当項目へForcus設定
                SetFocusErrorControl(strErrorResource)

                ' DialogResult is left unset here, so the modal loop keeps running; setting it
                ' would close the form with an invalid entry.
                Exit Sub
            End If

            'ok時、dialog閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        '********************************************************************************
        ' * Method      : btnCancel_Click
        ' * overview    : キャンセルボタンクリック
        ' * Arguments   : sender/Object
        '              : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

            'Cancel時、キャンセル,dialog閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

        '********************************************************************************
        ' * Method      : lnkHelp_LinkClicked
        ' * overview    : リンクヘルプクリック
        ' * Arguments   : sender/Object
        '             : e/EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked

            'ヘルプ処理
            Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub
#End Region

#Region "メソッド"
        '********************************************************************************
        ' * Method      : SetFocusErrorControl
        ' * overview    : エラーコントロールにフォーカスセット
        ' * Arguments   : strErrorResource/String = エラーメッセージ用リソース文字列
        ' * Return      : 
        '********************************************************************************
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' The branch is chosen by the shared Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP
            ' value, not by strErrorResource, so focus only moves when that item names a domain
            ' field.
            Select Case Define.Validater.ErrorItem_MAIL_RECEIVE_SMTP
                ' Admission and rejection domain errors share one branch because both lists are
                ' edited through the single txtDomain box.
                Case Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_AdmissionDomain_DomainInfoList_DomainInfo_Domain, _
                     Define.Constant.Fixed.MAIL_RECEIVE_SMTP.DomainFilter_RejectionDomain_DomainInfoList_DomainInfo_Domain
                    ' Focus is set before the message box is shown, so the cursor is already in
                    ' the faulty field when the user closes the error.
                    txtDomain.Focus()
            End Select

            'エラーメッセージ表示
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)

        End Sub

        '********************************************************************************
        ' * Method      : ObjectToGUI
        ' * overview    : Object to GUI
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub ObjectToGUI()

            ' The stored Domain is copied into the text box as it is; the text box does no
            ' conversion of its own here.
            Me.txtDomain.Text = myEditMailReceiveSmtpDomainInfo.Domain

        End Sub

        '********************************************************************************
        ' * Method      : GUIToObject
        ' * overview    : GUI to Object
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub GUIToObject()

            ' The text is stored unchanged, with no trimming, so a value made only of spaces stays
            ' non-empty.
            myEditMailReceiveSmtpDomainInfo.Domain = Me.txtDomain.Text

            '編集されているか
            If myEditMailReceiveSmtpDomainInfo.Domain = "" Then
                ' An empty box marks the entry as not entered; for example, clearing "abc" to ""
                ' gives Domain "" and IsEntry False, while " " gives IsEntry True.
                myEditMailReceiveSmtpDomainInfo.IsEntry = False
            Else
                ' Any non-empty text, valid or not, sets IsEntry True before validation runs, so
                ' the validator sees the entry as present.
                myEditMailReceiveSmtpDomainInfo.IsEntry = True
            End If

        End Sub
#End Region

#Region "メソッド（Private)"
        '********************************************************************************
        ' * Method      : FSmtpDomainFilterSetting_Load
        ' * overview    : Load
        ' * Arguments   : sender/System.Object
        '             : e/System.EventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub FSmtpDomainFilterSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

            ' Loading copies the caller's object into the text box; this relies on
            ' EditMailReceiveSmtpDomainInfo having been assigned before the form was shown.
            ObjectToGUI()
        End Sub

        '********************************************************************************
        ' * Method      : FSmtpDomainFilterSetting_KeyDown
        ' * overview    : Altキー+F4に対する処理
        ' * Arguments   : sender/System.Object
        '             : e/System.Windows.Forms.KeyEventArgs
        ' * Return      : 
        '********************************************************************************
        Private Sub FSmtpDomainFilterSetting_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

            ' Alt+F4 is caught here so that closing by keyboard goes through the same path as the
            ' Cancel button.
            If e.Alt AndAlso
               e.KeyCode = Keys.F4 Then

                ' PerformClick runs btnCancel_Click, which sets DialogResult to Cancel; the caller
                ' sees the same result as from a Cancel click, and the edited object is not
                ' rewritten because GUIToObject only runs on OK.
                Me.btnCancel.PerformClick()

            End If
        End Sub

        '********************************************************************************
        ' * Method      : InitControl
        ' * overview    : Control初期化
        ' * Arguments   : 
        ' * Return      : 
        '********************************************************************************
        Private Sub InitControl()
            ' Both modes bind txtDomain with the same control type, caption label, required-field
            ' label and tooltip; only the validation definition differs, so another mode value
            ' would leave txtDomain uninitialized.
            Select Case myDomainModeType
                Case UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Admission
                    ' Admission mode takes its input rules from the admission-domain DomainName
                    ' definition.
                    Me.txtDomain.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.DomainFilter.AdmissionDomain.DomainInfoList.DomainInfo.DomainName, _
                                               UserComponent.PsaInputText.ControlType.All, _
                                               Me.lblDomain_Acs, _
                                               Me.lblNecessary, _
                                               Me.ToolTip1)
                Case UserControl.UCtlAdminListMailReceiveSmtpDomainFilter.DomainModeType.Rejection
                    ' Rejection mode takes its input rules from the rejection-domain DomainName
                    ' definition.
                    Me.txtDomain.InitControl(Define.Validater.DefDeviceInfoDetail_MailReceiveSmtp.DomainFilter.RejectionDomain.DomainInfoList.DomainInfo.DomainName, _
                                               UserComponent.PsaInputText.ControlType.All, _
                                               Me.lblDomain_Acs, _
                                               Me.lblNecessary, _
                                               Me.ToolTip1)
            End Select

        End Sub

        '********************************************************************************
        ' * Method      : Equals
        ' * overview    : Equals
        ' * Arguments   : objInfo1/CMailReceiveSmtpDomainInfo
        ' *             : objInfo2/CMailReceiveSmtpDomainInfo
        ' * Return      : 一致している場合、True
        '              : 一致していない場合、False
        '********************************************************************************
        Private Function Equals(ByVal objInfo1 As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo, _
                                ByVal objInfo2 As DataObjectV719.Device.AdminSetting.Network.Parameter.CMailReceiveSmtpDomainInfo) As Boolean

            ' Index is compared first, and Domain is only checked when the indexes match; both
            ' must be equal for the result to be True.
            If Not objInfo1.Index.Equals(objInfo2.Index) Then
                ' Differing indexes return False at once, so Domain is never read, even when it is
                ' Nothing.
                Return False
            Else
                ' String.Equals here is a case-sensitive ordinal comparison, so "ABC" and "abc"
                ' count as different; objInfo1.Domain must not be Nothing, or this call throws.
                If Not objInfo1.Domain.Equals(objInfo2.Domain) Then
                    ' Same index with a different domain text counts as a mismatch.
                    Return False
                End If
            End If

            ' True is reached only when both Index and Domain are equal.
            Return True
        End Function
#End Region

    End Class
End Namespace
