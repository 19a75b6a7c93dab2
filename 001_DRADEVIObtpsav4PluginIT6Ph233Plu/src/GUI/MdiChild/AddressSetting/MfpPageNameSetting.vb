' A list view shows each program page name entry of the device's address data, lets the user
' rename an entry through a dialog, and marks entries for deletion. DispListView builds one row
' per entry and stores the entry's zero-based list position in the row's Tag. The handlers read
' that Tag back and go through the shared field intObjectIndex and the GetObject property, so
' intObjectIndex must be set before GetObject is read or written. New edit flags are chosen by
' comparing the working entry with the entry at the same position in DeviceDataB02. After every
' selection change, edit or delete, SetButtonsEnabled recomputes the enabled state of the form
' buttons, the context menu and the device view menu.
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.Parameter
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.Config.Address
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.DeviceViewCtrl.ProgramCtrl.Address
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.AuthenticationSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.AdvSecSetting
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.MdiChild.AddressSetting
Public Class MfpPageNameSetting
    Inherits AbstractMfpView

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceManagementInfo"></param>
    ''' <param name="_DeviceInfo"></param>
    ''' <param name="_ParameterInfo"></param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)

        ' The base constructor runs first, then InitializeComponent, and myInit runs last because
        ' it styles and wires controls that InitializeComponent creates.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Call myInit()

    End Sub

#End Region

