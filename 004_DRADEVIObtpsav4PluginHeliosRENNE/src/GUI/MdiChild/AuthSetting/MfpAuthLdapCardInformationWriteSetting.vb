' Edits the card-information write setting under the device's authentication data search, using a
' four-column list of setting rows and one editor control per setting, shown one at a time. On
' load the editors are filled from DeviceData, list rows are built from the editors' values, and
' only then are the change handlers attached. Each later change copies all editors back into
' DeviceData, sets the setting's edit flag by comparing it with DeviceDataB02, runs the validator,
' and rewrites the affected rows. A row is marked as updated when its editor value differs from
' DeviceDataB02, and as an error when it is the row the validator's error item maps to. Each
' editor's Tag holds its row index, so rows must exist before any handler runs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace GUI.MdiChild.AuthSetting
Partial Public Class MfpAuthLdapCardInformationWriteSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Identifies a setting row; each list row's Tag holds one of these, and GetControl and the
    ''' Get*Data functions map it to its editor.
    ''' </summary>
    Public Enum TypeSetting

        ''' <summary>
        ''' Placeholder value with no editor; DataChengedProcess uses it only to initialise its loop
        ''' variable.
        ''' </summary>
        noData

        ctlEnable 'カード情報登録設定を使用するかどうか
        ctlPriorityUserName 'ユーザー名とする属性(優先)を入力します。
        ctlUserName 'ユーザー名とする属性を入力します。
        ctlAlternateUserName 'ユーザー名とする属性(代替)を入力します。

    End Enum

    ''' <summary>
    ''' Width reserved from the list's width for the vertical scroll bar before the columns are
    ''' sized.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22
    ''' <summary>
    ''' Column indexes into a row's SubItems. They match the order in which InitListView adds the
    ''' columns and CreateViewSubItem adds the sub-items.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3

    ''' <summary>
    ''' Created in myInit with the title from the parameter info.
    ''' </summary>
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Index the next row built by CreateViewSubItem will get. InitForm resets it to 0, and each
    ''' row's index is copied into its editor's Tag.
    ''' </summary>
    Private myListIndex As Integer

#Region "基本処理"

    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myInit()
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub myInit()
        'MessageBoxクラスの初期化
        myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)
        ' Order matters here: the editors are initialised and docked before the list is sized, and
        ' AllOff hides every editor until a row is selected.
        CFormUtility.SetControlStyle(Me, ToolTip1)
        InitControl()
        AllInitialize()
        InitListView(SCROLLBAR_WIDTH)
        AllOff()
    End Sub

    ''' <summary>
    ''' コントロールの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitControl()

        ' The three name editors are set up as value-area text inputs, each bound to its own
        ' definition and its own title label.
        ctlEnable.InitControl(ToolTip1, m_ParameterInfo)

        ctlUserName.InitControl(DefAuth_AuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName, UserComponent.PsaInputText.ControlType.ValueArea, ctlUserName.lblTitle, ToolTip1, m_ParameterInfo)
        ctlPriorityUserName.InitControl(DefAuth_AuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName, UserComponent.PsaInputText.ControlType.ValueArea, ctlPriorityUserName.lblTitle, ToolTip1, m_ParameterInfo)
        ctlAlternateUserName.InitControl(DefAuth_AuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName, UserComponent.PsaInputText.ControlType.ValueArea, ctlAlternateUserName.lblTitle, ToolTip1, m_ParameterInfo)

    End Sub

#End Region

#Region "初期化処理全体"
    Private Sub AllInitialize()
        ' All four editors fill their container and are made visible one at a time by
        ' lstSetting_SelectedIndexChanged.
        ctlEnable.Dock = DockStyle.Fill
        ctlPriorityUserName.Dock = DockStyle.Fill
        ctlUserName.Dock = DockStyle.Fill
        ctlAlternateUserName.Dock = DockStyle.Fill

    End Sub

#End Region

#Region "リストビュー初期化処理"
    ''' <summary>
    ''' リストビュー初期化処理
    ''' </summary>
    ''' <param name="intScrollBarWidth"></param>
    ''' <remarks></remarks>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)
        Dim intStatus As Integer = 0      '状態の列幅
        Dim intItem As Integer = 0              '項目の列幅
        Dim intValue As Integer = 0           '値の列幅
        Dim intResult As Integer = 0         '結果メッセージの列幅
        ' Column widths are 10%, 15% and 30% of the usable width, and the result column takes the
        ' remainder so the four columns add up exactly. For example, with a list width of 622 the
        ' usable width is 600, giving 60, 90 and 180, and the result column gets 600 - 330 = 270.
        Dim DisplayWidth As Double = lstSetting.Width - intScrollBarWidth

        '各列幅を算出
        intStatus = DisplayWidth * 0.1
        intItem = DisplayWidth * 0.15
        intValue = DisplayWidth * 0.3
        intResult = DisplayWidth - (intStatus + intItem + intValue)

        ' BeginUpdate and EndUpdate bracket the style and column changes so the list redraws only
        ' once.
        lstSetting.BeginUpdate()
        ''初期化
        'リストのスタイル初期化
        lstSetting.View = View.Details             '詳細表示
        lstSetting.MultiSelect = False          '単一選択可能
        lstSetting.GridLines = True              '罫線表示
        lstSetting.CheckBoxes = False           'チェックボックス表示なし 
        lstSetting.HideSelection = False          'フォーカス枠表示
        lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable 'ヘッダー列を１列表示

        lstSetting.FullRowSelect = True '行選択
        lstSetting.HoverSelection = False 'ホバー選択を行わない

        'リストビューカラム初期化
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status", , ), intStatus, HorizontalAlignment.Left)    '状態
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", , ), intItem, HorizontalAlignment.Left)      '項目
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", , ), intValue, HorizontalAlignment.Left)    '値
        lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result", , ), intResult, HorizontalAlignment.Left)  '結果メッセージ
        lstSetting.EndUpdate()  '再描画
    End Sub
