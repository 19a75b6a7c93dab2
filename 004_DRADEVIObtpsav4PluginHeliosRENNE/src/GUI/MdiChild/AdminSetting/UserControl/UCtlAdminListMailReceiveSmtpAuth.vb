' Shows the authentication entries of a bound mail-receive SMTP object in a list view of at most
' ten rows, and lets the user edit or clear them through a dialog; the add button and its menu
' item are hidden at startup. InitControl must run first to build the columns and load texts;
' SetData then binds the object, keeps a copy of it and fills the list. Each row's Tag holds its
' position in SmtpAuthSettingList. Handlers copy that position into intObjectIndex and then read
' or replace the entry through GetObject, so that shared field must be set just before each use.
' Edits go straight into the bound object and are announced by DataChanged, while GetData,
' GetValue and GetText choose the edited or the copied state by whether the control is enabled.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.SmtpSetting
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl.CListView

Namespace GUI.MdiChild.AdminSetting.UserControl

    Public Class UCtlAdminListMailReceiveSmtpAuth
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised only after a delete, edit or add has been applied to the bound list, so the host
        ''' can notice the change.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#Region "コンストラクタ 処理 イベントハンドラ"

        Public Sub New()
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化処理を追加します。


        End Sub

#End Region

#Region "メンバー宣言"

        ''' <summary>
        ''' Column item numbers: CreateListColumns gives the columns these same numbers and
        ''' GetItemData dispatches on them, so both must stay in step.
        ''' </summary>
        Private Const SUBITEM_NUMBER As Integer = 0
        Private Const SUBITEM_NAME As Integer = 1
        Private Const SUBITEM_PASSWORD As Integer = 2

        ''' <summary>
        ''' Supplies the password column texts, the dialog parameters, the message box title and the
        ''' not-set message; it is assigned only in InitControl.
        ''' </summary>
        Private myParameterInfo As CParameterInfo                                                    'OMV2.0


        ''' <summary>
        ''' Length of SmtpAuthSettingList, or 0 when the list is Nothing, as counted by
        ''' GetDataCount.
        ''' </summary>
        Private myDataCount As Integer  'バインドされたリスト中のデータ数

        ''' <summary>
        ''' Read by GetText: a disabled control returns the not-set message only when this setting
        ''' says values are not to be shown.
        ''' </summary>
        Private myDispSpread As CConst.DoDispValueOnSpread

        ''' <summary>
        ''' The caller's object from SetData; edits are written straight into it.
        ''' </summary>
        Private myMailReceiveSmtp As CMailReceiveSmtp
        ''' <summary>
        ''' Snapshot taken in SetData; GetData and GetValue return its state when the control is
        ''' disabled.
        ''' </summary>
        Private myOriginalMailReceiveSmtp As CMailReceiveSmtp

        Private myListColumnCollection As MainControl.CListView.CListColumnCollection

        Private myMessageBox As CMessageBox
        ''' <summary>
        ''' Format text for lblCount with two placeholders, the entry count and the fixed maximum of
        ''' 10.
        ''' </summary>
        Private myDispCounterResource As String

        'Addition AccountIndex Management  Add Start
        Private intObjectIndex As Integer
        'Addition AccountIndex ManagementAdd  End
#End Region

#Region "プロパティ"

        Public Property HelpText() As String
            Get
                ' The help text is simply the text of the detail label.
                Return Me.lblDetail.Text
            End Get
            Set(ByVal value As String)
                Me.lblDetail.Text = value
            End Set
        End Property

#End Region

