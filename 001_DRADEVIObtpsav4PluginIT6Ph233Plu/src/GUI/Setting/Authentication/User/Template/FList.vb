' Dialog that lists the device's user setting templates and hands back the one the user picks. On
' load, DispList fills lstAuthTemplate from UserTemplateListV50. It converts each entry's auth
' user setting to build the print and limit summary columns, then marks and selects the default
' template. The rdoUseDefault radio then decides whether the list can be used. OK, or a
' double-click, reads the row's Tag as a list index and stores the Copy of the entry at that index
' from both UserTemplateList and UserTemplateListV50, so the two lists must hold templates in the
' same order.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataConvertV751.UnityToUnity

Namespace GUI.Setting.Authentication.User.Template
    Public Class FList
        '----------------------------------------------------------------------
        ' フィールド
        '----------------------------------------------------------------------
        Private Const SUBITEM_NUMBER As Integer = 0
        ''' <summary>
        ''' Subitem positions of the columns. CreateListColumns adds columns in this order and
        ''' DispList adds subitems in the same order: row number text, name, print summary, then
        ''' limit summary. Changing one order without the other shifts the displayed values.
        ''' </summary>
        Private Const SUBITEM_NAME As Integer = 1
        Private Const SUBITEM_PRINT_ENABLED As Integer = 2
        Private Const SUBITEM_LIMIT_MANAGE As Integer = 3

        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As CDevice
        Private myMessageBox As Library.CMessageBox
        Private myListColumnCollection As MainControl.CListView.CListColumnCollection

        ''' <summary>
        ''' Dialog results, read through SelectedTemplate and SelectedTemplateV50; both stay Nothing
        ''' until btnOK_Click sets them from the same list index.
        ''' </summary>
        Private myTemplateV50 As CUserSettingTemplateV50
        Private myTemplate As CUserSettingTemplate
        ''' <summary>
        ''' Zero-based row of the template flagged IsDefault, found by DispList; -1 means none was
        ''' flagged, and setDefaultTemplate then does nothing.
        ''' </summary>
        Private myDefaultTemplate As Integer = -1

        '----------------------------------------------------------------------
        ' コンストラクタ
        '----------------------------------------------------------------------
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As CDevice, _
                       ByVal _VisibleCancelButton As Boolean)

            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            ' 追加の初期化をこの下に行ってください。
            Call myInit(_ParameterInfo, _DeviceInfo, _VisibleCancelButton)
        End Sub

        '例)AUT1.ユーザ認証に　ユーザー情報の取得方針 呼出はV1.5のUserTemplateを呼び出す
        Public ReadOnly Property SelectedTemplate As CUserSettingTemplate
            '----------------------------------------------------------------------
            ' プロパティ定義
            '----------------------------------------------------------------------
            Get
                Return Me.myTemplate
            End Get

        End Property

        Public ReadOnly Property SelectedTemplateV50 As CUserSettingTemplateV50
            '----------------------------------------------------------------------
            ' プロパティ定義
            '----------------------------------------------------------------------
            Get
                Return Me.myTemplateV50
            End Get
        End Property

        '----------------------------------------------------------------------
        ' メソッド定義
        '----------------------------------------------------------------------
        ' 画面処理初期化
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                           ByVal _DeviceInfo As CDevice, _
                           ByVal _VisibleCancelButton As Boolean)
            Me.myParameterInfo = _ParameterInfo
            Me.myDeviceInfo = _DeviceInfo
            Me.myMessageBox = New Library.CMessageBox(Me.myParameterInfo.MessageBoxTitle)
            Me.myTemplate = Nothing
            Me.myTemplateV50 = Nothing
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, Me.btnOK, Me.btnCancel, Nothing, _
                                                       Me.ttlSelectAuthMode, Me.hlpSelectAuthMode, Me.myParameterInfo.HelpFolderPath, True, False, True)
            ' リスト初期化
            Call Me.InitListView()

            ' キャンセルボタン表示が有効な場合は
            If Not _VisibleCancelButton Then
                ' キャンセルボタンの表示位置を変更し、元のキャンセルボタンは非表示にする
                Me.btnOK.Left = Me.btnCancel.Left
                Me.btnCancel.Visible = False
                ' コントロールボックスも非表示にする
                Me.ControlBox = False
            End If
        End Sub

        ' リスト初期化
        Private Sub InitListView()
            ' リストカラムの初期化
            Call CreateListColumns()

            ' リストのスタイル設定
            Library.CFormUtility.SetListViewStyle(lstAuthTemplate, Nothing, Nothing, False)

            ' リストカラムの再設定
            Call ResetListColumns()
        End Sub

        ' リストカラムコレクション生成
        Private Sub CreateListColumns()
            ' Built once per dialog; ResetListColumns replays this collection onto the ListView in
            ' the order it was added.
            Me.myListColumnCollection = New MainControl.CListView.CListColumnCollection

            ' リストのカラム定義を行う（順番に注意）
            Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, Library.CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, Library.CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
            Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PRINT_ENABLED, Library.CResource.GetResource("ListColumn_FunctionSetting2", "", ""), 170, HorizontalAlignment.Left, True))
            Me.myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_LIMIT_MANAGE, Library.CResource.GetResource("ListColumn_LimitOn", "", ""), 170, HorizontalAlignment.Left, True))
        End Sub

        ' リストカラム再設定
        Private Sub ResetListColumns()
            ' 初期化
            Me.lstAuthTemplate.Clear()

            ' カラム再設定
            For Each objListColumn As MainControl.CListView.CListColumn In Me.myListColumnCollection
                ' ListView.Clear above removes columns as well as items, so every column is added
                ' back from the collection in its stored order.
                objListColumn.AddColumn(Me.lstAuthTemplate.Columns)
            Next
        End Sub

        ''' <summary>
        ''' Only reachable with a row selected, because SetEnabledButtons disables OK when nothing
        ''' is selected, so SelectedItems(0) exists. Tag holds the zero-based index as text: the
        ''' third row's Tag "2" picks element 2.
        ''' </summary>
        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

            ' テンプレートの取得
            Dim template_num As Integer = Convert.ToInt32(Me.lstAuthTemplate.SelectedItems.Item(0).Tag)
            ' The same index is used for UserTemplateList and UserTemplateListV50, although rows
            ' were numbered from the V50 list alone, so both lists must match in length and order.
            myTemplate = myParameterInfo.FDeviceView.GetTemplate().UserTemplateList.Item(template_num).Copy
            ''//V5.0 Add---------------------------------------------------------------------------------------------------
            myTemplateV50 = myParameterInfo.FDeviceView.GetTemplate().UserTemplateListV50.Item(template_num).Copy
            ''//-------------------------------------------------------------------------------------------------------------
            'ダイアログを閉じる
            Me.DialogResult = DialogResult.OK

        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            'ダイアログを閉じる
            Me.DialogResult = DialogResult.Cancel
        End Sub

        ''' <summary>
        ''' The list is filled before the radio state is applied, so the default row is already
        ''' selected when the list gets disabled.
        ''' </summary>
        Private Sub FList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' ユーザ一覧表示
            DispList()
            ' テンプレート機能を使わない場合はリスト操作を行わせない
            If Me.rdoUseDefault.Checked = True Then
                Call Me.SetTemplateListEnable(False)
            Else
                Call Me.SetTemplateListEnable(True)
            End If
        End Sub

        ' ユーザ一覧表示
        Private Sub DispList()
            'グリッドデータ用
            Dim strWork As String
            ' Row of the last template with IsDefault set, or -1 until one is found; if several
            ' are flagged, the later one wins.
            Dim IsDefault As Integer = -1
            ''//V5.0.0 Change--------------------------------------------------------------------------------------------------
            Dim bAuthUser As Device.UserAuth.Parameter.CAuthUserSetting = Nothing
            ' bAuthUser starts as Nothing and is read only after ConvertAuthUserSetting, which
            ' receives the app option and mono-machine flag along with each template's setting.
            Dim objAppOption As AppOption.CAppOption = CParameterInfo.GetAppOption
            Dim bMonoMachine As Boolean = Me.myDeviceInfo.IsMonoMachine
            ''//-------------------------------------------------------------------------------------------------------------
            ' FAXオプション有無の取得
            Dim fax_enabled As Boolean = Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled
            ' FAX機能有無の取得
            Dim support_fax As Boolean = Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax

            ' fax_enabled comes from the HDD loading option's IsInstalled flag and support_fax
            ' from the device's support functions. Together with this device check, they decide
            ' how each row's function limits are adjusted before summarising.
            Dim isSparrow2Aio As Boolean = myDeviceInfo.IsSparrow_2_AIO_Device()

            Dim index As Integer
            Dim listViewItem As ListViewItem

            'データをいったんクリアする
            index = 0
            With Me.lstAuthTemplate
                ' Updates are batched and the sorter removed, so rows stay in list order and
                ' .Items(IsDefault) below finds the right row.
                .BeginUpdate()
                .Items.Clear()
                .ListViewItemSorter = Nothing

                'リストにデータを追加する
                If Not (Me.myParameterInfo.FDeviceView.GetTemplate.UserTemplateListV50 Is Nothing) Then
                    For Each template As CUserSettingTemplateV50 In Me.myParameterInfo.FDeviceView.GetTemplate.UserTemplateListV50
                        'コントロールに移す
                        strWork = (index + 1).ToString
                        If template.IsDefault Then
                            strWork += "*"
                            IsDefault = index
                        End If
                        listViewItem = .Items.Add(strWork)

                        ''//V5.0.0 Change--------------------------------------------------------------------------------------------------
                        V50toV751.UserAuth.CUser.ConvertAuthUserSetting(template.Template.AuthUserSetting, bAuthUser, objAppOption, bMonoMachine)
                        ''//-------------------------------------------------------------------------------------------------------------

                        ' テンプレートの名前
                        listViewItem.SubItems.Add(template.TemplateName)
                        ' FAXオプションが付いている　または　Sparrow-2-AIOの時
                        If fax_enabled = True OrElse isSparrow2Aio Then
                            ' With the HDD flag set or a Sparrow-2-AIO device, fax send is forced
                            ' to "Off" when the device lacks fax support; without either, box use
                            ' is turned off. These changes affect only the converted setting used
                            ' for this row's summary text.
                            If support_fax Then
                            Else
                                bAuthUser.FunctionLimit.EnableFaxSend2 = "Off"
                            End If
                        Else
                            bAuthUser.FunctionLimit.IsEnableBox = False
                        End If

                        ' 印刷可能の表示
                        listViewItem.SubItems.Add(Me.myParameterInfo.GetUserPrintEnabled(bAuthUser, fax_enabled, support_fax, isSparrow2Aio))
                        ' 制限設定の表示
                        listViewItem.SubItems.Add(Me.myParameterInfo.GetLimitManage(bAuthUser.TotalPrint, bAuthUser.ColorPrint, bAuthUser.BwPrint))
                        '  リストをｸﾘｯｸすると一覧用配列indexにする
                        listViewItem.Tag = index.ToString

                        index += 1
                    Next
                End If
                .EndUpdate()

                ' Selecting the default row lets SetEnabledButtons below enable OK, so a list with
                ' a default can be confirmed at once.
                If IsDefault <> -1 Then
                    .Items(IsDefault).Selected = True
                    Me.myDefaultTemplate = IsDefault
                End If
            End With

            Call SetEnabledButtons()

        End Sub

        ''' <summary>
        ''' OK is enabled only while a row is selected; this runs after filling the list and on
        ''' every selection change.
        ''' </summary>
        Private Sub SetEnabledButtons()

            If Me.lstAuthTemplate.SelectedItems.Count = 0 Then
                Me.btnOK.Enabled = False
            Else
                Me.btnOK.Enabled = True
            End If

        End Sub

        Private Sub lstAuthTemplate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
            Call SetEnabledButtons()
        End Sub

        ''' <summary>
        ''' A double-click confirms through the same code as the OK button, including its
        ''' DialogResult.
        ''' </summary>
        Private Sub lstAuthTemplate_DoubleClick(sender As Object, e As EventArgs) Handles lstAuthTemplate.DoubleClick

            Me.btnOK.PerformClick()

        End Sub

        ''' <summary>
        ''' Alt+F4 is routed through the Cancel button so it ends the dialog the same way as Cancel.
        ''' </summary>
        Private Sub FList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
            ' ALT+F4キー押下
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If

        End Sub

        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            Library.CFormUtility.DoShowHelp(Me, Me.hlpSelectAuthMode)
        End Sub

        Private Sub SetTemplateListEnable(ByVal bEnable As Boolean)
            Me.lstAuthTemplate.Enabled = bEnable
        End Sub

        ''' <summary>
        ''' Choosing the default option first moves the selection back to the default template and
        ''' then locks the list, so OK returns the default.
        ''' </summary>
        Private Sub rdoUseDefault_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoUseDefault.CheckedChanged
            ' テンプレート機能を使わないならリストを操作不可にする、使う場合にはリストを操作可能にする
            If Me.rdoUseDefault.Checked = True Then
                Call setDefaultTemplate()
                Call Me.SetTemplateListEnable(False)
            Else
                Call Me.SetTemplateListEnable(True)
            End If
        End Sub

        ''' <summary>
        ''' Reselects the row remembered by DispList; with no default (-1), the current selection is
        ''' left as it is.
        ''' </summary>
        Private Sub setDefaultTemplate()
            If myDefaultTemplate = -1 Then
                Return
            End If
            If myDefaultTemplate <= lstAuthTemplate.Items.Count Then
                If lstAuthTemplate.Items(myDefaultTemplate).Selected Then
                Else
                    lstAuthTemplate.Items(myDefaultTemplate).Selected = True
                End If
            End If
        End Sub

    End Class


End Namespace
