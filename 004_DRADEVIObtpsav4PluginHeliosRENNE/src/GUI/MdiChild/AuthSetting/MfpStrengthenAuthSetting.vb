' Shows the strengthened-authentication settings (enable flag, host name, Active Directory domain
' name, admin account and password, timeout) as rows of a four-column list, and shows the matching
' editor control when a row is selected. On Load, ObjectToGUI fills the editors from the working
' copy m_DeviceInfo.DeviceData, rebuilds the rows, and compares each editor value with the
' DeviceDataB02 copy to mark changed rows. Each editor's DataChanged event runs
' DataChengedProcess, which writes every editor back into DeviceData, sets the EditFlag,
' validates, and refreshes the affected rows and the tree. Each editor's Tag holds its row index,
' written when the rows are built, and the handlers find their row through it. ObjectToGUI
' therefore detaches the handlers while filling and reattaches them only after the rows exist.
' Refresh2Temp swaps in a new device and reruns this for every row.
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.PsaInputText

Namespace GUI.MdiChild.AuthSetting

#Region "外部サーバー設定用クラス"
    Partial Public Class MfpStrengthenAuthSetting : Inherits AbstractMfpView

#Region "サブタイプ"
        ''' <summary>
        ''' One value per list row and editor. The rows store the value in their Tag, and GetControl
        ''' maps it to the control. noData has no control and is only the starting value of the loop
        ''' variable in SetEnableDisableControls.
        ''' </summary>
        Public Enum TypeSetting
            noData
            ctlEnable
            ctlHostName
            ctlActiveDirectoryDomainName
            ctlActiveDirectoryAdminUser
            ctlTimeOut
        End Enum
#End Region

#Region "定数宣言"
        ''' <summary>
        ''' Subtracted from the list width before the columns are sized, so the four columns
        ''' together leave room for a vertical scrollbar.
        ''' </summary>
        Const SCROLLBAR_WIDTH As Integer = 22  'スクロールバーの幅

        'リスト表示インデックス定数
        Private Const COLUMN_STATUS As Integer = 0
        ''' <summary>
        ''' These indexes must match the order in which InitListView adds columns and
        ''' CreateViewSubItem adds sub-items. SubItems(COLUMN_STATUS) is the item's own text, set
        ''' from GetEditMode.
        ''' </summary>
        Private Const COLUMN_ITEM As Integer = 1
        Private Const COLUMN_VALUE As Integer = 2
        Private Const COLUMN_RESULT As Integer = 3

        'MessageBox
        Private myMessageBox As Library.CMessageBox
#End Region

#Region "変数宣言"

        'リストビューデータ挿入用インデックス
        Private myListIndex As Integer

        'ジョブリセット間隔[分]
        Private myIntervalTime As String

        'モノクロ機
        Private myIsMonochrome As Boolean

#End Region

