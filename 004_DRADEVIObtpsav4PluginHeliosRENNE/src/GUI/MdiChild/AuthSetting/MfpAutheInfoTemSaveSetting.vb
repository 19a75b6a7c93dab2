' Edits three authentication-mode settings of a device (temporary saving of authentication
' information, cache expiration and authentication-server reconnection) through a list view in
' which each row selects one docked editor control. The constructor builds and hides the editors.
' On Load, ObjectToGUI copies m_DeviceInfo.DeviceData values into the editors, builds the three
' rows in TypeSetting order, stores each row index in its editor's Tag, and only then attaches the
' DataChanged handlers. Each edit runs DataChengedProcess, which writes the editors back into
' DeviceData, validates them, refreshes every row by comparing editor values with DeviceDataB02,
' and sets the server edit flags. Row order, TypeSetting values and the Tag indexes must stay
' aligned, because rows are mapped to types by index + 1.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin

Namespace GUI.MdiChild.AuthSetting
Public Class MfpAutheInfoTemSaveSetting
    Inherits AbstractMfpView

    '//***************************************************************************
    '//定数定義
    '//***************************************************************************

    '--ListView列幅調整用定数
    Private Const SCROLLBAR_WIDTH As Integer = 22

    '--ListViewサブアイテムインデックス
    Private Const COLUMN_STATUS As Integer = 0
    ''' <summary>
    ''' SubItems index 0 is the row's own text, so these indexes follow both the order in which
    ''' CreateViewSubItem adds the status text, name, value and empty result, and the column order
    ''' built by InitListView.
    ''' </summary>
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3


    '//***************************************************************************
    '//プライベート変数定義
    '//***************************************************************************
    Private myMessageBox As Library.CMessageBox

    ''' <summary>
    ''' Next row index during InitForm; it is reset to 0 there and copied into an editor's Tag as a
    ''' string before each increment, so the three editors end up holding "0", "1" and "2".
    ''' </summary>
    Private myListIndex As Integer

#Region " リストの列挙 "
    ''' <summary>
    ''' リストの列挙
    ''' </summary>
    ''' <remarks></remarks>
    Enum TypeSetting
        ''' <summary>
        ''' Values 1 to 3 equal row index + 1. DataChengedProcess turns a row index into a type with
        ''' Enum.Parse(index + 1), and GetErrorIndex compares a row with enmType - 1, so renumbering
        ''' or reordering breaks both. noData has no row, and GetControl returns Nothing for it.
        ''' </summary>
        noData = 0
        ctlTempSaveUse = 1
        ctlValidChk = 2
        ctlAutheServerReconnect = 3
    End Enum
