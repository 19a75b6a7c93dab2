' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library


Namespace GUI.Setting.Authentication.Track.Template

    ''' <summary>
    ''' Dialog that lists the V50 track-setting templates, shows each one converted to V719 form,
    ''' and on OK returns copies of the chosen entry from both the plain and the V50 template lists.
    ''' </summary>
    Public Class FList
#Region "フィールド情報"
        Private myParameterInfo As CParameterInfo
        Private myDeviceInfo As DataObjectV719.CDevice
        Private myMessageBox As CMessageBox

        'ListView用
        Private Const SUBITEM_NUMBER As Integer = 0
        Private Const SUBITEM_NAME As Integer = 1
        Private Const SUBITEM_PRINT_ENABLED As Integer = 2
        Private Const SUBITEM_LIMIT_MANAGE As Integer = 3
        Private myListColumnCollection As CListView.CListColumnCollection
        Private myTemplate As CTrackSettingTemplate
        Private myTemplateV50 As CTrackSettingTemplateV50
        ''' <summary>
        ''' Row index of the template flagged default, or -1 if none is flagged. DispList sets it,
        ''' and setDefaultTemplate uses it to restore that selection.
        ''' </summary>
        Private myDefaultTemplate As Integer = -1
#End Region

        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _VisibleCancelButton As Boolean)
            ' この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()
            myInit(_ParameterInfo, _DeviceInfo, _VisibleCancelButton)
        End Sub

        Public ReadOnly Property SelectedTemplate() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTrackSettingTemplate
            Get
                Return myTemplate
            End Get
        End Property

        Public ReadOnly Property SelectedTemplateV50() As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTrackSettingTemplateV50
            Get
                Return myTemplateV50
            End Get
        End Property

        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _VisibleCancelButton As Boolean)
            myParameterInfo = _ParameterInfo
            myDeviceInfo = _DeviceInfo
            ' Needs myParameterInfo to be assigned first, because the title is read from it.
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
            ' Both results stay Nothing unless OK is clicked, so a cancelled dialog returns no
            ' template.
            myTemplate = Nothing
            myTemplateV50 = Nothing

            CFormUtility.SetFormStyle( _
                            Me, _
                            CFormUtility.FormSizeType.Size_600_440, _
                            Me.btnOK, Me.btnCancel, Nothing, _
                            Me.ttlSelectAuthMode, Me.hlpSelectAuthMode, myParameterInfo.HelpFolderPath, _
                            True, _
                            False, True)

            ' Builds the column set once. DispList later fills only the rows.
            InitListView()

            ' Without a Cancel button the user cannot go back, so OK moves to Cancel's place and
            ' the window's close box is removed.
            If Not _VisibleCancelButton Then
                '前の画面に戻れない場合
                btnOK.Left = btnCancel.Left
                btnCancel.Visible() = False
                ControlBox = False
            End If
        End Sub

        Private Sub InitListView()
            CreateListColumns()
            CFormUtility.SetListViewStyle(lstAuthTemplate, Nothing, Nothing, False)
            ResetListColumns()
        End Sub

        Private Sub CreateListColumns()
            myListColumnCollection = New MainControl.CListView.CListColumnCollection()
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NUMBER, CResource.GetResource("ListColumn_No", "", ""), 40, HorizontalAlignment.Center, True))
            ' The name column's width is passed as -2, unlike the fixed widths of the other
            ' columns.
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_NAME, CResource.GetResource("ListColumn_TemplateName", "", ""), -2, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_PRINT_ENABLED, CResource.GetResource("ListColumn_FunctionSetting2", "", ""), 170, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New MainControl.CListView.CListColumn(SUBITEM_LIMIT_MANAGE, CResource.GetResource("ListColumn_LimitOn", "", ""), 170, HorizontalAlignment.Left, True))
        End Sub

        Private Sub ResetListColumns()
            ' Clear removes the columns as well as the items, so all columns are added again from
            ' myListColumnCollection.
            lstAuthTemplate.Clear()
            Dim columns As ListView.ColumnHeaderCollection = lstAuthTemplate.Columns
            For Each myListColumn As CListView.CListColumn In myListColumnCollection
                myListColumn.AddColumn(columns)
            Next
        End Sub

        Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' Tag holds the zero-based row index as text. OK is enabled only while a row is
            ' selected, so SelectedItems(0) exists here.
            Dim n As Integer = Convert.ToInt32(Me.lstAuthTemplate.SelectedItems(0).Tag)
            myTemplate = myParameterInfo.FDeviceView.GetTemplate.TrackTemplateList(n).Copy
            ' The same index n is used for both lists, so TrackTemplateList and
            ' TrackTemplateListV50 must hold their templates in the same order.
            myTemplateV50 = myParameterInfo.FDeviceView.GetTemplate.TrackTemplateListV50(n).Copy
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End Sub

        Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Sub

        ''' <summary>
        ''' The list is filled before its enabled state is set, so the default row is already
        ''' selected when the list is locked.
        ''' </summary>
        Private Sub FList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            '一覧の表示
            DispList()

            'テンプレート一覧の使用可否を設定
            If rdoUseDefault.Checked Then
                SetTemplateListEnable(False)
            Else
                SetTemplateListEnable(True)
            End If
        End Sub

        ''' <summary>
        ''' Rows are added in list order with no sorting, so each row's index, its Tag and
        ''' defaultPos all refer to the same template.
        ''' </summary>
        Private Sub DispList()
            'デフォルトテンプレートの位置を特定
            Dim n As Integer
            Dim strNum As String
            Dim defaultPos As Integer = -1
            Dim temp As CTrackSetting = Nothing
            Dim isMono As Boolean = myDeviceInfo.IsMonoMachine
            n = 0
            Me.lstAuthTemplate.BeginUpdate()
            Me.lstAuthTemplate.Items.Clear()
            ' Removing the sorter keeps rows in insertion order, which Items(defaultPos) and the
            ' Tag indices depend on.
            Me.lstAuthTemplate.ListViewItemSorter = Nothing
            If Not myParameterInfo.FDeviceView.GetTemplate.TrackTemplateListV50 Is Nothing Then
                Dim myVal As CTrackSettingTemplateV50
                For Each myVal In myParameterInfo.FDeviceView.GetTemplate.TrackTemplateListV50
                    ' The shown number is one-based. For example, the third template gets "3", or
                    ' "3*" if it is flagged default.
                    strNum = CStr((n + 1))

                    'デフォルト判定
                    If myVal.IsDefault Then
                        strNum = strNum + "*"
                        ' If several templates are flagged default, each one gets "*", but the
                        ' last one sets defaultPos.
                        defaultPos = n
                    End If

                    Dim myListItem As ListViewItem = Me.lstAuthTemplate.Items.Add(strNum)

                    ' Converts the V50 track setting to V719 form in temp, using the device's mono
                    ' flag. The next two columns read temp.
                    Call DataConvertV719.UnityToUnity.V50toV719.UserAuth.CTrack.ConvertTrackSetting(myVal.Template.TrackSetting, temp, isMono)

                    myListItem.SubItems.Add(myVal.TemplateName)
                    myListItem.SubItems.Add(myParameterInfo.GetTrackPrintEnabled(temp))
                    myListItem.SubItems.Add(myParameterInfo.GetLimitManage(temp.TotalPrint, temp.ColorPrint, temp.BwPrint))
                    ' Stores the zero-based index that btnOK_Click uses to read both template
                    ' lists.
                    myListItem.Tag = n.ToString
                    n = n + 1
                Next
            End If
            Me.lstAuthTemplate.EndUpdate()

            'デフォルトを選択状態にする
            If defaultPos <> -1 Then
                ' Selecting the default row raises SelectedIndexChanged. SetEnabledButtons is
                ' still called afterwards, for the case where no row is selected.
                Me.lstAuthTemplate.Items(defaultPos).Selected = True
                Me.myDefaultTemplate = defaultPos
            End If

            SetEnabledButtons()
        End Sub

        ''' <summary>
        ''' OK is enabled only while at least one row is selected, because btnOK_Click reads the
        ''' first selected row.
        ''' </summary>
        Private Sub SetEnabledButtons()
            If lstAuthTemplate.SelectedItems.Count = 0 Then
                btnOK.Enabled = False
            Else
                btnOK.Enabled = True
            End If
        End Sub

        Private Sub lstAuthTemplate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstAuthTemplate.SelectedIndexChanged
            SetEnabledButtons()
        End Sub

        Private Sub lstAuthTemplate_DoubleClick(sender As Object, e As EventArgs) Handles lstAuthTemplate.DoubleClick
            ' A double-click acts like OK, using the row that the click selected.
            btnOK.PerformClick()
        End Sub

        Private Sub FList_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
            ' Alt+F4 is sent through the Cancel button, so closing this way also sets DialogResult
            ' to Cancel.
            If e.Alt = True AndAlso e.KeyCode = Keys.F4 Then
                btnCancel.PerformClick()
            End If
        End Sub

        Private Sub lnkHelp_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            CFormUtility.DoShowHelp(Me, hlpSelectAuthMode)
        End Sub

        Private Sub SetTemplateListEnable(bEnable As Boolean)

            lstAuthTemplate.Enabled = bEnable

        End Sub

        Private Sub rdoUseDefault_CheckedChanged(sender As Object, e As EventArgs) Handles rdoUseDefault.CheckedChanged
            ' Going back to the default mode first restores the default selection and then locks
            ' the list, so the user cannot change that selection.
            If rdoUseDefault.Checked Then
                '画面を表示したときと同じ状態にする.

                ' リストが初期表示に戻る.
                Me.setDefaultTemplate()
                ' テンプレートリスト項目が使用不可になる.
                SetTemplateListEnable(False)
            Else
                ' テンプレートリスト項目が入力可能になる.
                SetTemplateListEnable(True)
            End If
        End Sub

        ''' <summary>
        ''' With no template flagged default the selection is cleared, as when the dialog opened.
        ''' </summary>
        Private Sub setDefaultTemplate()
            '初期表示にリストを戻す.
            If Me.myDefaultTemplate = -1 Then
                Me.lstAuthTemplate.SelectedItems.Clear()
                Return
            End If
            ' Only touches the selection when the stored default index is within the current row
            ' count.
            If Me.lstAuthTemplate.Items.Count >= Me.myDefaultTemplate Then
                If Not Me.lstAuthTemplate.Items(Me.myDefaultTemplate).Selected Then
                    Me.lstAuthTemplate.Items(Me.myDefaultTemplate).Selected = True
                End If
            End If
        End Sub

        Private Sub rdoUseTemplate_CheckedChanged(sender As Object, e As EventArgs) Handles rdoUseTemplate.CheckedChanged
        End Sub

        Private Sub lblExplain_Click(sender As Object, e As EventArgs) Handles lblExplain.Click
        End Sub
    End Class
End Namespace
