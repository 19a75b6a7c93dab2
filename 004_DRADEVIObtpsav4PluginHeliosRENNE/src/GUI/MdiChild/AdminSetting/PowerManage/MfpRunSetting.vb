' Shows one month of days for a device as a list, each marked as running (on) or not, and lets the
' user switch selected future days between the two states. On Load, settings are read from the
' device's working-day list into a Hashtable keyed by "yyyy/MM/dd" strings. Every list row carries
' the same string in its Tag, so lookups, redraws and edits all go through that key. The year and
' month combos and the weekday filter decide which days are drawn, and the displayed year and
' month are saved into the parameter info for the next showing. GUIToObject copies the table back
' into a setting object, and ReviewSubItem compares the two device data copies.
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

''' <summary>
''' 運転設定(MFP用：月表示 - Runnning Setting Month View)コントロール
''' </summary>
''' <remarks>
''' </remarks>
Namespace GUI.MdiChild.AdminSetting.PowerManage
Public Class MfpRunSetting
    Inherits AbstractMfpView

#Region "メンバー定数"
    ''' <summary>
    ''' Requested edit for the selected rows: force on, force off, or flip each row's current value.
    ''' </summary>
    Private Enum ChangeType
        OnToOff
        OffToOn
        Reverse
    End Enum
    ''' <summary>
    ''' Image indexes for row icons; GetImageIndex returns one of these and GetSelectedRowStatus
    ''' counts rows by them.
    ''' </summary>
    Private Const IMAGE_INDEX_ON As Integer = 0
    Private Const IMAGE_INDEX_OFF As Integer = 1
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' メッセージボックス(祝日名称出力用)
    ''' </summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' 運転停止（表示/非表示)
    ''' </summary>
    Private myWeekDayFilter As CWeekDayFilter

    ''' <summary>
    ''' 設定情報
    ''' </summary>
    Private mySettingInfo As Hashtable

    ''' <summary>
    ''' コントロールクラス
    ''' </summary>
    Private myControl As CControl

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()
        ' Runs after InitializeComponent because myInit uses the designer-created controls such as
        ' lstDay, cmbYear and clbWeekDayFilter.
        Me.myInit()
    End Sub
#End Region