#Region "定型処理"

    ''' <summary>
    ''' Control initate setting
    ''' </summary>
    Private Sub myInit()

        ' The title comes from the parameter info, and the delete confirmation in
        ' btnDelete_Acs_Click shows its question through this instance.
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        'set ToolTip property
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)

        ' Columns are set up here, but rows are only filled when DispListView is called.
        InitListView()

        'Add EventHandler
        AddHandler Me.lstTitle.MouseUp, AddressOf lstTitle_MouseUp
        ' Mouse, key and double-click events all end in SetButtonsEnabled, so the buttons follow
        ' the current selection.
        AddHandler Me.lstTitle.KeyUp, AddressOf lstTitle_KeyUp
        AddHandler Me.lstTitle.DoubleClick, AddressOf lstTitle_DoubleClick

    End Sub

    ''' <summary>
    ''' InitListView
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()

        ' The list view gets the shared style, the edit context menu and the state image list that
        ' the IMAGE_INDEX constants point into.
        CFormUtility.SetListViewStyle(Me.lstTitle, Me.EditContextMenu, Me.imgState, True)

        ' Columns are rebuilt from PageNameListColumn, and both DispListView and DispListViewItem
        ' read the same collection to place sub-item text.
        CSubjectContent.ResetListColumns(m_ParameterInfo.PageNameListColumn, Me.lstTitle)

    End Sub

    ''' <summary>
    ''' Get ItemData of the specified object by Item No.
    ''' </summary>
    Private Function GetItemData(ByVal objPageNameSetting As CProgramPageName, _
        ByVal intItemNo As Integer) As String

        ' Item numbers select the cell text: 0 is the status text for EditFlag, 1 is the range of
        ' program keys the page covers, 2 is the page name, and any other number gives an empty
        ' string.
        Select Case intItemNo
            Case 0
                Return m_ParameterInfo.GetStatusMessage(objPageNameSetting.EditFlag)
            Case 1
                Dim intFirstIndex As Integer = Convert.ToInt32(objPageNameSetting.Index)
                Dim intPerPage As Integer = Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramKeyPerPage)
                ' Example: with Index 3 and 12 keys per page, the start is (3-1)*12+1 = 25 and the
                ' end is 12*3 = 36, so the page covers keys 25 to 36.
                Dim intStartValue As Integer = (intFirstIndex - 1) * intPerPage + 1
                Dim intEndValue As Integer = intPerPage * intFirstIndex

                ' The end is clamped to the key configuration's MaxValue, so the last page can be
                ' shorter. With MaxValue 30, the example above ends at 30 instead of 36.
                If intEndValue > Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue) Then
                    intEndValue = Convert.ToInt32(m_DeviceInfo.DeviceData.Address.ProgramKeyConfiguration.MaxValue)
                End If

                ' PadLeft only pads values shorter than three digits, and one trailing space is
                ' appended. The example gives "025 - 030 ".
                Return intStartValue.ToString().PadLeft(3, "0"c) + " - " + intEndValue.ToString().PadLeft(3, "0"c) + New String(CChar(" "), 1)
            Case 2

                Return objPageNameSetting.Name

            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Get Image index
    ''' </summary>
    Private Function GetImageIndex(ByVal objPageNameSetting As CProgramPageName) As Integer

        ' If no case below changes it, the row shows the no-entry image.
        Dim image As Integer = IMAGE_INDEX_NO_ENTRY

        ' DELETE shows the delete image and REMOVE always shows no-entry. Any other flag shows the
        ' registered image only when IsEntry is true.
        Select Case objPageNameSetting.EditFlag

            Case CEnumDefine.EEditFlag.DELETE
                image = IMAGE_INDEX_DELETE
                Exit Select

            Case CEnumDefine.EEditFlag.REMOVE
                image = IMAGE_INDEX_NO_ENTRY

            Case Else
                If objPageNameSetting.IsEntry Then
                    image = IMAGE_INDEX_REGISTED
                Else
                    image = IMAGE_INDEX_NO_ENTRY
                End If

        End Select

        Return image

    End Function

#End Region

#Region "一覧の表示"

    ''' <summary>
    ''' Display program page name list
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DispListView()

        ' The wait cursor and BeginUpdate/EndUpdate span the whole rebuild, so the list is redrawn
        ' once.
        Me.Cursor = Cursors.WaitCursor

        Me.lstTitle.BeginUpdate()

        Me.lstTitle.Items.Clear()

        'Remove the sorter.
        Me.lstTitle.ListViewItemSorter = Nothing
        ' Removing the sorter before adding rows keeps them in list order, so row i matches list
        ' position i. setListViewItemStatus relies on this match.
        For Each objProgram As CProgramPageName In m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList
            ' The first column always shows item 0, the status text, whatever ItemNo column 0 has.
            Dim objListViewItem As ListViewItem = Me.lstTitle.Items.Add(Me.GetItemData(objProgram, 0), Me.GetImageIndex(objProgram))
            ' Hidden columns get no sub-item, so sub-item positions count only visible columns.
            For subItemCount As Integer = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
                If m_ParameterInfo.PageNameListColumn(subItemCount).ColumnVisible Then
                    objListViewItem.SubItems.Add(Me.GetItemData(objProgram, m_ParameterInfo.PageNameListColumn(subItemCount).ItemNo))
                End If
            Next subItemCount
            ' Index is treated as one-based, and the Tag keeps the zero-based position that
            ' GetObjectIndex reads back.
            objListViewItem.Tag = Convert.ToInt32(objProgram.Index) - 1
        Next objProgram

        Me.lstTitle.EndUpdate()

        ' The first row is selected only when nothing else is selected, so the edit button becomes
        ' usable after a fresh display.
        If Me.lstTitle.Items.Count > 0 AndAlso Me.lstTitle.SelectedItems.Count = 0 Then
            Me.lstTitle.Items(0).Selected = True
        End If

        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "一覧アイテムの表示更新"

    ''' <summary>
    ''' Display program panel page name list
    ''' </summary>
    Private Sub DispListViewItem(ByVal objListViewItem As ListViewItem)

        ' Setting the shared field points GetObject at this row's entry.
        intObjectIndex = GetObjectIndex(objListViewItem)

        Dim objProgramPageNameSetting As CProgramPageName = GetObject

        objListViewItem.ImageIndex = GetImageIndex(objProgramPageNameSetting)

        ' The column counter moves only on visible columns, which matches the sub-item layout
        ' built in DispListView.
        Dim intColumnIndex As Integer = 0


        objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objProgramPageNameSetting, 0)
        For i As Integer = 1 To m_ParameterInfo.PageNameListColumn.Count - 1
            If m_ParameterInfo.PageNameListColumn(i).ColumnVisible Then
                intColumnIndex += 1
                objListViewItem.SubItems(intColumnIndex).Text = GetItemData(objProgramPageNameSetting, m_ParameterInfo.PageNameListColumn(i).ItemNo)
            End If
        Next i

    End Sub