#Region "メソッド"

        'バインド
        Public Sub SetData(ByVal _MailReceiveSmtp As CMailReceiveSmtp)

            ' The reference is kept, so every edit made here lands in the caller's object.
            myMailReceiveSmtp = _MailReceiveSmtp
            ' The copy is taken before any editing, so the untouched state is still there for
            ' GetData and GetValue when the control is disabled.
            myOriginalMailReceiveSmtp = _MailReceiveSmtp.Copy

            ' Needs InitControl to have run, because rows are built from myListColumnCollection
            ' and myParameterInfo.
            DispListView()
        End Sub

        'リストビューの表示
        Public Sub DispListView()

            Dim intColumnIndex As Integer
            Dim objListViewItem As ListViewItem
            Dim intTag As Integer = 0

            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            ' Repainting is suspended until EndUpdate, so the rows are rebuilt in one pass.
            lstSetting.BeginUpdate()

            lstSetting.Items.Clear()

            ' With no sorter, Items.Add appends in list order, so each row's position matches the
            ' Tag given below; SetButtonsEnabled and btnDelete_Acs_Click use row positions as list
            ' positions.
            lstSetting.ListViewItemSorter = Nothing

            ' A Nothing list leaves the view empty, and GetDataCount then reports 0.
            If myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList IsNot Nothing Then

                For Each objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting In myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList

                    ' IsView always returns True, so every entry gets a row and the tags run from
                    ' 0 to n-1 without gaps.
                    If IsView(objMailReceiveSmtpAuthSetting) Then
                        ' The first column becomes the item text and each later column a sub-item,
                        ' in column order.
                        objListViewItem = lstSetting.Items.Add(GetItemData(objMailReceiveSmtpAuthSetting, myListColumnCollection(SUBITEM_NUMBER).ItemNo))
                        For intColumnIndex = 1 To myListColumnCollection.Count - 1
                            objListViewItem.SubItems.Add(GetItemData(objMailReceiveSmtpAuthSetting, _
                                                                     myListColumnCollection(intColumnIndex).ItemNo))
                        Next
                        ' The Tag is the entry's position in SmtpAuthSettingList; for example, the
                        ' third entry gets Tag 2.
                        objListViewItem.Tag = intTag
                        intTag = intTag + 1
                    End If

                Next

            End If

            lstSetting.EndUpdate()

            ' Items.Clear above leaves nothing selected, so this selects the first row whenever
            ' there are rows, making Edit usable at once.
            If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedItems.Count = 0 Then
                lstSetting.Items(0).Selected = True
            End If
            SetButtonsEnabled()

            ' The count must be refreshed before DispCounter, which formats myDataCount.
            GetDataCount()
            DispCounter()

            Me.Cursor = Windows.Forms.Cursors.Default

        End Sub

        'カウンタの表示
        Private Sub DispCounter()
            ' With 3 entries the format is filled with "3" and "10"; InitControl hides lblCount.
            lblCount.Text = String.Format(myDispCounterResource, myDataCount.ToString, (10).ToString)
        End Sub

        'リスト中のデータ数のカウント
        Private Sub GetDataCount()
            If myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
                myDataCount = 0
            Else
                myDataCount = myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count
            End If

        End Sub

        'Add,Edit,Deleteボタンの有効化または無効化
        Public Sub SetButtonsEnabled()

            ' The buttons follow how many rows are selected, and in every case Add is allowed only
            ' while fewer than ten rows exist.
            Select Case lstSetting.SelectedItems.Count

                'Case New for Delete Icon
                Case 0
                    ' With nothing selected, only Add can be enabled.
                    SetEnabledAddButton(Not IsFull())
                    'Case New for Delete Icon End

                    SetEnabledEditButton(False)

                    SetEnabledDeleteButton(False)

                ' With one row selected, Edit is on and intObjectIndex is set to that row's
                ' position, so GetObject reads its entry; Delete is on only when that entry has
                ' IsEntry True.
                Case 1
                    SetEnabledAddButton(Not IsFull())

                    SetEnabledEditButton(True)

                    'Add AccountIndex Management  Add Start
                    intObjectIndex = lstSetting.SelectedItems(0).Index
                    'Add AccountIndex Management  Add  End

                    'Addition AccountIndex Management  Add Start
                    If Me.GetObject.IsEntry = True Then
                        SetEnabledDeleteButton(True)
                    Else
                        SetEnabledDeleteButton(False)
                    End If
                    'Addition AccountIndex Management  Add  End

                Case Else
                    ' With several rows selected, Edit is off and Delete is on if at least one
                    ' selected entry has IsEntry True.
                    SetEnabledAddButton(Not IsFull())

                    SetEnabledEditButton(False)

                    SetEnabledDeleteButton(False)
                    'Addition AccountIndex Management  Add Start
                    For Each intIndex As Integer In lstSetting.SelectedIndices
                        intObjectIndex = intIndex
                        If Me.GetObject.IsEntry = True Then
                            SetEnabledDeleteButton(True)
                            Exit For
                        End If
                    Next
                    'Addition AccountIndex Management  Add  End
            End Select

        End Sub

        'コントロールリストの表示が一杯かを調べる処理
        Private Function IsFull() As Boolean

            ' Full at ten or more rows: 9 rows gives False and 10 gives True.
            IsFull = Not lstSetting.Items.Count < 10

        End Function

        'Addボタンの設定
        Private Sub SetEnabledAddButton(ByVal blnEnable As Boolean)

            ' Each button is kept in step with its context-menu item, here and in the two setters
            ' below.
            btnAdd_AcsD.Enabled = blnEnable
            ctmAppend_AcsD.Enabled = blnEnable

        End Sub

        'Editボタンの設定
        Private Sub SetEnabledEditButton(ByVal blnEnable As Boolean)

            btnEdit_AcsD.Enabled = blnEnable
            ctmEdit_AcsD.Enabled = blnEnable

        End Sub

        'Deleteボタンの設定
        Private Sub SetEnabledDeleteButton(ByVal blnEnable As Boolean)

            btnDelete_Acs.Enabled = blnEnable
            ctmRemove.Enabled = blnEnable

        End Sub

        'リストビューに表示する文字列を取得
        '
        '引数：CMailReceiveSmtpAuthSettingオブジェクト、項目番号
        '戻り値：リストビューに表示する文字列
        Private Function GetItemData(ByVal objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting, _
                                     ByVal intItemNo As Integer) As String

            ' intItemNo is a column ItemNo from myListColumnCollection, matching the SUBITEM
            ' constants.
            Select Case intItemNo
                Case SUBITEM_NUMBER
                    ' Index holds the 1-based text written by SetNumber.
                    Return objMailReceiveSmtpAuthSetting.Index
                Case SUBITEM_NAME
                    Return objMailReceiveSmtpAuthSetting.User
                Case SUBITEM_PASSWORD
                    ' The password itself is never shown, only whether one is set.
                    If objMailReceiveSmtpAuthSetting.IsPasswordEnable Then
                        Return myParameterInfo.MsgFuncSetting
                    Else
                        Return myParameterInfo.MsgFuncNoSetting
                    End If
                ' An unknown item number produces an empty cell.
                Case Else
                    Return ""
            End Select

        End Function

