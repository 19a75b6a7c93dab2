' Builds an MDI child view that lists a device's operation-level prohibition settings in a
' four-column ListView and shows one editing control at a time for the selected row. On Load,
' ObjectToGUI fills the combos and controls from DeviceData, rebuilds the rows through InitForm
' and wires the DataChanged handlers. Each row's Tag holds its TypeSetting and each control's Tag
' holds its row index, which is how a change finds its row. DataChengedProcess copies every
' control back into DeviceData through GUIToObject, compares the result with DeviceDataB02 to set
' EditFlag and the Update mark, and refreshes the tree. Refresh2Temp takes a copy of a device and
' replays that process for every row.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpAuthProhibitionSetting
    Inherits AbstractMfpView

    ''' <summary>TypeSetting</summary>
    Enum TypeSetting
        ''' <summary>
        ''' noData matches no case in the lookups below, so GetControl returns Nothing for it and
        ''' GetDisplayData, GetDefaultData and GetDisplayValue return an empty string.
        ''' </summary>
        noData
        ''' <summary>
        ''' Each remaining member names one control field and is stored in a ListView row's Tag;
        ''' lstSetting_SelectedIndexChanged and Refresh2Temp cast that Tag back to this type.
        ''' </summary>
        ctlPriorityJobChangeLock
        ctlDeleteJobLock
        ctlAddressLock
        ctlMagnificationLock
        ctlFromAddressLock
        ctlOverlayLock
        ctlAuthDataRegisterLock
        ctlProgramFunctionByUser
    End Enum

    ''' <summary>SCROLLBAR_WIDTH</summary>
    Const SCROLLBAR_WIDTH = 22

    ''' <summary>COLUMN_STATUS</summary>
    Const COLUMN_STATUS = 0

    ''' <summary>COLUMN_ITEM</summary>
    Const COLUMN_ITEM = 1

    ''' <summary>COLUMN_VALUE</summary>
    Const COLUMN_VALUE = 2

    ''' <summary>COLUMN_RESULT</summary>
    Const COLUMN_RESULT = 3

    ''' <summary>
    ''' Built in myInit from the parameter info's message box title.
    ''' </summary>
    Dim myMessageBox As CMessageBox
    ''' <summary>
    ''' Index that the next row added by CreateViewSubItem will receive; InitForm resets it to 0 so
    ''' each control's Tag equals the position of its row in lstSetting.
    ''' </summary>
    Dim myListIndex As Integer

    ''' <summary>Initialization for User Control</summary>
    Public Sub New(_DeviceManagementInfo As CDeviceManagementInfo, _DeviceInfo As CDevice, _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent() ' ★この呼び出しは、Windows フォーム デザイナで必要です。

        ' myInit runs after InitializeComponent because it configures the designer-created
        ' controls, ToolTip1 and lstSetting.
        myInit()

    End Sub

    ''' <summary>
    ''' One-time setup called from the constructor: styles and initializes the controls, docks them,
    ''' builds the list columns and hides every control. Rows and values are filled later on Load,
    ''' not here.
    ''' </summary>
    Private Sub myInit()

        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        '全てのコントロールに対してスタイルを設定する(外観統一、ToolTip設定)
        Call CFormUtility.SetControlStyle(Me, ToolTip1)

        ' コントロール初期化
        InitControl()
        '標準コントロールプロパティ(最小最大値を外観上のサイズに合わせる)
        AllInitialize()

        ' ListView Init.
        InitListView(SCROLLBAR_WIDTH)

        ' All controls OFF
        AllOff()

    End Sub

    ''' <summary>InitControl</summary>
    Private Sub InitControl()

        ctlPriorityJobChangeLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ctlDeleteJobLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ctlAddressLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ctlMagnificationLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ctlFromAddressLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ' The overlay control is initialized only for non-Deneb devices; InitForm, ObjectToGUI and
        ' GUIToObject skip it on Deneb too, so there it never gets a row or data.
        If m_DeviceInfo.IsDenebDevice() = False Then
            ctlOverlayLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        End If
        ctlAuthDataRegisterLock.InitControl(Nothing, ToolTip1, m_ParameterInfo)
        ctlProgramFunctionByUser.InitControl(Nothing, ToolTip1, m_ParameterInfo)

    End Sub


    ''' <summary>
    ''' Docks every control to fill its parent so whichever one is made visible takes the same area;
    ''' unlike InitControl, this includes the overlay control on every device.
    ''' </summary>
    Private Sub AllInitialize()
        ctlPriorityJobChangeLock.Dock = DockStyle.Fill
        ctlDeleteJobLock.Dock = DockStyle.Fill
        ctlAddressLock.Dock = DockStyle.Fill
        ctlMagnificationLock.Dock = DockStyle.Fill
        ctlFromAddressLock.Dock = DockStyle.Fill
        ctlOverlayLock.Dock = DockStyle.Fill
        ctlAuthDataRegisterLock.Dock = DockStyle.Fill
        ctlProgramFunctionByUser.Dock = DockStyle.Fill

    End Sub

    ''' <summary>リスト初期設定</summary>
    Public Sub InitListView(intScrollBarWidth As Integer)
        Dim intCalcWidth As Double
        Dim intColumn_Status As Integer
        Dim intColumn_Item As Integer
        Dim intColumn_Value As Integer
        Dim intColumn_Result As Integer

        ' Widths come from the list width minus the scrollbar allowance: 10%, 15% and 30% for
        ' status, item and value. Convert.ToInt32 rounds halves to even.
        intCalcWidth = Convert.ToDouble(lstSetting.Width - intScrollBarWidth)
        '幅設定
        intColumn_Status = Convert.ToInt32(intCalcWidth * 0.1)
        intColumn_Item = Convert.ToInt32(intCalcWidth * 0.15)
        intColumn_Value = Convert.ToInt32(intCalcWidth * 0.3)
        ' The result column takes the remainder, so rounding never leaves the four columns short
        ' of or over the usable width. Example: a 522-pixel list with 22 gives 500, so 50, 75 and
        ' 150, and the result column gets 500 - 275 = 225.
        intColumn_Result = Convert.ToInt32(intCalcWidth) - (intColumn_Status + intColumn_Item + intColumn_Value)

        ' デフォルト表示
        lstSetting.BeginUpdate()

        '列
        lstSetting.View = View.Details
        lstSetting.MultiSelect = False      '複数行選択禁止
        lstSetting.GridLines = True         'グリッドライン
        lstSetting.CheckBoxes = False       'チェックボックス
        lstSetting.HideSelection = False    'フォーカスなしでも選択色
        lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstSetting.FullRowSelect = True
        lstSetting.HoverSelection = False

        '列の幅設定
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status"), intColumn_Status, HorizontalAlignment.Left)
        ' Columns are added in the order that COLUMN_STATUS through COLUMN_RESULT index. The
        ' status column is the item text and the rest are subitems, so this order must match those
        ' constants.
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item"), intColumn_Item, HorizontalAlignment.Left)
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value"), intColumn_Value, HorizontalAlignment.Left)
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result"), intColumn_Result, HorizontalAlignment.Left)

        lstSetting.EndUpdate()
    End Sub

    ''' <summary>AllOff</summary>
    Private Sub AllOff()
        ' Hides every control, including those without a row; lstSetting_SelectedIndexChanged
        ' calls this before showing only the selected one.
        ctlPriorityJobChangeLock.Visible = False
        ctlDeleteJobLock.Visible = False
        ctlAddressLock.Visible = False
        ctlMagnificationLock.Visible = False
        ctlFromAddressLock.Visible = False
        ctlOverlayLock.Visible = False
        ctlAuthDataRegisterLock.Visible = False
        ctlProgramFunctionByUser.Visible = False

    End Sub

    ''' <summary>List and Control Init.</summary>
    Private Sub InitForm()
        ' Rows are appended in a fixed order, and a row exists only when its feature applies.
        ' PriorityJob, DeleteJob, Magnification and ProgramFunction rows are always added. Address
        ' and FromAddress rows need HDD support, Overlay also needs a non-Deneb device, and
        ' AuthDataRegister needs an auth method other than the literal "None".
        myListIndex = 0
        ' Example: with no HDD support and method "None", the rows are PriorityJob 0, DeleteJob 1,
        ' Magnification 2 and ProgramFunction 3, and those numbers become the controls' Tags.
        CreateViewSubItem(CResource.GetResource("ColumnName_PriorityJobChangeLock"), TypeSetting.ctlPriorityJobChangeLock)
        CreateViewSubItem(CResource.GetResource("ColumnName_DeleteJobLock"), TypeSetting.ctlDeleteJobLock)
        'ファイル転送⇔Denebアプリ
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction = True Then
            CreateViewSubItem(CResource.GetResource("ColumnName_AddressLock"), TypeSetting.ctlAddressLock)
        End If
        CreateViewSubItem(CResource.GetResource("ColumnName_MagnificationLock"), TypeSetting.ctlMagnificationLock)

        'ファイル転送⇔Denebアプリ
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.IsSupportHddFunction = True Then
            CreateViewSubItem(CResource.GetResource("ColumnName_FromAddressLock"), TypeSetting.ctlFromAddressLock)
            If m_DeviceInfo.IsDenebDevice() = False Then
                CreateViewSubItem(CResource.GetResource("ColumnName_OverlayLock"), TypeSetting.ctlOverlayLock)
            End If
        End If

        '認証方式がNone(未指定)でない場合は表示する
        If m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod <> "None" Then
            CreateViewSubItem(CResource.GetResource("ColumnName_AuthDataRegisterLock"), TypeSetting.ctlAuthDataRegisterLock)
        End If

        CreateViewSubItem(CResource.GetResource("ColumnName_ProgramFunctionByUser"), TypeSetting.ctlProgramFunctionByUser)

        'ツリービュー更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>Create ListViewSubItem.</summary>
    Private Sub CreateViewSubItem(strName As String, enmType As TypeSetting)
        ' Adds one row: the Update mark as status when the control's value differs from the
        ' DeviceDataB02 value, then the name, the control's display text and an empty result cell.
        ' The row Tag stores the type, and the control Tag stores the row index as a string, which
        ' the DataChanged handlers convert back.
        Dim objListViewItem As ListViewItem
        Dim strActValue As String
        Dim strDefaultValue As String
        Dim strDisplayValue As String

        ' Status Value.
        strActValue = GetDisplayData(enmType)
        strDefaultValue = GetDefaultData(enmType)

        ' Control Value.
        strDisplayValue = GetDisplayValue(enmType)

        ' Set List.
        objListViewItem = lstSetting.Items.Add(GetEditMode(strActValue, strDefaultValue))
        objListViewItem.SubItems.Add(strName)
        objListViewItem.SubItems.Add(strDisplayValue)
        objListViewItem.SubItems.Add("")
        objListViewItem.Tag = enmType
        '色設定
        SetForeColor(objListViewItem, enmType)

        GetControl(enmType).Tag = myListIndex.ToString

        ' Incremented after use so indices stay dense and match lstSetting.Items positions, since
        ' rows are only appended between the Clear in ObjectToGUI and the end of InitForm.
        myListIndex += 1

    End Sub

    ''' <summary>SetForeColor</summary>
    Private Sub SetForeColor(objListViewItem As ListViewItem, enmType As TypeSetting)
        ' Rows whose control is disabled are drawn in ControlDark, others in WindowText;
        ' DataChengedProcess reapplies this after every change.
        If GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = System.Drawing.SystemColors.WindowText
        Else
            objListViewItem.ForeColor = System.Drawing.SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>GetDisplayData</summary>
    Public Function [GetDisplayData](enmType As TypeSetting) As String
        ' Returns the control's raw value from GetValue. GetEditMode and DataChengedProcess
        ' compare it as text with GetDefaultData.
        Dim strValue As String = ""

        Select Case enmType
            Case TypeSetting.ctlPriorityJobChangeLock
                strValue = ctlPriorityJobChangeLock.GetValue
            Case TypeSetting.ctlDeleteJobLock
                strValue = ctlDeleteJobLock.GetValue
            Case TypeSetting.ctlAddressLock
                strValue = ctlAddressLock.GetValue
            Case TypeSetting.ctlMagnificationLock
                strValue = ctlMagnificationLock.GetValue
            Case TypeSetting.ctlFromAddressLock
                strValue = ctlFromAddressLock.GetValue
            Case TypeSetting.ctlOverlayLock
                strValue = ctlOverlayLock.GetValue
            Case TypeSetting.ctlAuthDataRegisterLock
                strValue = ctlAuthDataRegisterLock.GetValue
            Case TypeSetting.ctlProgramFunctionByUser
                strValue = ctlProgramFunctionByUser.GetValue
        End Select

        Return strValue

    End Function

    ''' <summary>GetDefaultData</summary>
    Private Function GetDefaultData(enmType As TypeSetting) As String
        ' Reads the baseline from DeviceDataB02 rather than the edited DeviceData. VB converts the
        ' Boolean properties to the strings "True" or "False", so unchanged rows compare equal
        ' only if GetValue yields the same spelling.
        Dim strValue As String = ""

        Select Case enmType
            Case TypeSetting.ctlPriorityJobChangeLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsPriorityJobChangeLock
            Case TypeSetting.ctlDeleteJobLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsDeleteJobLock
            Case TypeSetting.ctlAddressLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsAddressLock
            Case TypeSetting.ctlMagnificationLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsMagnificationLock
            Case TypeSetting.ctlFromAddressLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2
            Case TypeSetting.ctlOverlayLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsOverlayLock
            Case TypeSetting.ctlAuthDataRegisterLock
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsAuthDataRegisterLock
            Case TypeSetting.ctlProgramFunctionByUser
                strValue = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.IsProgramFunctionByUser
        End Select

        Return strValue

    End Function

    ''' <summary>GetDisplayValue</summary>
    Public Function [GetDisplayValue](enmType As TypeSetting) As String
        ' Returns the control's display text from GetText for the value column, as opposed to the
        ' raw value that GetDisplayData supplies for comparisons.
        Dim strValue As String = ""

        Select Case enmType
            Case TypeSetting.ctlPriorityJobChangeLock
                strValue = ctlPriorityJobChangeLock.GetText
            Case TypeSetting.ctlDeleteJobLock
                strValue = ctlDeleteJobLock.GetText
            Case TypeSetting.ctlAddressLock
                strValue = ctlAddressLock.GetText
            Case TypeSetting.ctlMagnificationLock
                strValue = ctlMagnificationLock.GetText
            Case TypeSetting.ctlFromAddressLock
                strValue = ctlFromAddressLock.GetText
            Case TypeSetting.ctlOverlayLock
                strValue = ctlOverlayLock.GetText
            Case TypeSetting.ctlAuthDataRegisterLock
                strValue = ctlAuthDataRegisterLock.GetText
            Case TypeSetting.ctlProgramFunctionByUser
                strValue = ctlProgramFunctionByUser.GetText
        End Select

        Return strValue

    End Function

    ''' <summary>GetControl</summary>
    Public Function [GetControl](enmType As TypeSetting) As System.Windows.Forms.Control

        ' Maps a type to its control field; noData or any unlisted value falls through to Nothing,
        ' so SetForeColor, CreateViewSubItem and DataChengedProcess must be given a real row type.
        Select Case enmType
            Case TypeSetting.ctlPriorityJobChangeLock
                Return ctlPriorityJobChangeLock
            Case TypeSetting.ctlDeleteJobLock
                Return ctlDeleteJobLock
            Case TypeSetting.ctlAddressLock
                Return ctlAddressLock
            Case TypeSetting.ctlMagnificationLock
                Return ctlMagnificationLock
            Case TypeSetting.ctlFromAddressLock
                Return ctlFromAddressLock
            Case TypeSetting.ctlOverlayLock
                Return ctlOverlayLock
            Case TypeSetting.ctlAuthDataRegisterLock
                Return ctlAuthDataRegisterLock
            Case TypeSetting.ctlProgramFunctionByUser
                Return ctlProgramFunctionByUser

        End Select

        Return Nothing

    End Function

    ''' <summary>
    ''' Same marking as the overload below, but keyed on a dirty flag instead of a value comparison.
    ''' </summary>
    Private Function [GetEditMode](isDirty As Boolean) As String
        Try
            If isDirty = True Then
                Return CResource.GetResource("EditMode_Update")
            Else
                Return ""
            End If
        Catch
        End Try
        Return ""
    End Function

    ''' <summary>GetEditMode</summary>
    Private Function [GetEditMode](strValue As String, strDefaultValue As String) As String
        ' Plain text comparison: any difference, including case or spacing, gives the localized
        ' Update mark, and equal values give an empty status. The Try returns an empty status if
        ' the resource lookup fails.
        Try
            If strValue <> strDefaultValue Then
                Return CResource.GetResource("EditMode_Update")
            Else
                Return ""
            End If
        Catch
        End Try
        Return ""
    End Function


    ''' <summary>出力Combo初期化</summary>
    Private Sub InitCombo()
        '機械設定
        ctlPriorityJobChangeLock.InitCombo(CAuthProhibitionSetting.GetPriorityJobChangeLockItemList())
        ' Each control's item list is reloaded from CAuthProhibitionSetting on every ObjectToGUI
        ' call, before SetData puts a value into that control.
        ctlDeleteJobLock.InitCombo(CAuthProhibitionSetting.GetDeleteJobLockItemList())
        ctlAddressLock.InitCombo(CAuthProhibitionSetting.GetAddressLockItemList())
        ctlMagnificationLock.InitCombo(CAuthProhibitionSetting.GetMagnificationLockItemList())
        ctlFromAddressLock.InitCombo(CAuthProhibitionSetting.GetFromAddressLockItemList())
        ctlOverlayLock.InitCombo(CAuthProhibitionSetting.GetOverlayLockItemList())
        ctlAuthDataRegisterLock.InitCombo(CAuthProhibitionSetting.GetAuthDataRegisterLockItemList())
        ctlProgramFunctionByUser.InitCombo(CAuthProhibitionSetting.GetAuthDataRegisterLockItemList())

    End Sub

    Private Sub ObjectToGUI()
        ' Handlers are detached first so that filling the controls cannot run DataChengedProcess
        ' against rows about to be cleared. It also keeps repeat calls from Refresh2Temp from
        ' attaching each handler twice; RemoveHandler for a handler not yet attached has no
        ' effect.
        RemoveHandlerProcess()
        '機械設定
        Call InitCombo()
        ctlPriorityJobChangeLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsPriorityJobChangeLock, True)
        ctlDeleteJobLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsDeleteJobLock, True)
        ' Only the address lock's second SetData argument varies: it is False when
        ' IsSerurityLevelHigh is set, while every other control gets True.
        ctlAddressLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsAddressLock, Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsSerurityLevelHigh)
        ctlMagnificationLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsMagnificationLock, True)
        ctlFromAddressLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.FromAddressLock2, True)

        If m_DeviceInfo.IsDenebDevice() = False Then
            ctlOverlayLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsOverlayLock, True)
        End If

        ctlAuthDataRegisterLock.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsAuthDataRegisterLock, True)
        ctlProgramFunctionByUser.SetData(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsProgramFunctionByUser, True)

        ' Rows are rebuilt only after the controls hold their new values, because
        ' CreateViewSubItem reads those values for the status and value columns.
        lstSetting.Items.Clear()
        InitForm()
        AddHandlerProcess()
        ' Row 0 always exists because the priority job row is added unconditionally; selecting it
        ' raises SelectedIndexChanged, which shows that row's control.
        lstSetting.Items(0).Selected = True

    End Sub

    Private Sub MfpAuthProhibitionSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load is the first point where rows and values appear; the constructor only prepares
        ' empty columns and hidden controls.
        Call ObjectToGUI()
    End Sub