#End Region

#Region "オブジェクト(データクラス) の取得"

    ''' <summary>
    ''' Get program page name object.
    ''' </summary>
    Private Property GetObject() As CProgramPageName
        Set(ByVal Value As CProgramPageName)
            ' Writing replaces the entry at intObjectIndex in the working list, and reading
            ' returns the entry at the same position.
            m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(intObjectIndex) = Value
        End Set
        Get
            Return m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(intObjectIndex)
        End Get

    End Property

    ''' <summary>
    ''' Get index of the specified object.
    ''' </summary>
    Private Function GetObjectIndex(ByVal intListViewItem As ListViewItem) As Integer

        ' The Tag holds the zero-based list position set in DispListView.
        Return Convert.ToInt32(intListViewItem.Tag)

    End Function

    ''' <summary>
    ''' Get the selected ProgramPageName object.
    ''' </summary>
    Private Function SelectedObject(ByVal intSelectedIndex As Integer) As CProgramPageName

        ' A result of -1 means nothing is selected, and in that case the shared field is left
        ' unchanged.
        Dim intObjectIndex As Integer = SelectedObjectIndex(intSelectedIndex)
        If intObjectIndex < 0 Then Return Nothing
        ' The shared field is updated before GetObject is used, so after this call it also points
        ' at the returned entry.
        Me.intObjectIndex = intObjectIndex

        Return GetObject
    End Function

    ''' <summary>
    ''' Get the object index of the seleted item..
    ''' </summary>
    Private Function SelectedObjectIndex(ByVal intSelectedIndex As Integer) As Integer

        ' intSelectedIndex is a position within SelectedItems, not within the data list.
        If Me.lstTitle.SelectedItems.Count = 0 Then Return -1

        Return Me.GetObjectIndex(Me.lstTitle.SelectedItems(intSelectedIndex))
    End Function

#End Region

