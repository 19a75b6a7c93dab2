' Edits the limits a device applies when its external authentication server is down, plus a
' click-information overwrite switch. The screen is a list of settings beside a panel that shows
' one editor control at a time. On load, ObjectToGUI copies the editable device data into the
' controls with change handlers detached, rebuilds the list through InitForm, reattaches the
' handlers and selects the first row. Each edit goes through DataChengedProcess, which writes the
' controls back with GUIToObject and validates them. It then marks every row as error, updated or
' unchanged against the baseline copy in DeviceDataB02, sets the edit flags and notifies the
' parameter tree. Row positions are shared state: each control's Tag holds its row index and
' myTable holds that index plus one, and both are rebuilt whenever the list is.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AuthSetting
''' <summary>
''' [CCNTR-2864]
''' </summary>
Public Class MfpExServerDownSetting
    Inherits AbstractMfpView


#Region "Declaration"
    ''' <summary>
    ''' Subtracted from the list width before the column widths are shared out, so that the four
    ''' columns fit beside a vertical scrollbar.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22


    ''' <summary>
    ''' Subitem positions within each row; they match the order in which InitListView adds the
    ''' columns and CreateViewSubItem adds the subitems, so reordering one means reordering the
    ''' other.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3


    ''' <summary>
    ''' A limit stored as this value means the limit is switched off: ObjectToGUI derives the
    ''' is-flags from it, and GUIToObject writes it back whenever a limit box is unchecked.
    ''' </summary>
    Private Const CHECK_OFF As String = "0"

    ''' <summary>リソースキーの前部</summary>
    Private Const RESOURCE_GRPSETTING As String = "GUI_MdiChild_AuthSetting_MfpExServerDownSetting_pnlDetail_grpSetting_"

    ''' <summary>メッセージボックス</summary>
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Each list row's Tag holds one of these values, and every Select Case in the class maps them
    ''' to controls; noData has no control, so GetControl returns Nothing for it.
    ''' </summary>
    Public Enum TypeSetting
#Region "[共通]クリア欄"
        ''' <summary>noData</summary>
        noData = 0
#End Region

        ''' <summary>拡張サーバーダウン時の上限管理を設定する</summary>
        ctlServerDownLimit
        ''' <summary>プリント(トータル)</summary>
        ctlPrintLimit
        ''' <summary>プリント(カラー)</summary>
        ctlPrintLimitColor
        ''' <summary>プリント(ブラック)</summary>
        ctlPrintLimitMonochrome
        ''' <summary>個人ボックス</summary>
        ctlBoxLimit
        ''' <summary>課金</summary>
        ctlCollectionLimit
        ''' <summary>Click情報の上書き</summary>
        ctlClickInfoOverwrite
    End Enum

    ''' <summary>設定リストの一番上の(Indexが0)の項目のキー</summary>
    Private myListIndex As Integer
    ''' <summary>
    ''' Filled from resources at the end of myInit.
    ''' </summary>
    Private myIntervalTime As String
    ''' <summary>
    ''' Maps each TypeSetting that has a row in the list to that row's index plus one; InitForm
    ''' rebuilds it and GetmyIndex reads it.
    ''' </summary>
    Private myTable As Hashtable