#Region "コントロールの初期化関連"
    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    Private Sub myInit()

        Me.myMessageBox = New CMessageBox(MyBase.m_ParameterInfo.MessageBoxTitle)
        Me.myControl = New CControl(Me _
                , MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting _
                , Me.lstDay _
                , MyBase.m_ParameterInfo _
                , -1)
        Me.myWeekDayFilter = New CWeekDayFilter(Me.clbWeekDayFilter, MyBase.m_ParameterInfo)

        'フォーム共通設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)
        CFormUtility.SetResourceContext(Me, Me.EditContextMenu)


        'パネルタイトル初期化
        CTitle.InitPanel(Me.lblTitle_Acs)


        ' Builds both combos here, before Load; ObjectToGUI later reselects their values and fills
        ' the list.
        Me.InitListView()
        ' The ItemCheck handler is attached only after this call, so any checks made during
        ' initialization do not reach DispListView before Load has filled mySettingInfo.
        Me.myWeekDayFilter.Initialize()

        'イベント設定
        AddHandler Me.clbWeekDayFilter.ItemCheck, AddressOf Me.clbWeekDayFilter_ItemCheck

    End Sub

    ''' <summary>
    ''' リストビュー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitListView()
        CFormUtility.SetListViewStyle(Me.lstDay, Me.EditContextMenu, Me.imgSetting, True)
        Utility.CRunSetting.ResetListColumns(MyBase.m_ParameterInfo.RunSettingColumn, Me.lstDay)
        Me.CreateYearCombo()
        Me.CreateMonthCombo()
    End Sub

    ''' <summary>
    ''' 年コンボを生成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateYearCombo()
        Dim listItem As ArrayList = New ArrayList
        Dim currentYear As Integer = DateTime.Today.Year
        Dim i As Integer
        ' Offers the current year and the next two, three entries in all.
        For i = currentYear To currentYear + 2
            listItem.Add(New CComboBoxListItem(i.ToString, i.ToString))
        Next
        CFormUtility.SetComboBoxItem(Me.cmbYear, listItem)
        ' A stored year earlier than the first offered year is raised to it.
        If currentYear > MyBase.m_ParameterInfo.RunSettingDispYear Then
            MyBase.m_ParameterInfo.RunSettingDispYear = currentYear
        End If
        Me.cmbYear.SelectedValue = MyBase.m_ParameterInfo.RunSettingDispYear.ToString
    End Sub
    ''' <summary>
    ''' 月コンボを生成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateMonthCombo()
        Dim selectedYear As Integer
        Dim currentYear As Integer
        Dim month As Integer
        Dim currentMonth As Integer
        Dim minMonth As Integer
        Dim listItem As ArrayList = New ArrayList

        selectedYear = Convert.ToInt32(Me.cmbYear.SelectedValue)
        currentYear = DateTime.Today.Year
        currentMonth = DateTime.Today.Month
        ' In the current year, months already past are not offered; any other listed year starts
        ' at month 1.
        If selectedYear = currentYear Then
            minMonth = currentMonth
        Else
            minMonth = 1
        End If
        For month = minMonth To 12
            listItem.Add(New CComboBoxListItem(month.ToString, month.ToString))
        Next
        CFormUtility.SetComboBoxItem(Me.cmbMonth, listItem)
        ' Raises a stored month below the first offered one. For example, if the list starts at
        ' month 6 and the stored month is 3, month 6 is selected and saved.
        If minMonth > MyBase.m_ParameterInfo.RunSettingDispMonth Then
            MyBase.m_ParameterInfo.RunSettingDispMonth = minMonth
        End If
        Me.cmbMonth.SelectedValue = MyBase.m_ParameterInfo.RunSettingDispMonth.ToString


    End Sub

    ''' <summary>
    ''' Builds the key shared by mySettingInfo and each row Tag; Chr(Keys.D0) is the character '0',
    ''' so month 3 and day 5 become "03" and "05".
    ''' </summary>
    Private Function GetDateString(ByVal intYear As Integer, ByVal intMonth As Integer, ByVal intDay As Integer) As String

        Return intYear.ToString.PadLeft(4, Microsoft.VisualBasic.Chr(Keys.D0)) _
            & "/" _
            & intMonth.ToString.PadLeft(2, Microsoft.VisualBasic.Chr(Keys.D0)) _
            & "/" _
            & intDay.ToString.PadLeft(2, Microsoft.VisualBasic.Chr(Keys.D0))
    End Function

    ''' <summary>
    ''' Rebuilds every row for the selected year and month, skipping weekdays hidden by the filter,
    ''' then saves that year and month as the display state.
    ''' </summary>
    Public Sub DispListView()
        Dim intDay As Integer
        Dim intDaysInMonth As Integer
        Dim lvItem As ListViewItem
        Dim yearSelected As Integer
        Dim monthSelected As Integer
        Dim currentDateString As String

        yearSelected = Convert.ToInt32(Me.cmbYear.SelectedValue)
        monthSelected = Convert.ToInt32(Me.cmbMonth.SelectedValue)

        intDaysInMonth = DateTime.DaysInMonth(yearSelected, monthSelected)

        Me.Cursor = Cursors.WaitCursor
        Me.lstDay.BeginUpdate()
        Me.lstDay.Items.Clear()
        ' Removing the sorter keeps rows in day order as they are added.
        Me.lstDay.ListViewItemSorter = Nothing

        For intDay = 1 To intDaysInMonth
            currentDateString = Me.GetDateString(yearSelected, monthSelected, intDay)
            ' Hidden weekdays get no row, so the selection and button state only ever cover
            ' visible days.
            If Me.IsView(currentDateString) Then
                'リストへの追加
                lvItem = Me.lstDay.Items.Add(Me.GetItemData(currentDateString), Me.GetImageIndex(currentDateString))
                lvItem.SubItems.Add(intDay.ToString)
                lvItem.SubItems.Add(MyBase.m_ParameterInfo.GetWeekDayNameByDate(currentDateString))
                ' The Tag holds the date key that StatusChange, DispListViewItem and
                ' GetSelectedRowStatus read back.
                lvItem.Tag = currentDateString

                '過去日付は薄色にする
                'それ以外については、土曜、日曜に色をつける
                If Convert.ToDateTime(currentDateString) < DateTime.Today Then
                    lvItem.ForeColor = SystemColors.ControlDark
                Else
                    Select Case Convert.ToDateTime(currentDateString).DayOfWeek
                        Case DayOfWeek.Sunday, DayOfWeek.Saturday
                            lvItem.ForeColor = Color.Red
                        Case Else
                            lvItem.ForeColor = SystemColors.WindowText
                    End Select
                End If
            End If
        Next
        
        Me.lstDay.EndUpdate()
        MyBase.m_ParameterInfo.RunSettingDispYear = yearSelected
        MyBase.m_ParameterInfo.RunSettingDispMonth = monthSelected


        ' Clear removed the selection, so the buttons are recomputed, which disables both.
        Me.SetButtonsEnabled()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "ボタン制御関連"
    Private Sub SetButtonsEnabled()

        ' With nothing selected, both the buttons and the matching context menu items are
        ' disabled.
        If Me.lstDay.SelectedItems.Count = 0 Then
            Me.SetEnableOnButton(False)
            Me.SetEnableOffButton(False)

            Return
        End If

        Dim blnOnEnable As Boolean = False
        Dim blnOffEnable As Boolean = False

        Me.GetSelectedRowStatus(blnOnEnable, blnOffEnable)
        Me.SetEnableOnButton(blnOnEnable)
        Me.SetEnableOffButton(blnOffEnable)

    End Sub
    Private Sub SetEnableOnButton(ByVal blnEnable As Boolean)
        Me.btnOn_Acs.Enabled = blnEnable
        Me.ctmOn.Enabled = blnEnable
    End Sub
    Private Sub SetEnableOffButton(ByVal blnEnable As Boolean)
        Me.btnOff_Acs.Enabled = blnEnable
        Me.ctmOff.Enabled = blnEnable
    End Sub
    ''' <summary>
    ''' Enables a button only when the selection has no past date and all rows share one state. For
    ''' example, three selected future on-days give onCount 3, so On is disabled and Off is enabled.
    ''' One on-day with one off-day disables both.
    ''' </summary>
    Private Sub GetSelectedRowStatus(ByRef blnOnEnable As Boolean, ByRef blnOffEnable As Boolean)
        Dim i As Integer
        Dim onCount As Integer = 0
        Dim offCount As Integer = 0
        Dim existsProcessedDate As Boolean = False
        Dim lvTagString As String


        blnOnEnable = False
        blnOffEnable = False


        For i = 0 To Me.lstDay.SelectedItems.Count - 1
            lvTagString = Convert.ToString(Me.lstDay.SelectedItems(i).Tag)

            'On数，Off数計算
            Select Case Me.GetImageIndex(lvTagString)
                Case IMAGE_INDEX_ON
                    onCount += 1
                Case IMAGE_INDEX_OFF
                    offCount += 1
            End Select
            '過去日付があるか？
            If existsProcessedDate = False Then
                ' Once a past date is found, later rows no longer re-test it, but they still add
                ' to the counts.
                existsProcessedDate = (Convert.ToDateTime(lvTagString) < DateTime.Today)
            End If

        Next

        If existsProcessedDate Then
            '一件でも過去日付が含まれていれば，ボタンは不可
            Exit Sub
        End If
        If onCount > 0 And offCount > 0 Then
            'On Off混在であれば，ボタンは不可
            Exit Sub
        End If
        If onCount = Me.lstDay.SelectedItems.Count Then
            'On日ばかり選択してあればオフボタンのみ
            blnOnEnable = False
        Else
            blnOnEnable = True
        End If
        If offCount = Me.lstDay.SelectedItems.Count Then
            'Off日ばかり選択してあればOnボタンのみ
            blnOffEnable = False
        Else
            blnOffEnable = True
        End If

    End Sub

#End Region

#Region "表示日制御関連"
    ''' <summary>
    ''' Delegates to the weekday filter using the day of week of the parsed key.
    ''' </summary>
    Private Function IsView(ByVal strDate As String) As Boolean


        IsView = Me.myWeekDayFilter.IsView(Convert.ToDateTime(strDate).DayOfWeek())

    End Function