#End Region

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_DeviceInfo">The _device info.</param>
    ''' <remarks>_DeviceInfo
    ''' </remarks>
    Public Sub New(ByVal _DeviceManagementInfo As InterfaceDefine.DeviceManagement.CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        ' InitializeComponent must run before myInit, because myInit and the methods it calls use
        ' the designer-created editors, lstSetting and ToolTip1.
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '画面初期設定
        myInit()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    ''' <remarks>画面を表示します。
    ''' </remarks>
    Private Sub myInit()
        myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)
        Call Library.CFormUtility.SetControlStyle(Me, ToolTip1)

        ' The editors are initialised first, then docked, then the list columns are built, and
        ' finally every editor is hidden; none of these steps reads device data, which is loaded
        ' later on Load.
        InitControl()

        ' Docking all three editors to Fill makes them overlap in the same area; AllOff and
        ' lstSetting_SelectedIndexChanged keep just the selected row's editor visible.
        AllInitialize()

        '各種リストヘッダ初期設定
        InitListView(SCROLLBAR_WIDTH)

        ' No editor is visible until a row is selected; ObjectToGUI selects row 0 on Load.
        AllOff()

    End Sub

    ''' <summary>
    ''' コントロール初期設定
    ''' </summary>
    Private Sub InitControl()
        ' Passed as the label argument to the expiry editor's InitControl, so that editor receives
        ' Nothing where the reconnect editor receives lblTitle_Acs.
        Dim objLabelObject As Label = Nothing

        '認証情報の一時保存(氏名)::利用するか
        ctlTempSaveUse.InitControl(ToolTip1, m_ParameterInfo)

        'キャッシュ有効期限
        ctlValidChk.InitControl(Define.Validater.DefAuth_CashExpirationDate.CashExpirationDateSetting, GUI.UserComponent.PsaInputText.ControlType.ValueArea, objLabelObject, ToolTip1, m_ParameterInfo)
        ' The expiry text box accepts at most three characters, for example up to 999 when only
        ' digits are typed.
        ctlValidChk.txtItem.MaxLength = 3
        ctlValidChk.txtItem.lblSupplement.Visible = True
        ' The supplement label sits 5 pixels to the right of the text box and is aligned
        ' vertically with the title label.
        ctlValidChk.txtItem.lblSupplement.Left = ctlValidChk.txtItem.txtData.Right + 5
        ctlValidChk.txtItem.lblSupplement.Top = ctlValidChk.lblTitleName_Acs.Top


        '認証サーバーの再接続の設定
        ctlAutheServerReconnect.rdoNonInterval.Text = Library.CResource.GetResource("GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithoutText", "", "") 'ログイン毎に接続する(C)
        ctlAutheServerReconnect.rdoInterval.Text = Library.CResource.GetResource("GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_rdoWithText", "", "") '指定間隔で再接続する(R)
        ctlAutheServerReconnect.lblSubSetting_Acs.Text = Library.CResource.GetResource("GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_lblTextTitle", "", "")  '再接続時間(分)(T)*:
        ctlAutheServerReconnect.txtItem.lblSupplement.Text = Library.CResource.GetResource("GUI_MdiChild_AuthSetting_MfpAutheInfoTemSaveSetting_pnlDetail_grpSetting_ctlAutheServerReconnect_txtData_lblSupplement", "", "")
        ctlAutheServerReconnect.InitControl(Define.Validater.DefAuth_CashExpirationDate.ServerReconnectSetting, GUI.UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        ' The reconnect interval text box accepts at most four characters.
        ctlAutheServerReconnect.txtItem.MaxLength = 4
        ctlAutheServerReconnect.txtItem.lblSupplement.Visible = True

    End Sub

    ''' <summary>
    ''' 各設定コントロールを全面表示に設定
    ''' </summary>
    Private Sub AllInitialize()
        ctlTempSaveUse.Dock = DockStyle.Fill
        ctlValidChk.Dock = DockStyle.Fill
        ctlAutheServerReconnect.Dock = DockStyle.Fill
    End Sub

