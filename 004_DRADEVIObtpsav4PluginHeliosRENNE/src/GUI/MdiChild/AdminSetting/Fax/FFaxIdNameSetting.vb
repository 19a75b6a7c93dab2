' Counterpart of plugin 001's FFaxIdNameSetting (same dialog for the other model), on plugin 004's namespaces and V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter

Namespace GUI.MdiChild.AdminSetting.Fax
    ''' <summary>
    ''' A dialog for one fax sender name slot. The caller sets EditFaxSenderInfo before showing it,
    ''' Load copies the slot's index and name into the controls, and OK writes the name back and
    ''' validates it. The dialog closes with OK only when validation passes.
    ''' </summary>
    Public Class FFaxIdNameSetting


#Region "メンバー変数"

        Private myParameterInfo As CParameterInfo

        Private myMessageBox As Library.CMessageBox

#End Region

#Region "プロパティ情報"

        ''' <summary>
        ''' The object is edited in place: Load reads it and OK writes into it. It must be set
        ''' before the form is shown, or ObjectToGUI dereferences Nothing.
        ''' </summary>
        Private myEditFaxSenderInfo As CFaxSenderInfo
        ''' <summary>発信元名編集情報オブジェクト（リビジョン０）</summary>
        Public Property EditFaxSenderInfo() As CFaxSenderInfo
            Get
                Return myEditFaxSenderInfo
            End Get
            Set(ByVal Value As CFaxSenderInfo)
                myEditFaxSenderInfo = Value
            End Set
        End Property

#End Region

#Region "コンストラクタ"
        ''' <summary>
        ''' InitializeComponent must run before myInit, because myInit styles btnOK, btnCancel,
        ''' ToolTip1 and HelpProvider1 and sets up txtName.
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()


            ' InitializeComponent() 呼び出しの後で初期化を追加します。

            Call myInit(_ParameterInfo)

        End Sub
#End Region

#Region "初期化"
        ''' <summary>
        ''' Init メソッド
        ''' </summary>
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo)

            myParameterInfo = _ParameterInfo
            myMessageBox = New Library.CMessageBox(myParameterInfo.MessageBoxTitle)

            ' Applies the common 480x360 dialog style and wires the OK and Cancel buttons, the
            ' tooltip and the help provider to the help folder.
            Call Library.CFormUtility.SetFormStyle(Me, _
                                                    Library.CFormUtility.FormSizeType.Size_480_360, _
                                                    btnOK, _
                                                    btnCancel, _
                                                    Nothing, _
                                                    ToolTip1, _
                                                    HelpProvider1, _
                                                    myParameterInfo.HelpFolderPath, _
                                                    True, False, True)

            Call InitControl()

        End Sub
#End Region


#Region "イベント処理 - OK ボタン"

        ''' <summary>
        ''' ボタンイベント - OK ボタン
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            '登録処理は一覧画面にて処理するため、属性をリストへ格納

            '画面 → オブジェクト変換処理
            Call GUIToObject()


            Dim errorMessage As String = ""
            ' The validator fills errorMessage with the resource key that is passed on to
            ' SetFocusErrorControl. On failure the dialog stays open, but myEditFaxSenderInfo
            ' already holds the typed name and the IsEntry flag set by GUIToObject.
            If Not Utility.CAdmin.FaxSenderInfoValidator(myEditFaxSenderInfo, errorMessage) Then
                SetFocusErrorControl(errorMessage)
                Exit Sub
            End If

            ' This is reached only when validation passes, and setting DialogResult closes the
            ' modal dialog.
            DialogResult = DialogResult.OK

        End Sub

#End Region

#Region "イベント処理 - キャンセル ボタン"

        ''' <summary>
        ''' ボタンイベント - キャンセル ボタン
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            DialogResult = DialogResult.Cancel
        End Sub

#End Region