#End Region
    ''' <summary>
    ''' Only builds the controls and the empty list; device values are loaded later by the Load
    ''' handler through ObjectToGUI.
    ''' </summary>
    Public Sub New(_DeviceManagementInfo As v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo, _DeviceInfo As CDevice, _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        ' フォームデザイナのサポートに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        ' 初期化
        Call myInit()
    End Sub
    ''' <summary>
    ''' Order matters: controls are initialised before docking, columns are created before any row
    ''' exists, and every editor is hidden until a row is selected.
    ''' </summary>
    Private Sub myInit()
        Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        Call DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility.SetControlStyle(Me, ToolTip1)
        'コントロール初期値設定
        Me.InitControl()
        '全てのコントロールの初期設定値
        AllInitialize()
        'リスト初期化
        Call Me.InitListView(SCROLLBAR_WIDTH)
        AllOff()
        myIntervalTime = CResource.GetResource("IntervalTimeMessage", "", "")
    End Sub
    ''' <summary>コントロール初期値設定</summary>
    Private Sub InitControl()
        ' These labels are passed to the numeric editors' InitControl exactly as declared, each
        ' starting as Nothing.
        Dim label As Label = Nothing
        Dim labelToOffUserControl As Label = Nothing
        Dim labelToPortOrCommunityUserControl As Label = Nothing
        Dim labelSupplementUserControl As Label = Nothing

        ' The two checkbox settings use the shorter overload; the five limit editors are set up as
        ' numeric-only text inputs.
        ctlServerDownLimit.InitControl(ToolTip1, m_ParameterInfo)
        ctlPrintLimit.InitControl(Nothing, ControlType.OnlyNumeric, label, ToolTip1, m_ParameterInfo)
        ctlPrintLimitColor.InitControl(Nothing, ControlType.OnlyNumeric, labelToOffUserControl, ToolTip1, m_ParameterInfo)
        ctlPrintLimitMonochrome.InitControl(Nothing, ControlType.OnlyNumeric, labelToPortOrCommunityUserControl, ToolTip1, m_ParameterInfo)
        ctlBoxLimit.InitControl(Nothing, ControlType.OnlyNumeric, labelSupplementUserControl, ToolTip1, m_ParameterInfo)
        ctlCollectionLimit.InitControl(Nothing, ControlType.OnlyNumeric, label, ToolTip1, m_ParameterInfo)
        ctlClickInfoOverwrite.InitControl(ToolTip1, m_ParameterInfo)

        ' Finds the check-plus-text editors by their runtime type name, shows each one's
        ' supplement label 5 pixels right of its text box and caps its input at 8 characters.
        For Each ctl As Control In Me.grpSetting.Controls
            If ctl.GetType().ToString().IndexOf("UserControl.UCtlCheckText") > -1 Then
                With CType(ctl, UserControl.UCtlCheckText)
                    .txtItem.lblSupplement.Visible = True
                    .txtItem.lblSupplement.Left = .txtItem.txtData.Right + 5
                    .txtItem.txtData.MaxLength = 8
                End With
            End If
        Next
        ' Runs after the loop so that the box limit's 4-character cap replaces the 8 set above.
        ctlBoxLimit.txtItem.txtData.MaxLength = 4

    End Sub

    ''' <summary>
    ''' 全てのコントロールの初期設定値
    ''' </summary>
    Private Sub AllInitialize()
        ' Every editor fills the same area; only one is visible at a time, chosen in
        ' lstSetting_SelectedIndexChanged.
        ctlServerDownLimit.Dock = DockStyle.Fill
        ctlPrintLimit.Dock = DockStyle.Fill
        ctlPrintLimitColor.Dock = DockStyle.Fill
        ctlPrintLimitMonochrome.Dock = DockStyle.Fill
        ctlBoxLimit.Dock = DockStyle.Fill
        ctlCollectionLimit.Dock = DockStyle.Fill
        ctlClickInfoOverwrite.Dock = DockStyle.Fill


    End Sub
#Region "リスト関連"
    ''' <summary>
    ''' リスト初期化
    ''' </summary>
    ''' <param name="intScrollBarWidth">スクロールバーの幅</param>
    ''' <remarks></remarks>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)

        ' Shares the usable width 10, 25 and 30 percent and gives the remainder to the result
        ' column. Example: a 622-pixel list leaves 600, giving 60, 150, 180 and 600 - 390 = 210.
        Dim dblWidth As Double = Convert.ToDouble(lstSetting.Width - intScrollBarWidth)
        Dim intColumn_Status As Integer = Convert.ToInt32(dblWidth * 0.1)
        Dim intColumn_Item As Integer = Convert.ToInt32(dblWidth * 0.25)
        Dim intColumn_Value As Integer = Convert.ToInt32(dblWidth * 0.3)
        ' Taking the remainder keeps the sum equal to the usable width after rounding; with 605
        ' pixels Convert.ToInt32 turns 60.5 into 60, 151.25 into 151 and 181.5 into 182, so the
        ' result column gets 212.
        Dim intColumn_Result As Integer = Convert.ToInt32(dblWidth) - (intColumn_Status + intColumn_Item + intColumn_Value)

        'Listbox初期化
        Me.lstSetting.BeginUpdate()
        ' Single selection with full-row highlight that stays visible without focus, since the
        ' selected row decides which editor the panel shows.
        Me.lstSetting.View = View.Details
        Me.lstSetting.MultiSelect = False
        Me.lstSetting.GridLines = True
        Me.lstSetting.CheckBoxes = False
        Me.lstSetting.HideSelection = False
        Me.lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstSetting.FullRowSelect = True
        Me.lstSetting.HoverSelection = False

        ' Columns are appended to any already present, so this runs once, from myInit.
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), intColumn_Status, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), intColumn_Item, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), intColumn_Value, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), intColumn_Result, HorizontalAlignment.Left)

        Me.lstSetting.EndUpdate()
    End Sub
    ''' <summary>
    ''' 全てのコントロールをOFFにする
    ''' </summary>
    Private Sub AllOff()
        ' Hides every editor; the selection handler then shows only the one for the selected row.
        ctlServerDownLimit.Visible = False
        ctlPrintLimit.Visible = False
        ctlPrintLimitColor.Visible = False
        ctlPrintLimitMonochrome.Visible = False
        ctlBoxLimit.Visible = False
        ctlCollectionLimit.Visible = False
        ctlClickInfoOverwrite.Visible = False
    End Sub

    ''' <summary>
    ''' SubItemの作成および設定一覧登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()
        ' Rows, table and counter are reset together so row indexes, control Tags and myTable
        ' entries restart from zero and Hashtable.Add never meets a key twice.
        myTable = New Hashtable
        myListIndex = 0
        Me.lstSetting.Items.Clear()
        'Listbox初期化
        Me.lstSetting.BeginUpdate()
        '拡張サーバーダウン時の上限を設定する
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerDownLimit", "", ""), TypeSetting.ctlServerDownLimit)
        'プリント(トータル)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_PrintLimit", "", ""), TypeSetting.ctlPrintLimit)
        ' Monochrome devices get no colour or black rows, so the later rows shift up: the box
        ' limit becomes row 2 instead of row 4, and control Tags and myTable follow that shift.
        If Not (m_DeviceInfo.IsMonoMachine) Then
            'プリント(カラー)
            Me.CreateViewSubItem(CResource.GetResource("ColumnName_PrintLimitColor", "", ""), TypeSetting.ctlPrintLimitColor)
            'プリント(ブラック)
            Me.CreateViewSubItem(CResource.GetResource("ColumnName_PrintLimitMonochrome", "", ""), TypeSetting.ctlPrintLimitMonochrome)
        End If
        'ボックス
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_BoxLimit", "", ""), TypeSetting.ctlBoxLimit)
        '課金
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_CollectionLimit", "", ""), TypeSetting.ctlCollectionLimit)
        'Click情報の上書き
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ClickInfoOverwrite", "", ""), TypeSetting.ctlClickInfoOverwrite)
        ' Ends the batched update before notifying the tree; this call passes all three flags
        ' False, while DataChengedProcess passes True, True, False.
        Me.lstSetting.EndUpdate()
        'm_ParameterInfoに更新を通知する
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub
    ''' <summary>
    ''' リスト項目の作成
    ''' </summary>
    ''' <param name="strName">リスト項目名</param>
    ''' <param name="enmType">リスト用オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        ' Builds one row: status text, item name, value text and an empty result column, in the
        ' COLUMN_ order.
        Dim lvItem As ListViewItem
        Dim strControlValue As String = Me.GetDisplayData(enmType)
        Dim strDefaultValue As String = Me.GetDefaultData(enmType)

        Dim strValue As String = Me.GetDisplayValue(enmType)

        ' A disabled editor gets no status text; an enabled one shows the update text when its
        ' current value differs from the baseline built by GetDefaultData.
        If Me.GetControl(enmType).Enabled = True Then
            lvItem = Me.lstSetting.Items.Add(Me.GetEditMode(strControlValue, strDefaultValue))
        Else
            lvItem = Me.lstSetting.Items.Add("")
        End If

        lvItem.SubItems.Add(strName)
        lvItem.SubItems.Add(strValue)
        lvItem.SubItems.Add("")
        ' The row Tag lets later code map a row back to its setting without relying on its
        ' position, which changes between colour and monochrome devices.
        lvItem.Tag = enmType

        'フォアカラーの設定
        Call Me.SetForeColor(lvItem, enmType)

        ' control tag
        Me.GetControl(enmType).Tag = Me.myListIndex.ToString()
        ' After InitForm the counter equals the number of rows built: 7 on a colour device, 5 on a
        ' monochrome one.
        Me.myListIndex += 1
        myTable.Add(enmType, myListIndex)
    End Sub

    ''' <summary>
    ''' Greys out rows whose editor is disabled; SetCtlEnabled reruns this for every row after it
    ''' changes enabling.
    ''' </summary>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        If Me.GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = SystemColors.WindowText
        Else
            objListViewItem.ForeColor = SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>
    ''' 項目のコントロールの現在の表示データを取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        ' noData and any value not listed return an empty string.
        Dim strResult As String = ""
        Select Case enmType
            Case TypeSetting.ctlServerDownLimit
                ' Each editor formats its own value; DataChengedProcess compares this string with
                ' GetDefaultData's, so both must use the same format.
                strResult = ctlServerDownLimit.GetValue()
            Case TypeSetting.ctlPrintLimit
                strResult = ctlPrintLimit.GetValue()
            Case TypeSetting.ctlPrintLimitColor
                strResult = ctlPrintLimitColor.GetValue()
            Case TypeSetting.ctlPrintLimitMonochrome
                strResult = ctlPrintLimitMonochrome.GetValue()
            Case TypeSetting.ctlBoxLimit
                strResult = ctlBoxLimit.GetValue()
            Case TypeSetting.ctlCollectionLimit
                strResult = ctlCollectionLimit.GetValue()
            Case TypeSetting.ctlClickInfoOverwrite
                strResult = ctlClickInfoOverwrite.GetValue()
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' Builds the baseline value from DeviceDataB02: checkbox settings become Boolean text through
    ''' Convert.ToString, and limits go through ctlPrintLimit.CreateValueList with "limit is not 0"
    ''' as the flag.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        Dim strResult As String = ""
        Select Case enmType
            Case TypeSetting.ctlServerDownLimit
                strResult = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting = "On")
            Case TypeSetting.ctlPrintLimit
                ' All five numeric items use ctlPrintLimit's CreateValueList, so their baseline
                ' values share one format regardless of which editor they belong to.
                strResult = ctlPrintLimit.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit <> "0",
                                                          m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit)
            Case TypeSetting.ctlPrintLimitColor
                strResult = ctlPrintLimit.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor <> "0",
                                                          m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor)
            Case TypeSetting.ctlPrintLimitMonochrome
                strResult = ctlPrintLimit.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome <> "0",
                                                          m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome)
            Case TypeSetting.ctlBoxLimit
                strResult = ctlPrintLimit.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit <> "0",
                                                          m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit)
            Case TypeSetting.ctlCollectionLimit
                strResult = ctlPrintLimit.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit <> "0",
                                                          m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit)
            Case TypeSetting.ctlClickInfoOverwrite
                ' Case-sensitive test; a baseline stored as "ON" would produce "False" here.
                strResult = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite = "On")
        End Select
        Return strResult
    End Function
    ''' <summary>
    ''' 項目のコントロールの表示テキストを取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        ' Produces the text for the value column, both when a row is created and when
        ' DataChengedProcess redraws it.
        Dim strResult As String = ""
        Dim strResourceKey As String

        Select Case enmType
            Case TypeSetting.ctlServerDownLimit
                ' Checkbox items pick their Checked or UnChecked resource text, keyed by the
                ' resource prefix followed by the control's Name.
                strResourceKey = RESOURCE_GRPSETTING + ctlServerDownLimit.Name
                strResult = ctlServerDownLimit.GetText(
                CResource.GetResource(strResourceKey + "_Checked", "", ""),
                CResource.GetResource(strResourceKey + "_UnChecked", "", ""))
            Case TypeSetting.ctlPrintLimit
                ' Numeric items pass an empty checked text and the UnChecked text keyed by
                ' ctlPrintLimit's Name, the same key for all five, then strip every colon from the
                ' result.
                strResult = ctlPrintLimit.GetText("",
                CResource.GetResource(RESOURCE_GRPSETTING + ctlPrintLimit.Name + "_UnChecked", "", "")).Replace(":", "")
            Case TypeSetting.ctlPrintLimitColor
                strResult = ctlPrintLimitColor.GetText("",
                CResource.GetResource(RESOURCE_GRPSETTING + ctlPrintLimit.Name + "_UnChecked", "", "")).Replace(":", "")
            Case TypeSetting.ctlPrintLimitMonochrome
                strResult = ctlPrintLimitMonochrome.GetText("",
                CResource.GetResource(RESOURCE_GRPSETTING + ctlPrintLimit.Name + "_UnChecked", "", "")).Replace(":", "")
            Case TypeSetting.ctlBoxLimit
                strResult = ctlBoxLimit.GetText("",
                CResource.GetResource(RESOURCE_GRPSETTING + ctlPrintLimit.Name + "_UnChecked", "", "")).Replace(":", "")
            Case TypeSetting.ctlCollectionLimit
                strResult = ctlCollectionLimit.GetText("",
                CResource.GetResource(RESOURCE_GRPSETTING + ctlPrintLimit.Name + "_UnChecked", "", "")).Replace(":", "")
            Case TypeSetting.ctlClickInfoOverwrite
                strResourceKey = RESOURCE_GRPSETTING + ctlClickInfoOverwrite.Name
                strResult = ctlClickInfoOverwrite.GetText(
                CResource.GetResource(strResourceKey + "_Checked", "", ""),
                CResource.GetResource(strResourceKey + "_UnChecked", "", ""))
        End Select
        Return strResult
    End Function

    ''' <summary>
    ''' 項目コントロールを取得
    ''' </summary>
    ''' <param name="enmType"></param>
    ''' <returns></returns>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        ' Callers read Enabled on the result without a Nothing check, so they must pass one of the
        ' seven listed values and never noData.
        Select Case enmType
            Case TypeSetting.ctlServerDownLimit
                Return ctlServerDownLimit
            Case TypeSetting.ctlPrintLimit
                Return ctlPrintLimit
            Case TypeSetting.ctlPrintLimitColor
                Return ctlPrintLimitColor
            Case TypeSetting.ctlPrintLimitMonochrome
                Return ctlPrintLimitMonochrome
            Case TypeSetting.ctlBoxLimit
                Return ctlBoxLimit
            Case TypeSetting.ctlCollectionLimit
                Return ctlCollectionLimit
            Case TypeSetting.ctlClickInfoOverwrite
                Return ctlClickInfoOverwrite
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>リソースからEditModeテキストを取得する
    ''' </summary>
    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        ' Any exception raised by the resource lookup is swallowed and yields an empty status.
        Try
            If isDirty = True Then
                Return CResource.GetResource("EditMode_Update", "", "")
            End If
            Return ""
        Catch ex As Exception

        End Try
        Return ""
    End Function
    ''' <summary>リソースからEditModeテキストを取得する
    ''' </summary>
    Private Function GetEditMode(strValue As String, strDefaultValue As String) As String
        ' Compares the two strings exactly, so any difference in case or spacing counts as an
        ' update.
        Try
            If strValue <> strDefaultValue Then
                Return CResource.GetResource("EditMode_Update", "", "")
            Else
                Return ""
            End If
        Catch ex As Exception

        End Try
        Return ""
    End Function