#End Region

#Region "リストビューデータ制御関連"

    ''' <summary>
    ''' Row text: the start-running message for a stored True, and the no-setting message for a
    ''' stored False or a missing date.
    ''' </summary>
    Private Function GetItemData(ByVal strDate As String) As String
        Dim blnVal As Boolean

        If Me.mySettingInfo.ContainsKey(strDate) Then
            blnVal = Convert.ToBoolean(Me.mySettingInfo.Item(strDate))
            If blnVal Then
                Return MyBase.m_ParameterInfo.GetStartRunningMessage
            Else
                Return MyBase.m_ParameterInfo.GetNoSettingMessage
            End If
        End If

        Return MyBase.m_ParameterInfo.GetNoSettingMessage


    End Function
    Private Function GetImageIndex(ByVal strDate As String) As Integer
        Dim blnVal As Boolean

        If Me.mySettingInfo.ContainsKey(strDate) Then
            blnVal = Convert.ToBoolean(Me.mySettingInfo.Item(strDate))
            If blnVal Then
                Return IMAGE_INDEX_ON
            Else
                Return IMAGE_INDEX_OFF
            End If
        End If

        ' A date with no entry is shown as off.
        Return IMAGE_INDEX_OFF


    End Function
#End Region

#Region "データオブジェクト⇔UIデータ変換関連"
    ''' <summary>
    ''' Rebuilds mySettingInfo from the device data's working-day list, keyed by date, with IsEnable
    ''' as the value.
    ''' </summary>
    Private Sub ObjectToGUI()
        Try
            Dim intRecordCount As Integer
            Me.mySettingInfo = New Hashtable

            ' Hashtable.Add throws on a repeated date key; the Catch below then drops the rest of
            ' the records and skips drawing the list.
            For intRecordCount = 0 To Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1
                Me.mySettingInfo.Add(Me.GetDateString(Convert.ToInt32(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intRecordCount).Year), _
                    Convert.ToInt32(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intRecordCount).Month), _
                    Convert.ToInt32(Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intRecordCount).Day) _
                    ), _
                    Me.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intRecordCount).IsEnable)
            Next
            ' Restores the saved year and month before drawing. These values were already clamped
            ' when the combos were built.
            Me.cmbYear.SelectedValue = MyBase.m_ParameterInfo.RunSettingDispYear.ToString
            Me.cmbMonth.SelectedValue = MyBase.m_ParameterInfo.RunSettingDispMonth.ToString
            Me.DispListView()

        Catch ex As Exception
            ' Any failure leaves the table as built so far and the list undrawn.
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Writes back only the dates already in the target list; a key missing from the table reads as
    ''' Nothing, which Convert.ToBoolean turns into False.
    ''' </summary>
    Public Sub GUIToObject(ByRef objDeviceAdminSetting As DataObjectV719.Device.CDeviceAdminSetting)
        Dim intCount As Integer
        Dim strKey As String

        For intCount = 0 To objDeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1

            strKey = Me.GetDateString(Convert.ToInt32(objDeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intCount).Year), _
            Convert.ToInt32(objDeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intCount).Month), _
            Convert.ToInt32(objDeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intCount).Day) _
            )
            objDeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Item(intCount).IsEnable = Convert.ToBoolean(Me.mySettingInfo.Item(strKey))
        Next
    End Sub
