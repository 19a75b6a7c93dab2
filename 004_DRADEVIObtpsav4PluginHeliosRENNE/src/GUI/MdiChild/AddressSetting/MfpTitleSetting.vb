' Lists the scanner's subject entries from the device's working settings in lstTitle and lets the
' user edit them, delete them or make one the Email default subject. DispListView rebuilds every
' row and DispListViewItem redraws one row, and both use GetItemData and GetImageIndex so that
' cell text and icons always match. intObjectIndex is shared state that GetObject reads, so each
' caller sets it first, through a row Tag, SelectedObject or directly. Edit flags are judged
' against the original entries in DeviceDataB02, and each change ends with UpdateTree so the host
' tree shows the new state.
Option Explicit On 

Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine
Imports DRADEVIO.bt.psa.v2.Plugin
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.SubjectContext

Namespace GUI.MdiChild.AddressSetting
Public Class MfpTitleSetting

	'アイコン
	Private Const IMAGE_INDEX_REGISTED As Integer = 0
	''' <summary>
	''' These are indices into the state image list. An entry without a registered title and an
	''' ErrorDelete entry both show IMAGE_INDEX_NO_ENTRY.
	''' </summary>
	Private Const IMAGE_INDEX_DELETE As Integer = 1
	Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

	'メッセージボックス
	Private myMessageBox As CMessageBox

	''' <summary>
	''' myDefaultSubjectNo follows the current Email default number and is re-read by DispListView.
	''' myOriginalDefaultSubjectNo is captured at load, and setListViewItemStatus compares the two
	''' to tell whether the default has moved.
	''' </summary>
	Private myDefaultSubjectNo As String
	Private myOriginalDefaultSubjectNo As String

	'2012 07/26 11000世代対応　文書件名追加対応 Add str
	Private intObjectIndex As Int32
	'2012 07/26 11000世代対応　文書件名追加対応 Add end

#Region " Windows フォーム デザイナで生成されたコード "

	Public Sub New(ByVal _DeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)

		' この呼び出しは Windows フォーム デザイナで必要です。
		MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

		InitializeComponent()

		'InitializeComponent() 呼び出しの後で初期化を追加します。
		Call myInit()

	End Sub

#End Region

#Region " 初期化処理 "

	''' <summary>
	''' フォーム初期化処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub myInit()
		' 外部定義ファイルからの追加を行います
		myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
		Call CFormUtility.SetControlStyle(Me, ToolTip1)
		Call CFormUtility.SetResourceContext(Me, EditContextMenu)
		Call InitListView()
		' These list handlers are attached in code so that a selection change by mouse, keyboard
		' or double-click re-evaluates which buttons are enabled.
		AddHandler lstTitle.MouseUp, AddressOf lstTitle_MouseUp
		AddHandler lstTitle.KeyUp, AddressOf lstTitle_KeyUp

		AddHandler lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick
	End Sub

	''' <summary>
	''' リストビューの初期化
	''' </summary>
	''' <remarks></remarks>
	Private Sub InitListView()
		Call CFormUtility.SetListViewStyle(lstTitle, EditContextMenu, imgState, True)
		' The column definitions in SubjectListColumn also decide which sub-items DispListView and
		' DispListViewItem fill, so all three share one column layout.
		Call CSubjectContent.ResetListColumns(m_ParameterInfo.SubjectListColumn, lstTitle)
	End Sub
	''' <summary>
	''' 本文表示文字列の取得
	''' </summary>
	''' <param name="objSubjectSetting">作成データのインスタンス</param>
	''' <param name="intItemNo">表示カラムインデックス</param>
	''' <returns>本文表示文字列</returns>
	''' <remarks></remarks>
	Private Function GetItemData(ByVal objSubjectSetting As CSubjectSetting, ByVal intItemNo As Integer) As String
		' intItemNo is a column's ItemNo, not its display position. 0 is the status text, 1 the
		' number, 2 the title, and any other value gives an empty cell.
		Select Case intItemNo
			Case 0
				Return m_ParameterInfo.GetStatusMessage((objSubjectSetting.EditFlag))
			Case 1
				' For example, SubjectNo "3" shows as "03*" when it is the current default and as
				' "03 " otherwise. The trailing blank is accepted when btnDefaultSetting_Acs_Click
				' parses the text back.
				Dim strTitleNo As String = objSubjectSetting.SubjectNo.PadLeft(2, "0"c)
				If objSubjectSetting.IsDefault(myDefaultSubjectNo) Then
					Return strTitleNo + "*"
				Else
					Return strTitleNo + New String(" "c, 1)
				End If
			Case 2
				Return objSubjectSetting.SubjectTitle
			Case Else
				Return ""
		End Select
	End Function

	''' <summary>
	''' 本文表示用アイコンインデックスの取得
	''' </summary>
	''' <param name="objSubjectSetting">本文設定のインスタンス</param>
	''' <returns>アイコンインデックス</returns>
	''' <remarks></remarks>
	Private Function GetImageIndex(ByVal objSubjectSetting As CSubjectSetting) As Integer
		Dim intImageIndex As Integer = IMAGE_INDEX_NO_ENTRY

		' Delete shows the delete icon. ErrorDelete shows no-entry whatever IsEntry holds. Every
		' other flag depends only on whether a title is registered.
		Select Case objSubjectSetting.EditFlag
			Case EEditFlag.Delete
				intImageIndex = IMAGE_INDEX_DELETE
			Case EEditFlag.ErrorDelete
				intImageIndex = IMAGE_INDEX_NO_ENTRY
			Case Else
				If objSubjectSetting.IsEntry = True Then
					intImageIndex = IMAGE_INDEX_REGISTED
				Else
					intImageIndex = IMAGE_INDEX_NO_ENTRY
				End If
		End Select

		Return intImageIndex
	End Function