#Region " リストビュー関連 "

    ''' <summary>
    ''' リストビュー初期設定
    ''' </summary>
    ''' <param name="intScrollBarWidth"></param>
    ''' <remarks></remarks>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        Dim dblWidth As Double
        Dim intResult As Integer
        Dim intItem As Integer
        Dim intValue As Integer
        Dim intDefault As Integer

        'ListView余白Default
        dblWidth = CDbl(lstSetting.Width - intScrollBarWidth)
        ' Column widths split the list width, minus the scroll bar allowance, into 10%, 15% and
        ' 30%, and the fourth column takes the remainder so the four widths add up exactly.
        ' Example: a width of 427 gives 405; CInt rounds 40.5 to 40 (to even), 60.75 to 61 and
        ' 121.5 to 122, which leaves 182.
        intResult = CInt(dblWidth * 0.1)
        intItem = CInt(dblWidth * 0.15)
        intValue = CInt(dblWidth * 0.3)
        intDefault = CInt(dblWidth) - (intResult + intItem + intValue)

        ' BeginUpdate and EndUpdate bracket the setup so the list view is redrawn once rather than
        ' after each property or column.
        lstSetting.BeginUpdate()                    'アップデート
        lstSetting.View = View.Details
        ' Single selection, so SelectedIndices(0) in the selection handler identifies the one
        ' chosen row.
        lstSetting.MultiSelect = False
        lstSetting.GridLines = True
        lstSetting.CheckBoxes = False
        ' HideSelection False keeps the selected row highlighted while focus is inside the docked
        ' editor.
        lstSetting.HideSelection = False
        lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        lstSetting.FullRowSelect = True
        lstSetting.HoverSelection = False

        '-----------------------------------------------------------------------
        '列セットアップ
        '-----------------------------------------------------------------------
        '<VersionUP:V2.3.0.1(No.16)> START
        lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Status", "", ""), intResult, HorizontalAlignment.Left)
        '<VersionUP:V2.3.0.1(No.16)> END
        lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), intItem, HorizontalAlignment.Left)
        ' Columns are added in the order status, item, value, result, matching the COLUMN_
        ' constants; the status column gets the 10% width and the result column gets the
        ' remainder.
        lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), intValue, HorizontalAlignment.Left)
        lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Result", "", ""), intDefault, HorizontalAlignment.Left)

        lstSetting.EndUpdate()                      'アップデート終了

    End Sub

#End Region

    ''' <summary>
    ''' オールオフ
    ''' </summary>
    Private Sub AllOff()
        ctlTempSaveUse.Visible = False
        ctlValidChk.Visible = False
        ctlAutheServerReconnect.Visible = False
    End Sub

    ''' <summary>
    ''' 一覧初期設定
    ''' </summary>
    Private Sub InitForm()
        'ベース設定Viewアイテム生成
        myListIndex = 0

        ' Rows must be added in TypeSetting order, ctlTempSaveUse first, so that row index + 1
        ' equals the type value that DataChengedProcess and GetErrorIndex rely on; myListIndex is
        ' reset just before so the Tags start at 0.
        CreateViewSubItem(Library.CResource.GetResource("ColumnName_TempSaveUset", "", ""), TypeSetting.ctlTempSaveUse)    '認証情報の一時保存(氏名)::利用するか
        CreateViewSubItem(Library.CResource.GetResource("ColumnName_ValidTerm", "", ""), TypeSetting.ctlValidChk)   'キャッシュ有効期限
        CreateViewSubItem(Library.CResource.GetResource("ColumnName_AutheServerReConnet", "", ""), TypeSetting.ctlAutheServerReconnect)

        ' The tree is refreshed with all three flags False here, whereas DataChengedProcess passes
        ' True, True, False after an edit.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub


    ''' <summary>
    ''' ビュー表示内容生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        Dim strEditMode As String
        Dim strDefaultValue As String
        Dim strNewValue As String
        Dim objNewListViewItem As ListViewItem

        ' Three strings for one setting: the raw editor value and the DeviceDataB02 value, which
        ' are compared with each other, and the readable text shown in the value column.
        strEditMode = GetDisplayData(enmType)
        strDefaultValue = GetDefaultData(enmType)
        strNewValue = GetDisplayValue(enmType)

        ' The status cell shows the EditMode_Update text when the raw strings differ, for example
        ' editor "True" against stored "False", and stays empty when they match.
        objNewListViewItem = lstSetting.Items.Add(GetEditMode(strEditMode, strDefaultValue))
        objNewListViewItem.SubItems.Add(strName)
        objNewListViewItem.SubItems.Add(strNewValue)
        ' The result column starts empty and is filled only by DataChengedProcess when a row has a
        ' validation error.
        objNewListViewItem.SubItems.Add("")
        ' The item Tag holds the TypeSetting, which lstSetting_SelectedIndexChanged reads back to
        ' show the matching editor.
        objNewListViewItem.Tag = enmType

        ' A disabled editor gives a grey row; SetCtlEnabled later recolours rows 1 and 2 once the
        ' check box dependency is applied.
        SetForeColor(objNewListViewItem, enmType)

        ' The editor's Tag receives this row index as text; the DataChanged handlers and
        ' GetErrorIndex convert it back with CInt, so InitForm must run before the handlers are
        ' attached.
        GetControl(enmType).Tag = myListIndex.ToString()
        myListIndex += 1

    End Sub

    ''' <summary>
    ''' SetForeColor
    ''' </summary>
    ''' <param name="objListViewItem">The object list view item.</param>
    ''' <param name="enmType">The enm type.</param>
    ''' <remarks></remarks>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        ' Row colour follows the editor's Enabled property, which SetCtlEnabled drives from the
        ' temporary-save check box.
        If GetControl(enmType).Enabled Then
            'Enabled：黒色
            objListViewItem.ForeColor = SystemColors.WindowText
        Else
            'Disabled：濃い灰色
            objListViewItem.ForeColor = SystemColors.ControlDark
        End If
    End Sub

    ''' <summary>
    ''' GetDisplayData
    ''' </summary>
    ''' <param name="enmType">The enm type.</param>
    ''' <returns>System.String.</returns>
    ''' <remarks></remarks>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        Dim strValue As String = ""

        ' Returns the editor's raw value string; noData yields an empty string. The reconnect
        ' editor is given "False" and "True", the same strings CStr produces for a Boolean in
        ' GetDefaultData.
        Select Case enmType
            Case TypeSetting.ctlTempSaveUse
                strValue = ctlTempSaveUse.GetValue
            Case TypeSetting.ctlValidChk
                strValue = ctlValidChk.GetValue
            Case TypeSetting.ctlAutheServerReconnect
                strValue = ctlAutheServerReconnect.GetValue(CStr(False), CStr(True))
        End Select

        Return strValue

    End Function

    ''' <summary>
    ''' GetDefaultData
    ''' </summary>
    ''' <param name="enmType">The enm type.</param>
    ''' <returns>System.String.</returns>
    ''' <remarks></remarks>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        Dim strValue As String = ""

        ' Reads the DeviceDataB02 copy, not DeviceData, so a row still counts as changed relative
        ' to DeviceDataB02 after GUIToObject has written the edit into DeviceData.
        Select Case enmType
            Case TypeSetting.ctlTempSaveUse
                strValue = CStr(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsAuthenticationCash)

            Case TypeSetting.ctlValidChk
                ' The expiry editor's own CreateValueList formats the stored flag and date, so
                ' both sides of the comparison come from the same editor.
                strValue = ctlValidChk.CreateValueList(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting, _
                                                       m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.CashExpirationDate)

            Case TypeSetting.ctlAutheServerReconnect
                ' With reconnection on, the string is the flag and interval joined by a comma, for
                ' example "True,30" for an interval of 30; with reconnection off, only "False" is
                ' returned and the stored interval is ignored.
                If m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect Then
                    Return CStr(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect) & "," & m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime.ToString
                Else
                    Return CStr(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect)
                End If
        End Select

        Return strValue
    End Function


    ''' <summary>
    ''' GetDisplayValue
    ''' </summary>
    ''' <param name="enmType">The enm type.</param>
    ''' <returns>System.String.</returns>
    ''' <remarks></remarks>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        Dim strValue As String = ""

        ' Readable text for the value column, built from the current editor state rather than from
        ' DeviceData.
        Select Case enmType
            Case TypeSetting.ctlTempSaveUse
                strValue = ctlTempSaveUse.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)
            Case TypeSetting.ctlValidChk
                ' When the expiry check box is ticked, the value shows the typed text plus the day
                ' word from resources; otherwise it shows the off message from m_ParameterInfo.
                If ctlValidChk.chkData_Acs.Checked Then
                    strValue = ctlValidChk.txtItem.txtData.Text & Library.CResource.GetResource("CashExpirationDate_DayWord", "", "")
                Else
                    strValue = m_ParameterInfo.OffMessage
                End If
            Case TypeSetting.ctlAutheServerReconnect
                ' Connecting at each login shows a fixed message; otherwise the interval text is
                ' passed as the argument to String.Format over the two concatenated resource
                ' strings.
                If ctlAutheServerReconnect.rdoNonInterval.Checked Then
                    strValue = m_ParameterInfo.DoServerReConnectMessageLogin
                Else
                    strValue = String.Format(Library.CResource.GetResource("ServerReConnect_Word", "", "") & Library.CResource.GetResource("ServerReConnect_MinWord", "", ""), ctlAutheServerReconnect.txtItem.Text)
                End If
        End Select

        Return strValue

    End Function

    ''' <summary>
    ''' GetControl
    ''' </summary>
    ''' <param name="enmType">The enm type.</param>
    ''' <returns>System.Windows.Forms.Control.</returns>
    ''' <remarks></remarks>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control
        ' Maps a type to its docked editor; noData, or any other value, returns Nothing.
        Select Case enmType
            Case TypeSetting.ctlTempSaveUse
                Return ctlTempSaveUse
            Case TypeSetting.ctlValidChk
                Return ctlValidChk
            Case TypeSetting.ctlAutheServerReconnect
                Return ctlAutheServerReconnect
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' 編集モードを返す
    ''' </summary>
    ''' <param name="isDirty"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        Try
            If isDirty Then
                '編集モードが空欄の場合文言を変える。Status_Cancel→指定なし　No.50
                Return Library.CResource.GetResource("NoSpecification", "", "")
            End If
            Return ""
        Catch

        End Try
        Return ""
    End Function

    ''' <summary>
    ''' 編集モードを返す
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <param name="strDefaultValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            '値が変更されている場合
            If strValue <> strDefaultValue Then
                Return Library.CResource.GetResource("EditMode_Update", "", "")
            End If
            Return ""
        Catch

        End Try
        Return ""
    End Function

    ''' <summary>
    ''' SetCtlEnabled
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCtlEnabled()
        ' The expiry and reconnect editors are enabled only while the temporary-save check box is
        ' ticked.
        Dim bEnable As Boolean = ctlTempSaveUse.chkData_Acs.Checked

        ctlValidChk.Enabled = bEnable
        ctlAutheServerReconnect.Enabled = bEnable
        ' Rows 1 and 2 are recoloured only once all three rows exist; with fewer rows, only the
        ' Enabled state changes.
        If lstSetting.Items.Count >= 3 Then
            SetForeColor(lstSetting.Items(1), TypeSetting.ctlValidChk)
            SetForeColor(lstSetting.Items(2), TypeSetting.ctlAutheServerReconnect)
        End If
    End Sub


    ''' <summary>
    ''' コンボボックス初期値設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCombo()

    End Sub

    Private Sub MfpAutheInfoTemSaveSetting_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Data is loaded on Load rather than in the constructor, so rows and handlers are created
        ' just before the form is first shown.
        ObjectToGUI()
    End Sub

#Region " イベント処理 "

    Private Sub AddHandlerProcess()
        ' Handlers are attached only after InitForm has set the editors' Tags, because each
        ' handler converts its sender's Tag to a row index.
        AddHandler ctlTempSaveUse.DataChanged, AddressOf ctlTempSaveUse_DataChanged
        AddHandler ctlValidChk.DataChanged, AddressOf ctlValidChk_DataChanged
        AddHandler ctlAutheServerReconnect.DataChanged, AddressOf ctlAutheServerReconnect_DataChanged

    End Sub
    Private Sub ctlTempSaveUse_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SetCtlEnabled runs first so that DataChengedProcess, which checks each editor's Enabled
        ' state, sees the dependent editors already enabled or disabled by the new check box
        ' value.
        SetCtlEnabled()
        DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlTempSaveUse, True)
    End Sub

    Private Sub ctlValidChk_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlValidChk, True)
    End Sub

    Private Sub ctlAutheServerReconnect_DataChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataChengedProcess(CInt(CType(sender, Control).Tag), TypeSetting.ctlAutheServerReconnect, True)
    End Sub

    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlTempSaveUse.DataChanged, AddressOf ctlTempSaveUse_DataChanged
        RemoveHandler ctlValidChk.DataChanged, AddressOf ctlValidChk_DataChanged
        RemoveHandler ctlAutheServerReconnect.DataChanged, AddressOf ctlAutheServerReconnect_DataChanged

    End Sub

#End Region

    ''' <summary>
    ''' DataChengedProcess
    ''' </summary>
    ''' <param name="intListIndex">The int list index.</param>
    ''' <param name="enmType">The enm type.</param>
    ''' <remarks></remarks>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
        Dim strErrorMessage As String = "", strDefaultValue As String, strSettingValue As String
        Dim objErrorListItem As Define.ErrorListItem = New Define.ErrorListItem
        ' GUIToObject writes the editor values into DeviceData before validation, so the validator
        ' checks the edited values.
        GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode)
        ' Only a failed validation with a non-empty message fills objErrorListItem here; its
        ' ErrorFormatPatternValue then seeds strValueFormat. Error rows are still detected per row
        ' below through GetErrorIndex, whatever this validator returns.
        If Not Utility.CAuthCashExpirationDateSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode, strErrorMessage) AndAlso strErrorMessage <> "" Then
            GetErrorIndex(enmType, objErrorListItem)
        End If
        Call lstSetting.BeginUpdate()
        ' With no rows, no cell or edit flag changes, and only the tree refresh below runs.
        If lstSetting.Items.Count > 0 Then

            Dim blnError As Boolean = False
            Dim blnUpdate As Boolean = False
            Dim strValueFormat As String = objErrorListItem.ErrorFormatPatternValue
            For index As Integer = 0 To lstSetting.Items.Count - 1
                ' Row index + 1 gives the type: row 0 is ctlTempSaveUse (1), row 1 is ctlValidChk
                ' (2), row 2 is ctlAutheServerReconnect (3).
                Dim miniTypeIndex As Integer = index + 1
                Dim miniType As TypeSetting = CType(System.Enum.Parse(GetType(TypeSetting), miniTypeIndex.ToString()), TypeSetting)

                strDefaultValue = GetDefaultData(miniType)
                strSettingValue = GetDisplayData(miniType)
                ' A row shows an error only when its editor is enabled and GetErrorIndex finds an
                ' entry in Define.Validater.ErrorLists mapped to this row; that matching call also
                ' replaces objErrorListItem, whose ErrorStatus chooses the result text.
                If GetControl(miniType).Enabled AndAlso GetErrorIndex(miniType, objErrorListItem) = index Then
                    '箇所がレッドの場合内容を更新
                    lstSetting.Items(index).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                    lstSetting.Items(index).SubItems(COLUMN_VALUE).Text = GetDisplayValue(miniType)
                    strValueFormat = objErrorListItem.ErrorFormatPatternValue
                    ' The result text's resource key comes from Utility.CValidateError.ToResource,
                    ' given the item's error status and format pattern.
                    lstSetting.Items(index).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(Utility.CValidateError.ToResource(objErrorListItem.ErrorStatus, strValueFormat), "", "")
                    objErrorListItem.ErrorFormatPatternValue = strValueFormat
                    blnError = True 'ValidateErrorを表示
                ElseIf GetControl(miniType).Enabled AndAlso strDefaultValue <> strSettingValue Then
                    '箇所が黒字の場合内容を更新
                    lstSetting.Items(index).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Update", "", "")
                    ' Changed, enabled rows get the update status and an empty result; blnUpdate
                    ' records that at least one row changed without an error.
                    lstSetting.Items(index).SubItems(COLUMN_VALUE).Text = GetDisplayValue(miniType)
                    lstSetting.Items(index).SubItems(COLUMN_RESULT).Text = ""
                    blnUpdate = True 'Updateを表示
                Else
                    lstSetting.Items(index).SubItems(COLUMN_STATUS).Text = ""
                    ' Disabled or unchanged rows get an empty status and result, so the row of a
                    ' disabled editor never shows an error or update, even if its value differs.
                    lstSetting.Items(index).SubItems(COLUMN_VALUE).Text = GetDisplayValue(miniType)
                    lstSetting.Items(index).SubItems(COLUMN_RESULT).Text = ""
                End If
            Next

            ' Any error on a row sets both edit flags to MultiError (as the server-down page marks its
            ' errors). Changed values without an error set them to Update. No change restores the flags from DeviceDataB02.
            If blnError Then
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MultiError '基本設定　編集フラグ
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDetailEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.MultiError '詳細設定　編集フラグ
            ElseIf blnUpdate Then
                ' blnIsChanged is True only when ServerDownLimitSetting is exactly the string
                ' "On".
                Dim blnIsChanged As Boolean = (m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting = "On")
                Dim blnIsError As Boolean = Utility.CExServerDownSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo, _
                                                                                   blnIsChanged, _
                                                                                   strErrorMessage) 'ValidAtion Check
                ' ServerEditFlag is set to Update only when the server-down values match the baseline or
                ' CExServerDownSetting.Validator returned True, and not while ServerDownEditFlag is Update.
                If SettingValueEqualsAnother() Or blnIsError Then
                    If m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDownEditFlag <> DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update Then '編集されていない場合更新する。「Updated」と無関係
                        m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update '基本設定　編集フラグ
                    End If
                End If
                ' The detail flag becomes Update whenever a row changed without errors, regardless
                ' of the server-down checks above.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDetailEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update '詳細設定　編集フラグ
            Else
                ' With no changed or erroneous row, the detail flag is copied back from
                ' DeviceDataB02 rather than being set to a fixed value.
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDetailEditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerDetailEditFlag '詳細設定　編集フラグ
                ' With nothing changed here, ServerEditFlag returns to its baseline only if the
                ' server-down values also match. Otherwise it is set to Update, unless
                ' ServerDownEditFlag is Update.
                If SettingValueEqualsAnother() Then
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerEditFlag '基本設定　編集フラグ
                ElseIf m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerDownEditFlag <> DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update Then '編集されていない場合更新する。「Updated」と無関係
                    m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update '基本設定　編集フラグ
                End If
            End If
        End If
        Call lstSetting.EndUpdate()
        ' The tree is refreshed after the edit flags are written, with True, True, False as
        ' arguments.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)

    End Sub

    '------------------------------------------------------------------------
    'ListView_SelectedIndexChanged
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstSetting.SelectedIndexChanged

        '床をクリック時にもイベントが発生するため判断
        If lstSetting.SelectedIndices.Count > 0 Then
            ' Hiding every editor first means only the newly selected row's editor ends up
            ' visible.
            AllOff()

            ' The selected row's Tag holds its TypeSetting, set in CreateViewSubItem.
            Select Case CType(lstSetting.Items(lstSetting.SelectedIndices.Item(0)).Tag, TypeSetting)

                Case TypeSetting.ctlTempSaveUse
                    ctlTempSaveUse.Visible = True
                Case TypeSetting.ctlValidChk
                    ctlValidChk.Visible = True
                Case TypeSetting.ctlAutheServerReconnect
                    ctlAutheServerReconnect.Visible = True
            End Select

        End If

    End Sub

#Region "GUI TO OBJECT"
    ''' <summary>
    ''' GUI TO OBJECT【リスト初期設定】
    ''' GUIコントロールからオブジェクトへ値を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GUIToObject(ByVal objAuthModeSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthMode)
        ' The locals start from the current DeviceData values and are written back after the
        ' GetData calls, so DeviceData receives whatever values the editors leave in them.
        Dim blnIsAuthenticationCash As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash
        Dim blnIsCashExpirationDateSetting As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting
        Dim blnIsServerLogin As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerLogin
        Dim blnIsServerReconnect As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect

        ctlTempSaveUse.GetData(blnIsAuthenticationCash)
        ctlValidChk.GetData(blnIsCashExpirationDateSetting, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CashExpirationDate)
        ctlAutheServerReconnect.GetData(blnIsServerLogin, blnIsServerReconnect, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime)
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash = blnIsAuthenticationCash
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting = blnIsCashExpirationDateSetting
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerLogin = blnIsServerLogin
        m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect = blnIsServerReconnect
    End Sub