#Region "イベント処理 - ヘルプ LinkLabel"

        ''' <summary>
        ''' LinkLabel イベント - ヘルプ LinkLabel
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            Call Library.CFormUtility.DoShowHelp(Me, HelpProvider1)
        End Sub

#End Region

#Region "エラー出力処理"

        ''' <summary>
        ''' エラー出力処理
        ''' </summary>
        ''' <param name="strErrorResource">エラーリソース</param>
        ''' <remarks></remarks>
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

            'エラーとなった場所に制御を移す（処理はこの関数内で行う）
            If Define.Validater.ErrorItem_FAX = Define.Constant.Fixed.FAX.FaxID_NameList Then
                ' Focus moves to the name box only when the validator's recorded fax error item is
                ' the ID/name list. The message below is shown in either case.
                txtName.Focus()
            End If

            ' The message is shown whatever the error item was, using the resource key from
            ' FaxSenderInfoValidator and the format-pattern detail value.
            Call myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
        End Sub

#End Region

#Region "GUI関連"

#Region "GUIへの設定(ObjectToGUI) - 非同期の場合"

        ''' <summary>
        ''' GUIへの設定(ObjectToGUI)
        ''' </summary>
        ''' <remarks>
        ''' 但し、各タイミングにて表示項目を精査して行うこと。
        ''' </remarks>
        Private Sub ObjectToGUI()
            ' Index is shown as text through implicit conversion. The number is only displayed
            ' here; only the name can be edited.
            lblNumber.Text = myEditFaxSenderInfo.Index
            txtName.Text = myEditFaxSenderInfo.Name
        End Sub

#End Region

#Region "GUIへの設定(GUIToObject)"

        ''' <summary>
        ''' GUIへの設定(GUIToObject)
        ''' </summary>
        ''' <remarks>
        ''' 但し、各タイミングにて表示項目を精査して行うこと。
        ''' </remarks>
        Private Sub GUIToObject()
            myEditFaxSenderInfo.Name = txtName.Text
            ' An empty name marks the slot unregistered (IsEntry False), and any other text
            ' registers it. For example, clearing "Sales" to "" gives IsEntry False.
            If (myEditFaxSenderInfo.Name = "") Then
                myEditFaxSenderInfo.IsEntry = False
            Else
                myEditFaxSenderInfo.IsEntry = True
            End If
        End Sub

#End Region

#End Region

#Region "イベント - Load - 発信元名編集ダイアログ"

        ''' <summary>
        ''' Load イベント - 発信元名編集ダイアログ
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub FSmtpAuthSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' This runs on Load, so EditFaxSenderInfo must already be set. The handler's name does
            ' not match the form, but Handles MyBase.Load binds it.
            ObjectToGUI()
        End Sub

#End Region


#Region "キーダウン処理"
        ''' <summary>
        ''' キーダウン処理
        ''' </summary>
        Private Sub FSmtpAuthSetting_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles MyBase.KeyDown
            If e.Alt Then
                If e.KeyCode = Keys.F4 Then
                    ' Alt+F4 is routed through the Cancel button, so closing from the keyboard
                    ' sets DialogResult.Cancel the same way a click does.
                    btnCancel.PerformClick()
                End If
            End If
        End Sub

#End Region


#Region "InitControl"
        Private Sub InitControl()

            ' Binds the name box to the validator definition for a fax sender name and accepts all
            ' input kinds. It also receives its label, the necessary mark and the tooltip.
            Call txtName.InitControl(Define.Validater.DefDevicePermanentSetting_Fax.FaxSender.FaxSenderInfoList.FaxSenderInfo.Name, _
                                      UserComponent.PsaInputText.ControlType.All, lblText_Acs, lblNecessary, ToolTip1)
            ' The mark is hidden after InitControl has been given it, since an empty name is
            ' allowed and GUIToObject treats it as unregistering the slot.
            lblNecessary.Visible = False

        End Sub
#End Region

    End Class
End Namespace