#Region " リストビュー制御 "
	''' <summary>
	''' 登録データの表示
	''' </summary>
	''' <remarks></remarks>
	Public Sub DispListView()
		Me.Cursor = Cursors.WaitCursor

		' The default number is re-read before filling, so the "*" marker follows a change made by
		' btnDefaultSetting_Acs_Click.
		myDefaultSubjectNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo
		' リストビュー更新の開始
		lstTitle.BeginUpdate()
		' リストビューをクリア
		lstTitle.Items.Clear()
		lstTitle.ListViewItemSorter = Nothing  '並び替えは行わない
		' リストビューに 登録データをセットする
		For Each objSubjectSetting As CSubjectSetting In m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList
			' Column 0 always becomes the item text, and only the visible columns after it become
			' sub-items. A sub-item's position is therefore its count among visible columns, not
			' its column index.
			Dim lstItem As ListViewItem = lstTitle.Items.Add(GetItemData(objSubjectSetting, 0), GetImageIndex(objSubjectSetting))
			For intItemCnt As Integer = 1 To m_ParameterInfo.SubjectListColumn.Count - 1
				If m_ParameterInfo.SubjectListColumn.Item(intItemCnt).ColumnVisible Then
					lstItem.SubItems.Add(GetItemData(objSubjectSetting, m_ParameterInfo.SubjectListColumn.Item(intItemCnt).ItemNo))
				End If
			Next
			' The Tag links a row to its data: the subject number minus one is used as the index
			' into SubjectSettingList, so subject "05" maps to element 4.
			lstItem.Tag = Convert.ToInt32(objSubjectSetting.SubjectNo) - 1
		Next objSubjectSetting

		' リストビュー更新の終了
		lstTitle.EndUpdate()

		' The items were just cleared, so nothing is selected here, and the first row is selected
		' whenever the list is not empty.
		If (lstTitle.Items.Count > 0) AndAlso _
			 (lstTitle.SelectedItems.Count = 0) Then
			lstTitle.Items(0).Selected = True
		End If

		Call SetButtonsEnabled()

		Me.Cursor = Cursors.Default
	End Sub
	'2012 07/26 11000世代対応　文書件名追加対応 Add str
	Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)
		' The shared index is set from the row's Tag before GetObject is read, so the Tag decides
		' which entry is redrawn.
		intObjectIndex = GetObjectIndex(objListViewItem)

		Dim objSubjectSetting As CSubjectSetting = GetObject

		objListViewItem.ImageIndex = GetImageIndex(objSubjectSetting)

		' intItemCnt counts visible columns the same way DispListView added them, so each text
		' lands in the sub-item created for it.
		Dim intItemCnt As Integer = 0
		objListViewItem.SubItems.Item(intItemCnt).Text = GetItemData(objSubjectSetting, 0)
		For intColCnt As Integer = 1 To m_ParameterInfo.SubjectListColumn.Count - 1
			If m_ParameterInfo.SubjectListColumn.Item(intColCnt).ColumnVisible Then
				intItemCnt = intItemCnt + 1
				objListViewItem.SubItems.Item(intItemCnt).Text = GetItemData(objSubjectSetting, m_ParameterInfo.SubjectListColumn.Item(intColCnt).ItemNo)
			End If
		Next
	End Sub
	'2012 07/26 11000世代対応　文書件名追加対応 Add end