#Region " Handler "

    Private Sub AddHandlerProcess()
        AddHandler ctlPriorityJobChangeLock.DataChanged, AddressOf ctlPriorityJobChangeLock_DataChanged
        AddHandler ctlDeleteJobLock.DataChanged, AddressOf ctlDeleteJobLock_DataChanged
        AddHandler ctlAddressLock.DataChanged, AddressOf ctlAddressLock_DataChanged
        AddHandler ctlMagnificationLock.DataChanged, AddressOf ctlMagnificationLock_DataChanged
        AddHandler ctlFromAddressLock.DataChanged, AddressOf ctlFromAddressLock_DataChanged
        AddHandler ctlOverlayLock.DataChanged, AddressOf ctlOverlayLock_DataChanged
        AddHandler ctlAuthDataRegisterLock.DataChanged, AddressOf ctlAuthDataRegisterLock_DataChanged
        AddHandler ctlProgramFunctionByUser.DataChanged, AddressOf ctlProgramFunctionByUser_DataChanged

    End Sub

    ''' <summary>
    ''' Each handler reads its row index from the sender's Tag, set in CreateViewSubItem, and passes
    ''' its own type, so both the row and the control are known without a search.
    ''' </summary>
    Private Sub ctlPriorityJobChangeLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlPriorityJobChangeLock)
    End Sub
    Private Sub ctlDeleteJobLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlDeleteJobLock)
    End Sub
    Private Sub ctlAddressLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlAddressLock)
    End Sub
    Private Sub ctlMagnificationLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlMagnificationLock)
    End Sub
    Private Sub ctlFromAddressLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlFromAddressLock)
    End Sub
    Private Sub ctlOverlayLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlOverlayLock)
    End Sub
    Private Sub ctlAuthDataRegisterLock_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlAuthDataRegisterLock)
    End Sub
    Private Sub ctlProgramFunctionByUser_DataChanged(sender As Object, e As EventArgs)
        DataChengedProcess(CType(DirectCast(sender, Control).Tag, Integer), TypeSetting.ctlProgramFunctionByUser)
    End Sub

    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlPriorityJobChangeLock.DataChanged, AddressOf ctlPriorityJobChangeLock_DataChanged
        RemoveHandler ctlDeleteJobLock.DataChanged, AddressOf ctlDeleteJobLock_DataChanged
        RemoveHandler ctlAddressLock.DataChanged, AddressOf ctlAddressLock_DataChanged
        RemoveHandler ctlMagnificationLock.DataChanged, AddressOf ctlMagnificationLock_DataChanged
        RemoveHandler ctlFromAddressLock.DataChanged, AddressOf ctlFromAddressLock_DataChanged
        RemoveHandler ctlOverlayLock.DataChanged, AddressOf ctlOverlayLock_DataChanged
        RemoveHandler ctlAuthDataRegisterLock.DataChanged, AddressOf ctlAuthDataRegisterLock_DataChanged
        RemoveHandler ctlProgramFunctionByUser.DataChanged, AddressOf ctlProgramFunctionByUser_DataChanged

    End Sub

