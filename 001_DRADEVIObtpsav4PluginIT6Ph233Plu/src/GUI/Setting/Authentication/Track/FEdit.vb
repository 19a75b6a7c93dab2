' Counterpart of plugin 004's FEdit (data objects V751 instead of V719).
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v2.Library.Combo
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility

Namespace GUI.Setting.Authentication.Track
''' <summary>
''' Dialog that edits one track account, or several at once. Before showing it, the caller sets
''' EditTrackInfo, OriginalTrackInfo, ListIndex and TrackBoxCount, and may replace EditState. Load
''' fills the controls from these values (ObjectToGUI). OK copies the controls back into
''' EditTrackInfo (GUIToObject) and then validates. In multi-edit, EditState tells which items all
''' chosen accounts share. Mixed items are shown as Undefined, blank or indeterminate, and
''' GUIToObject marks in EditState the items the user set explicitly.
''' </summary>
Public Class FEdit
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As CDevice
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Read by ObjectToGUI at Load and overwritten by GUIToObject on OK. The write happens before
    ''' validation, so a failed validation still leaves the edited values in this object.
    ''' </summary>
    Private myEditTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo
    ''' <summary>
    ''' Passed to the counter-limit and box-limit controls next to the edited settings. It must be
    ''' set before Load, because ObjectToGUI reads its TrackSetting.
    ''' </summary>
    Private myOriginalTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo
    ''' <summary>
    ''' False when several accounts are edited together. Then the track name is hidden, the
    ''' box-limit tab is not added, and the box-limit check on OK is skipped.
    ''' </summary>
    Private mySingleEdit As Boolean
    ''' <summary>
    ''' myInit creates a fresh state whose items all agree, so every item counts as shared unless
    ''' the caller assigns EditState before Load.
    ''' </summary>
    Private myEditState As CTrackEditState
    ''' <summary>
    ''' Handed unchanged to CTrack.Validator together with the device's track collection.
    ''' </summary>
    Private myListIndex As Integer
    ''' <summary>
    ''' Compared on OK with the entered box limit, and passed to the box-limit control.
    ''' </summary>
    Private myTrackBoxCount As Integer
    ''' <summary>
    ''' Read by initFunctionView to choose the combo kind of each function row, so myInit must set
    ''' it before InitControl runs.
    ''' </summary>
    Private myIsMonochrom As Boolean

    ''' <summary>
    ''' Maps each function-row resource key to the e_ComboStatus of that row's combo. ObjectToGUI
    ''' and GUIToObject look it up with the same keys, so both conversion directions use the same
    ''' choice list.
    ''' </summary>
    Private htTitle As Hashtable
    ''' <summary>
    ''' Selects which choice table SetAlternateChoicesUsingItems builds and how ConvertValueForO2GUI
    ''' and ConvertValueForGUI2O translate between device text and combo index.
    ''' </summary>
    Private Enum e_ComboStatus
        COMBO_NONE = 1
        COMBO_EnableDisable = 2
        COMBO_ColorAndBlack = 3
        COMBO_EspecialAddressManualInput = 4
        COMBO_Boolean = 5
        COMBO_AllOrNone = 6
    End Enum


    Private Enum SelectType
        All = 0
        TotalPrint = 1
        ColorPrint = 2
        BwPrint = 3
    End Enum


    ''' <summary>
    ''' InitializeComponent must run first, because myInit and InitControl work on the
    ''' designer-created controls.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As CDevice, _
                   ByVal _SingleEdit As Boolean)
        Me.InitializeComponent()
        Me.myInit(_ParameterInfo, _DeviceInfo, _SingleEdit)
    End Sub

    ''' <summary>
    ''' Re-initialises the box-limit control with the new count. It can be set any time after
    ''' construction, since myInit has already stored the device info and mySingleEdit that
    ''' IsVisibleBoxLimitSetting reads.
    ''' </summary>
    Public WriteOnly Property TrackBoxCount() As Integer
        Set(ByVal value As Integer)
            Me.myTrackBoxCount = value
            Me.InitBoxLimitSettingControl()
        End Set
    End Property

    ''' <summary>
    ''' The account settings being edited. Set this before showing the dialog; after OK it holds the
    ''' values from the controls.
    ''' </summary>
    Public Property EditTrackInfo() As DataObjectV751.Device.UserAuth.CTrackInfo
        Get
            Return myEditTrackInfo
        End Get
        Set(ByVal value As DataObjectV751.Device.UserAuth.CTrackInfo)
            myEditTrackInfo = value
        End Set
    End Property

    Public WriteOnly Property OriginalTrackInfo() As DataObjectV751.Device.UserAuth.CTrackInfo
        Set(ByVal value As DataObjectV751.Device.UserAuth.CTrackInfo)
            myOriginalTrackInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The caller may read this after OK to see which items were explicitly set, or assign a merged
    ''' state before Load to mark mixed items.
    ''' </summary>
    Public Property EditState() As CTrackEditState
        Get
            Return myEditState
        End Get
        Set(ByVal value As CTrackEditState)
            myEditState = value
        End Set
    End Property

    Public WriteOnly Property ListIndex() As Integer
        Set(ByVal value As Integer)
            myListIndex = value
        End Set
    End Property

#Region "初期化"
    ''' <summary>
    ''' The order matters here. Device info and the monochrome flag are stored before InitControl,
    ''' because initFunctionView reads them. The edit state is created last, which gives the
    ''' all-shared default.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As CDevice, _
                       ByVal _SingleEdit As Boolean)

        Me.myParameterInfo = _ParameterInfo
        Me.myDeviceInfo = _DeviceInfo
        Me.myIsMonochrom = Me.myDeviceInfo.IsMonoMachine
        Me.mySingleEdit = _SingleEdit
        Me.myMessageBox = New CMessageBox(Me.myParameterInfo.MessageBoxTitle)
        ' Applies the common form layout and wires the OK/Cancel buttons, tooltip and help
        ' provider with the help folder from the parameter info.
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_440, Me.btnOK, Me.btnCancel, _
                                  Nothing, Me.ttpTrackEdit, Me.hlpTrackEdit, Me.myParameterInfo.HelpFolderPath, _
                                  True, False, True)
        'コントロールの背景色変更（必須マーク付与）
        Me.InitControl()
        Me.myEditState = New CTrackEditState()
    End Sub

    ''' <summary>
    ''' Configures the input boxes, rebuilds the tab set for this device and edit mode, builds the
    ''' function-limit grid and marks the required field.
    ''' </summary>
    Private Sub InitControl()
        Me.txtTrackName.InitControl(DefAuth_TrackSetting.TrackName, PsaInputText.ControlType.AlphabetAndNumeric, _
                                    Me.lblTrackName_Acs, Me.lblNecessary, Me.ttpTrackEdit)
        Me.txtPassword.InitControl(DefAuth_TrackSetting.TrackPassword, UserComponent.PsaInputText.ControlType.AlphabetAndNumeric, _
                                   Me.lblNecessary, Me.ttpTrackEdit)
        Me.txtTrackInfo.InitControl(DefAuth_TrackSetting.TrackInfo, PsaInputText.ControlType.All, _
                                    Me.lblNecessary, Me.ttpTrackEdit)
        '説明文には、入力範囲の文字数を出力するため直接設定
        Me.txtPassword.txtData.MaxLength = 64
        ' Tabs are cleared and re-added in a fixed order: basic, counter limit, box limit if
        ' shown, account stop, then custom pattern if enabled.
        Me.tbFuncLimit.TabPages.Clear()
        Me.tbFuncLimit.TabPages.Add(Me.tabBasicInformation)
        Me.tbFuncLimit.TabPages.Add(Me.tabCounterLimit)
        ' The box-limit tab exists only in single edit on a device with an HDD installed
        ' (IsVisibleBoxLimitSetting).
        If (Me.IsVisibleBoxLimitSetting()) Then
            Me.tbFuncLimit.TabPages.Add(Me.tabBoxLimit)
        End If
        Me.tbFuncLimit.TabPages.Add(Me.tabAccountStop)

        'パネル設定有効可否
        If (Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.IsEveryUserPatternEnable = True) Then
            ' The custom-pattern tab is added only when the device allows a pattern per user.
            ' SetCustomPatternEnable then matches the combos' Enabled state to the checkboxes as
            ' they stand now; ObjectToGUI sets the boxes later and their CheckedChanged handlers
            ' resync it.
            Me.tbFuncLimit.TabPages.Add(Me.tabCustomPattern)
            'カスタムパターンの有効無効状態(詳細設定復帰時)
            Me.SetCustomPatternEnable()
        End If

        ' Both child controls take the track setting definitions and the form's tooltip so their
        ' inputs follow the same ranges and help texts.
        Me.ctlLimit.InitControl(DefAuth_TrackSetting, Me.ttpTrackEdit)
        Me.ctlAccountStop.InitControl(DefAuth_TrackSetting, Me.ttpTrackEdit)

        ' Must run after myIsMonochrom is set, since it picks the combo kinds from that flag.
        Me.initFunctionView()
        Me.SetNeccesary()
    End Sub
#End Region

    ''' <summary>
    ''' ボックス上限値制限機能インストール有無に応じて、ボックス上限値タブの表示を設定します。
    ''' </summary>
    Private Sub InitBoxLimitSettingControl()
        ' The box-limit control is initialised only when its tab is shown; otherwise the count is
        ' just stored for the OK check.
        If (Me.IsVisibleBoxLimitSetting() = True) Then
            Me.ctlBoxLimit.InitControl(DefAuth_TrackSetting, myTrackBoxCount, ttpTrackEdit)
        End If
    End Sub


    ''' <summary>
    ''' Gives the three text inputs the same default tooltip, then adds the required mark "*" to
    ''' whichever label identifies the account for this track type.
    ''' </summary>
    Private Sub SetNeccesary()
        Dim strMessage As String = CResource.GetResource("ToolTipDefault_TextBox")
        'Set only one default tooltip message
        CTitle.DispToolTip(DirectCast(txtTrackName, Control), Me.ttpTrackEdit, Me.lblTrackName_Acs.Text, strMessage)
        CTitle.DispToolTip(DirectCast(txtPassword, Control), Me.ttpTrackEdit, txtPassword.lblTitle_Acs.Text, strMessage)
        CTitle.DispToolTip(DirectCast(txtTrackInfo, Control), Me.ttpTrackEdit, txtTrackInfo.lblTitle_Acs.Text, strMessage)

        If (Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.TrackMode.TrackType = "Password") Then
            ' Every colon is removed before appending "*:". For example, "Password:" becomes
            ' "Password*:". Running this twice would give "Password**:", so it belongs to
            ' initialisation only.
            txtPassword.lblTitle_Acs.Text = Me.txtPassword.lblTitle_Acs.Text.Replace(":", "") & "*:"
        Else
            Me.lblTrackName_Acs.Text = Me.lblTrackName_Acs.Text.Replace(":", "") & "*:"
        End If

    End Sub