#End Region

#End Region

#Region " プロパティ "
	''' <summary>
	''' 選択行のデータアクセス
	''' </summary>
	''' <value>メモリ上にある選択行のデータインスタンス</value>
	''' <returns>メモリ上にある選択行のデータインスタンス</returns>
	''' <remarks></remarks>
	Private Property GetObject() As CSubjectSetting
		Get
			' This reads the working list at intObjectIndex, so every caller must set that field
			' before using this property.
			Return m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(intObjectIndex)
		End Get
		Set(ByVal Value As CSubjectSetting)
			m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(intObjectIndex) = Value
		End Set
	End Property

	Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer
		Return Convert.ToInt32(intListViewItem.Tag)
	End Function

	''' <summary>
	''' 削除などの適用範囲ごとのデータアクセス
	''' </summary>
	''' <param name="intSelectedIndex">データ取得元の選択肢</param>
	''' <returns>メモリ上にある選択行のデータインスタンス</returns>
	''' <remarks></remarks>
	Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CSubjectSetting

		' As a side effect, intObjectIndex is left pointing at the chosen entry for later
		' GetObject calls. Nothing is returned when no row is selected.
		intObjectIndex = SelectedObjectIndex(intSelectedIndex)
		If intObjectIndex < 0 Then
			Return Nothing
		End If

		Return GetObject
	End Function

	Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer
		If lstTitle.SelectedItems.Count = 0 Then
			Return -1
		End If
		' intSelectedIndex is a position within the current selection, not within the whole list.
		Return GetObjectIndex(lstTitle.SelectedItems.Item(intSelectedIndex))
	End Function
#End Region
	Private Sub MfpTitleSetting_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub
	''' <summary>
	''' ロードイベント処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub MfpTitleSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Call DispListView()
		myOriginalDefaultSubjectNo = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo
	End Sub

#Region " ボタンとコンテキストメニューの使用可能状態 "

	''' <summary>
	''' ボタンとコンテキストの使用可能状態を設定する
	''' </summary>
	''' <remarks></remarks>
	Public Sub SetButtonsEnabled()
		' With one row selected, the default button is offered only for a non-default entry, and
		' both it and delete need IsExist. With several rows selected, only delete can be enabled,
		' and only when at least one selected entry has a registered title.
		Select Case lstTitle.SelectedItems.Count
			Case 0
				SetEnabledEditButton(False)
				SetEnabledDeleteButton(False)
				SetEnabledDefaultSettingButton(False)
			Case 1
				SetEnabledEditButton(True)

				SetEnabledDefaultSettingButton(Not SelectedObject(0).IsDefault(myDefaultSubjectNo))
				If SelectedObject(0).IsExist Then
					SetEnabledDeleteButton(True)
				Else
					SetEnabledDeleteButton(False)
					SetEnabledDefaultSettingButton(False)
				End If
			Case Else
				SetEnabledEditButton(False)
				SetEnabledDefaultSettingButton(False)
				SetEnabledDeleteButton(isEnableDeleteButton())
		End Select
	End Sub

	''' <summary>
	''' Each of these setters keeps the form button, the context-menu item and the host view's edit
	''' menu item in step.
	''' </summary>
	Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)
		btnEdit_AcsD.Enabled = blnEnabled
		ctmEdit.Enabled = blnEnabled
		'2011/06/20 プラグインタイトルバーの機能呼び出しから実行可／不可
		m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled
	End Sub

	Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)
		btnDelete_Acs.Enabled = bEnabled
		ctmDelete.Enabled = bEnabled
		m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled
	End Sub

	Private Sub SetEnabledDefaultSettingButton(ByVal bEnabled As Boolean)
		btnDefaultSetting_Acs.Enabled = bEnabled
		ctmDefaultSetting.Enabled = bEnabled
		m_ParameterInfo.FDeviceView.mnuEditSetDefault.Enabled = bEnabled
	End Sub