#Region "フォームのコントロールに対するイベントハンドラ"

    ''' <summary>
    ''' Load page name setting
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MfpPageNameSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)

        Call Me.DispListView()

    End Sub

    ''' <summary>
    ''' Set buttons(Edit and Delete) enabled
    ''' </summary>
    Public Sub SetButtonsEnabled()

        ' With one row selected, edit is enabled, and delete is enabled only if the entry IsExist.
        ' With several rows, edit is disabled and delete follows isEnableDeleteButton.
        Select Case Me.lstTitle.SelectedItems.Count
            Case 0
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(False)
            Case 1
                ' This call also moves intObjectIndex to the selected entry.
                Dim objPageNameSetting As CProgramPageName = SelectedObject(0)
                SetEnabledEditButton(True)
                If objPageNameSetting.IsExist() Then
                    SetEnabledDeleteButton(True)
                Else
                    SetEnabledDeleteButton(False)
                End If
            Case Else
                SetEnabledEditButton(False)
                SetEnabledDeleteButton(isEnableDeleteButton())
        End Select
    End Sub

    ''' <summary>
    ''' Set Edit Button enabled
    ''' </summary>
    Private Sub SetEnabledEditButton(ByVal blnEnabled As Boolean)

        ' The form button, the context menu item and the device view's Modify menu are switched
        ' together so they stay in step.
        Me.btnEdit_AcsD.Enabled = blnEnabled
        Me.ctmEdit.Enabled = blnEnabled
        m_ParameterInfo.FDeviceView.mnuEditModify.Enabled = blnEnabled

    End Sub

    ''' <summary>
    ''' Set Delete Button enabled
    ''' </summary>
    Private Sub SetEnabledDeleteButton(ByVal bEnabled As Boolean)

        ' Delete is mirrored the same way on the form button, the context menu item and the device
        ' view's Remove menu.
        Me.btnDelete_Acs.Enabled = bEnabled
        Me.ctmDelete.Enabled = bEnabled
        m_ParameterInfo.FDeviceView.mnuEditRemove.Enabled = bEnabled

    End Sub

    ''' <summary>
    ''' Open program page name modify dialog
    ''' </summary>
    Private Sub lstTitle_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Double-clicking reuses the edit button's click path, and PerformClick has no effect
        ' while that button is disabled.
        Me.btnEdit_AcsD.PerformClick()
        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' When KeyUp event happened
    ''' </summary>
    Private Sub lstTitle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' When MouseUp event happened
    ''' </summary>
    Private Sub lstTitle_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Me.SetButtonsEnabled()

    End Sub

    ''' <summary>
    ''' Open program page name modify dialog
    ''' </summary>
    Private Sub ctmEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnEdit_AcsD.PerformClick()
    End Sub

    ''' <summary>
    '''  Delete the address item and Options Button are clicked.
    ''' </summary>
    Private Sub ctmDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.btnDelete_Acs.PerformClick()
    End Sub

    ''' <summary>
    ''' When "ページ名削除" button is clicked.
    ''' </summary>
    Private Sub btnDelete_Acs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Nothing changes unless the user answers Yes.
        If myMessageBox.ShowYesNoMsg("Message_DeleteAddressItem") = DialogResult.Yes Then

            For i As Integer = 0 To Me.lstTitle.SelectedItems.Count - 1

                Dim objProgramPageNameSetting As CProgramPageName = Me.SelectedObject(i)

                ' MODIFY and NONE become DELETE, while ADD, REGISTE and IMPORT become REMOVE.
                ' Entries already flagged DELETE or REMOVE keep their flag.
                Select Case objProgramPageNameSetting.EditFlag
                    Case CEnumDefine.EEditFlag.MODIFY, CEnumDefine.EEditFlag.NONE
                        objProgramPageNameSetting.EditFlag = CEnumDefine.EEditFlag.DELETE
                    Case CEnumDefine.EEditFlag.ADD
                        objProgramPageNameSetting.EditFlag = CEnumDefine.EEditFlag.REMOVE
                    Case CEnumDefine.EEditFlag.REGISTE, CEnumDefine.EEditFlag.IMPORT
                        objProgramPageNameSetting.EditFlag = CEnumDefine.EEditFlag.REMOVE
                End Select

                ' After the flag is set, the entry is reset through SetDefault(False) and its row
                ' is redrawn from the updated data.
                objProgramPageNameSetting.SetDefault(False)
                Me.DispListViewItem(Me.lstTitle.SelectedItems(i))

            Next i

            Me.SetButtonsEnabled()
            Me.lstTitle.Focus()
            ' The device tree is refreshed after the whole batch, not after each row.
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

        End If

    End Sub

    ''' <summary>
    '''  set list view item status
    ''' </summary>
    Private Sub setListViewItemStatus()

        ' Each row is compared with its baseline entry in DeviceDataB02 and given a new edit flag.
        ' The walk stops at the first row whose baseline is REMOVE while the working entry is ADD.
        Dim preEditFlg As CEnumDefine.EEditFlag

        ' Row i is treated as list position i, which holds because DispListView adds rows in list
        ' order without a sorter.
        For i As Integer = 0 To lstTitle.Items.Count - 2
            intObjectIndex = i
            If GetOriginalInfo(i).EditFlag = CEnumDefine.EEditFlag.REMOVE _
                AndAlso GetObject.EditFlag = CEnumDefine.EEditFlag.ADD Then
                Exit For
            End If

            preEditFlg = GetOriginalInfo(i).EditFlag

            ' If the entry equals its baseline, it takes the baseline flag. Otherwise a REMOVE
            ' baseline becomes ADD, an entry without IsEntry becomes DELETE, and anything else
            ' becomes MODIFY.
            If GetObject.Equals(GetOriginalInfo(i)) Then
                GetObject.EditFlag = preEditFlg
            ElseIf GetObject.Equals(GetOriginalInfo(i)) Then
                GetObject.EditFlag = preEditFlg
            Else
                If preEditFlg = CEnumDefine.EEditFlag.REMOVE Then
                    GetObject.EditFlag = CEnumDefine.EEditFlag.ADD
                Else
                    If Not GetObject.IsEntry Then
                        GetObject.EditFlag = CEnumDefine.EEditFlag.DELETE
                    Else
                        GetObject.EditFlag = CEnumDefine.EEditFlag.MODIFY
                    End If
                End If
            End If
            DispListViewItem(lstTitle.Items(i))
        Next

    End Sub

    ''' <summary>
    ''' The entry at the same position in DeviceDataB02 is the baseline that edit flags are judged
    ''' against.
    ''' </summary>
    Private Function GetOriginalInfo(ByVal intIndex As Integer) As CProgramPageName
        Return m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(intIndex)
    End Function

    ''' <summary>
    ''' When "ページ名編集" is clicked.
    ''' </summary>
    Private Sub btnEdit_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Edit is enabled only when exactly one row is selected, so the first selected row is the
        ' one being edited.
        Dim objFPageNameEdit As Setting.Address.SubjectContext.FPageNameEdit = New Setting.Address.SubjectContext.FPageNameEdit(m_ParameterInfo, m_DeviceInfo, DefAddress_PageName.Name)
        intObjectIndex = SelectedObjectIndex(0)
        objFPageNameEdit.EditIndex = intObjectIndex

        ' The dialog is given the working list, the key-range text for the edited page
        ' (GetItemData item 1), and the baseline list.
        objFPageNameEdit.EditPageName = m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList.Copy()
        objFPageNameEdit.PageLenge = Me.GetItemData(m_DeviceInfo.DeviceData.Address.ProgramPageNameInf.ProgramPageNameList(intObjectIndex), 1)
        objFPageNameEdit.OriginalPageName = m_DeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList.Copy()

        If objFPageNameEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim preEditFlg As CEnumDefine.EEditFlag = GetOriginalInfo(intObjectIndex).EditFlag
            ' If the new name equals the baseline name, the baseline flag is restored. Otherwise
            ' NONE becomes MODIFY and REMOVE becomes ADD, and any other flag is kept.
            If objFPageNameEdit.EditPageName(intObjectIndex).Name.Equals(GetOriginalInfo(intObjectIndex).Name) Then
                Me.GetObject.EditFlag = preEditFlg
            Else
                Select Case preEditFlg
                    Case CEnumDefine.EEditFlag.NONE
                        Me.GetObject.EditFlag = CEnumDefine.EEditFlag.MODIFY
                    Case CEnumDefine.EEditFlag.REMOVE
                        Me.GetObject.EditFlag = CEnumDefine.EEditFlag.ADD
                End Select
            End If

            ' The name is taken from the dialog's list at the same position, and the entry is
            ' marked as an entry whatever name was chosen.
            Me.GetObject.Name = objFPageNameEdit.EditPageName(intObjectIndex).Name
            Me.GetObject.IsEntry = True
            Me.DispListViewItem(Me.lstTitle.SelectedItems(0))

        End If

        Me.SetButtonsEnabled()

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        objFPageNameEdit.Dispose()
        objFPageNameEdit = Nothing

        Me.lstTitle.Focus()
        ' The tree is refreshed even when the dialog was cancelled.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' BTN_REMOVE is enabled or unenabled
    ''' </summary>
    Private Function isEnableDeleteButton() As Boolean
        ' Delete is allowed if any selected entry IsEntry. As a side effect, intObjectIndex is
        ' left on the last entry checked.
        For i As Integer = 0 To lstTitle.SelectedItems.Count - 1
            intObjectIndex = GetObjectIndex(lstTitle.SelectedItems(i))
            If GetObject.IsEntry Then
                Return True
            End If
        Next
        Return False
    End Function

#End Region

#Region "変数定義"

    ''' <summary>
    ''' a instance of Message box class
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Current selected object index
    ''' </summary>
    Private intObjectIndex As Integer

    ''' <summary>
    ''' Defines index of the image to be displayed in a program page name list row, when the program page name is registed.
    ''' </summary>
    Private Const IMAGE_INDEX_REGISTED As Integer = 0

    ''' <summary>
    ''' Defines index of the image to be displayed in a program page name list row, when the program page name is deleted.
    ''' </summary>
    Private Const IMAGE_INDEX_DELETE As Integer = 1

    ''' <summary>
    ''' Defines index of the image to be displayed in a program page name list row, when the program page name is not registed.
    ''' </summary>
    Private Const IMAGE_INDEX_NO_ENTRY As Integer = 2

#End Region

End Class
End Namespace