#End Region

#Region "コントロールOFF処理"
    ''' <summary>
    ''' ファンクション使用可能状態以外のコントロールをOFFにする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllOff()
        ' Hides every editor; the selection handler calls this first and then shows only the
        ' editor for the selected row.
        ctlEnable.Visible = False
        ctlPriorityUserName.Visible = False
        ctlUserName.Visible = False
        ctlAlternateUserName.Visible = False
    End Sub
#End Region

#Region "初期値"
    Private Sub InitForm()

        ' Row indexes restart at 0 because Refrash clears the list before calling this.
        myListIndex = 0


        ' Rows are added only for the enable flag and the user name, in that order, so they get
        ' indexes 0 and 1.
        CreateViewSubItem(CResource.GetResource("ColumnName_CardInformationWriteSetting_Enable", , ), TypeSetting.ctlEnable)
        CreateViewSubItem(CResource.GetResource("ColumnName_CardInformationWriteSetting_UserName", , ), TypeSetting.ctlUserName)
        ' Refreshes the tree with all three flags False. DataChengedProcess makes the same call
        ' with the first two flags True.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)

    End Sub

    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)

        ' Three values are gathered: the editor's raw value and the DeviceDataB02 value, which are
        ' compared to choose the status text, and the formatted text shown in the value column.
        Dim DisplayValue As String = GetDisplayData(enmType)
        Dim DefaultValue As String = GetDefaultData(enmType)
        Dim ActualValue As String = GetDisplayValue(enmType)
        Dim objListViewItem As ListViewItem

        objListViewItem = lstSetting.Items.Add(GetEditMode(DisplayValue, DefaultValue))
        objListViewItem.SubItems.Add(strName)
        objListViewItem.SubItems.Add(ActualValue)
        objListViewItem.SubItems.Add("")
        ' The Tag lets the change and selection handlers find which setting a row represents.
        objListViewItem.Tag = enmType
        SetForeColor(objListViewItem, enmType)

        ' Stored as a string; the DataChanged handlers and GetErrorIndex convert it back with
        ' Convert.ToInt32 to find this editor's row.
        GetControl(enmType).Tag = myListIndex.ToString

        myListIndex = myListIndex + 1

    End Sub

    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        ' A disabled editor's row is drawn in ControlDark. Enabled state is set by
        ' SetDetailEnabled, so the colour follows the enable flag.
        If GetControl(enmType).Enabled = True Then
            objListViewItem.ForeColor = System.Drawing.SystemColors.WindowText

        Else
            objListViewItem.ForeColor = System.Drawing.SystemColors.ControlDark
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Returns the editor's raw value as a string. GetEditMode and updateListViteItemValue compare
    ''' it with GetDefaultData, and any other type returns an empty string.
    ''' </summary>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String

        Dim strTmp As String = ""

        Select Case enmType

            Case TypeSetting.ctlEnable
                strTmp = ctlEnable.GetValue

            Case TypeSetting.ctlPriorityUserName
                strTmp = ctlPriorityUserName.GetValue

            Case TypeSetting.ctlUserName
                strTmp = ctlUserName.GetValue

            Case TypeSetting.ctlAlternateUserName
                strTmp = ctlAlternateUserName.GetValue

        End Select

        GetDisplayData = strTmp

    End Function

    ''' <summary>
    ''' Reads the reference value from DeviceDataB02, not from the DeviceData copy that is being
    ''' edited. The enable flag is turned into a string with Convert.ToString, so the comparison is
    ''' string against string.
    ''' </summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String

        Dim strTmp As String = ""

        Select Case enmType

            Case TypeSetting.ctlEnable
                strTmp = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable)

            Case TypeSetting.ctlPriorityUserName
                strTmp = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName

            Case TypeSetting.ctlUserName
                strTmp = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName

            Case TypeSetting.ctlAlternateUserName
                strTmp = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName

        End Select

        GetDefaultData = strTmp

    End Function

    ''' <summary>
    ''' Returns the text for the value column. The enable flag is rendered with the use / do-not-use
    ''' messages from the parameter info, and the name editors are asked for text with False.
    ''' </summary>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String

        Dim strTmp As String = ""

        Select Case enmType

            Case TypeSetting.ctlEnable
                strTmp = ctlEnable.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)

            Case TypeSetting.ctlPriorityUserName
                strTmp = ctlPriorityUserName.GetText(False)

            Case TypeSetting.ctlUserName
                strTmp = ctlUserName.GetText(False)

            Case TypeSetting.ctlAlternateUserName
                strTmp = ctlAlternateUserName.GetText(False)

        End Select

        GetDisplayValue = strTmp

    End Function


    ''' <summary>
    ''' Returns Nothing for noData or any value not listed.
    ''' </summary>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control

        GetControl = Nothing

        Select Case enmType

            Case TypeSetting.ctlEnable
                GetControl = ctlEnable
            Case TypeSetting.ctlPriorityUserName
                GetControl = ctlPriorityUserName
            Case TypeSetting.ctlUserName
                GetControl = ctlUserName
            Case TypeSetting.ctlAlternateUserName
                GetControl = ctlAlternateUserName
            Case Else

        End Select

    End Function

    ''' <summary>
    ''' 編集モードチェック処理
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <param name="strDefaultValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String

        ' Returns the update-mode resource text when the value differs from the reference; an
        ' equal value, or an exception during the comparison, gives an empty string.
        Try
            If strValue <> strDefaultValue Then '初期値と異なっている
                GetEditMode = CResource.GetResource("EditMode_Update", , )
                Exit Function
            End If
        Catch ex As Exception

        End Try

        GetEditMode = ""

    End Function