#End Region

#Region " その他 イベント関連処理 "
	Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
		' PerformClick raises Click only when the button can be selected, so a double-click does
		' nothing while editing is disabled.
		btnEdit_AcsD.PerformClick()
		Call SetButtonsEnabled()
	End Sub

	Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
		Call SetButtonsEnabled()
	End Sub

	Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
		Call SetButtonsEnabled()
	End Sub

	''' <summary>
	''' Context-menu items reuse the button handlers through PerformClick, so they also obey each
	''' button's enabled state.
	''' </summary>
	Private Sub ctmEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		btnEdit_AcsD.PerformClick()
	End Sub

	Private Sub ctmDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		btnDelete_Acs.PerformClick()
	End Sub

	Private Sub ctmDefaultSetting_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		btnDefaultSetting_Acs.PerformClick()
	End Sub

#End Region

#Region " イベント処理 "

	''' <summary>
	''' 本文消去ボタンイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' After confirmation, each selected entry is marked: None or Modified become Delete, and
		' Add, ErrorAdd or Modified_to_Delete become ErrorDelete. Other flags stay as they are,
		' and every selected entry loses its default mark.
		If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then
			For intListCnt As Integer = 0 To lstTitle.SelectedItems.Count - 1
				Select Case SelectedObject(intListCnt).EditFlag
					Case EEditFlag.None, EEditFlag.Modified
						SelectedObject(intListCnt).EditFlag = EEditFlag.Delete
					Case EEditFlag.Add
						SelectedObject(intListCnt).EditFlag = EEditFlag.ErrorDelete
					Case EEditFlag.ErrorAdd, EEditFlag.Modified_to_Delete
						SelectedObject(intListCnt).EditFlag = EEditFlag.ErrorDelete
				End Select
				SelectedObject(intListCnt).SetDefault(False)

				'02-02-02-02 Modify Start
				Call DispListViewItem(lstTitle.SelectedItems.Item(intListCnt))
				'02-02-02-02 Modify End

			Next
			Call SetButtonsEnabled()
			lstTitle.Focus()

			' This runs only when the deletion was confirmed, so the tree is refreshed only after
			' an actual change.
			Call m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
		End If
	End Sub

	''' <summary>
	''' デフォルト設定ボタンイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub btnDefaultSetting_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' The row position is saved because DispListView below clears the list and selects row 0.
		Dim iItemSub As Integer = lstTitle.SelectedIndices(0)

		' The number is read back from the first sub-item: "04 " parses to 4, since trailing
		' blanks are accepted, and is stored as "4" without padding.
		m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ScanDefault.SendDetailMode.Email.SubjectNo = Convert.ToInt32(lstTitle.SelectedItems(0).SubItems(1).Text).ToString
		DispListView()

		lstTitle.SelectedItems.Clear()
		lstTitle.Items.Item(iItemSub).Selected = True
		' Flags are recalculated after the default has moved. Every row is then redrawn, because
		' DispListView filled the rows before that recalculation.
		setListViewItemStatus()
		For Each objItem As ListViewItem In lstTitle.Items
			Call DispListViewItem(objItem)
		Next
		Call SetButtonsEnabled()
		lstTitle.Focus()

		Call m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
	End Sub

	Private Sub setListViewItemStatus()
		'2012 07/26 11000世代対応　文書件名追加対応 Add str
		Dim i As Integer = 0
		' Row i and element i are treated as the same entry here, in both the working list and
		' DeviceDataB02.
		For i = 0 To lstTitle.Items.Count - 1
			intObjectIndex = i
			If GetOriginalInfo(i).EditFlag = EEditFlag.ErrorDelete AndAlso GetObject.EditFlag = EEditFlag.Add Then
				'追加⇒書き込みタイミングを遅延する（削除を変更する）　でキャンセルされた状態
				Continue For
			End If

			Dim EditFlag_Original As EEditFlag

			EditFlag_Original = GetOriginalInfo(i).EditFlag

			' An entry that is identical to its original while the default is unchanged gets its
			' original flag back, which undoes flags set by earlier default moves.
			If GetObject.Equals(GetOriginalInfo(i)) AndAlso
				 myOriginalDefaultSubjectNo.Equals(myDefaultSubjectNo) Then
				GetObject.EditFlag = EditFlag_Original
			ElseIf myOriginalDefaultSubjectNo.Equals(GetObject.SubjectNo) OrElse
				 myDefaultSubjectNo.Equals(GetObject.SubjectNo) Then
				' For the old and the new default entry, a Modified or ErrorDelete flag is reset
				' to None and any other flag is kept.
				If GetObject.EditFlag = EEditFlag.Modified OrElse
					 GetObject.EditFlag = EEditFlag.ErrorDelete Then
					GetObject.EditFlag = EEditFlag.None
				End If
			Else
				' For the remaining entries: an unchanged entry gets its original flag, an
				' originally ErrorDelete entry that now differs becomes Add, an unregistered entry
				' becomes Delete, and anything else becomes None.
				If GetObject.Equals(GetOriginalInfo(i)) Then
					GetObject.EditFlag = EditFlag_Original
				ElseIf EditFlag_Original = EEditFlag.ErrorDelete Then
					GetObject.EditFlag = EEditFlag.Add
				ElseIf Not GetObject.IsEntry Then
					GetObject.EditFlag = EEditFlag.Delete
				Else
					GetObject.EditFlag = EEditFlag.None
				End If
			End If
		Next
		'2012 07/26 11000世代対応　文書件名追加対応 Add end
	End Sub
	Private Function GetOriginalInfo(ByVal intIndex As Integer) As CSubjectSetting
		' This returns the original entry from DeviceDataB02, indexed the same way as the working
		' list.
		Return m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Item(intIndex)
	End Function
	''' <summary>
	''' 本文編集ボタンイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Dim objDialog As FSubjectEdit = New FSubjectEdit(m_ParameterInfo, m_DeviceInfo, Validater.DefDevicePermanentSetting_Scan.SubjectInfoList.SubjectInfo.SubjectTitle)

		'02-02-02-04 Modify Start
		intObjectIndex = SelectedObjectIndex(0)
		objDialog.EditIndex = intObjectIndex

		' The dialog receives the working and original Scan settings plus the edited index. On OK,
		' only the title at that index is taken back from EditScan.
		objDialog.EditScan = m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.Copy()
		objDialog.OriginalScan = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.Copy()

		'02-02-02-04 Modify End
		If objDialog.ShowDialog = DialogResult.OK Then
			'2012 07/26 11000世代対応　文書件名追加対応 Add str
			'02-02-02-01 Modify Start
			Dim Org_EditFlag As EEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
			' If the new title equals the original one, the original flag is restored. Otherwise
			' Modified becomes None, ErrorDelete becomes Add, and other flags are unchanged.
			If objDialog.EditScan.SubjectSettingList(intObjectIndex).SubjectTitle.Equals(GetOriginalInfo(intObjectIndex).SubjectTitle) Then
				GetObject.EditFlag = Org_EditFlag
			Else
				Select Case Org_EditFlag
					Case EEditFlag.Modified
						GetObject.EditFlag = EEditFlag.None
					Case EEditFlag.ErrorDelete
						GetObject.EditFlag = EEditFlag.Add
					Case Else
				End Select
			End If
			'02-02-02-02 Modify End
			'2012 07/26 11000世代対応　文書件名追加対応 Add end
			GetObject.SubjectTitle = objDialog.EditScan.SubjectSettingList(intObjectIndex).SubjectTitle

			' Saving through the dialog always marks the entry as registered, which changes its
			' icon and can enable the delete button.
			GetObject.IsEntry = True

			'02-02-02-02 Modify Start
			Call DispListViewItem(lstTitle.SelectedItems.Item(0))
			'02-02-02-02 Modify End
		End If
		' These steps also run after Cancel, so the buttons and the tree are refreshed even when
		' nothing changed.
		Call SetButtonsEnabled()
		objDialog.Dispose()
		objDialog = Nothing
		lstTitle.Focus()

		Call m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
	End Sub

	Private Function isEnableDeleteButton() As Boolean
		For intListCnt As Integer = 0 To lstTitle.SelectedItems.Count - 1
			' Here the data index is the row's position in the list, and intObjectIndex is changed
			' as a side effect.
			intObjectIndex = lstTitle.SelectedItems.Item(intListCnt).Index
			If GetObject.IsEntry Then
				Return True
			End If
		Next
		Return False
	End Function
#End Region

End Class
End Namespace