#Region "ボタンイベント"
    ''' <summary>
    ''' Copies the controls into the edited object, validates it, and closes the dialog with OK only
    ''' when every check passes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim ErrorResource As String = ""

        ' Runs before validation so that CTrack.Validator sees the edited values, not the ones
        ' loaded at Load.
        Me.GUIToObject(Me.myEditTrackInfo)

        If (CTrack.Validator(Me.myDeviceInfo.DeviceData.Authentication.AuthSetting, Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security,
                            Me.myEditTrackInfo, myListIndex, Me.myDeviceInfo.DeviceData.Authentication.TrackCollection, ErrorResource) = False) Then


            ' Returning without setting DialogResult keeps the dialog open so the user can correct
            ' the focused item.
            Me.SetFocusErrorControl(ErrorResource)
            Return

        ElseIf (Me.mySingleEdit = True AndAlso _
                Me.myEditTrackInfo.TrackSetting.BoxNumberLimit.IsLimitOn = True AndAlso _
                CInt(Val(Me.myEditTrackInfo.TrackSetting.BoxNumberLimit.Limit)) < Me.myTrackBoxCount) Then
            ' Example: limit on, Limit "3", myTrackBoxCount 5 gives 3 < 5, so focus moves to the
            ' limit value and the error is shown. Val turns a non-numeric text into 0, which is
            ' below any positive count.
            Me.ctlBoxLimit.ControlBoxSetting.SetFocusLimitValue()
            Me.myMessageBox.ShowErrorMsgBackDetail("ValidateError_InputArea")
            Return
        End If

        ' Setting DialogResult on a modal form closes it and returns this value to ShowDialog.
        Me.DialogResult = DialogResult.OK
        Return

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Return
    End Sub
#End Region

    ''' <summary>
    ''' Load fires after the caller has set the properties and before the form appears, so
    ''' ObjectToGUI sees the final input objects.
    ''' </summary>
    Private Sub FEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ObjectToGUI()
    End Sub

#Region "GUI反映"

    ''' <summary>
    ''' Moves EditTrackInfo and EditState into the controls. Mixed items are shown as Undefined,
    ''' blank or indeterminate instead of one account's value.
    ''' </summary>
    Private Sub ObjectToGUI()
        ' For password-type tracks the password is the visible identifier: it shows in plain text,
        ' track info is shown, and the track name is hidden. For other types the password is
        ' masked and the name is shown.
        If Me.myParameterInfo.IsTrackTypePassword(Me.myDeviceInfo) Then
            Me.txtPassword.PasswordChar = Nothing
            Me.txtTrackInfo.Visible = True
        Else
            Me.txtPassword.PasswordChar = "*"
            Me.txtTrackInfo.Visible = False
        End If
        Me.lblTrackName_Acs.Visible = Not Me.txtTrackInfo.Visible
        Me.txtTrackName.Visible = Not Me.txtTrackInfo.Visible

        ' In multi-edit the name is never shown. For password-type tracks the password box is
        ' hidden too, since each account keeps its own.
        If Me.mySingleEdit Then
            Me.txtTrackName.Text = Me.myEditTrackInfo.TrackSetting.TrackName
        Else
            Me.lblTrackName_Acs.Visible = False
            Me.txtTrackName.Visible = False
            If Me.myParameterInfo.IsTrackTypePassword(Me.myDeviceInfo) Then
                Me.txtPassword.Visible = False
            End If
        End If
        'パスワード項目,部門情報項目
        Me.txtPassword.SetData(Me.myEditTrackInfo.TrackSetting.TrackPassword, Me.myEditState.PasswordText)
        ' SetData receives the shared/mixed state so a mixed text can be shown blank.
        Me.txtTrackInfo.SetData(Me.myEditTrackInfo.TrackSetting.TrackInfo, Me.myEditState.TrackInfoText)

        '機能制限---------------------------------------------------------------
        Me.dgvFunctionLimit.Rows(0).Cells(1).Value = Me.ConvertValueForO2GUI(Me.htTitle("ListColumn_CopyEnabled"), Me.myEditTrackInfo.TrackSetting.FunctionLimit.EnableCopy2, Me.myEditState.CopyEnabledCheck.Equals)
        ' Row indexes 0 to 4 follow the arrNames order in initFunctionView. When the item's Equals
        ' is False, ConvertValueForO2GUI returns -1, which selects the Undefined row.
        Me.dgvFunctionLimit.Rows(1).Cells(1).Value = Me.ConvertValueForO2GUI(Me.htTitle("ListColumn_ScanEnabled"), Me.myEditTrackInfo.TrackSetting.FunctionLimit.EnableScan2, Me.myEditState.ScanEnabledCheck.Equals)
        Me.dgvFunctionLimit.Rows(2).Cells(1).Value = Me.ConvertValueForO2GUI(Me.htTitle("ListColumn_FaxEnabled"), Me.myEditTrackInfo.TrackSetting.FunctionLimit.EnableFaxSend2, Me.myEditState.FaxEnabledCheck.Equals)
        Me.dgvFunctionLimit.Rows(3).Cells(1).Value = Me.ConvertValueForO2GUI(Me.htTitle("ListColumn_PrintEnabled"), Me.myEditTrackInfo.TrackSetting.FunctionLimit.EnablePrint2, Me.myEditState.PrintEnabledCheck.Equals)
        Me.dgvFunctionLimit.Rows(4).Cells(1).Value = Me.ConvertValueForO2GUI(Me.htTitle("ListColumn_PrinterSendEnabled"), Me.myEditTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2, Me.myEditState.PrintSendEnabledCheck.Equals)

        ' When all accounts share the value, the Undefined row is removed so only real choices can
        ' be picked. When the value is mixed, that row stays, because it means "leave as is".
        If (Me.myEditState.CopyEnabledCheck.Equals) Then
            Dim oComboCell As DataGridViewComboBoxCell = CType(Me.dgvFunctionLimit.Rows(0).Cells(1), DataGridViewComboBoxCell)
            Me.RemoveComboItems(CType(oComboCell.DataSource, DataTable))
        End If
        If (Me.myEditState.ScanEnabledCheck.Equals) Then
            Dim oComboCell As DataGridViewComboBoxCell = CType(Me.dgvFunctionLimit.Rows(1).Cells(1), DataGridViewComboBoxCell)
            Me.RemoveComboItems(CType(oComboCell.DataSource, DataTable))
        End If
        If (Me.myEditState.FaxEnabledCheck.Equals) Then
            Dim oComboCell As DataGridViewComboBoxCell = CType(Me.dgvFunctionLimit.Rows(2).Cells(1), DataGridViewComboBoxCell)
            Me.RemoveComboItems(CType(oComboCell.DataSource, DataTable))
        End If
        If (Me.myEditState.PrintEnabledCheck.Equals) Then
            Dim oComboCell As DataGridViewComboBoxCell = CType(Me.dgvFunctionLimit.Rows(3).Cells(1), DataGridViewComboBoxCell)
            Me.RemoveComboItems(CType(oComboCell.DataSource, DataTable))
        End If
        If (Me.myEditState.PrintSendEnabledCheck.Equals) Then
            Dim oComboCell As DataGridViewComboBoxCell = CType(Me.dgvFunctionLimit.Rows(4).Cells(1), DataGridViewComboBoxCell)
            Me.RemoveComboItems(CType(oComboCell.DataSource, DataTable))
        End If

        'カウンタ上限値設定----------------------------------------------------------------------
        Me.ctlLimit.SetData(Me.myEditTrackInfo.TrackSetting, Me.myEditTrackInfo.TrackCounter, _
                            Me.myEditTrackInfo.IsExecuteCounterClear, Me.myOriginalTrackInfo.TrackSetting, _
                            Me.myEditState.LimitSetting, Me.myEditTrackInfo.IsDisplayValue, _
                            Me.myDeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack, _
                            Me.myDeviceInfo.IsMonoMachine)
        ' Counter clear is disabled for new accounts and unedited ones (EditFlag Add or None).
        If Me.myEditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add OrElse _
           Me.myEditTrackInfo.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None Then

            Me.ctlLimit.chkClearCounter_Acs.Enabled = False
        End If

        ' The box-limit control gets the current and original settings, the merge state and the
        ' box count, but only when its tab exists.
        If (Me.IsVisibleBoxLimitSetting() = True) Then
            Me.ctlBoxLimit.SetData(Me.myEditTrackInfo.TrackSetting, Me.myOriginalTrackInfo.TrackSetting,
                                   Me.myEditState.BoxLimitSetting, Me.myTrackBoxCount)
        End If

        '一時利用停止------------------------------------------------------------------
        Me.ctlAccountStop.SetData(Me.myEditState.AccountStopSetting, Me.myEditTrackInfo.TrackSetting.IsAccountStop, True)

        'パネル設定
        If (Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.IsEveryUserPatternEnable = True) Then
            ' The pattern combos are filled only when their tab was added in InitControl.
            SetCopyCustomPattern()
            SetScanCustomPattern()
        End If

        ' The dialog always opens on the basic-information tab, whatever tab was selected at
        ' design time.
        Me.tbFuncLimit.SelectedTab = Me.tabBasicInformation
    End Sub
#End Region

#Region "エラー処理"
    ''' <summary>
    ''' Focuses the control that matches the failing item, then shows the error text for
    ''' strErrorResource.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        Dim isPassword As Boolean = False

        ' Each track-setting item moves focus to its own input. Both box-limit items focus the
        ' limit value, the only box-limit input reached here.
        Select Case ErrorItem_TRACK_SETTING
            Case Define.Constant.Fixed.TRACK_SETTING.TrackName
                Me.txtTrackName.Focus()

            Case Define.Constant.Fixed.TRACK_SETTING.TrackPassword
                isPassword = True
                Me.txtPassword.Focus()

            Case Define.Constant.Fixed.TRACK_SETTING.TrackInfo
                Me.txtTrackInfo.Focus()

            Case Define.Constant.Fixed.TRACK_SETTING.TotalPrint_LimitOn
                Me.ctlLimit.ControlTotalSetting.SetFocusDoSetting()

            Case Define.Constant.Fixed.TRACK_SETTING.TotalPrint_Limit
                Me.ctlLimit.ControlTotalSetting.SetFocusLimitValue()

            Case Define.Constant.Fixed.TRACK_SETTING.ColorPrint_LimitOn
                Me.ctlLimit.ControlColorSetting.SetFocusDoSetting()

            Case Define.Constant.Fixed.TRACK_SETTING.ColorPrint_Limit
                Me.ctlLimit.ControlColorSetting.SetFocusLimitValue()

            Case Define.Constant.Fixed.TRACK_SETTING.BwPrint_LimitOn
                Me.ctlLimit.ControlBwSetting.SetFocusDoSetting()

            Case Define.Constant.Fixed.TRACK_SETTING.BwPrint_Limit
                Me.ctlLimit.ControlBwSetting.SetFocusLimitValue()

            Case Define.Constant.Fixed.TRACK_SETTING.BoxNumberLimit_LimitOn, Define.Constant.Fixed.TRACK_SETTING.BoxNumberLimit_Limit
                Me.ctlBoxLimit.ControlBoxSetting.SetFocusLimitValue()
        End Select


        ' The password message resource takes a placeholder that is filled with the device's
        ' minimum password length.
        If isPassword Then
            'パスワードの文字数は特殊な処理があるためメッセージを構成する。
            Me.myMessageBox.ShowErrorMsgJapanese(String.Format(CResource.GetResource(strErrorResource), Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.MinPasswordLength))
        Else
            Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Copies the controls into objTrackInfo and, for each multi-edit item, records in EditState
    ''' whether the user set it explicitly.
    ''' </summary>
    Private Sub GUIToObject(ByVal objTrackInfo As DataObjectV751.Device.UserAuth.CTrackInfo)
        ' 部門名
        If Me.mySingleEdit Then
            ' The name is written only in single edit, because it is hidden otherwise and each
            ' account keeps its own.
            objTrackInfo.TrackSetting.TrackName = Me.txtTrackName.Text
        End If

        'パスワード項目
        Dim pass As CTextBox = Me.myEditState.PasswordText
        Dim info As CTextBox = Me.myEditState.TrackInfoText

        ' GetData takes the text's merge state along with the target setting.
        Me.txtPassword.GetData(objTrackInfo.TrackSetting.TrackPassword, pass)
        '部門情報項目
        Me.txtTrackInfo.GetData(objTrackInfo.TrackSetting.TrackInfo, info)

        '機能制限-------------------------------------------------------------
        Dim strTemp As String = String.Empty
        ' Example: on a colour device, Copy combo value 1 gives "BlackOnly", so CopyEnabledCheck
        ' becomes Checked and EnableCopy2 is set to "BlackOnly".
        strTemp = Me.ConvertValueForGUI2O(Me.htTitle("ListColumn_CopyEnabled"), Convert.ToInt32(Me.dgvFunctionLimit.Rows(0).Cells(1).Value))
        ' An empty result means the Undefined row (-1) was left selected. The account's value
        ' stays untouched and the item is not marked Checked, so each account keeps its own
        ' setting.
        If (String.IsNullOrEmpty(strTemp) = False) Then
            Me.myEditState.CopyEnabledCheck.CheckState = CheckState.Checked
            objTrackInfo.TrackSetting.FunctionLimit.EnableCopy2 = strTemp
        End If
        strTemp = Me.ConvertValueForGUI2O(Me.htTitle("ListColumn_ScanEnabled"), Convert.ToInt32(Me.dgvFunctionLimit.Rows(1).Cells(1).Value))
        If (String.IsNullOrEmpty(strTemp) = False) Then
            Me.myEditState.ScanEnabledCheck.CheckState = CheckState.Checked
            objTrackInfo.TrackSetting.FunctionLimit.EnableScan2 = strTemp
        End If
        strTemp = Me.ConvertValueForGUI2O(Me.htTitle("ListColumn_FaxEnabled"), Convert.ToInt32(Me.dgvFunctionLimit.Rows(2).Cells(1).Value))
        If (String.IsNullOrEmpty(strTemp) = False) Then
            Me.myEditState.FaxEnabledCheck.CheckState = CheckState.Checked
            objTrackInfo.TrackSetting.FunctionLimit.EnableFaxSend2 = strTemp
        End If
        strTemp = Me.ConvertValueForGUI2O(Me.htTitle("ListColumn_PrintEnabled"), Convert.ToInt32(Me.dgvFunctionLimit.Rows(3).Cells(1).Value))
        If (String.IsNullOrEmpty(strTemp) = False) Then
            Me.myEditState.PrintEnabledCheck.CheckState = CheckState.Checked
            objTrackInfo.TrackSetting.FunctionLimit.EnablePrint2 = strTemp
        End If
        strTemp = Me.ConvertValueForGUI2O(Me.htTitle("ListColumn_PrinterSendEnabled"), Convert.ToInt32(Me.dgvFunctionLimit.Rows(4).Cells(1).Value))
        If (String.IsNullOrEmpty(strTemp) = False) Then
            Me.myEditState.PrintSendEnabledCheck.CheckState = CheckState.Checked
            objTrackInfo.TrackSetting.FunctionLimit.EnablePrintSend2 = strTemp
        End If

        'カウンタ上限値制限--------------------------------------------------------
        Dim isClearCounter As Boolean = objTrackInfo.IsExecuteCounterClear
        Dim oEditState As CLimitSetting = Me.myEditState.LimitSetting

        ' ctlLimit.GetData gets the local clear flag and the limit merge state. The local flag is
        ' then copied back into IsExecuteCounterClear.
        Me.ctlLimit.GetData(objTrackInfo.TrackSetting, isClearCounter, oEditState)

        'ボックス上限値制限-------------------------------------------------------

        Dim checkBoxLimitSetting As CBoxLimitSetting = Me.myEditState.BoxLimitSetting
        ' --- 値を詰め替え
        objTrackInfo.IsExecuteCounterClear = isClearCounter

        ' Box limits are read back only when their tab exists, which matches ObjectToGUI.
        If (Me.IsVisibleBoxLimitSetting() = True) Then
            Me.ctlBoxLimit.GetData(objTrackInfo.TrackSetting, checkBoxLimitSetting)
        End If


        '一時利用停止-----------------------------------------------------------
        Dim isAccountStop As Boolean = objTrackInfo.TrackSetting.IsAccountStop
        Dim checkAccountStop As Parameter.CCheckBox = Me.myEditState.AccountStopSetting
        ' The account-stop flag goes through a local variable and is then written back to
        ' TrackSetting.IsAccountStop.
        Me.ctlAccountStop.GetData(isAccountStop, checkAccountStop)
        ' --- 値を詰め替え
        objTrackInfo.TrackSetting.IsAccountStop = isAccountStop

        'パネル設定
        If (Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.IsEveryUserPatternEnable = True) Then
            ' Reads the pattern checkboxes and combos into EditTrackInfo and EditState; this needs
            ' the tab that InitControl adds under the same condition.
            GetCopyCustomPattern()
            GetScanCustomPattern()
        End If


        ' Extra steps for multi-edit only, run before the validator in btnOK_Click sees the
        ' object.
        If Me.mySingleEdit = False Then
            If Me.myParameterInfo.IsTrackTypePassword(Me.myDeviceInfo) Then
                ' In this mode the password box is hidden (ObjectToGUI), so this fixed text is
                ' written into the password field.
                objTrackInfo.TrackSetting.TrackPassword = "12345678"
            End If

            'インデターミネイト（不定状態）をチェックする。
            '情報（カウンタ値、上限値, 一時利用停止）が複数選択状態で同一の場合にセットする
            'コントロールが不定状態の場合は表示クリア
            Me.ctlLimit.CheckIndeterminate(objTrackInfo.TrackSetting)
            If (Me.IsVisibleBoxLimitSetting() = True) Then
                Me.ctlBoxLimit.CheckIndeterminate(objTrackInfo.TrackSetting)
            End If
        End If

    End Sub