#End Region


#Region "インターフェース関連"
    ''' <summary>
    ''' Compares the DeviceData and DeviceDataB02 working-day lists; equal lists mean no edit, and
    ''' anything else is reported as unknown rather than edited.
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag

        ' 修正チェック
        If MyBase.m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Equals(MyBase.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList) Then
            ' 修正なし
            Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EditFlag_NoEdit
        End If

        Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.EditFlag_UnKnown
    End Function

#End Region


#Region "イベント定義"
    ''' <summary>表示/非表示が変更されたらリストビュー内の要素についても変更する</summary>
    Private Sub clbWeekDayFilter_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        ' ItemCheck fires before the checked state changes, so the filter is updated from the
        ' event args before the list is redrawn.
        Me.myWeekDayFilter.SetFilterItem(e)
        Me.DispListView()
    End Sub
    Private Sub cmbYear_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbYear.SelectionChangeCommitted

        ' The months offered depend on the chosen year, so the month combo is rebuilt before the
        ' list.
        Me.CreateMonthCombo()
        Me.DispListView()
    End Sub

    Private Sub cmbMonth_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMonth.SelectionChangeCommitted

        Me.DispListView()
    End Sub
    Private Sub MfpRunSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ObjectToGUI()
    End Sub
    Private Sub lstDay_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstDay.KeyUp
        Me.SetButtonsEnabled()
    End Sub
    Private Sub lstDay_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstDay.MouseUp
        Me.SetButtonsEnabled()
    End Sub
    Private Sub lstDay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDay.DoubleClick
        ' Toggles only when a button is enabled, which means the selection is all future days of
        ' one state.
        If Me.btnOn_Acs.Enabled OrElse Me.btnOff_Acs.Enabled Then
            Me.StatusChange(ChangeType.Reverse)
            Me.SetButtonsEnabled()
        End If
    End Sub
    ''' <summary>
    ''' 設定情報を変更する
    ''' </summary>
    ''' <param name="enmChangeType"></param>
    ''' <remarks></remarks>
    Private Sub StatusChange(ByVal enmChangeType As ChangeType)
        ' Applies the change to every selected row, updates each row in place, then reports the
        ' change through myControl.
        Dim blnVal As Boolean = False
        Dim lvTagString As String
        For Each lvi As ListViewItem In Me.lstDay.SelectedItems
            lvTagString = Convert.ToString(lvi.Tag)
            Select Case enmChangeType
                Case ChangeType.OffToOn
                    blnVal = True
                Case ChangeType.OnToOff
                    blnVal = False
                Case ChangeType.Reverse
                    ' A date missing from the table reads as Nothing, which converts to False, so
                    ' Reverse turns it on.
                    blnVal = Not Convert.ToBoolean(Me.mySettingInfo.Item(lvTagString))
            End Select

            If Me.mySettingInfo.ContainsKey(lvTagString) Then
                Me.mySettingInfo.Item(lvTagString) = blnVal
            Else
                ' New dates are always stored as True, whatever blnVal holds.
                Me.mySettingInfo.Add(lvTagString, True)
            End If

            ' Updates just this row so the selection stays in place for SetButtonsEnabled
            ' afterwards.
            Me.DispListViewItem(lvi)
        Next

        ' Runs once after all rows change, passing the working-day enable type together with the
        ' parameter and device info.
        Me.myControl.DataChengedProcess(CConst.TypeAdminSetting.ctlWorkingDaySettingEnable, m_ParameterInfo, m_DeviceInfo)
    End Sub
    Private Sub DispListViewItem(ByVal objItem As ListViewItem)

        Dim strDate As String

        strDate = Convert.ToString(objItem.Tag)
        objItem.ImageIndex = Me.GetImageIndex(strDate)
        ' Subitem 0 is the row's own text, which is the first column set by DispListView.
        objItem.SubItems.Item(0).Text = Me.GetItemData(strDate)

    End Sub

    Private Sub btnOn_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOn_Acs.Click
        ' Buttons are recomputed afterwards because the selection now shares the new state, so the
        ' same button turns off.
        StatusChange(ChangeType.OffToOn)
        Me.SetButtonsEnabled()
    End Sub
    Private Sub btnOff_Acs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOff_Acs.Click
        StatusChange(ChangeType.OnToOff)
        Me.SetButtonsEnabled()
    End Sub
    Private Sub ctmOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmOn.Click
        ' The context menu items reuse the button handlers, so both paths run the same code.
        Me.btnOn_Acs.PerformClick()
    End Sub
    Private Sub ctmOff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctmOff.Click
        Me.btnOff_Acs.PerformClick()
    End Sub
#End Region
End Class
End Namespace
