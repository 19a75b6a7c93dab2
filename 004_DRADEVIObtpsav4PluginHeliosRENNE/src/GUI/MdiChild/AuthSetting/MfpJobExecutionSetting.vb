' Edits one authentication setting, the job-execution choice used when the balance is zero, for an
' MFP device. The constructor builds the editor control, the four-column list and hides the
' editor. ObjectToGUI, run on load or from Refresh2Temp, fills the editor from DeviceData and
' rebuilds the single list row. Each later edit goes through DataChengedProcess. It writes the
' editor value back into DeviceData, sets the edit flag by comparing against DeviceDataB02,
' validates, marks the row's status and result, and refreshes the tree. The editor's Tag carries
' its row index, which links control events and validation errors back to list rows.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library

Namespace GUI.MdiChild.AuthSetting
Public Class MfpJobExecutionSetting
    Inherits AbstractMfpView

#Region "<< Const >>"
    ''' <summary>
    ''' Keys for rows and editors; only ctlJobExecutionBalanceZero maps to a control, value and
    ''' default, while noData gets Nothing or empty strings from the lookup functions.
    ''' </summary>
    Enum TypeSetting
        noData = 0
        ctlJobExecutionBalanceZero
    End Enum

    Const SCROLLBAR_WIDTH As Integer = 22

    ''' <summary>
    ''' Indices into a row's SubItems; index 0 is the item's own text, which holds the status
    ''' marker.
    ''' </summary>
    Const COLUMN_STATUS As Integer = 0
    Const COLUMN_ITEM As Integer = 1
    Const COLUMN_VALUE As Integer = 2
    Const COLUMN_RESULT As Integer = 3

#End Region

#Region "<< Private Member >>"
    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Index the next row created by CreateViewSubItem will get; reset to 0 by InitForm and stored
    ''' as a string in the matching control's Tag.
    ''' </summary>
    Private myListIndex As Integer
    Private myIsMonochrome As Boolean
#End Region

#Region "<< Constracter >>"
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo _
                 , ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice _
                 , ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        InitializeComponent()

        myIsMonochrome = _DeviceInfo.IsMonoMachine
        myInit()
    End Sub
#End Region