#Region "GUI表示処理"

    Private Sub ObjectToGUI()

        ' チェックボックスのロード
        Dim enableFlag As Boolean = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable
        ' The enable editor receives True as its second argument, while the three name editors
        ' receive the current flag, so their setup follows whether the feature is on.
        ctlEnable.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable, True)

        ctlPriorityUserName.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.PriorityUserName, enableFlag)
        ctlUserName.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.UserName, enableFlag)
        ctlAlternateUserName.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.AlternateUserName, enableFlag)


        ' Rows are built after the editors hold their values, because CreateViewSubItem reads
        ' those values and writes the row indexes into the editors' Tags.
        InitForm()

        'ハンドラーの追加
        AddHandlerProcess()

        'リストビューの最初の行を選択する
        lstSetting.Items(0).Selected = True

    End Sub


    ''' <summary>
    ''' Runs once when the form loads and does the whole display build through ObjectToGUI.
    ''' </summary>
    Private Sub MfpAuthLdapServerSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'GUIの表示処理
        ObjectToGUI()

    End Sub
#End Region

#Region "イベントハンドラーの追加と削除"


    ''' <summary>
    ''' Called only after InitForm, so any DataChanged raised while ObjectToGUI loads the editors is
    ''' not handled before rows and Tags exist.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlEnable.DataChanged, AddressOf ctlEnable_DataChanged
        AddHandler ctlPriorityUserName.DataChanged, AddressOf ctlPriorityUserName_DataChanged
        AddHandler ctlUserName.DataChanged, AddressOf ctlUserName_DataChanged
        AddHandler ctlAlternateUserName.DataChanged, AddressOf ctlAlternateUserName_DataChanged
    End Sub

    Private Sub ctlEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender's Tag gives the row index that CreateViewSubItem stored; each handler passes
        ' its own setting type along with it.
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlEnable)
    End Sub
    Private Sub ctlPriorityUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlPriorityUserName)
    End Sub

    Private Sub ctlUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlUserName)
    End Sub

    Private Sub ctlAlternateUserName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlAlternateUserName)
    End Sub

    ''' <summary>
    ''' Detaches the same four handlers that AddHandlerProcess attaches.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlEnable.DataChanged, AddressOf ctlEnable_DataChanged
        RemoveHandler ctlPriorityUserName.DataChanged, AddressOf ctlPriorityUserName_DataChanged
        RemoveHandler ctlUserName.DataChanged, AddressOf ctlUserName_DataChanged
        RemoveHandler ctlAlternateUserName.DataChanged, AddressOf ctlAlternateUserName_DataChanged
    End Sub

