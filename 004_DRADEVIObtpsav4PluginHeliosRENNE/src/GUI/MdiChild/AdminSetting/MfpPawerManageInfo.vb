' Shows four power-management settings of a device as rows in a list view: low-power time, sleep
' mode, weekly timer and working-day setting, each with a display text built from resource strings
' and the device's admin settings. The constructor builds the designer controls first and then
' myInit, which needs those controls and the base-class device and parameter data. Every refresh
' goes through ObjectToGUI to InitForm, whether it comes from Refrash, ReviewSubItem or the load
' handler. InitForm records the selected row, clears the list, re-adds the rows in a fixed order
' and selects the recorded index again.
Option Explicit On
Option Strict On

Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataContainer
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.WorkingDaySetting

Namespace GUI.MdiChild.AdminSetting
Public Class MfpPawerManageInfo
    Inherits AbstractMfpView

#Region "メンバー変数"
    Private myMessageBox As Library.CMessageBox
    Private myControl As Common.CControl
    Private myTypeList() As Common.CConst.TypeAdminSetting
    ''' <summary>
    ''' Row index saved by BeginUpdateListView and reused by EndUpdateListView, so the selection
    ''' survives the list being cleared and rebuilt.
    ''' </summary>
    Private mySelectedIndex As Integer
    ''' <summary>
    ''' Resource keys passed to CResource.GetResource to get the localized display texts.
    ''' </summary>
    Private Const WorkingDaySetting_FoundSetting As String = "FoundSetting"
    Private Const WorkingDaySetting_NotFoundSetting As String = "NotFoundSetting"
    Private Const Minutes As String = "Minutes"
    Private Const PowerManage_SleepNoSet As String = "PowerManageSleepNoSet"
    Private Const WeeklyTimer_Enable As String = "Enable"
    Private Const WeeklyTimer_Disable As String = "Disable"
    Private Const PermanentSetting_Act As String = "PermanentSettingAct"
    Private Const PermanentSetting_NotAct As String = "PermanentSettingNotAct"
#End Region

#Region "メソッド"

#Region "コンストラクタ"
    ''' <summary>
    ''' The base constructor receives the three info objects, and myInit reads m_ParameterInfo and
    ''' m_DeviceInfo from it. InitializeComponent must run before myInit because myInit uses
    ''' lstSetting, lblName and ToolTip1.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub
#End Region

    Private Sub myInit()
        'メッセージボックスインスタンス化
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        '一覧更新
        myControl = New Common.CControl(Me, m_DeviceInfo.DeviceDataB02.DeviceAdminSetting, Me.lstSetting, m_ParameterInfo, -1)

        '配色設定
        CFormUtility.SetControlStyle(Me, Me.ToolTip1)

        'タイトル
        CTitle.InitPanel(Me.lblName, Me.lblTitle_Acs)

        '一覧
        myControl.InitListView(22, True)
    End Sub
#End Region

    Private Sub InitForm()

        '一覧表示
        BeginUpdateListView()

        ' The order of these calls sets the row order, so a saved selection index points to the
        ' same setting after a rebuild.
        CreateViewSubItem("ColumnName_LowPowerSetting", Common.CConst.TypeAdminSetting.ctlLowPowerSetting, myTypeList)
        CreateViewSubItem("ColumnName_SleepModeSetting", Common.CConst.TypeAdminSetting.ctlSleepModeSetting, myTypeList)
        CreateViewSubItem("ColumnName_WeeklyTimerSetting", Common.CConst.TypeAdminSetting.ctlWeeklyTimerSetting, myTypeList)
        CreateViewSubItem("ColumnName_WorkingDaySetting", Common.CConst.TypeAdminSetting.ctlWorkingDaySetting, myTypeList)

        ' Must follow the row additions, because it indexes into the newly filled Items
        ' collection.
        EndUpdateListView()

    End Sub

#Region "フォームイベント"
    'フォーム読み込み時
    Private Sub ObjectToGUI()
        Me.InitForm()
    End Sub

    Private Sub MfpSecurityInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ObjectToGUI()
    End Sub

#End Region

#Region "Refrashボタンが押されたとき"
    ''' <summary>
    ''' Rebuilds the rows from the current device data and reports Modify every time, whether or not
    ''' any value changed.
    ''' </summary>
    Public Function ReviewSubItem() As DataObjectV719.Device.Common.CEnumDefine.EEditFlag
        Me.InitForm()
        Return DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Modify
    End Function
#End Region

#Region " 一覧表示・編集処理 "

    Private Sub BeginUpdateListView()
        mySelectedIndex = 0
        If Me.lstSetting.SelectedItems.Count > 0 Then
            ' Only an index above 0 is saved, so having no selection and having the first row
            ' selected both lead to row 0 being selected after the rebuild.
            If Me.lstSetting.SelectedIndices(0) > 0 Then
                mySelectedIndex = Me.lstSetting.SelectedIndices(0)
            End If
        End If

        'リストビュー、ダミー項目のクリア
        Me.lstSetting.Items.Clear()
    End Sub

    Private Sub EndUpdateListView()
        '直前に選択されていた項目をさがす
        Me.lstSetting.Items(mySelectedIndex).Selected = True
    End Sub

    ''' <summary>
    ''' Adds one row: the localized name goes in the first column, the display value in the second,
    ''' and the setting type is kept in Tag so other code can tell the rows apart without parsing
    ''' text.
    ''' </summary>
    Private Sub CreateViewSubItem(ByVal strNameResource As String, ByVal enmType As Common.CConst.TypeAdminSetting, ByRef intListIndex() As Common.CConst.TypeAdminSetting)

        '表示名
        Dim myValue As String = CType(CResource.GetResource(strNameResource), String)
        Dim myDisplayValue As String = GetDisplayValue(enmType)

        '項目追加
        Dim item As ListViewItem
        item = Me.lstSetting.Items.Add(myValue)

        'それぞれの値をサブセットとして追加する.
        item.SubItems.Add(myDisplayValue)
        '隠し項目(タイプ格納)
        item.Tag = enmType

        'タイプリスト追加
        If (Not intListIndex Is Nothing) Then
            Dim i As Integer = intListIndex.GetUpperBound(0)
        End If
    End Sub

    Private Function GetDisplayValue(ByVal enmType As Common.CConst.TypeAdminSetting) As String
        Dim myValue As String = ""

        ' Any type not listed here returns an empty string, so its row has a blank value column.
        Select Case enmType
            Case Common.CConst.TypeAdminSetting.ctlLowPowerSetting

                ' The Minutes resource is used as a format string, and its placeholder receives
                ' the low-power DispValue.
                myValue = CType(String.Format(CResource.GetResource(Minutes), m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.LowPower.DispValue), String)


            Case Common.CConst.TypeAdminSetting.ctlSleepModeSetting

                ' When sleep mode is disabled, the minutes value is not shown and the "no sleep
                ' set" text is shown in its place.
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SleepMode.IsEnable Then
                    myValue = CType(String.Format(CResource.GetResource(Minutes), m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SleepMode.DispValue), String)
                Else
                    myValue = CType(CResource.GetResource(PowerManage_SleepNoSet), String)
                End If

            Case Common.CConst.TypeAdminSetting.ctlWeeklyTimerSetting

                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WeeklyTimer.IsEnable Then
                    myValue = CType(CResource.GetResource(WeeklyTimer_Enable), String)
                Else
                    myValue = CType(CResource.GetResource(WeeklyTimer_Disable), String)
                End If

            Case Common.CConst.TypeAdminSetting.ctlWorkingDaySetting
                'ワークタイムらシート表示名
                Dim myFromDate As System.DateTime = System.DateTime.Today
                ' If the working-day list is empty, this value stays as the current time, and the
                ' range shows today's date at both ends.
                Dim myTillDate As System.DateTime = System.DateTime.Now
                Dim myDate As System.DateTime
                Dim IsFoundSetting As Boolean = False

                ' Stops at the first entry that is enabled and dated today or later. Today has a
                ' midnight time, so an entry dated today counts. Example: an enabled entry for
                ' yesterday and a disabled entry for tomorrow give no match, so the
                ' NotFoundSetting text is used.
                For i As Integer = 0 To m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1
                    ' 本日の日付と比較し、先のデータで無効でなければ、表示対象あり
                    myDate = New System.DateTime(Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(i).Year), _
                                                    Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(i).Month), _
                                                    Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(i).Day))

                    ' A Year/Month/Day set that forms no valid date makes the DateTime constructor
                    ' throw ArgumentOutOfRangeException before this check is reached.
                    If myDate >= myFromDate AndAlso m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(i).IsEnable Then
                        IsFoundSetting = True
                        Exit For
                    End If
                Next

                '最後の設定時間
                If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count > 0 Then
                    ' The end date comes from the last entry in list order, not from the latest
                    ' date in the list, and it does not depend on whether that entry is enabled.
                    myTillDate = New System.DateTime(Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1).Year), _
                                                     Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1).Month), _
                                                     Convert.ToInt32(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Count - 1).Day))
                End If

                If IsFoundSetting Then
                    myValue = CType(CResource.GetResource(WorkingDaySetting_FoundSetting), String)
                Else
                    myValue = CType(CResource.GetResource(WorkingDaySetting_NotFoundSetting), String)
                End If

                ' The date range is added in both the found and the not-found case.
                myValue += GetDateAreaString(myFromDate, myTillDate)
        End Select

        Return myValue
    End Function

    ''' <summary>
    ''' ToShortDateString follows the current culture, so the range text, such as " ( start-end )",
    ''' changes with regional settings.
    ''' </summary>
    Private Function GetDateAreaString(ByVal objFromDate As System.DateTime, ByVal objTillDate As System.DateTime) As String

        Return " ( " _
            & objFromDate.ToShortDateString & "-" _
            & objTillDate.ToShortDateString & " )"

    End Function

#End Region

#Region "パブリックメソッド"
    ''' <summary>
    ''' Public way in for callers to redraw the rows from the current device data.
    ''' </summary>
    Public Sub Refrash()
        Me.ObjectToGUI()
    End Sub
#End Region

End Class
End Namespace