#Region "<< Private Method >>"
    ''' <summary>
    ''' Builds the editor before docking it and hides it last, so nothing is visible until a row is
    ''' selected.
    ''' </summary>
    Private Sub myInit()
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        CFormUtility.SetControlStyle(Me, ToolTip1)

        InitControl()
        AllInitialize()

        '一覧の項目設定
        InitListView(SCROLLBAR_WIDTH)

        AllOff()
    End Sub

    Private Sub InitControl()
        Me.ctlJobExecutionBalanceZero.InitControl(Nothing, ToolTip1, m_ParameterInfo)
    End Sub


    Private Sub InitCombo()

        '残金ゼロ時のジョブの実行
        ctlJobExecutionBalanceZero.InitCombo(Utility.CAuthSetting.GetJobExecutionBalanceZeroList())
    End Sub

    Private Sub AllInitialize()
        '全クリア（初期化）残金ゼロ時のジョブの実行
        Me.ctlJobExecutionBalanceZero.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Splits the list width minus the scrollbar into 10/15/30% with the rest for the result
    ''' column; e.g. width 422 leaves 400, giving 40, 60, 120 and 180. Columns are appended without
    ''' clearing, so a second call adds another set.
    ''' </summary>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        Dim width As Double = Convert.ToDouble(Me.lstSetting.Width - intScrollBarWidth)
        Dim intColumnWidthStatus As Integer = Convert.ToInt32(width * 0.1) '（10%)
        Dim intColumnWidthTitle As Integer = Convert.ToInt32(width * 0.15)     '（15%)
        Dim intColumnWidthSetting As Integer = Convert.ToInt32(width * 0.3)    '（30%)
        Dim intColumnWidthResult As Integer = Convert.ToInt32(width) - (intColumnWidthStatus + intColumnWidthTitle + intColumnWidthSetting)   '（残り)

        Me.lstSetting.BeginUpdate()
        Me.lstSetting.View = View.Details
        Me.lstSetting.MultiSelect = False
        Me.lstSetting.GridLines = True
        Me.lstSetting.CheckBoxes = False
        Me.lstSetting.HideSelection = False
        Me.lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        Me.lstSetting.FullRowSelect = True
        Me.lstSetting.HoverSelection = False
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), intColumnWidthStatus, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), intColumnWidthTitle, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), intColumnWidthSetting, HorizontalAlignment.Left)
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), intColumnWidthResult, HorizontalAlignment.Left)

        Me.lstSetting.EndUpdate()

    End Sub

    Private Sub AllOff()

        '全IME非表示
        Me.ctlJobExecutionBalanceZero.Visible = False

    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch so row indices restart at 0 and match the Tags assigned in
    ''' CreateViewSubItem, then refreshes the tree without the update flags used after edits.
    ''' </summary>
    Private Sub InitForm()
        Me.myListIndex = 0
        Me.lstSetting.Items.Clear()

        '残金ゼロ時のジョブの実行
        CreateViewSubItem(CResource.GetResource("ColumnName_JobExecutionBalanceZero", "", ""), TypeSetting.ctlJobExecutionBalanceZero)
        m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' The status column shows the Update marker when the editor's value differs from the
    ''' DeviceDataB02 default. The value column shows the editor's display text, and the result
    ''' column starts empty.
    ''' </summary>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        Dim strDisplayValue As String = GetDisplayData(enmType)
        Dim strDefaultValue As String = GetDefaultData(enmType)
        Dim strSubValue As String = GetDisplayValue(enmType)
        Dim objListViewItem As ListViewItem = Me.lstSetting.Items.Add(GetEditMode(strDisplayValue, strDefaultValue))
        objListViewItem.SubItems.Add(strName)
        objListViewItem.SubItems.Add(strSubValue)
        objListViewItem.SubItems.Add("")
        objListViewItem.Tag = enmType
        ' The row colour follows the editor's Enabled state, so a disabled editor shows its row
        ' greyed.
        SetForeColor(objListViewItem, enmType)
        ' Tags the control with its row index; the DataChanged handler and GetErrorIndex convert
        ' it back with Convert.ToInt32.
        Me.GetControl(enmType).Tag = Me.myListIndex.ToString
        Me.myListIndex += 1
    End Sub

    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        If GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = SystemColors.WindowText
        Else
            objListViewItem.ForeColor = SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>
    ''' Returns the editor's value as compared with the default, as opposed to GetDisplayValue,
    ''' which returns the text shown in the list.
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        GetDisplayData = ""
        If enmType = TypeSetting.ctlJobExecutionBalanceZero Then
            GetDisplayData = Me.ctlJobExecutionBalanceZero.GetValue()
        End If

    End Function

    ''' <summary>
    ''' The default is read from DeviceDataB02, the baseline that edits in DeviceData are compared
    ''' against.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        GetDefaultData = ""
        If enmType = TypeSetting.ctlJobExecutionBalanceZero Then
            GetDefaultData = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.NoBalanceJobExecution
        End If

    End Function

    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        GetDisplayValue = ""

        If enmType = TypeSetting.ctlJobExecutionBalanceZero Then
            GetDisplayValue = Me.ctlJobExecutionBalanceZero.GetText()
        End If
    End Function

    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        GetControl = Nothing
        If enmType = TypeSetting.ctlJobExecutionBalanceZero Then
            GetControl = Me.ctlJobExecutionBalanceZero
        End If
    End Function

    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        Try
            If isDirty = True Then
                Return CResource.GetResource("EditMode_Update", "", "")
            Else
                Return ""
            End If
        Catch ex As Exception
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Any exception from the resource lookup is swallowed and yields an empty marker, so a row
    ''' then shows no status.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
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

    ''' <summary>
    ''' Detaches the change handler first, so filling the combo and setting the value do not run
    ''' DataChengedProcess while the row is being rebuilt. It is re-attached only after InitForm has
    ''' created the row.
    ''' </summary>
    Private Sub ObjectToGUI()
        RemoveHandlerProcess()

        'Validate時に使用する一覧を作成
        InitCombo()

        '残金ゼロ時のジョブの実行
        Me.ctlJobExecutionBalanceZero.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.NoBalanceJobExecution, True)

        ' InitForm must run before the row selection below, because Items.Item(0) needs the row to
        ' exist.
        InitForm()

        AddHandlerProcess()

        '一覧の選択を1番目にする
        lstSetting.Items.Item(0).Selected = True

        '初期表示時にエラーチェックを行う
        DataChengedProcess(0, TypeSetting.ctlJobExecutionBalanceZero, True)

    End Sub

    Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
        Me.GetControl(enmType).Enabled = blnEnabled
    End Sub

#End Region


#Region "<< EventHander >>"

    Private Sub MfpServerDetailSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ObjectToGUI()
    End Sub


    ''' <summary>
    ''' AddHandlerProcess and RemoveHandlerProcess must stay paired; adding twice without removing
    ''' would run DataChengedProcess twice per change.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlJobExecutionBalanceZero.DataChanged, AddressOf ctlJobExecutionBalanceZero_DataChanged
    End Sub

    Private Sub ctlJobExecutionBalanceZero_DataChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The sender's Tag supplies the row index set in CreateViewSubItem.
        DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlJobExecutionBalanceZero, True)
    End Sub

    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlJobExecutionBalanceZero.DataChanged, AddressOf ctlJobExecutionBalanceZero_DataChanged
    End Sub

    ''' <summary>
    ''' GUI -> HashTable -> Treeの更新を行う
    ''' 更新時にValidate、編集状態の確認、Treeへの反映を行う
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
        Dim strMsgID As String = ""
        Dim strMsgPara() As String = Nothing
        Dim strErrorItemList() As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed.AUTH_SETTING = Nothing

        Dim intErrIndex As Integer = -1

        'GUi -> objectへの更新
        GUIToObject(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode)

        ' セットしたオブジェクトの値が、B02と差分が無ければB02の編集を元に戻し、差分があればUpdateにする
        If Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.IsSameJobExecutionSetting(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) Then
            ' With no difference from the DeviceDataB02 baseline, the baseline's own flag is
            ' restored, so reverting an edit clears the Update state.
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.JobExecutionEditFlag = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.JobExecutionEditFlag
        Else
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.JobExecutionEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update
        End If

        ' Validation uses the edited auth setting plus the baseline's security and
        ' supported-function data; on failure strMsgID names the message resource shown in the
        ' result column.
        If Not Utility.CAuthSetting.Validator(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, strMsgID, strMsgPara, strErrorItemList, Me.m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) Then
            intErrIndex = Me.GetErrorIndex()

            ' 編集フラグにエラーセット
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.JobExecutionEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag.ErrorSetting
        End If

        '一覧の更新
        If Me.lstSetting.Items.Count > 0 Then
            'Update状態解除
            Me.lstSetting.Items.Item(intListIndex).SubItems.Item(COLUMN_STATUS).Text = ""

            '設定値
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
            '結果クリア
            Me.lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
            '色の更新
            SetForeColor(Me.lstSetting.Items(intListIndex), enmType)

            'エラーがあった
            If intErrIndex <> -1 Then
                ' The error row comes from GetErrorIndex and may differ from the edited row, so
                ' the edited row is cleared first and the error row marked afterwards.
                Me.lstSetting.Items(intErrIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                Me.lstSetting.Items(intErrIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strMsgID, "", "")
            End If

            ' The Update marker is considered only when the edited row is not the error row and
            ' does not already show the error marker.
            If intErrIndex <> intListIndex AndAlso lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error", "", "") Then
                'Updateかどうか
                Dim strDefaultValue As String = GetDefaultData(enmType)
                Dim strDisplayValue As String = GetDisplayData(enmType)
                If strDefaultValue <> strDisplayValue And Me.GetControl(enmType).Enabled = True Then
                    Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", "", "")
                Else
                    ' 使用不可状態の場合、Update状態を解除する
                    If Me.GetControl(enmType).Enabled = False Then
                        Me.lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If
                End If

            End If
        End If

        ' Unlike InitForm, this refresh passes True for the first two flags, after an edit has
        ' been processed.
        Me.m_ParameterInfo.UpdateTree(Me.m_DeviceInfo, True, True, False)
    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With MultiSelect off, at most one index is selected; an empty selection leaves the
        ' editor's visibility unchanged.
        If Me.lstSetting.SelectedIndices.Count > 0 Then
            '全てクリア
            AllOff()

            '残金ゼロ時のジョブの実行
            If CType(lstSetting.Items(lstSetting.SelectedIndices.Item(0)).Tag, TypeSetting) = TypeSetting.ctlJobExecutionBalanceZero Then
                '選択されていれば表示
                Me.ctlJobExecutionBalanceZero.Visible = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Called only from DataChengedProcess as the GUI-to-object step, targeting the AuthMode of
    ''' DeviceData.
    ''' </summary>
    Private Sub GUIToObject(ByVal objAuthMode As CAuthMode)
        Dim strValue As String = String.Empty

        Me.ctlJobExecutionBalanceZero.GetData(objAuthMode.NoBalanceJobExecution)
    End Sub

#End Region

#Region "<< Public Method >>"

    Public Sub Refresh2Temp(ByVal _DeviceInfo As DRADEVIO.bt.psa.v4.DataObjectV719.CDevice)
        ' Works on a copy of the passed device, so later edits change m_DeviceInfo and not the
        ' caller's object.
        Me.m_DeviceInfo = _DeviceInfo.Copy()
        ObjectToGUI()

        ' 再設定時にエラーチェック

        Me.lstSetting.BeginUpdate()

        ' With the one row InitForm builds, Count - 2 is -1, so the loop body does not run; the
        ' check at the end of ObjectToGUI still validates that row.
        For intItem As Integer = 0 To Me.lstSetting.Items.Count - 2
            DataChengedProcess(intItem, CType(Me.lstSetting.Items(intItem).Tag, TypeSetting), True)
        Next

        Me.lstSetting.EndUpdate()

    End Sub

#End Region

#Region "<< Private Method >>"

    ''' <summary>
    ''' Reads the error item recorded in Define.Validater.ErrorItem_AUTH_SETTING instead of the list
    ''' returned by the validator.
    ''' </summary>
    Private Function GetErrorIndex() As Integer
        Return GetErrorIndex(Define.Validater.ErrorItem_AUTH_SETTING)
    End Function

    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Define.Constant.Fixed.AUTH_SETTING) As Integer
        Dim intErrorIndex As Integer = -1

        ' Only AuthMode_NoBalanceJobExecution maps to a row, through the editor's Tag; any other
        ' item gives -1, and DataChengedProcess then marks no row as an error.
        If objSecurityErrorItemList = Define.Constant.Fixed.AUTH_SETTING.AuthMode_NoBalanceJobExecution Then
            intErrorIndex = Convert.ToInt32(Me.ctlJobExecutionBalanceZero.Tag)
        End If

        Return intErrorIndex
    End Function


#End Region

End Class
End Namespace