#End Region

#Region "OBJECT TO GUI"
    ''' <summary>
    ''' OBJECT TO GUI【 リスト初期設定】
    ''' オブジェクトからGUIコントロールへ値を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ObjectToGUI()
        'コンボボックス初期設定
        InitCombo()

        '認証情報の一時保存（肩書情報を含む）::利用するか
        ctlTempSaveUse.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash, True)
        'キャッシュ有効期限
        ctlValidChk.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CashExpirationDate, True)
        '認証サーバーの再接続の設定
        ctlAutheServerReconnect.SetData(Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect, m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime, True)

        '一覧初期設定
        InitForm()
        ' Editors are filled and rows are built before the handlers are attached, so setting the
        ' initial values does not reach DataChengedProcess.
        AddHandlerProcess()
        ' Selecting row 0 raises SelectedIndexChanged, which makes the temporary-save editor
        ' visible.
        lstSetting.Items(0).Selected = True
        ' Applies the check box dependency and recolours rows 1 and 2 now that all rows exist.
        SetCtlEnabled()
    End Sub
#End Region

    Private Function SettingValueEquals() As Boolean
        '認証情報の一時保存（肩書情報を含む）::利用するか
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsAuthenticationCash) Then Return False
        'キャッシュ有効期限
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsCashExpirationDateSetting) Then Return False
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.CashExpirationDate.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.CashExpirationDate) Then Return False
        '認証サーバーの再接続の設定
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IsServerReconnect) Then Return False
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerReconnectSetting.IntervalTime) Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Compares the server-down restriction values and ClickInfoOverwrite of DeviceData with those
    ''' of DeviceDataB02, returning False at the first difference. GUIToObject writes none of these
    ''' fields, so the result depends on values this view does not edit; DataChengedProcess uses it
    ''' to decide the shared ServerEditFlag.
    ''' </summary>
    Private Function SettingValueEqualsAnother() As Boolean
        '認証サーバー異常時の利用制限
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSetting) Then Return False
        '利用制限　制限する場合　印刷φ枚　します
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimit) Then Return False
        '利用制限　制限する場合　フルカラー　印刷φ枚　します
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitColor) Then Return False
        '利用制限　制限する場合　白黒　印刷φ枚　します
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.PrintLimitMonochrome) Then Return False
        '利用制限　制限する場合　BOXφ枚　します
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.BoxLimit) Then Return False
        '利用制限　制限する場合　一部の機能を除く全てのサービスを利用することを許可しない
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.CollectionLimit) Then Return False
        '印刷枚数を制限する
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimit) Then Return False
        'フルカラー印刷を許可しない
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitColor) Then Return False
        'モノクロ印刷を許可しない
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isPrintLimitMonochrome) Then Return False
        'BOX保存を許可しない
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isBoxLimit) Then Return False
        's一部の機能を除くすべての機能の利用を許可しない
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerDownLimitSettingInfo.isCollectionLimit) Then Return False
        'ClickInfoOverwrite
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ClickInfoOverwrite) Then Return False

        Return True
    End Function

#Region "Error Check"
    Private Function GetErrorIndex() As Integer
        Return GetErrorIndex(Define.Validater.ErrorItem_AUTHCASHDATA)
    End Function

    Private Function GetErrorIndex(ByVal objCashDataErrorItemList As Define.Constant.Fixed.AUTH_CASHDATA_LIST) As Integer
        Dim intIndex As Integer = -1
        Select Case objCashDataErrorItemList
            ' キャッシュ有効期限
            Case Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDateSetting
                intIndex = CInt(ctlValidChk.Tag)
            Case Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                intIndex = CInt(ctlValidChk.Tag)

                ' 認証サーバー再接続設定
            Case Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                intIndex = CInt(ctlAutheServerReconnect.Tag)
        End Select
        Return intIndex
    End Function

    Private Function GetErrorIndex(ByVal enmType As TypeSetting, ByRef objErrorListItem As Define.ErrorListItem) As Integer
        Dim intIndex As Integer = -1
        ' Scans the shared error list for AUTH_CASHDATA_LIST entries, maps each one to a row
        ' through the editors' Tags, and stops at the first entry mapped to enmType's row (enmType
        ' - 1), copying that entry into objErrorListItem.
        For index As Integer = 0 To Define.Validater.ErrorLists.Count - 1
            If CType(Define.Validater.ErrorLists.Item(index), Define.ErrorListItem).ErrorCatecory = Define.Constant.Fixed.CATEGORY.AUTH_CASHDATA_LIST Then
                Select Case CType(Define.Validater.ErrorLists.Item(index), Define.ErrorListItem).ErrorItem_CASHDATA
                    Case Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDateSetting, Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_CashExpirationDate
                        intIndex = CInt(ctlValidChk.Tag)
                    Case Define.Constant.Fixed.AUTH_CASHDATA_LIST.AuthMode_CashExpirationDateSetting_ServerReconnectSetting
                        intIndex = CInt(ctlAutheServerReconnect.Tag)
                End Select
                ' Example: with one expiry-date entry and ctlValidChk.Tag "1", a call for
                ' ctlValidChk compares 1 with 2 - 1 and matches. A call for
                ' ctlAutheServerReconnect compares 1 with 2, finds no match and returns 1, which
                ' the caller compares with row 2 and treats as no error.
                If intIndex = CInt(enmType) - 1 Then
                    objErrorListItem = CType(Define.Validater.ErrorLists.Item(index), Define.ErrorListItem)
                    Exit For
                End If

            End If
        Next
        ' Returns -1 when no entry of this category maps to a row; otherwise it returns the
        ' matched row or the last mapped row, so callers must compare the result with the row they
        ' expect.
        Return intIndex
    End Function
#End Region

End Class
End Namespace