#Region "コントロール"
    ''' <summary>
    ''' Alt+F4 goes through the Cancel button, so closing this way also sets DialogResult.Cancel.
    ''' </summary>
    Private Sub FEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Opens the help page that SetFormStyle tied to hlpTrackEdit.
    ''' </summary>
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, Me.hlpTrackEdit)
    End Sub
#End Region

    ''' <summary>
    ''' ボックス上限値制限の表示可否を判定する
    ''' </summary>
    ''' <returns></returns>
    Private Function IsVisibleBoxLimitSetting() As Boolean
        ' Box limits are shown only in single edit, and then only when the device reports an
        ' installed HDD.
        If (Me.mySingleEdit = False) Then
            Return False
        End If

        Return Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled

    End Function

#Region "機能制限リスト"

    ''' <summary>
    ''' Deletes the table's last row. SetAlternateChoicesUsingItems always puts the Undefined (-1)
    ''' entry last, so this removes exactly that choice. A table with no rows would fail at index
    ''' -1.
    ''' </summary>
    Private Function RemoveComboItems(ByVal oNu As DataTable) As DataTable
        oNu.Rows(oNu.Rows.Count - 1).Delete()
        Return oNu
    End Function

    ''' <summary>
    ''' Builds the choice table for a combo cell: Display holds the resource text and Value holds
    ''' the index that the conversion functions use. Every kind ends with Undefined = -1. A kind not
    ''' handled here returns Nothing.
    ''' </summary>
    Private Function SetAlternateChoicesUsingItems(ByVal oNu As e_ComboStatus) As DataTable
        Dim rtn As DataTable = Nothing
        Select Case oNu

            ' Values 0/1/2 map to "All", "BlackOnly" and "Off" in ConvertValueForGUI2O; -1 stands
            ' for a mixed value.
            Case e_ComboStatus.COMBO_ColorAndBlack
                rtn = New DataTable("EnableColorBlack")
                rtn.Columns.Add("Display", GetType(String))
                rtn.Columns.Add("Value", GetType(Integer))

                rtn.Rows.Add(New Object() {CResource.GetResource("EnableColorBlack"), 0})
                rtn.Rows.Add(New Object() {CResource.GetResource("EnableBlackOnly"), 1})
                rtn.Rows.Add(New Object() {CResource.GetResource("NonPermission"), 2})
                rtn.Rows.Add(New Object() {CResource.GetResource("Undefined"), -1})
                Exit Select

            Case e_ComboStatus.COMBO_EnableDisable
                rtn = New DataTable("Permission")
                rtn.Columns.Add("Display", GetType(String))
                rtn.Columns.Add("Value", GetType(Integer))

                rtn.Rows.Add(New Object() {CResource.GetResource("Permission"), 0})
                rtn.Rows.Add(New Object() {CResource.GetResource("NonPermission"), 1})
                rtn.Rows.Add(New Object() {CResource.GetResource("Undefined"), -1})
                Exit Select

            Case e_ComboStatus.COMBO_EspecialAddressManualInput
                rtn = New DataTable("AddressManualInput")
                rtn.Columns.Add("Display", GetType(String))
                rtn.Columns.Add("Value", GetType(Integer))

                rtn.Rows.Add(New Object() {CResource.GetResource("Permission"), 0})
                rtn.Rows.Add(New Object() {CResource.GetResource("FaxOnly"), 1})
                rtn.Rows.Add(New Object() {CResource.GetResource("NonPermission"), 2})
                rtn.Rows.Add(New Object() {CResource.GetResource("Undefined"), -1})
                Exit Select

            Case e_ComboStatus.COMBO_Boolean
                rtn = New DataTable("Boolean")
                rtn.Columns.Add("Display", GetType(String))
                rtn.Columns.Add("Value", GetType(Integer))
                rtn.Rows.Add(New Object() {CResource.GetResource("Permission"), 0})
                rtn.Rows.Add(New Object() {CResource.GetResource("NonPermission"), 1})
                rtn.Rows.Add(New Object() {CResource.GetResource("Undefined"), -1})
                Exit Select

            ' Only two real choices: 0 writes "All", 1 writes "Off".
            Case e_ComboStatus.COMBO_AllOrNone
                rtn = New DataTable("EnableMonochrome")
                rtn.Columns.Add("Display", GetType(String))
                rtn.Columns.Add("Value", GetType(Integer))
                rtn.Rows.Add(New Object() {CResource.GetResource("Permission"), 0})
                rtn.Rows.Add(New Object() {CResource.GetResource("NonPermission"), 1})
                rtn.Rows.Add(New Object() {CResource.GetResource("Undefined"), -1})
                Exit Select
        End Select
        Return rtn

    End Function

    ''' <summary>
    ''' Turns a device value into the combo index for one row kind. bUndefine is the item's Equals
    ''' flag, and the comparisons ignore case.
    ''' </summary>
    Private Function ConvertValueForO2GUI(ByVal oNu As e_ComboStatus, ByVal sVal As String, ByVal bUndefine As Boolean) As Integer
        Try
            ' A mixed item (Equals False) selects the Undefined row, whatever sVal holds.
            If bUndefine = False Then
                Return -1
            End If
            Select Case oNu
                ' Example: "blackonly" upper-cases to "BLACKONLY" and gives 1. Any text other than
                ' All or BlackOnly gives 2 (Off).
                Case e_ComboStatus.COMBO_ColorAndBlack
                    If sVal.ToUpper.Equals("All".ToUpper) Then
                        Return 0
                    ElseIf sVal.ToUpper.Equals("BlackOnly".ToUpper) Then
                        Return 1
                    Else
                        Return 2
                    End If

                Case e_ComboStatus.COMBO_EnableDisable
                    If sVal.ToUpper.Equals("On".ToUpper) Then
                        Return 0
                    Else
                        Return 1
                    End If

                Case e_ComboStatus.COMBO_EspecialAddressManualInput
                    If sVal.ToUpper.Equals("On".ToUpper) Then
                        Return 0
                    ElseIf sVal.ToUpper.Equals("FaxOnly".ToUpper) Then
                        Return 1
                    Else
                        Return 2
                    End If
                Case e_ComboStatus.COMBO_Boolean
                    If sVal.ToUpper.Equals(Boolean.TrueString.ToUpper) Then
                        Return 0
                    Else
                        Return 1
                    End If

                ' On a monochrome device "All" and "BlackOnly" both map to 0. Saving index 0 later
                ' writes "All", so a stored "BlackOnly" is replaced by "All" once this row is
                ' saved. Any other text maps to 1 (Off).
                Case e_ComboStatus.COMBO_AllOrNone
                    If sVal.ToUpper.Equals("All".ToUpper) Then
                        Return 0
                    ElseIf sVal.ToUpper.Equals("Off".ToUpper) Then
                        Return 1
                    ElseIf sVal.ToUpper.Equals("BlackOnly".ToUpper) Then
                        Return 0
                    Else
                        Return 1
                    End If
            End Select
        Catch ex As Exception
        End Try
        ' Reached when sVal is Nothing (ToUpper throws and the exception is swallowed) or when oNu
        ' is not handled. The combo then shows the first choice.
        Return 0
    End Function

    ''' <summary>
    ''' The reverse of ConvertValueForO2GUI: turns the selected combo index back into device text.
    ''' </summary>
    Private Function ConvertValueForGUI2O(ByVal oNu As e_ComboStatus, ByVal nVal As Integer) As String
        Dim sCol As String = String.Empty
        Try
            Select Case oNu
                Case e_ComboStatus.COMBO_ColorAndBlack
                    Select Case nVal
                        Case 0
                            Return "All"
                        Case 1
                            Return "BlackOnly"
                        Case 2
                            Return "Off"
                    End Select
                    Exit Select

                Case e_ComboStatus.COMBO_EnableDisable
                    Select Case nVal
                        Case 0
                            Return "On"
                        Case 1
                            Return "Off"
                    End Select
                    Exit Select

                Case e_ComboStatus.COMBO_EspecialAddressManualInput
                    Select Case nVal
                        Case 0
                            Return "On"
                        Case 1
                            Return "FaxOnly"
                        Case 2
                            Return "Off"
                    End Select
                    Exit Select
                Case e_ComboStatus.COMBO_Boolean
                    Select Case nVal
                        Case 0
                            Return Boolean.TrueString
                        Case 1
                            Return Boolean.FalseString
                    End Select
                    Exit Select

                Case e_ComboStatus.COMBO_AllOrNone
                    Select Case nVal
                        Case 0
                            Return "All"
                        Case 1
                            Return "Off"
                    End Select
                    Exit Select
            End Select
        Catch ex As Exception
        End Try
        ' Undefined (-1), or an index outside a kind's cases, returns the empty string.
        ' GUIToObject treats that as "leave the item unchanged".
        Return sCol
    End Function

    ''' <summary>
    ''' Sets up the two-column grid (function name, setting) with one combo row per function, in the
    ''' arrNames order that ObjectToGUI and GUIToObject index by row number.
    ''' </summary>
    Private Sub initFunctionView()

        ' 表示領域の改造: Pattern Size With View
        Me.dgvFunctionLimit.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFunctionLimit.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders

        ' 表示領域の改造: Header
        Me.dgvFunctionLimit.ColumnCount = 2
        Me.dgvFunctionLimit.Columns(0).HeaderText = CResource.GetResource("HeaderText_Function")
        Me.dgvFunctionLimit.Columns(1).HeaderText = CResource.GetResource("HeaderText_Setting")

        ' 表示領域の改造: Function Content
        Dim arrNames As String() = New String() {
            "ListColumn_CopyEnabled",
            "ListColumn_ScanEnabled",
            "ListColumn_FaxEnabled",
            "ListColumn_PrintEnabled",
            "ListColumn_PrinterSendEnabled"
            }
        Me.htTitle = New Hashtable()
        ' On a monochrome device, Copy, Print and Printer Send offer only All/Off, while Scan and
        ' Fax keep the colour/black list. On a colour device all five use the colour/black list.
        If Me.myIsMonochrom Then
            htTitle.Add(arrNames(0), e_ComboStatus.COMBO_AllOrNone)
            htTitle.Add(arrNames(1), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(2), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(3), e_ComboStatus.COMBO_AllOrNone)
            htTitle.Add(arrNames(4), e_ComboStatus.COMBO_AllOrNone)
        Else
            htTitle.Add(arrNames(0), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(1), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(2), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(3), e_ComboStatus.COMBO_ColorAndBlack)
            htTitle.Add(arrNames(4), e_ComboStatus.COMBO_ColorAndBlack)
        End If
        Dim orow As DataGridViewRow
        Dim oComboCell As DataGridViewComboBoxCell
        Dim oTextCell As DataGridViewTextBoxCell, mStatus As e_ComboStatus
        ' Each row gets a read-only-looking name cell in button-face colours, plus a combo bound
        ' to its own table so that removing Undefined from one row leaves the others unchanged.
        For nIndex As Integer = 0 To arrNames.Length - 1
            orow = New DataGridViewRow()
            oTextCell = New DataGridViewTextBoxCell()
            oTextCell.Style.SelectionForeColor = System.Drawing.SystemColors.ControlText
            oTextCell.Style.SelectionBackColor = System.Drawing.SystemColors.ButtonFace
            oTextCell.Style.BackColor = System.Drawing.SystemColors.ButtonFace

            oTextCell.Value = CResource.GetResource(arrNames(nIndex))

            oComboCell = New DataGridViewComboBoxCell()
            oComboCell.DisplayStyle = DataGridViewComboBoxDisplayStyle.ComboBox
            mStatus = CType(Me.htTitle(arrNames(nIndex)), e_ComboStatus)
            oComboCell.DataSource = Me.SetAlternateChoicesUsingItems(mStatus)
            oComboCell.ValueMember = "Value"
            oComboCell.DisplayMember = "Display"
            ' This starting value is replaced by ObjectToGUI at Load.
            oComboCell.Value = 0

            orow.Cells.Add(oTextCell)
            orow.Cells.Add(oComboCell)
            Me.dgvFunctionLimit.Rows.Add(orow)
        Next
    End Sub


    Private Sub dgvFunctionLimit_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFunctionLimit.CellEnter
        Select Case e.ColumnIndex
            Case 1
                Exit Select
            Case Else
                Exit Select
        End Select
    End Sub
#End Region

#Region "パネル設定"
    ''' <summary>
    ''' コピーパネル用カスタムパターンコンボを設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCopyCustomPattern()
        'カスタムパターンの有効無効状態
        Me.chkCopyCustomPatternEnable.Checked = Me.myEditTrackInfo.TrackSetting.CopyCustomPattern.IsEnable
        ' A mixed enable flag shows as indeterminate. CheckBox.Checked is also True in that state,
        ' so the pattern combo becomes enabled and GetCopyCustomPattern then writes IsEnable as
        ' True.
        If ((Me.myEditState.CopyCustomPatternEnable.Equals) = False) Then
            'セットバイファンクションの場合、不定のみ
            Me.chkCopyCustomPatternEnable.CheckState = CheckState.Indeterminate
        End If

        Dim aryNewItems As New ArrayList

        ' A mixed pattern gets a leading "Default" item that stands for "leave each account's
        ' pattern as is".
        If ((Me.myEditState.CopyCustomPattern.Equals) = False) Then
            '個別選択された場合に表示する項目（コンボの先頭に挿入する) 
            'コンボボックス用の項目を追加
            aryNewItems.Add(New CComboBoxListItem("Default", CResource.GetResource("CustomPattern_Default")))
        End If
        'カスタムパターン
        aryNewItems.Add(New CComboBoxListItem("Full", CResource.GetResource("CustomPattern_Full")))
        aryNewItems.Add(New CComboBoxListItem("Standard", CResource.GetResource("CustomPattern_Standard")))
        aryNewItems.Add(New CComboBoxListItem("Basic", CResource.GetResource("CustomPattern_Basic")))

        '有効な場合のみコンボボックス用の項目を追加
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom1.IsEnable Then
            ' The three custom entries appear only when enabled on the device, and they show the
            ' device-defined names.
            aryNewItems.Add(New CComboBoxListItem("Custom1", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom1.Name))
        End If
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom2.IsEnable Then
            aryNewItems.Add(New CComboBoxListItem("Custom2", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom2.Name))
        End If
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom3.IsEnable Then
            aryNewItems.Add(New CComboBoxListItem("Custom3", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern.Custom3.Name))
        End If

        '値を追加する
        Me.cmbCopyCustomPattern.DisplayMember = "DisplayMember"
        Me.cmbCopyCustomPattern.ValueMember = "ValueMember"
        ' DisplayMember and ValueMember are set before DataSource so that binding uses them right
        ' away.
        Me.cmbCopyCustomPattern.DataSource = aryNewItems

        ' Mixed: select the leading Default item. Shared: select the account's stored pattern by
        ' its value key.
        If ((Me.myEditState.CopyCustomPattern.Equals) = False) Then
            '個別選択された場合に表示する項目（コンボの先頭に挿入する) 
            Me.cmbCopyCustomPattern.SelectedIndex = 0
        Else
            Me.cmbCopyCustomPattern.SelectedValue = Me.myEditTrackInfo.TrackSetting.CopyCustomPattern.CustomPattern
        End If
    End Sub


    ''' <summary>
    ''' スキャンパネル用カスタムパターンコンボを設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetScanCustomPattern()
        'カスタムパターンの有効無効状態
        Me.chkScanCustomPatternEnable.Checked = Me.myEditTrackInfo.TrackSetting.ScanCustomPattern.IsEnable
        If ((Me.myEditState.ScanCustomPatternEnable.Equals) = False) Then
            'セットバイファンクションの場合、不定のみ
            Me.chkScanCustomPatternEnable.CheckState = CheckState.Indeterminate
        End If

        Dim aryNewItems As New ArrayList

        If ((Me.myEditState.ScanCustomPattern.Equals) = False) Then
            '個別選択された場合に表示する項目（コンボの先頭に挿入する) 
            'コンボボックス用の項目を追加
            aryNewItems.Add(New CComboBoxListItem("Default", CResource.GetResource("CustomPattern_Default")))
        End If
        'カスタムパターン
        aryNewItems.Add(New CComboBoxListItem("Full", CResource.GetResource("CustomPattern_Full")))
        aryNewItems.Add(New CComboBoxListItem("Standard", CResource.GetResource("CustomPattern_Standard")))
        aryNewItems.Add(New CComboBoxListItem("Basic", CResource.GetResource("CustomPattern_Basic")))
        '有効な場合のみコンボボックス用の項目を追加
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom1.IsEnable Then
            aryNewItems.Add(New CComboBoxListItem("Custom1", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom1.Name))
        End If
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom2.IsEnable Then
            aryNewItems.Add(New CComboBoxListItem("Custom2", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom2.Name))
        End If
        If Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom3.IsEnable Then
            aryNewItems.Add(New CComboBoxListItem("Custom3", Me.myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern.Custom3.Name))
        End If

        '値を追加する
        Me.cmbScanCustomPattern.DisplayMember = "DisplayMember"
        Me.cmbScanCustomPattern.ValueMember = "ValueMember"
        Me.cmbScanCustomPattern.DataSource = aryNewItems

        If ((Me.myEditState.ScanCustomPattern.Equals) = False) Then
            '個別選択された場合に表示する項目（コンボの先頭に挿入する) 
            Me.cmbScanCustomPattern.SelectedIndex = 0
        Else
            Me.cmbScanCustomPattern.SelectedValue = Me.myEditTrackInfo.TrackSetting.ScanCustomPattern.CustomPattern
        End If
    End Sub

    ''' <summary>
    ''' Writes the copy-pattern checkbox and combo back, and marks the pattern as explicitly set
    ''' when the user moved off the first item.
    ''' </summary>
    Private Sub GetCopyCustomPattern()
        Me.myEditTrackInfo.TrackSetting.CopyCustomPattern.IsEnable = Me.chkCopyCustomPatternEnable.Checked
        ' Nothing is written when the combo is disabled or Default is chosen, so each account
        ' keeps its own pattern.
        If ((Me.cmbCopyCustomPattern.Enabled = True) AndAlso (Me.cmbCopyCustomPattern.SelectedValue.ToString() <> "Default")) Then
            Me.myEditTrackInfo.TrackSetting.CopyCustomPattern.CustomPattern = Me.cmbCopyCustomPattern.SelectedValue.ToString()
        End If
        ' The checkbox's full state is stored, so an untouched indeterminate box remains
        ' Indeterminate in the merge state.
        Me.myEditState.CopyCustomPatternEnable.CheckState = Me.chkCopyCustomPatternEnable.CheckState
        ' Example: when the patterns agree, index 0 is "Full", so choosing Full leaves CheckState
        ' unchecked. CTextBox.Move still writes it, because Equals is True.
        If ((Me.cmbCopyCustomPattern.SelectedIndex) <> 0) Then
            Me.myEditState.CopyCustomPattern.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub GetScanCustomPattern()
        Me.myEditTrackInfo.TrackSetting.ScanCustomPattern.IsEnable = Me.chkScanCustomPatternEnable.Checked
        If ((Me.cmbScanCustomPattern.Enabled = True) AndAlso (Me.cmbScanCustomPattern.SelectedValue.ToString() <> "Default")) Then
            Me.myEditTrackInfo.TrackSetting.ScanCustomPattern.CustomPattern = Me.cmbScanCustomPattern.SelectedValue.ToString()
        End If
        Me.myEditState.ScanCustomPatternEnable.CheckState = Me.chkScanCustomPatternEnable.CheckState
        If ((Me.cmbScanCustomPattern.SelectedIndex) <> 0) Then
            Me.myEditState.ScanCustomPattern.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' Each pattern label and combo is enabled exactly when its checkbox's Checked is True, which
    ''' includes the Indeterminate state.
    ''' </summary>
    Private Sub SetCustomPatternEnable()
        Me.lblCopyCustomPattern.Enabled = Me.chkCopyCustomPatternEnable.Checked
        Me.cmbCopyCustomPattern.Enabled = Me.chkCopyCustomPatternEnable.Checked
        Me.lblScanCustomPattern.Enabled = Me.chkScanCustomPatternEnable.Checked
        Me.cmbScanCustomPattern.Enabled = Me.chkScanCustomPatternEnable.Checked
    End Sub

    ''' <summary>
    ''' Both checkbox handlers resync both combos, so a change to either box keeps the whole panel
    ''' consistent.
    ''' </summary>
    Private Sub chkCopyCustomPatternEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCopyCustomPatternEnable.CheckedChanged
        SetCustomPatternEnable()
    End Sub

    Private Sub chkScanCustomPatternEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScanCustomPatternEnable.CheckedChanged
        SetCustomPatternEnable()
    End Sub

#End Region

End Class
End Namespace