#Region "カウンタ対応の為、現在GetDataCount()内で行っている処理をカウンタ対応の為削除"
        'リストビューに表示してよいかを調べる
        Private Function IsView(ByVal objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting) As Boolean
            'Addition AccountIndex Management  Add Start, delecte
            Return True
            'Addition AccountIndex Management  Add  End, delecte
        End Function
#End Region

        'リストビュー更新 2011/10/11
        Private Sub UpDateListView()
            ' Rewrites the cells of every existing row in place, without adding or removing rows.
            For Each lsi As ListViewItem In lstSetting.Items
                DispListViewItem(lsi)
            Next
        End Sub

        'ListViewItemの表示
        Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
            ' The row's Tag gives the list position, and GetObject then reads that entry.
            intObjectIndex = GetObjectIndex(objListViewItem)
            Dim objMailReceiveSmtpSetting As CMailReceiveSmtpAuthSetting = Me.GetObject

            Dim intColumnIndex As Integer
            Dim intSubItemIndex As Integer = 0
            ' Assumes the row already has one cell per column, as DispListView builds it; cell 0
            ' is the item text.
            objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objMailReceiveSmtpSetting, _
                                                         myListColumnCollection(SUBITEM_NUMBER).ItemNo)

            For intColumnIndex = 1 To myListColumnCollection.Count - 1
                intSubItemIndex += 1
                objListViewItem.SubItems(intSubItemIndex).Text = GetItemData(objMailReceiveSmtpSetting, myListColumnCollection(intColumnIndex).ItemNo)
            Next
        End Sub

        'ListViewItemのTagを取得

        Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

            ' The Tag holds the Integer stored by DispListView.
            Return CInt(intListViewItem.Tag)

        End Function

        'インデックス指定のオブジェクトのMailReceiveSmtpAuthSettingを取得、設定
        Private Property GetObject() As CMailReceiveSmtpAuthSetting
            Get
                ' Reads the entry at intObjectIndex, so callers must set that field first, because
                ' SetButtonsEnabled and the handlers overwrite it.
                Return myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList(intObjectIndex)

            End Get
            Set(ByVal value As CMailReceiveSmtpAuthSetting)
                ' Replaces the entry in place; the list keeps its length.
                myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList(intObjectIndex) = value

            End Set
        End Property


        'アンバインド
        Public Sub GetData(ByRef _MailReceiveSmtp As CMailReceiveSmtp)

            ' When enabled, the edited authentication is handed back; when disabled, the one from
            ' the snapshot taken in SetData.
            If Me.Enabled Then
                _MailReceiveSmtp.MailReceiveSmtpAuthentication = myMailReceiveSmtp.MailReceiveSmtpAuthentication
            Else
                _MailReceiveSmtp.MailReceiveSmtpAuthentication = myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication
            End If

        End Sub

        '有効でない時メッセージ表示
        Public Function GetText() As String
            ' Returns an empty string when the control is enabled or values are to be shown;
            ' otherwise returns the not-set message.
            If Me.Enabled OrElse CConst.GetDoDispValueOnSpread(myDispSpread) Then
                Return ""
            Else
                Return myParameterInfo.GetNoSettingMessage()
            End If
        End Function


        '操作ログ取得用のデータ取得
        Public Function CreateValueList(ByVal _MailReceiveSmtpAuthentication As CMailReceiveSmtpAuthentication) As String

            ' The layout is the count, then for each entry IsEntry, User, IsPasswordEnable and,
            ' only when a password is set, a mask, each followed by a comma; one entry (True, "a",
            ' True) gives "1,True,a,True,********," and a Nothing list gives "0,".
            Dim strReturnValue As String = ""
            Dim strValueList As String = ""

            If _MailReceiveSmtpAuthentication.SmtpAuthSettingList Is Nothing Then
                strReturnValue = "0"
            Else

                strReturnValue = _MailReceiveSmtpAuthentication.SmtpAuthSettingList.Count.ToString

                For Each objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting In _MailReceiveSmtpAuthentication.SmtpAuthSettingList
                    strValueList &= objMailReceiveSmtpAuthSetting.IsEntry.ToString & ","
                    strValueList &= objMailReceiveSmtpAuthSetting.User & ","
                    strValueList &= objMailReceiveSmtpAuthSetting.IsPasswordEnable.ToString & ","
                    If objMailReceiveSmtpAuthSetting.IsPasswordEnable Then
                        ' Only a fixed mask is written into the log text, never the password.
                        strValueList &= "********" & ","
                    End If

                Next
            End If

            Return strReturnValue & "," & strValueList

        End Function


        Public Function GetValue() As String
            ' Same choice as GetData: the edited list when enabled, the original copy otherwise.
            If Me.Enabled Then
                Return CreateValueList(myMailReceiveSmtp.MailReceiveSmtpAuthentication)
            Else
                Return CreateValueList(myOriginalMailReceiveSmtp.MailReceiveSmtpAuthentication)
            End If
        End Function

        '初期化処理
        Public Sub InitControl( _
                ByRef objToolTip As ToolTip, _
                ByVal objParameterInfo As CParameterInfo, _
                Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

            ' Must run before SetData; the columns are created before InitListView, whose
            ' ResetListColumns adds their headers.
            myParameterInfo = objParameterInfo
            myDispSpread = enmDispSpread

            CreateListColumns()                                                                                 'グリッドコントロールの設定

            InitListView()

            ' Message boxes from this control use the parameter's title.
            myMessageBox = New CMessageBox(objParameterInfo.MessageBoxTitle)
            ' Loaded here for DispCounter.
            myDispCounterResource = CResource.GetResource("Disp_Counter", "", "")
            Me.btnAdd_AcsD.Visible = False      'リソースによる制約のため、追加ボタンは非表示
            ctmAppend_AcsD.Visible = False      'リソースによる制約のため、追加ボタンは非表示
            Me.lblCount.Visible = False      'カウント表示はしない

            '------------------------------------------------
            'ABTコンポーネント対応 ↓↓↓
            '------------------------------------------------
            Me.ctmAppend_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmAppend_AcsD", "", "")
            ' Context menu texts are looked up by the prefix from GetNameSpace followed by the
            ' item's name.
            Me.ctmEdit_AcsD.Text = Library.CResource.GetResource(GetNameSpace() & "ctmEdit_AcsD", "", "")
            Me.ctmRemove.Text = Library.CResource.GetResource(GetNameSpace() & "ctmRemove", "", "")

            '------------------------------------------------
            'ABTコンポーネント対応 ↑↑↑
            '------------------------------------------------

        End Sub
        '------------------------------------------------
        'ABTコンポーネント対応 ↓↓↓
        '------------------------------------------------
        Private Function GetNameSpace() As String

            ' A fixed prefix; resource keys are this text followed by a control name.
            Return "DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.MfpMailReseiveSmtpSetting.pnlDetail.grpSetting.ctlMlRcvSmtpAuthSetting."

        End Function
        '------------------------------------------------
        'ABTコンポーネント対応 ↑↑↑
        '------------------------------------------------

        'リストビュー(lstSetting)を初期化する
        Private Sub InitListView()

            ' Applies the shared list style and attaches EditContextMenu as the list's menu.
            CFormUtility.SetListViewStyle(lstSetting, EditContextMenu, Nothing, True)
            ResetListColumns()

        End Sub

        Private Sub ResetListColumns()

            ' ListView.Clear removes both items and columns, so the headers are rebuilt from
            ' myListColumnCollection.
            lstSetting.Clear()

            Dim objListColumnHeaders As ListView.ColumnHeaderCollection = lstSetting.Columns

            For Each objListColumn As CListColumn In myListColumnCollection
                objListColumn.AddColumn(objListColumnHeaders)
            Next

        End Sub

        Private Sub CreateListColumns()

            ' Three columns with item numbers 0, 1 and 2, matching the SUBITEM constants, and
            ' widths 30, 120 and 90.
            myListColumnCollection = New CListColumnCollection
            myListColumnCollection.Add(New CListColumn(0, CResource.GetResource("ColumnName_Number", "", ""), 30, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New CListColumn(1, CResource.GetResource("ListColumn_UserName", "", ""), 120, HorizontalAlignment.Left, True))
            myListColumnCollection.Add(New CListColumn(2, CResource.GetResource("ColumnName_PasswordAgreement", "", ""), 90, HorizontalAlignment.Left, True))

        End Sub

        'Deleteボタン
        Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete_Acs.Click

            '確認メッセージの表示値を変更
            If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = Windows.Forms.DialogResult.Yes Then

                ' Each selected entry is replaced by a new blank CMailReceiveSmtpAuthSetting
                ' instead of being removed, so the list keeps its length and every row remains;
                ' row positions equal list positions because the tags run without gaps.
                For Each intIndex As Integer In lstSetting.SelectedIndices
                    intObjectIndex = intIndex
                    Me.GetObject = New CMailReceiveSmtpAuthSetting

                Next

                ' Renumber first, then rebuild so the number column shows the new Index values.
                SetNumber()
                DispListView()

                ' Clears the first-row selection made by DispListView, so nothing stays selected
                ' after the delete.
                lstSetting.SelectedItems.Clear()
                'end delete address item
                Me.SetButtonsEnabled()
                RaiseEvent DataChanged(Me, e)

            End If
        End Sub

        'SetNumber(insert)
        Private Sub SetNumber()

            ' Gives each entry its 1-based position as Index text; entries at positions 0, 1 and 2
            ' get "1", "2" and "3".
            Dim intIndex As Integer = 1
            For Each objMailReceiveSmtpAuthSetting As CMailReceiveSmtpAuthSetting In myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList
                objMailReceiveSmtpAuthSetting.Index = intIndex.ToString
                intIndex = intIndex + 1
            Next

        End Sub


        'Editボタン
        Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit_AcsD.Click

            Dim objFSmtpAuthSetting As New FSmtpAuthSetting(myParameterInfo)

            Dim intSelectNo As Integer

            ' Uses the first selected row; Edit is enabled only when exactly one row is selected.
            intSelectNo = lstSetting.SelectedIndices(0)
            intObjectIndex = GetObjectIndex(lstSetting.Items(intSelectNo))

            ' The dialog gets a copy, so Cancel leaves the entry unchanged.
            objFSmtpAuthSetting.EditMailReceiveSmtpAuthSetting = Me.GetObject.Copy
            If objFSmtpAuthSetting.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A further copy is stored, so the list doesn't share an object with the dialog
                ' that is disposed below.
                Me.GetObject = objFSmtpAuthSetting.EditMailReceiveSmtpAuthSetting.Copy()

                SetNumber()

                ' Only the edited row is redrawn; the other rows are unchanged.
                DispListViewItem(lstSetting.Items(intSelectNo))

                lstSetting.Focus()

                Me.SetButtonsEnabled()
                RaiseEvent DataChanged(Me, e)
            End If

            ' The dialog is disposed whether it returned OK or not.
            objFSmtpAuthSetting.Dispose()
            objFSmtpAuthSetting = Nothing

        End Sub

        'Addボタン
        Private Sub btnAdd_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd_AcsD.Click
            ' The new entry gets an Index one past the row count, 4 when three rows exist, and
            ' SetNumber later renumbers all entries in order.
            Dim objFSmtpAuthSetting As New FSmtpAuthSetting(myParameterInfo)

            '(Addition AccountIndex Management Add Start)
            objFSmtpAuthSetting.EditMailReceiveSmtpAuthSetting = New CMailReceiveSmtpAuthSetting
            '(Addition AccountIndex Management Add End)
            'Addition AccountIndex Management  Add Start
            objFSmtpAuthSetting.EditMailReceiveSmtpAuthSetting.Index = (lstSetting.Items.Count + 1).ToString
            'Addition AccountIndex Management  Add  End

            If objFSmtpAuthSetting.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' A copy of the dialog's entry is appended after the last entry.
                myMailReceiveSmtp.MailReceiveSmtpAuthentication.SmtpAuthSettingList.Add(objFSmtpAuthSetting.EditMailReceiveSmtpAuthSetting.Copy())

                'Addition AccountIndex Management  Add Start
                SetNumber()
                DispListView()
                lstSetting.SelectedItems.Clear()
                ' After the rebuild the new entry is the last row, so that row is selected.
                lstSetting.Items(lstSetting.Items.Count - 1).Selected = True
                'Addition AccountIndex Management Add 
                Me.SetButtonsEnabled()
                RaiseEvent DataChanged(Me, e)
                'Addition AccountIndex Management  Add End
            End If
            ' The dialog is disposed whether it returned OK or not.
            objFSmtpAuthSetting.Dispose()
        End Sub

        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
            ' Each selection change re-evaluates the buttons and, through them, intObjectIndex.
            SetButtonsEnabled()
        End Sub

        Private Sub ctmAppend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmAppend_AcsD.Click
            ' The context-menu items reuse the button handlers through PerformClick, so each
            ' action has one code path.
            Me.btnAdd_AcsD.PerformClick()
        End Sub

        Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmEdit_AcsD.Click
            Me.btnEdit_AcsD.PerformClick()
        End Sub

        Private Sub ctmRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctmRemove.Click
            Me.btnDelete_Acs.PerformClick()
        End Sub

        Private Sub lstSetting_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSetting.DoubleClick

            ' Double-clicking opens the edit dialog for the first selected row.
            Me.btnEdit_AcsD.PerformClick()

        End Sub
#End Region

    End Class
End Namespace