#Region "コンストラクタ"

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <param name="_DeviceManagementInfo">デバイス管理情報</param>
        ''' <param name="_DeviceInfo">デバイス情報</param>
        ''' <param name="_ParameterInfo">パラメータ情報</param>
        ''' <remarks></remarks>
        Public Sub New( _
            ByVal _DeviceManagementInfo As CDeviceManagementInfo, _
            ByVal _DeviceInfo As CDevice, _
            ByVal _ParameterInfo As CParameterInfo _
        )

            ' myInit reads m_ParameterInfo and m_DeviceInfo, which belong to the base view, so
            ' this call and InitializeComponent must both run before myInit.
            MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

            InitializeComponent()
            'モノクロ機
            myIsMonochrome = _DeviceInfo.IsMonoMachine

            'Initialize
            myInit()

        End Sub

#End Region

#Region "初期化"

        ''' <summary>
        ''' 初期処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub myInit()
            'MessageBox
            myMessageBox = New Library.CMessageBox(m_ParameterInfo.MessageBoxTitle)

            Library.CFormUtility.SetControlStyle(Me, ToolTip1)

            ' Order matters: editors are configured, docked, the list columns are created, and all
            ' editors are hidden. The rows themselves are added later, on Load, by ObjectToGUI.
            Call InitControl()

            Call AllInitialize()

            '設定リストを初期化
            Call InitListView(SCROLLBAR_WIDTH)

            '詳細設定を初期化
            Call AllOff()

            '時間[分]
            myIntervalTime = Library.CResource.GetResource("IntervalTimeMessage", "", "")
        End Sub

        ''' <summary>
        ''' コントロール初期化
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitControl()

            'コントロール初期化
            ctlEnable.InitControl(ToolTip1, m_ParameterInfo)
            ' Each text editor is bound to its validation definition from Define.Validater, to the
            ' shared title label and to the tooltip.
            ctlHostName.InitControl(Define.Validater.DefAuth_AuthSetting.StrengthenAuthSetting.DomainSetting.HostName, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
            ctlActiveDirectoryDomainName.InitControl(Define.Validater.DefAuth_AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
            ' The account/password editor takes two definitions and two field types, one for the
            ' account box and one for the password box.
            ctlActiveDirectoryAdminUser.InitControl(Define.Validater.DefAuth_AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount, Define.Validater.DefAuth_AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword, UserComponent.PsaInputText.ControlType.ValueArea, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
            ' Caps the account box (txtItem1) at 64 characters. This is set after InitControl has
            ' configured the control.
            ctlActiveDirectoryAdminUser.txtItem1.MaxLength = 64
            ctlTimeOut.InitControl(Define.Validater.DefAuth_AuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut, UserComponent.PsaInputText.ControlType.ValueArea, lblTitle_Acs, ToolTip1, m_ParameterInfo)
        End Sub

        ''' <summary>
        ''' 全てのコントロールの初期設定を行う
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllInitialize()
            ' All editors fill the same host area. lstSetting_SelectedIndexChanged makes only one
            ' of them visible at a time.
            ctlEnable.Dock = System.Windows.Forms.DockStyle.Fill
            ctlHostName.Dock = System.Windows.Forms.DockStyle.Fill
            ctlActiveDirectoryDomainName.Dock = System.Windows.Forms.DockStyle.Fill
            ctlActiveDirectoryAdminUser.Dock = System.Windows.Forms.DockStyle.Fill
            ctlTimeOut.Dock = System.Windows.Forms.DockStyle.Fill
        End Sub

        ''' <summary>
        ''' リストビューを初期化するメソッド
        ''' </summary>
        ''' <param name="intScrollBarWidth">スクロールバーの幅</param>
        ''' <remarks></remarks>
        Public Sub InitListView(ByVal intScrollBarWidth As Integer)
            ' Columns share the usable width by fixed ratios, 10%, 15%, 30%, and the rest.
            Dim dblWidth As Double
            Dim intColumnStatusWidth As Integer
            Dim intColumnSetupItemWidth As Integer
            Dim intColumnSetupValueWidth As Integer
            Dim intColumnResultWidth As Integer

            ' Example: a list 622 pixels wide minus the 22-pixel scrollbar leaves 600 to share.
            dblWidth = Convert.ToDouble(lstSetting.Width - intScrollBarWidth)
            intColumnStatusWidth = Convert.ToInt32(dblWidth * 0.1)
            intColumnSetupItemWidth = Convert.ToInt32(dblWidth * 0.15)
            intColumnSetupValueWidth = Convert.ToInt32(dblWidth * 0.3)
            ' With 600, status gets 60, item 90, value 180, and result 600 - 330 = 270. The result
            ' column takes the remainder, so rounding of the other three never makes the total
            ' differ from the usable width.
            intColumnResultWidth = Convert.ToInt32(dblWidth) - (intColumnStatusWidth + intColumnSetupItemWidth + intColumnSetupValueWidth)

            '再描画をオフ
            lstSetting.BeginUpdate()

            'View-詳細モード
            lstSetting.View = View.Details

            '複数選択不可
            lstSetting.MultiSelect = False

            '格子線
            lstSetting.GridLines = True

            'チェックボックス
            lstSetting.CheckBoxes = False

            '非選択になっても反転させる
            lstSetting.HideSelection = False

            '列をクリックできなくする
            lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable

            '行選択
            lstSetting.FullRowSelect = True

            'カーソルを合わせただけで選択
            lstSetting.HoverSelection = False

            '列設定
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Status", "", ""), intColumnStatusWidth, HorizontalAlignment.Left)
            ' Columns are added in status, item, value, result order, matching the COLUMN_*
            ' constants.
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Item", "", ""), intColumnSetupItemWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Value", "", ""), intColumnSetupValueWidth, HorizontalAlignment.Left)
            lstSetting.Columns.Add(Library.CResource.GetResource("ColumnName_Result", "", ""), intColumnResultWidth, HorizontalAlignment.Left)

            '再描画をオン
            lstSetting.EndUpdate()

        End Sub

        ''' <summary>
        ''' 設定項目をすべて非表示にする
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AllOff()

            '共有設定
            ctlEnable.Visible = False
            ' Hides every editor. The selection handler calls this before showing the one editor
            ' for the chosen row, so two are never visible together.
            ctlHostName.Visible = False
            ctlActiveDirectoryDomainName.Visible = False
            ctlActiveDirectoryAdminUser.Visible = False
            ctlTimeOut.Visible = False

        End Sub