#End Region

    ''' <summary>DataChengedProcess</summary>
    Private Sub DataChengedProcess(intListIndex As Integer, enmType As TypeSetting, Optional IsNeedAllValidate As Boolean = True)
        Dim strMsg As String = ""
        Dim intErrIndex As Integer = -1

        ' Every control, not just the changed one, is copied into the working DeviceData, so the
        ' EditFlag decision below covers the whole group.
        GUIToObject(m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel)

        ' Any difference marks EditFlag as added (edited). When everything matches again, the DeviceDataB02 flag
        ' is restored, so undoing an edit clears the flag.
        If SettingValueEquals() = False Then
            '編集フラグ修正
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag = CEnumDefine.EEditFlag.Add
        Else
            m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag = m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel.EditFlag
        End If

        ' Only the row at intListIndex is refreshed: its status and result are cleared and its
        ' value column reset to the control's display text before the marks are decided again.
        If lstSetting.Items.Count > 0 Then
            'Initialize Item.
            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
            lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
            lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
            'Set Color
            SetForeColor(lstSetting.Items(intListIndex), enmType)

            If intErrIndex <> -1 Then
                ' Error Mark.
                lstSetting.Items(intErrIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error")
                lstSetting.Items(intErrIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strMsg)
            End If

            ' Update Mark.
            If intErrIndex <> intListIndex Then
                If lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error") Then

                    Dim strDefaultValue As String
                    Dim strActValue As String

                    strDefaultValue = GetDefaultData(enmType)
                    strActValue = GetDisplayData(enmType)

                    ' An enabled control differing from DeviceDataB02 gets the Update mark, a
                    ' disabled one always shows a blank status, and an enabled equal one keeps the
                    ' blank set above. Example: baseline "False", control now "True" and enabled
                    ' gives Update; switching back to "False" gives blank.
                    If strDefaultValue <> strActValue And GetControl(enmType).Enabled = True Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update")

                    ElseIf GetControl(enmType).Enabled = False Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""

                    End If
                End If
            End If
        End If

        'ツリービュー更新
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)  ''パラメータ情報をMDIParentに設定する

    End Sub

    ''' <summary>Set Control.</summary>
    Private Sub lstSetting_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstSetting.SelectedIndexChanged
        ' The event also fires with nothing selected while the selection moves between rows; that
        ' pass is ignored so the current control stays visible until the new row is selected.
        If lstSetting.SelectedIndices.Count > 0 Then

            AllOff()

            ' The row Tag, not the row position, picks the control, so this works whichever
            ' optional rows InitForm left out.
            Select Case CType(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                Case TypeSetting.ctlPriorityJobChangeLock       ' ジョブ優先順位変更
                    ctlPriorityJobChangeLock.Visible = True
                Case TypeSetting.ctlDeleteJobLock           ' 他ユーザジョブ削除
                    ctlDeleteJobLock.Visible = True
                Case TypeSetting.ctlAddressLock         '登録宛先変更
                    ctlAddressLock.Visible = True
                Case TypeSetting.ctlMagnificationLock           ' 登録倍率変更
                    ctlMagnificationLock.Visible = True
                Case TypeSetting.ctlFromAddressLock         'Fromアドレス変更
                    ctlFromAddressLock.Visible = True
                Case TypeSetting.ctlOverlayLock       '登録オーバーレイ変更
                    ctlOverlayLock.Visible = True
                Case TypeSetting.ctlAuthDataRegisterLock            '認証情報登録
                    ctlAuthDataRegisterLock.Visible = True
                Case TypeSetting.ctlProgramFunctionByUser
                    ctlProgramFunctionByUser.Visible = True
            End Select

        End If

    End Sub


    ''' <summary>GUIToObject</summary>
    Private Sub GUIToObject(objOperationLevel As COperationLevel)
        ' Writes every control into the given operation level from the value each GetData leaves
        ' in strValue. Convert.ToBoolean accepts "True" or "False" in any case but throws
        ' FormatException on other text.
        Dim strValue As String = ""

        ''機械設定
        ctlPriorityJobChangeLock.GetData(strValue)
        objOperationLevel.IsPriorityJobChangeLock = Convert.ToBoolean(strValue)
        ctlDeleteJobLock.GetData(strValue)
        objOperationLevel.IsDeleteJobLock = Convert.ToBoolean(strValue)
        ctlAddressLock.GetData(strValue)
        objOperationLevel.IsAddressLock = Convert.ToBoolean(strValue)
        ctlMagnificationLock.GetData(strValue)
        objOperationLevel.IsMagnificationLock = Convert.ToBoolean(strValue)
        ctlFromAddressLock.GetData(strValue)
        ' FromAddressLock2 keeps the raw string instead of a Boolean.
        objOperationLevel.FromAddressLock2 = strValue
        ' On Deneb devices the overlay value in objOperationLevel is left as it was, since that
        ' control is never initialized or filled there.
        If m_DeviceInfo.IsDenebDevice() = False Then
            ctlOverlayLock.GetData(strValue)
            objOperationLevel.IsOverlayLock = Convert.ToBoolean(strValue)
        End If
        ctlAuthDataRegisterLock.GetData(strValue)
        objOperationLevel.IsAuthDataRegisterLock = Convert.ToBoolean(strValue)
        ctlProgramFunctionByUser.GetData(strValue)
        objOperationLevel.IsProgramFunctionByUser = Convert.ToBoolean(strValue)

    End Sub

    ''' <summary>
    ''' Compares the working operation level with the DeviceDataB02 baseline through
    ''' COperationLevel.Equals; DataChengedProcess uses the result to choose EditFlag.
    ''' </summary>
    Private Function SettingValueEquals() As Boolean
        '機械設定
        If Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.Equals(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.OperationLevel) Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Replaces m_DeviceInfo with the result of _DeviceInfo.Copy, then reloads controls and rows.
    ''' Next it runs DataChengedProcess on every row, recomputing each status mark, value text and
    ''' EditFlag against DeviceDataB02.
    ''' </summary>
    Public Sub Refresh2Temp(_DeviceInfo As CDevice)
        m_DeviceInfo = _DeviceInfo.Copy

        'メモリオブジェクト更新
        Call ObjectToGUI()

        ' BeginUpdate and EndUpdate suspend redrawing while every row is rewritten; each pass also
        ' calls UpdateTree, and the row Tag supplies the type for that row.
        lstSetting.BeginUpdate()
        For i As Integer = 0 To lstSetting.Items.Count - 1
            DataChengedProcess(i, CType(lstSetting.Items(i).Tag, TypeSetting))
        Next
        lstSetting.EndUpdate()

    End Sub

End Class
End Namespace