#End Region

#Region "データ変更時の処理"

    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)

        Dim objErrorResource As String = "" 'エラーのリソース文字列
        Dim intErrorIndex As Integer = -1 'エラーのインデックス
        Dim cardInformationWriteSettingEnable As Boolean = False

        ' Copying the editors into the object also re-applies the enabled state of the name
        ' editors, which SetForeColor reads further down.
        GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting)
        cardInformationWriteSettingEnable = m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.IsEnable

        ' If the edited setting now equals the DeviceDataB02 copy, the edit flag is restored from
        ' that copy; otherwise it is marked Update. A failed validation below overrides either
        ' result with Invalidity.
        If m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting) Then
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.EditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.EditFlag
        Else
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Update
        End If

        ' Validates the whole data-search object. On failure it fills objErrorResource with the
        ' resource key of the message, and GetErrorIndex maps the failing item to a row.
        If Not CCardInformationWriteSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch, objErrorResource) Then
            intErrorIndex = GetErrorIndex()
            'データ不正
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.CardInformationWriteSetting.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Invalidity
        End If

        'カード情報登録設定を使用するの場合は子要素も処理する。それ以外は無条件処理
        If enmType = TypeSetting.ctlEnable Then
            Dim settingType As TypeSetting = TypeSetting.noData
            ' A change to the enable flag can change every row's enabled state, so every row is
            ' recoloured and refreshed; any other change refreshes only its own row.
            For Each objItem As ListViewItem In lstSetting.Items
                settingType = objItem.Tag

                If settingType <> TypeSetting.ctlEnable Then
                    SetForeColor(objItem, settingType)
                End If

                ' The row's own Index is passed, so the index given to this method is not used on
                ' this path.
                updateListViteItemValue(cardInformationWriteSettingEnable, objItem.Index, intErrorIndex, objErrorResource, objItem.Tag)
            Next objItem
        Else
            updateListViteItemValue(cardInformationWriteSettingEnable, intListIndex, intErrorIndex, objErrorResource, enmType)
        End If
        ' Pushes the new state to the tree after every change.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
    End Sub

    ''' <summary>
    ''' Rewrites one row: it clears the status and result columns, refreshes the value and colour,
    ''' then sets Error on the error row and Update on this row when its value differs from
    ''' DeviceDataB02.
    ''' </summary>
    Private Sub updateListViteItemValue(ByVal enableCardInformationWriteSetting As Boolean, ByVal intListIndex As Integer, ByVal intErrorIndex As Integer, ByVal strErrorResource As String, ByVal enmType As TypeSetting)
        'データが無い場合は処理を行わない
        If lstSetting.Items.Count = 0 Then
            Exit Sub
        End If

        '値と結果メッセージを空にする
        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
        lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
        lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""
        SetForeColor(lstSetting.Items(intListIndex), enmType)

        'カード情報登録設定を使用するがOFFの場合は以後の処理を行わない
        If enmType <> TypeSetting.ctlEnable And enableCardInformationWriteSetting = False Then
            Exit Sub
        End If

        ' The error row is marked even when it is not the row being refreshed. For example,
        ' editing row 0 with a validation failure mapped to row 1 writes Error into row 1.
        If intErrorIndex <> -1 Then
            'エラーがある場合は処理をする
            lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", , )
            lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorResource, , )
        End If

        '現在選択の行でなおかつ読み込み時からデータの変更がある場合はステータスに更新を表す文字列をつける
        If intErrorIndex <> intListIndex Then
            ' A row already showing Error keeps it and is not overwritten with Update.
            If lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error", , ) Then
                Dim DefaultData As String = GetDefaultData(enmType)
                Dim DisplayData As String = GetDisplayData(enmType)

                ' The enable row can show Update even though its editor is never disabled by
                ' SetDetailEnabled.
                If DefaultData <> DisplayData And (GetControl(enmType).Enabled OrElse enmType = TypeSetting.ctlEnable) Then
                    lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", , )
                Else
                    If GetControl(enmType).Enabled = False Then
                        lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged
        ' With MultiSelect off, at most one row is selected. When the selection is cleared, the
        ' editor that was shown stays visible.
        If lstSetting.SelectedIndices.Count > 0 Then

            AllOff()

            Select Case DirectCast(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)


                Case TypeSetting.ctlEnable
                    ctlEnable.Visible = True

                Case TypeSetting.ctlPriorityUserName
                    ctlPriorityUserName.Visible = True

                Case TypeSetting.ctlUserName
                    ctlUserName.Visible = True

                Case TypeSetting.ctlAlternateUserName
                    ctlAlternateUserName.Visible = True

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Writes all four editor values into the given setting object and updates which name editors
    ''' are enabled.
    ''' </summary>
    Private Sub GUIToObject(ByVal _objCardInformationWrite As DataObjectV719.Device.UserAuth.Parameter.CCardInformationWriteSetting)
        Dim strValue As String = ""
        Dim blnIsAuthDataSearchEnable As Boolean = False

        With _objCardInformationWrite
            ctlEnable.GetData(blnIsAuthDataSearchEnable)
            _objCardInformationWrite.IsEnable = blnIsAuthDataSearchEnable
            ' Done here so the enabled state always follows the enable flag each time the editors
            ' are read.
            SetDetailEnabled(blnIsAuthDataSearchEnable)

            'ユーザー名とする属性(優先)
            ctlPriorityUserName.GetData(strValue)
            .PriorityUserName = strValue

            'ユーザー名とする属性
            ctlUserName.GetData(strValue)
            .UserName = strValue

            'ユーザー名とする属性(代替)
            ctlAlternateUserName.GetData(strValue)
            .AlternateUserName = strValue

        End With
    End Sub

    ''' <summary>
    ''' Returns True only when the whole data-search object in DeviceData equals the one in
    ''' DeviceDataB02.
    ''' </summary>
    Private Function SettingValueEquals() As Boolean
        If Not m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthDataSearch.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthDataSearch) Then
            Return False
        End If
        Return True
    End Function

    'ログセットにより更新処理が通った場合にコントロール上の値を更新する。
    Public Sub Refrash()
        ' Rows are cleared and rebuilt from the current editor values. The change process then
        ' runs as if the enable flag had changed, which recomputes every row's colour, status and
        ' error state.
        lstSetting.Items.Clear()
        InitForm()
        DataChengedProcess(1, TypeSetting.ctlEnable)
    End Sub


    ''' <summary>
    ''' カード情報登録設定の説明コントロールを使用可能にするか設定する
    ''' </summary>
    ''' <param name="bolIsAuthDataSearchEnable"></param>
    ''' <remarks></remarks>
    Private Sub SetDetailEnabled(ByVal bolIsAuthDataSearchEnable As Boolean)

        ' The enable editor itself is never disabled here, so it stays usable to turn the feature
        ' back on.
        ctlPriorityUserName.Enabled = bolIsAuthDataSearchEnable
        ctlUserName.Enabled = bolIsAuthDataSearchEnable
        ctlAlternateUserName.Enabled = bolIsAuthDataSearchEnable

    End Sub