#End Region

#Region "処理群"

        ''' <summary>
        ''' フォームの初期化処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitForm()
            'データ挿入インデックスの初期化
            myListIndex = 0
            ' Clearing the items and resetting myListIndex rebuilds the rows from scratch on each
            ' ObjectToGUI call, from Load or Refresh2Temp, so row positions and the Tag indexes
            ' stay in step.
            lstSetting.Items.Clear()

            'リストビューのアイテム登録

            CreateViewSubItem(Library.CResource.GetResource("ColumnName_StrengthenAuth_Enable", "", ""), TypeSetting.ctlEnable)
            ' The call order fixes the row indexes: Enable 0, host name 1, domain name 2, admin
            ' user 3, timeout 4. ObjectToGUI relies on Enable being row 0 when it processes and
            ' selects index 0.
            CreateViewSubItem(Library.CResource.GetResource("ColumnName_StrengthenAuth_HostName", "", ""), TypeSetting.ctlHostName)
            CreateViewSubItem(Library.CResource.GetResource("ColumnName_StrengthenAuth_ActiveDirectoryDomainName", "", ""), TypeSetting.ctlActiveDirectoryDomainName)
            CreateViewSubItem(Library.CResource.GetResource("ColumnName_StrengthenAuth_ActiveDirectoryAdminUser", "", ""), TypeSetting.ctlActiveDirectoryAdminUser)
            CreateViewSubItem(Library.CResource.GetResource("ColumnName_StrengthenAuth_TimeOut", "", ""), TypeSetting.ctlTimeOut)
            'ツリー変更 2009/08/21
            m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
        End Sub

        ''' <summary>
        ''' リストビューにアイテムを作成する
        ''' </summary>
        ''' <param name="strName">表示名</param>
        ''' <param name="enmType">設定項目名</param>
        ''' <remarks></remarks>
        Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
            ' The status text comes from comparing the editor's raw value (GetDisplayData) with
            ' the DeviceDataB02 value (GetDefaultData). The value column shows the formatted text
            ' from GetDisplayValue instead.
            Dim strDisplayData As String
            Dim strDefaultData As String
            Dim strChangeValue As String

            'データセット
            strDisplayData = GetDisplayData(enmType)
            strDefaultData = GetDefaultData(enmType)
            strChangeValue = GetDisplayValue(enmType)

            'リストビューインスタンス生成
            Dim objListViewItem As ListViewItem = lstSetting.Items.Add(GetEditMode(strDisplayData, strDefaultData))

            'アイテム作成
            objListViewItem.SubItems.Add(strName)
            ' Sub-items follow the item text in COLUMN_ITEM, COLUMN_VALUE, COLUMN_RESULT order.
            objListViewItem.SubItems.Add(strChangeValue)
            ' The result column starts empty. DataChengedProcess writes validation messages into
            ' it.
            objListViewItem.SubItems.Add("")

            '設定項目を追加
            objListViewItem.Tag = enmType

            ' Greys the row if its editor is disabled. SetEnableDisableControls recolours every
            ' row except Enable when the enable state changes.
            SetForeColor(objListViewItem, enmType)

            '設定画面のタグに格納
            GetControl(enmType).Tag = myListIndex.ToString

            ' myListIndex equals the new row's position, because rows are appended after Clear.
            ' Each editor's Tag therefore holds its own row index as text.
            myListIndex = myListIndex + 1
        End Sub

        ''' <summary>
        ''' Enabled状態による前景色設定
        ''' </summary>
        ''' <param name="objListViewItem">詳細</param>
        ''' <param name="enmType">設定項目</param>
        ''' <remarks></remarks>
        Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
            ' A row's colour follows the Enabled state of its editor, which
            ' SetEnableDisableControls drives from the enable checkbox.
            If GetControl(enmType).Enabled Then
                objListViewItem.ForeColor = SystemColors.WindowText
            Else
                'disalbed font color
                objListViewItem.ForeColor = SystemColors.ControlDark
            End If
        End Sub

        ''' <summary>
        ''' 文字列を返す
        ''' </summary>
        ''' <param name="enmType">設定項目名</param>
        ''' <returns>文字列</returns>
        ''' <remarks></remarks>
        Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
            ' Raw editor value used only for comparison with GetDefaultData. For noData or any
            ' other value, the result is the empty starting string.
            Dim strResult As String = ""
            Select Case enmType
                Case TypeSetting.ctlEnable
                    strResult = ctlEnable.GetValue
                Case TypeSetting.ctlHostName
                    strResult = ctlHostName.GetValue
                Case TypeSetting.ctlActiveDirectoryDomainName
                    strResult = ctlActiveDirectoryDomainName.GetValue
                Case TypeSetting.ctlActiveDirectoryAdminUser
                    strResult = ctlActiveDirectoryAdminUser.GetValue
                Case TypeSetting.ctlTimeOut
                    strResult = ctlTimeOut.GetValue
            End Select
            Return strResult
        End Function


        ''' <summary>
        ''' 初期設定値
        ''' </summary>
        ''' <param name="enmType"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
            ' Reads the DeviceDataB02 copy, not DeviceData, so a difference from the editor value
            ' means the user changed it. The comparison is plain string equality, so both sides
            ' must be in the same format.
            Dim strResult As String = ""
            Select Case enmType
                Case TypeSetting.ctlEnable
                    ' The Boolean becomes "True" or "False" through Convert.ToString.
                    strResult = Convert.ToString(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.IsEnable)
                Case TypeSetting.ctlHostName
                    strResult = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.HostName
                Case TypeSetting.ctlActiveDirectoryDomainName
                    strResult = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName
                Case TypeSetting.ctlActiveDirectoryAdminUser
                    ' For this row, the reference value is the editor's own checkbox state as
                    ' text, not a value from the device data.
                    strResult = ctlActiveDirectoryAdminUser.chkData_Acs.Checked.ToString
                Case TypeSetting.ctlTimeOut
                    strResult = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut
            End Select
            Return strResult
        End Function

        ''' <summary>
        ''' 文字列を返す
        ''' </summary>
        ''' <param name="enmType">設定項目名</param>
        ''' <returns>文字列</returns>
        ''' <remarks></remarks>
        Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
            ' Text for the value column. It differs from GetDisplayData, which is used only to
            ' detect changes.
            Dim strResult As String = ""
            Select Case enmType
                Case TypeSetting.ctlEnable
                    ' The enable row shows the parameter's use or do-not-use message rather than
                    ' the raw flag.
                    strResult = ctlEnable.GetText(m_ParameterInfo.DoUseMessage, m_ParameterInfo.DoNotUseMessage)
                Case TypeSetting.ctlHostName
                    strResult = ctlHostName.GetText(True)
                Case TypeSetting.ctlActiveDirectoryDomainName
                    strResult = ctlActiveDirectoryDomainName.GetText(True)
                Case TypeSetting.ctlActiveDirectoryAdminUser
                    ' The admin row shows one of two parameter messages, set or not set, instead
                    ' of the account or password text.
                    strResult = ctlActiveDirectoryAdminUser.GetText(m_ParameterInfo.MsgFuncSetting, m_ParameterInfo.MsgFuncNoSetting)
                Case TypeSetting.ctlTimeOut
                    strResult = ctlTimeOut.GetText(True)
            End Select
            Return strResult
        End Function

        ''' <summary>
        ''' TabコントロールよりControlを取得
        ''' </summary>
        ''' <param name="enmType">設定項目</param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetControl(ByVal enmType As TypeSetting) As Control
            ' Callers such as SetForeColor, ChangeEnabled and the Tag assignment in
            ' CreateViewSubItem dereference the result, so they must pass one of the five row
            ' types.
            Select Case enmType
                Case TypeSetting.ctlEnable
                    Return ctlEnable
                Case TypeSetting.ctlHostName
                    Return ctlHostName
                Case TypeSetting.ctlActiveDirectoryDomainName
                    Return ctlActiveDirectoryDomainName
                Case TypeSetting.ctlActiveDirectoryAdminUser
                    Return ctlActiveDirectoryAdminUser
                Case TypeSetting.ctlTimeOut
                    Return ctlTimeOut
                Case Else
                    ' Reached for noData or any value outside the five row types.
                    Return Nothing
            End Select
        End Function

        ''' <summary>
        ''' 編集状態を返す
        ''' </summary>
        ''' <param name="isDirty">編集状態）</param>
        ''' <returns>編集状態</returns>
        ''' <remarks></remarks>
        Private Function GetEditMode(ByVal isDirty As Boolean) As String
            ' Same status text as the string overload, chosen directly by the flag.
            Try
                If isDirty Then
                    Return Library.CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch ex As Exception

            End Try
            Return ""
        End Function

        ''' <summary>
        ''' 編集状態を返す
        ''' </summary>
        ''' <param name="strValue">現在の設定値</param>
        ''' <param name="strDefaultValue">初期値</param>
        ''' <returns>編集状態</returns>
        ''' <remarks></remarks>
        Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
            ' Returns the EditMode_Update resource text when the current and reference strings
            ' differ, and an empty string when they match.
            Try
                If strValue <> strDefaultValue Then
                    Return Library.CResource.GetResource("EditMode_Update", "", "")
                Else
                    Return ""
                End If
            Catch ex As Exception

            End Try
            ' Reached only when the resource lookup throws. The exception is swallowed and the
            ' status stays empty.
            Return ""
        End Function

        ''' <summary>
        ''' ObjectToGUI
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub ObjectToGUI()

            ' The admin checkbox starts unchecked.
            Dim blnCheckFlg As Boolean
            ' Detaching first means any DataChanged raised by the SetData calls below is not
            ' handled while the rows are being rebuilt.
            Call RemoveHandlerProcess()

            ' Editors are filled from the working copy DeviceData, not from DeviceDataB02.
            ctlEnable.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.IsEnable, True)
            ctlHostName.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.HostName, True)
            ctlActiveDirectoryDomainName.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName, True)
            ctlTimeOut.SetData(m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut, True)
            blnCheckFlg = False
            ' Account and password are blanked in both DeviceData and DeviceDataB02. The editor
            ' then opens unchecked and empty, and no stored credentials remain in either copy.
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount = String.Empty
            m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword = String.Empty
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount = String.Empty
            m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword = String.Empty
            ' Passes the values just cleared above, so the account and password fields start
            ' empty.
            ctlActiveDirectoryAdminUser.SetData(blnCheckFlg, m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount, m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword, True)

            'フォーム初期化処理
            Call InitForm()

            'イベントハンドラ追加処理
            Call AddHandlerProcess()

            'コントロールの状態更新
            Call SetEnableDisableControls(m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.IsEnable)
            ' Handlers are back and the enable state is applied, so processing row 0 writes all
            ' editors into DeviceData, sets the EditFlag, validates and refreshes row 0 and the
            ' tree once.
            DataChengedProcess(0, TypeSetting.ctlEnable, True)
            ' Selecting row 0 raises SelectedIndexChanged, which shows the enable editor. InitForm
            ' has just added five rows, so index 0 exists.
            lstSetting.Items(0).Selected = True
        End Sub

        ''' <summary>
        ''' Enabled状態管理
        ''' </summary>
        ''' <param name="enmType">設定項目</param>
        ''' <param name="blnEnabled">Enabled状態</param>
        ''' <remarks></remarks>
        Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
            ' Uses GetControl, so enmType must be one of the five row types.
            GetControl(enmType).Enabled = blnEnabled
        End Sub


#End Region

#Region "GUI操作検知処理"

        ''' <summary>
        ''' データ設定処理
        ''' </summary>
        ''' <param name="sender"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Private Sub MfpStrengthenAuthSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' The list has no rows until this runs. ObjectToGUI builds them and attaches the
            ' DataChanged handlers.
            ObjectToGUI()
        End Sub

        ''' <summary>
        ''' イベントハンドラ追加処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub AddHandlerProcess()
            ' Attaching twice would run DataChengedProcess twice per change, so ObjectToGUI always
            ' detaches with RemoveHandlerProcess before calling this.
            AddHandler ctlEnable.DataChanged, AddressOf ctlEnable_DataChanged
            AddHandler ctlHostName.DataChanged, AddressOf ctlHostName_DataChanged
            AddHandler ctlActiveDirectoryDomainName.DataChanged, AddressOf ctlActiveDirectoryDomainName_DataChanged
            AddHandler ctlActiveDirectoryAdminUser.DataChanged, AddressOf ctlActiveDirectoryAdminUser_DataChanged
            AddHandler ctlTimeOut.DataChanged, AddressOf ctlTimeOut_DataChanged
        End Sub

        ''' <summary>
        ''' The row index is the sender's Tag, written by CreateViewSubItem. Convert.ToInt32 turns a
        ''' Tag that is still Nothing into 0.
        ''' </summary>
        Private Sub ctlEnable_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'Update ListBox
            Call DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlEnable)
        End Sub

        ''' <summary>
        ''' Same pattern as the enable handler: the sender's Tag gives the host name row.
        ''' </summary>
        Private Sub ctlHostName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'Update ListBox
            Call DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlHostName)
        End Sub

        ''' <summary>
        ''' The sender's Tag gives the domain name row.
        ''' </summary>
        Private Sub ctlActiveDirectoryDomainName_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'Update ListBox
            Call DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlActiveDirectoryDomainName)
        End Sub

        ''' <summary>
        ''' The sender's Tag gives the admin account row.
        ''' </summary>
        Private Sub ctlActiveDirectoryAdminUser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'Update ListBox
            Call DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlActiveDirectoryAdminUser)
        End Sub

        ''' <summary>
        ''' The sender's Tag gives the timeout row.
        ''' </summary>
        Private Sub ctlTimeOut_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
            'Update ListBox
            Call DataChengedProcess(Convert.ToInt32(DirectCast(sender, Control).Tag), TypeSetting.ctlTimeOut)
        End Sub

        ''' <summary>
        ''' イベントハンドラ解除処理
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub RemoveHandlerProcess()
            ' Removing a handler that was never added has no effect, so the first ObjectToGUI call
            ' from Load goes through.
            RemoveHandler ctlEnable.DataChanged, AddressOf ctlEnable_DataChanged
            RemoveHandler ctlHostName.DataChanged, AddressOf ctlHostName_DataChanged
            RemoveHandler ctlActiveDirectoryDomainName.DataChanged, AddressOf ctlActiveDirectoryDomainName_DataChanged
            RemoveHandler ctlActiveDirectoryAdminUser.DataChanged, AddressOf ctlActiveDirectoryAdminUser_DataChanged
            RemoveHandler ctlTimeOut.DataChanged, AddressOf ctlTimeOut_DataChanged
        End Sub

        ''' <summary>
        ''' Writes all editors, not just the changed one, into DeviceData. It then sets the
        ''' EditFlag, validates the whole AuthSetting, and updates only row intListIndex and the row
        ''' the validation error points to.
        ''' </summary>
        Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, Optional ByVal IsNeedAllValidate As Boolean = True)
            Dim strErrorMessageId As String = ""
            Dim arrDefaultValue As String() = Nothing
            ' Passed to Validator. The row to flag is looked up separately by GetErrorIndex from
            ' Define.Validater.ErrorItem_AUTH_SETTING.
            Dim objSecurityErrorItemList As Define.Constant.Fixed.AUTH_SETTING() = Nothing
            ' -1 means no row is flagged. GetErrorIndex also returns -1 for error items that are
            ' not one of the four domain-setting fields.
            Dim intErrorIndex As Integer = -1

            'DeviceAuthへまず値を格納
            GUIToObject(m_DeviceInfo.DeviceData.Authentication.AuthSetting)

            'Temp値がマスターと同じかどうか判断してEditFlagを判断する このチェックはあるパラメータのみチェック
            If (m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.Equals(m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting)) Then
                '内容が一緒ならば、マスターのEditFlagを継承する
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.EditFlag = m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.StrengthenAuthSetting.EditFlag
            Else
                '異なったら編集 (marked as added, as MfpAuthSetting marks its edits)
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.EditFlag = CEnumDefine.EEditFlag.Add
            End If

            '入力チェック
            If Not Utility.CAuthSetting.Validator(m_DeviceInfo.DeviceData.Authentication.AuthSetting, _
                                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Security, _
                                       strErrorMessageId, arrDefaultValue, _
                                       objSecurityErrorItemList, _
                                       m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction) Then
                ' Setting Error here overrides the Add or inherited flag chosen above, so an
                ' invalid state is flagged Error even when it equals the reference copy.
                intErrorIndex = GetErrorIndex()
                m_DeviceInfo.DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.EditFlag = CEnumDefine.EEditFlag.Error

            End If

            '1個リストをアップデート
            If lstSetting.Items.Count > 0 Then
                ' The row's status and result are cleared and its value text refreshed before
                ' being recomputed. Other rows keep their text unless they are the error row.
                lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                lstSetting.Items(intListIndex).SubItems(COLUMN_VALUE).Text = GetDisplayValue(enmType)
                lstSetting.Items(intListIndex).SubItems(COLUMN_RESULT).Text = ""

                ' The error row can differ from the edited row. For example, editing the timeout
                ' (row 4) while the host name is invalid marks row 1 with the error status and
                ' message.
                If intErrorIndex <> -1 Then
                    lstSetting.Items(intErrorIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Error", "", "")
                    lstSetting.Items(intErrorIndex).SubItems(COLUMN_RESULT).Text = Library.CResource.GetResource(strErrorMessageId, "", "")
                End If

                ' When the edited row is not the error row, its status is set to Update if the raw
                ' value differs from the reference and the editor is enabled, and blank if the
                ' editor is disabled.
                If intErrorIndex <> intListIndex Then
                    If lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text <> Library.CResource.GetResource("EditMode_Error", "", "") Then
                        Dim strDefault, strDisplay As String
                        strDefault = Me.GetDefaultData(enmType)
                        strDisplay = Me.GetDisplayData(enmType)
                        ' Example: the host name editor holds srv1 and DeviceDataB02 holds srv0.
                        ' The row shows Update while enabled, and blank once the enable box is
                        ' cleared. If both are equal, the status stays blank from the clearing
                        ' above.
                        If Not strDefault = strDisplay And Me.GetControl(enmType).Enabled Then
                            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = Library.CResource.GetResource("EditMode_Update", "", "")
                        ElseIf Not Me.GetControl(enmType).Enabled Then
                            lstSetting.Items(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                        End If
                    End If
                End If

            End If
            'ツリー変更 ☆
            m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)
        End Sub


        ''' <summary>
        ''' If the selection is cleared, SelectedIndices is empty and the currently visible editor
        ''' is left as it is.
        ''' </summary>
        Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSetting.SelectedIndexChanged

            'リストを非表示にする
            If lstSetting.SelectedIndices.Count > 0 Then
                AllOff()
                ' Each row's Tag holds the boxed TypeSetting stored by CreateViewSubItem, so the
                ' cast recovers which editor to show.
                Select Case DirectCast(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                    Case TypeSetting.ctlEnable
                        ctlEnable.Visible = True

                    Case TypeSetting.ctlHostName
                        ctlHostName.Visible = True

                    Case TypeSetting.ctlActiveDirectoryDomainName
                        ctlActiveDirectoryDomainName.Visible = True

                    Case TypeSetting.ctlActiveDirectoryAdminUser
                        ctlActiveDirectoryAdminUser.Visible = True

                    Case TypeSetting.ctlTimeOut
                        ctlTimeOut.Visible = True

                End Select
            End If
        End Sub

        ''' <summary>
        ''' GUIの値を設定するメソッド
        ''' </summary>
        ''' <param name="objAuthSetting">外部サーバー設定</param>
        ''' <remarks></remarks>
        Private Sub GUIToObject(ByVal objAuthSetting As CAuthSetting)
            ' The enable checkbox state is applied to the other editors before any value is read.
            ' When IsEnable comes out False, only the flag is written, and host name, domain,
            ' timeout and credentials in objAuthSetting keep their previous values.
            Dim strPassword As String = String.Empty

            'コントロールの状態更新
            SetEnableDisableControls(ctlEnable.chkData_Acs.Checked)

            ' 認証強化設定を使用する
            ctlEnable.GetData(objAuthSetting.StrengthenAuthSetting.IsEnable)

            ' 認証強化設定がONの場合取得
            If objAuthSetting.StrengthenAuthSetting.IsEnable Then
                ' ホスト名
                ctlHostName.GetData(objAuthSetting.StrengthenAuthSetting.DomainSetting.HostName)

                ' ドメイン名
                ctlActiveDirectoryDomainName.GetData(objAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryDomainName)
                ' タイムアウト
                ctlTimeOut.GetData(objAuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut)

                ' アカウント名、パスワード
                If ctlActiveDirectoryAdminUser.CheckValue Then
                    ' When the editor's CheckValue is true, account and password are read from it
                    ' into objAuthSetting.
                    ctlActiveDirectoryAdminUser.GetData(False, objAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount, objAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword)
                Else
                    ' Otherwise, both credentials are blanked so no account or password is kept.
                    objAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminAccount = ""
                    objAuthSetting.StrengthenAuthSetting.DomainSetting.ActiveDirectoryAdminPassword = ""
                End If
            End If
        End Sub

        ''' <summary>
        ''' EnableとDisableコントロールの設定
        ''' </summary>
        ''' <param name="bEnable"></param>
        ''' <remarks></remarks>
        Private Sub SetEnableDisableControls(ByVal bEnable As Boolean)
            'ホスト名
            ctlHostName.Enabled = bEnable
            ' ドメイン名
            ctlActiveDirectoryDomainName.Enabled = bEnable
            ' アカウント名、パスワード
            ctlActiveDirectoryAdminUser.Enabled = bEnable
            ' 通信タイムアウト
            ctlTimeOut.Enabled = bEnable

            ' リスト更新
            Dim eTypeResolution As TypeSetting = TypeSetting.noData
            ' With no rows yet the loop does nothing. Rows are identified by their Tag rather than
            ' their position.
            For Each objItem As ListViewItem In lstSetting.Items
                eTypeResolution = DirectCast(objItem.Tag, TypeSetting)
                ' The Enable row is skipped: its own editor is not touched by this method, so its
                ' colour stays as set when the row was built.
                If eTypeResolution <> TypeSetting.ctlEnable Then
                    SetForeColor(objItem, eTypeResolution)
                End If
            Next
        End Sub

#End Region

#Region "Public Function"
        ''' <summary>
        ''' 一時オブジェクトへの反映とリフレッシュ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub Refresh2Temp(ByVal _DeviceInfo As CDevice)

            'デバイスコピー
            m_DeviceInfo = _DeviceInfo.Copy

            '一時オブジェクトへ反映
            ObjectToGUI()

            '更新を反映
            lstSetting.BeginUpdate()
            ' Every row is reprocessed in order 0 to 4 on unchanged data, so each pass finds the
            ' same error row. The list ends with every status and value recomputed and the current
            ' error row marked.
            For intRowIndex As Integer = 0 To lstSetting.Items.Count - 1
                DataChengedProcess(intRowIndex, (DirectCast(lstSetting.Items(intRowIndex).Tag, TypeSetting)))
            Next
            ' Redrawing was suspended for the whole loop, so the list repaints once here.
            lstSetting.EndUpdate()
        End Sub
#End Region

#Region "エラー項目の登録メソッド"
        ''' <summary>
        ''' エラー項目のINDEXを取得する
        ''' </summary>
        ''' <returns>ListViewのINDEXを返す</returns>
        ''' <remarks></remarks>
        Private Function GetErrorIndex() As Integer
            ' Takes the error item from Define.Validater.ErrorItem_AUTH_SETTING instead of from a
            ' parameter.
            Return GetErrorIndex(Define.Validater.ErrorItem_AUTH_SETTING)
        End Function

        ''' <summary>
        ''' エラー項目のINDEXを取得する
        ''' </summary>
        ''' <param name="objSecurityErrorItemList">チェックに失敗した項目が複数列で渡される</param>
        ''' <returns>ListViewのINDEXを返す</returns>
        ''' <remarks></remarks>
        Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Define.Constant.Fixed.AUTH_SETTING) As Integer
            ' Maps a failed item to its row through the editor's Tag. The enable item and any
            ' other item return -1, so DataChengedProcess flags no row for them.
            Dim intListIndex As Integer = -1

            Select Case objSecurityErrorItemList

                Case Define.Constant.Fixed.AUTH_SETTING.StrengthenAuth_HostName
                    ' Tag holds the row index as text, written by CreateViewSubItem.
                    ' Convert.ToInt32 parses it and gives 0 if Tag is Nothing.
                    intListIndex = Convert.ToInt32(ctlHostName.Tag)

                Case Define.Constant.Fixed.AUTH_SETTING.StrengthenAuth_ActiveDirectoryDomainName
                    intListIndex = Convert.ToInt32(ctlActiveDirectoryDomainName.Tag)

                Case Define.Constant.Fixed.AUTH_SETTING.StrengthenAuth_ActiveDirectoryAdminUser
                    intListIndex = Convert.ToInt32(ctlActiveDirectoryAdminUser.Tag)

                Case Define.Constant.Fixed.AUTH_SETTING.StrengthenAuth_TimeOut
                    intListIndex = Convert.ToInt32(ctlTimeOut.Tag)

            End Select

            ' -1 unless one of the four cases matched.
            Return intListIndex
        End Function
#End Region

    End Class
#End Region

End Namespace