#End Region
#Region "イベント処理"
    Private Sub ObjectToGUI()
        Dim blnResult As Boolean = False
        ' Handlers are detached first so that SetData does not trigger DataChengedProcess while
        ' the list is still empty or holds rows from an earlier build.
        Call Me.RemoveHandlerProcess()
        ' '拡張サーバーダウン時の上限を設定する
        blnResult = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterLimit.ToUpper().Equals("On".ToUpper())
        ctlServerDownLimit.SetData(
            blnResult And
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting.ToUpper().Equals("On".ToUpper()),
            blnResult)
        'プリント(トータル)
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit = Not (m_DeviceInfo.DeviceData.Authentication.
                                                                                                                  AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit = CHECK_OFF)
        ' Every limit editor receives True as its third argument, whatever the server-down state;
        ' enabling is decided later by SetCtlEnabled.
        ctlPrintLimit.SetData(
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit,
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit,
            True
            )
        'プリント(カラー)
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor = Not (
                                                                                                                      m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor =
                                                                                                                      CHECK_OFF)
        ctlPrintLimitColor.SetData(
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor,
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor,
            True
            )
        'プリント(ブラック)
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome = Not (
                                                                                                                              m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome =
                                                                                                                              CHECK_OFF)
        ctlPrintLimitMonochrome.SetData(
           m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome,
           m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome,
           True
           )
        'ボックス
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit = Not (
                                                                                                                  m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit = CHECK_OFF)
        ctlBoxLimit.SetData(
          m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit,
          m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit,
          True
          )
        '課金
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit = Not (
                                                                                                                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit = CHECK_OFF)
        ctlCollectionLimit.SetData(
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit,
          m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit,
          True
          )
        ''Click情報の上書き
        m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit
        m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor
        m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome
        m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit
        m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit
        ' Unlike the checks above, ClickInfoOverwrite is compared case-sensitively with "On".
        ctlClickInfoOverwrite.SetData(
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite.Equals("On"),
            True
            )
        ' Rows are rebuilt only after every control holds its value, because CreateViewSubItem
        ' reads the controls for the status and value text.
        Call Me.InitForm()
        ' Handlers come back only once the list exists, so every later edit finds its row and its
        ' Tag.
        Call Me.AddHandlerProcess()

        ' InitForm always adds the server-down row first, so row 0 exists; selecting it shows that
        ' editor through lstSetting_SelectedIndexChanged.
        lstSetting.Items(0).Selected() = True
        ' Runs last so that enabling and greying use the values just loaded and reach every newly
        ' built row.
        SetCtlEnabled()
    End Sub
    ''' <summary>Cimarron荷の設定値を元の値と比較する</summary>
    ''' <returns>False:差異あり True:差異なし</returns>
    Private Function SettingValueEquals() As Boolean

        ' Returns False at the first field that differs between edited data and baseline, checking
        ' the server-down setting, the five limits, their five flags and ClickInfoOverwrite, in
        ' that order.
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting
        ) Then
            Return False
        End If

        'PrintLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit
        ) Then
            Return False
        End If

        'PrintLimitColor
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor
        ) Then
            Return False
        End If

        'PrintLimitMonochrome
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome
        ) Then
            Return False
        End If

        'BoxLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit
        ) Then
            Return False
        End If

        'CollectionLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit
        ) Then
            Return False
        End If

        'isPrintLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit
        ) Then
            Return False
        End If

        'isPrintLimitColor
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor
        ) Then
            Return False
        End If

        'isPrintLimitMonochrome
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome
        ) Then
            Return False
        End If

        'isBoxLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit
        ) Then
            Return False
        End If

        'isCollectionLimit
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit
        ) Then
            Return False
        End If
        'ClickInfoOverwrite
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite
        ) Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>Cimarron荷の設定値を元の値と比較する</summary>
    ''' <returns>False:差異あり True:差異なし</returns>
    Private Function SettingValueEqualsAnother() As Boolean

        ' Uses the same pattern for server fields outside this page: cash authentication, its
        ' expiry setting and date, and server reconnect with its interval time; True means none of
        ' them differ.
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsAuthenticationCash
        ) Then
            Return False
        End If

        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting
        ) Then
            Return False
        End If
        'CashExpirationDate 
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CashExpirationDate.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.CashExpirationDate
        ) Then
            Return False
        End If

        'IsServerReconnectSetting
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect
        ) Then
            Return False
        End If

        'ServerReconnectSettingIntervalTime 
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime.Equals(
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime
        ) Then
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Throws if given noData, since GetControl returns Nothing for it.
    ''' </summary>
    Private Sub ChangeEnabled(enmType As TypeSetting, blnEnabled As Boolean)
        GetControl(enmType).Enabled = blnEnabled
    End Sub

    Private Sub MfpServerDetailSetting_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Reloads the device data into the controls and rebuilds the list each time the form
        ' loads.
        Call Me.ObjectToGUI()
    End Sub

    ''' <summary>
    ''' Must stay paired with RemoveHandlerProcess; ObjectToGUI removes before adding, so each
    ''' control keeps a single subscription and every edit is processed once.
    ''' </summary>
    Private Sub AddHandlerProcess()
        ' UCtlCheck
        AddHandler ctlServerDownLimit.DataChanged, AddressOf ctlServerDownLimit_DataChanged
        ' UCtlCheckText
        AddHandler ctlPrintLimit.DataChanged, AddressOf ctlPrintLimit_DataChanged
        AddHandler ctlPrintLimitColor.DataChanged, AddressOf ctlPrintLimitColor_DataChanged
        AddHandler ctlPrintLimitMonochrome.DataChanged, AddressOf ctlPrintLimitMonochrome_DataChanged
        AddHandler ctlBoxLimit.DataChanged, AddressOf ctlBoxLimit_DataChanged
        AddHandler ctlCollectionLimit.DataChanged, AddressOf ctlCollectionLimit_DataChanged
        ' UCtlCheck
        AddHandler ctlClickInfoOverwrite.DataChanged, AddressOf ctlClickInfoOverwrite_DataChanged
    End Sub
    ''' <summary>
    ''' 拡張サーバーダウン時の上限を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ctlServerDownLimit_DataChanged(sender As Object, e As EventArgs)
        ' データ変更時のコントロールの状態設定
        SetCtlEnabled()
        ' SetCtlEnabled runs first so the limit editors' Enabled state is current before
        ' DataChengedProcess uses it to decide each row's status.
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlServerDownLimit)
    End Sub

    Private Sub SetCtlEnabled()
        ' The checkbox state is read first but is overridden to False when the server-down editor
        ' itself ends up disabled.
        Dim blnCheck As Boolean = ctlServerDownLimit.chkData_Acs.Checked

        ' Enabled only when cash authentication is on, CounterLimit is exactly "On" and
        ' AuthCasheFunction is "Enable" in any case. Example: all three hold but the box is
        ' unticked, so the five limit editors are disabled and their rows greyed.
        ctlServerDownLimit.Enabled = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash AndAlso
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterLimit.Equals("On") AndAlso m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.AuthCasheFunction.ToUpper().Equals("Enable".ToUpper)
        If Not ctlServerDownLimit.Enabled = True Then
            blnCheck = False
        End If
        ' ClickInfoOverwrite is not touched here and keeps whatever Enabled state it already has.
        ctlPrintLimit.Enabled = blnCheck
        ctlPrintLimitColor.Enabled = blnCheck
        ctlPrintLimitMonochrome.Enabled = blnCheck
        ctlBoxLimit.Enabled = blnCheck
        ctlCollectionLimit.Enabled = blnCheck

        ' Recolours every row, because one change to the server-down box can enable or disable
        ' several editors at once.
        For i As Integer = 0 To lstSetting.Items.Count - 1
            Call SetForeColor(lstSetting.Items(i), CType(lstSetting.Items(i).Tag, TypeSetting))
        Next i
    End Sub

    Private Sub ctlPrintLimit_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPrintLimit)
    End Sub
    Private Sub ctlPrintLimitColor_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPrintLimitColor)
    End Sub
    Private Sub ctlPrintLimitMonochrome_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPrintLimitMonochrome)
    End Sub
    Private Sub ctlBoxLimit_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlBoxLimit)
    End Sub
    Private Sub ctlCollectionLimit_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlCollectionLimit)
    End Sub
    Private Sub ctlClickInfoOverwrite_DataChanged(sender As Object, e As EventArgs)
        Call Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlClickInfoOverwrite)
    End Sub

    ''' <summary>
    ''' Mirror of AddHandlerProcess; in VB, removing a handler that is not attached has no effect,
    ''' so this also works before the first add.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        ' UCtlCheck
        RemoveHandler ctlServerDownLimit.DataChanged, AddressOf ctlServerDownLimit_DataChanged
        ' UCtlCheckText
        RemoveHandler ctlPrintLimit.DataChanged, AddressOf ctlPrintLimit_DataChanged
        RemoveHandler ctlPrintLimitColor.DataChanged, AddressOf ctlPrintLimitColor_DataChanged
        RemoveHandler ctlPrintLimitMonochrome.DataChanged, AddressOf ctlPrintLimitMonochrome_DataChanged
        RemoveHandler ctlBoxLimit.DataChanged, AddressOf ctlBoxLimit_DataChanged
        RemoveHandler ctlCollectionLimit.DataChanged, AddressOf ctlCollectionLimit_DataChanged
        ' UCtlCheck
        RemoveHandler ctlClickInfoOverwrite.DataChanged, AddressOf ctlClickInfoOverwrite_DataChanged
    End Sub
    ''' <summary>
    ''' Writes the controls back, validates, redraws every row's status and sets the edit flags;
    ''' only rows with enabled editors can show an error or an update.
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional IsNeedAllValidate As Boolean = True)
        Dim strErrMsg As String = ""
        Dim strDefaultData As String
        Dim strDisplayData As String
        Dim objErrorListItem As ErrorListItem = New ErrorListItem
        Dim blnCounterLimit As Boolean = False

        ' コントロールの現在のデータをセット
        Call GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode)

        '拡張サーバーダウン時の上限を設定する
        blnCounterLimit = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting = "On"

        ' When validation fails, GetErrorIndex is called for the changed item; its return value is
        ' not kept, but it may fill objErrorListItem.
        If Utility.CExServerDownSetting.Validator(
           m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo, blnCounterLimit _
           , strErrMsg) = False Then
            '複数のエラーが存在する場合の対応が必要
            Call Me.GetErrorIndex(enmType, objErrorListItem)
        End If
        Me.lstSetting.BeginUpdate()

        ' Every row is re-evaluated, not only the changed one, because a change to the server-down
        ' box can enable or disable the others.
        If lstSetting.Items.Count > 0 Then
            Dim myErrorFlg As Boolean = False
            Dim myUpdateFlg As Boolean = False

            For i As Integer = 0 To lstSetting.Items.Count - 1
                Dim enmNowType As TypeSetting = DirectCast(lstSetting.Items(i).Tag, TypeSetting)
                ' Both strings come from the same formatting paths that CreateViewSubItem used, so
                ' equal values mean the row matches the baseline.
                strDefaultData = GetDefaultData(enmNowType)
                strDisplayData = GetDisplayData(enmNowType)
                ' A row is in error when its editor is enabled and GetErrorIndex returns this
                ' row's own position. Example on a colour device: a colour-limit error maps to
                ' ctlPrintLimitColor.Tag "2", myTable holds 3 for that item, and 3 - 1 = 2
                ' matches, so row 2 shows the error.
                If GetControl(enmNowType).Enabled = True AndAlso GetErrorIndex(enmNowType, objErrorListItem) = i Then
                    Dim strErrorMessage As String = objErrorListItem.ErrorFormatPatternValue
                    lstSetting.Items(i).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                    lstSetting.Items(i).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmNowType)
                    ' The result column gets the resource text chosen by CValidateError.ToResource
                    ' from the error status and the format pattern value.
                    lstSetting.Items(i).SubItems(COLUMN_RESULT).Text = CResource.GetResource(CValidateError.ToResource(objErrorListItem.ErrorStatus, strErrorMessage), "", "")
                    objErrorListItem.ErrorFormatPatternValue = strErrorMessage

                    myErrorFlg = True
                ElseIf GetControl(enmNowType).Enabled = True AndAlso Not (strDefaultData = strDisplayData) Then
                    lstSetting.Items(i).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", "", "")
                    lstSetting.Items(i).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmNowType)
                    lstSetting.Items(i).SubItems(COLUMN_RESULT).Text = ""
                    myUpdateFlg = True
                Else
                    ' Disabled or unchanged rows have their status and result cleared, but their
                    ' value text is still refreshed.
                    lstSetting.Items(i).SubItems(COLUMN_STATUS).Text = ""
                    lstSetting.Items(i).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmNowType)
                    lstSetting.Items(i).SubItems(COLUMN_RESULT).Text = ""
                End If

            Next i
            ' Any error row sets both edit flags to MultiError, which takes precedence over
            ' updates.
            If myErrorFlg = True Then
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.MultiError
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDownEditFlag = CEnumDefine.EEditFlag.MultiError
            ElseIf myUpdateFlg = True Then
                ' Runs the cash expiry-date validator on the edited auth mode; the Or below
                ' evaluates both sides, so SettingValueEqualsAnother also always runs.
                Dim blnIsDirty = CAuthCashExpirationDateSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode, strErrMsg)

                If SettingValueEqualsAnother() Or blnIsDirty Then
                    ' ServerEditFlag becomes Update unless the detail page has already flagged
                    ' MultiError, which is left in place.
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDetailEditFlag <> CEnumDefine.EEditFlag.MultiError Then
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.Update
                    End If
                End If
                ' The server-down flag always becomes Update in this branch, whatever happened to
                ' ServerEditFlag.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDownEditFlag = CEnumDefine.EEditFlag.Update
            Else
                ' With no errors and no updates, the server-down flag returns to the baseline
                ' value, and the server flag does too only when the other server fields also match
                ' the baseline.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDownEditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerDownEditFlag
                'EditFlagの設定
                If SettingValueEqualsAnother() = True Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerEditFlag
                Else
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDetailEditFlag <> CEnumDefine.EEditFlag.MultiError Then
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.Update
                    End If
                End If
            End If
        End If

        Me.lstSetting.EndUpdate()
        ' Notifies the tree after every edit, with the first two flags True.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
    End Sub
    ''' <summary>
    ''' リスト選択Index変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lstSetting_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSetting.SelectedIndexChanged
        ' Clicking another row briefly leaves nothing selected; this guard keeps the current
        ' editor visible during that moment.
        If Me.lstSetting.SelectedIndices.Count > 0 Then

            AllOff()

            ' Shows only the editor whose TypeSetting matches the selected row's Tag.
            Select Case DirectCast(Me.lstSetting.Items(Me.lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                Case TypeSetting.ctlServerDownLimit
                    ctlServerDownLimit.Visible = True
                Case TypeSetting.ctlPrintLimit
                    ctlPrintLimit.Visible = True
                Case TypeSetting.ctlPrintLimitColor
                    ctlPrintLimitColor.Visible = True
                Case TypeSetting.ctlPrintLimitMonochrome
                    ctlPrintLimitMonochrome.Visible = True
                Case TypeSetting.ctlBoxLimit
                    ctlBoxLimit.Visible = True
                Case TypeSetting.ctlCollectionLimit
                    ctlCollectionLimit.Visible = True
                Case TypeSetting.ctlClickInfoOverwrite
                    ctlClickInfoOverwrite.Visible = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' GUIからオブジェクトデータへの設定
    ''' </summary>
    ''' <param name="objAuthMode">データ引渡し用オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objAuthMode As CAuthMode)
        Dim strDisplField As String = String.Empty
        Dim blnChecked As Boolean = False
        '拡張サーバーダウン時の上限を設定する
        ctlServerDownLimit.GetData(blnChecked)
        If blnChecked = True Then
            objAuthMode.ServerDownLimitSetting = "On"
        Else
            objAuthMode.ServerDownLimitSetting = "Off"
        End If
        'プリント(トータル)
        ctlPrintLimit.GetData(objAuthMode.ServerDownLimitSettingInfo.isPrintLimit, objAuthMode.ServerDownLimitSettingInfo.PrintLimit)
        If objAuthMode.ServerDownLimitSettingInfo.isPrintLimit = False Then
            objAuthMode.ServerDownLimitSettingInfo.PrintLimit = CHECK_OFF
        End If
        'プリント(カラー)
        ctlPrintLimitColor.GetData(objAuthMode.ServerDownLimitSettingInfo.isPrintLimitColor, objAuthMode.ServerDownLimitSettingInfo.PrintLimitColor)
        If objAuthMode.ServerDownLimitSettingInfo.isPrintLimitColor = False Then
            objAuthMode.ServerDownLimitSettingInfo.PrintLimitColor = CHECK_OFF
        End If
        'プリント(ブラック)
        ctlPrintLimitMonochrome.GetData(objAuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome, objAuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome)
        If objAuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome = False Then
            objAuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome = CHECK_OFF
        End If
        'ボックス
        ctlBoxLimit.GetData(objAuthMode.ServerDownLimitSettingInfo.isBoxLimit, objAuthMode.ServerDownLimitSettingInfo.BoxLimit)
        If objAuthMode.ServerDownLimitSettingInfo.isBoxLimit = False Then
            objAuthMode.ServerDownLimitSettingInfo.BoxLimit = CHECK_OFF
        End If
        '課金
        ctlCollectionLimit.GetData(objAuthMode.ServerDownLimitSettingInfo.isCollectionLimit, objAuthMode.ServerDownLimitSettingInfo.CollectionLimit)
        If objAuthMode.ServerDownLimitSettingInfo.isCollectionLimit = False Then
            objAuthMode.ServerDownLimitSettingInfo.CollectionLimit = CHECK_OFF
        End If
        'Click情報の上書き
        ctlClickInfoOverwrite.GetData(blnChecked)
        If blnChecked = True Then
            objAuthMode.ClickInfoOverwrite = "On"
        Else
            objAuthMode.ClickInfoOverwrite = "Off"
        End If
    End Sub

#End Region
#Region "Public"

    Public Sub Refresh2Temp(_DeviceInfo As CDevice)
        ' Works on a copy of the device passed in, then reloads the form from that copy.
        m_DeviceInfo = _DeviceInfo.Copy()
        Call ObjectToGUI()
        Me.lstSetting.BeginUpdate()
        ' Loops to Count - 2, so with 7 rows it makes 6 calls, for rows 0 to 5; each call redraws
        ' all rows and resets the flags. With no rows the loop does not run.
        For i As Integer = 0 To lstSetting.Items.Count() - 2 Step 1
            DataChengedProcess(i, DirectCast(lstSetting.Items(i).Tag, TypeSetting))
        Next
        Me.lstSetting.EndUpdate()
    End Sub

    ''' <summary>
    ''' 当該の項目がErrorListであればEerror Indexを返す
    ''' </summary>
    ''' <param name="enmType">設定項目</param>
    ''' <param name="objErrorListItem">ErrorListになければNothing</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetErrorIndex(ByVal enmType As TypeSetting, ByRef objErrorListItem As ErrorListItem) As Integer
        ' Scans the validator's errors, maps each server-down error to the row index held in the
        ' matching editor's Tag, and stops at the first one that belongs to enmType. Returns that
        ' index, or else the last index set during the scan, or -1 if none was set.
        Dim intIndex As Integer = -1
        For i As Integer = 0 To Validater.ErrorLists.Count() - 1 Step 1
            ' Only server-down errors are mapped; errors of other categories leave intIndex
            ' unchanged.
            If DirectCast(Validater.ErrorLists(i), ErrorListItem).ErrorCatecory = CATEGORY.SERVERDOWNLIMIT Then
                Select Case DirectCast(Validater.ErrorLists(i), ErrorListItem).ErrorItem_SERVERDOWNLIMIT

                    Case SERVERDOWNLIMIT.PrintLimitNumeric,
                         SERVERDOWNLIMIT.PrintLimitNecessary,
                         SERVERDOWNLIMIT.PrintLimitMinValue,
                         SERVERDOWNLIMIT.PrintLimitMaxValue
                        intIndex = Convert.ToInt32(ctlPrintLimit.Tag)
                    Case SERVERDOWNLIMIT.PrintLimitColorNumeric,
                         SERVERDOWNLIMIT.PrintLimitColorNecessary,
                         SERVERDOWNLIMIT.PrintLimitColorMinValue,
                         SERVERDOWNLIMIT.PrintLimitColorMaxValue
                        intIndex = Convert.ToInt32(ctlPrintLimitColor.Tag)
                    Case SERVERDOWNLIMIT.PrintLimitMonochromeNumeric,
                         SERVERDOWNLIMIT.PrintLimitMonochromeNecessary,
                         SERVERDOWNLIMIT.PrintLimitMonochromeMinValue,
                         SERVERDOWNLIMIT.PrintLimitMonochromeMaxValue
                        intIndex = Convert.ToInt32(ctlPrintLimitMonochrome.Tag)
                    Case SERVERDOWNLIMIT.BoxLimitNumeric,
                         SERVERDOWNLIMIT.BoxLimitNecessary,
                         SERVERDOWNLIMIT.BoxLimitMinValue,
                         SERVERDOWNLIMIT.BoxLimitMaxValue
                        intIndex = Convert.ToInt32(ctlBoxLimit.Tag)
                    Case SERVERDOWNLIMIT.CollectionLimitNumeric,
                         SERVERDOWNLIMIT.CollectionLimitNecessary,
                         SERVERDOWNLIMIT.CollectionLimitMinValue,
                         SERVERDOWNLIMIT.CollectionLimitMaxValue
                        intIndex = Convert.ToInt32(ctlCollectionLimit.Tag)

                End Select

                ' GetmyIndex returns the row index plus one, so one is subtracted before comparing
                ' with the Tag-derived index.
                Dim intSelfIndex As Integer = GetmyIndex(enmType)
                If intSelfIndex > -1 Then
                    If intIndex = Convert.ToInt32(intSelfIndex) - 1 Then
                        ' The matched error is passed back through the ByRef parameter so the
                        ' caller can read its status and message pattern.
                        objErrorListItem = DirectCast(Validater.ErrorLists(i), ErrorListItem)
                        Exit For
                    End If
                End If
            End If
        Next
        Return intIndex
    End Function
    Private Function GetmyIndex(ByVal enmType As TypeSetting) As Integer
        ' Returns -1 before InitForm has built the table, and when the item has no row, such as
        ' the colour and black limits on a monochrome device.
        If myTable Is Nothing OrElse myTable.Count = 0 Then
            Return -1
        End If
        If myTable.ContainsKey(enmType) Then
            ' Returns the row index plus one, as CreateViewSubItem stored it.
            Return Convert.ToInt32(myTable(enmType))
        End If
        Return -1
    End Function

    ''' <summary>
    ''' Resets controls from the baseline where allowed, reapplies enabling, then reselects the
    ''' current row so the editor panel is refreshed.
    ''' </summary>
    Public Sub Refrash()
        SetDefaultData()
        SetCtlEnabled()
        If lstSetting.Items.Count > 0 AndAlso lstSetting.SelectedIndices.Count > 0 Then
            Dim intIndex As Integer = lstSetting.SelectedIndices(0)
            ' With MultiSelect off, selecting the next row and then the current one fires the
            ' selection handler again and redraws the panel. The last row is excluded by this
            ' test: with 7 rows and row 6 selected, nothing is reselected.
            If intIndex < lstSetting.Items.Count - 1 Then
                lstSetting.Items(intIndex + 1).Selected = True
                lstSetting.Items(intIndex).Selected = True
                lstSetting.Update()
            End If
        End If
    End Sub
    Private Sub SetDefaultData()
        Dim blnCounterLimit As Boolean = False
        ' When cash authentication and CounterLimit "On" both hold in the edited data, nothing is
        ' reset; otherwise the server-down and limit editors are reloaded from DeviceDataB02, and
        ' ClickInfoOverwrite is left alone.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash AndAlso
           m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CounterLimit.Equals("On") Then
        Else
            '拡張サーバーダウン時の上限を設定する
            blnCounterLimit = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.CounterLimit.ToUpper().Equals("On".ToUpper())
            ctlServerDownLimit.SetData(
                blnCounterLimit And
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting.ToUpper().Equals("On".ToUpper()),
                blnCounterLimit)
            'プリント(トータル)
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit = Not (m_DeviceInfo.DeviceDataB02.Authentication.
                                                                                                                  AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit = CHECK_OFF)
            ctlPrintLimit.SetData(
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit,
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit,
                True
                )
            'プリント(カラー)
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor = Not (
                                                                                                                      m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor =
                                                                                                                      CHECK_OFF)
            ctlPrintLimitColor.SetData(
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor,
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor,
                True
                )
            'プリント(ブラック)
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome = Not (
                                                                                                                              m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome =
                                                                                                                              CHECK_OFF)
            ctlPrintLimitMonochrome.SetData(
               m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome,
               m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome,
               True
               )
            'ボックス
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit = Not (
                                                                                                                      m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit = CHECK_OFF)
            ctlBoxLimit.SetData(
              m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit,
              m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit,
              True
              )
            '課金
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit = Not (
                                                                                                                            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit = CHECK_OFF)
            ctlCollectionLimit.SetData(
                m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit,
              m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit,
              True
              )
        End If
    End Sub
#End Region

End Class
End Namespace