#End Region

    ''' <summary>
    ''' エラーのインデックスを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetErrorIndex() As Integer
        ' Maps the error item held in ErrorItem_AUTH_SETTING to a list row.
        Return GetErrorIndex(ErrorItem_AUTH_SETTING)
    End Function

    ''' <summary>
    ''' エラーのインデックスを取得する
    ''' </summary>
    ''' <param name="objSecurityErrorItemList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Constant.Fixed.AUTH_SETTING) As Integer

        ' -1 means no row is marked, which is the result for any error item other than the three
        ' name settings.
        GetErrorIndex = -1


        Select Case objSecurityErrorItemList

            Case Constant.Fixed.AUTH_SETTING.AuthMode_AuthDataSearch_CardInformationWriteSetting_PriorityUserName
                ' The row index comes from the Tag set in CreateViewSubItem.
                GetErrorIndex = Convert.ToInt32(ctlPriorityUserName.Tag)

            Case Constant.Fixed.AUTH_SETTING.AuthMode_AuthDataSearch_CardInformationWriteSetting_UserName
                GetErrorIndex = Convert.ToInt32(ctlUserName.Tag)

            Case Constant.Fixed.AUTH_SETTING.AuthMode_AuthDataSearch_CardInformationWriteSetting_AlternateUserName
                GetErrorIndex = Convert.ToInt32(ctlAlternateUserName.Tag)

        End Select
    End Function

End Class
End Namespace
