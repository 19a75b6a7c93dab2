' Lets the user edit one device's server-mode authentication settings through a four-column list
' and a stack of detail controls sharing one area, with one visible at a time. ObjectToGUI loads
' the controls from m_DeviceInfo.DeviceData. InitForm then adds one row per setting, storing the
' setting type in the row's Tag and the row index in the control's Tag. A control's DataChanged
' handler passes that index to DataChengedProcess, which writes every control back, compares and
' validates against DeviceDataB02, sets ServerEditFlag and refreshes the row. Handlers are
' reattached only after the rows exist, because they look up rows by index.
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AuthSetting
Public Class MfpServerDetailSetting
    Inherits AbstractMfpView

    ''' <summary>
    ''' Subtracted from the list width in InitListView so the four columns leave room for a vertical
    ''' scroll bar.
    ''' </summary>
    Private Const SCROLLBAR_WIDTH As Integer = 22 'スクロールバーサイズ

    ''' <summary>
    ''' Sub-item indexes of the four columns in the order InitListView adds them: status, item name,
    ''' value, validation result.
    ''' </summary>
    Private Const COLUMN_STATUS As Integer = 0
    Private Const COLUMN_ITEM As Integer = 1
    Private Const COLUMN_VALUE As Integer = 2
    Private Const COLUMN_RESULT As Integer = 3

    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Next row index handed out by CreateViewSubItem; InitForm resets it to 0 so each control's
    ''' Tag matches its row position in lstSetting.Items.
    ''' </summary>
    Private myListIndex As Integer
    ''' <summary>
    ''' Resource text loaded once in myInit and handed to the reconnect control's GetText whenever
    ''' its value cell is rendered.
    ''' </summary>
    Private myIntervalTime As String
    ''' <summary>
    ''' Taken from the device in the constructor; InitCombo uses it to give copy, print and
    ''' print-send the two-way list instead of the three-way one.
    ''' </summary>
    Private myIsMonochrome As Boolean

#Region "Enum"
    ''' <summary>
    ''' Identifies a setting row. CreateViewSubItem stores the value in the row's Tag, and
    ''' GetControl, GetDisplayData, GetDefaultData, GetDisplayValue and the selection handler switch
    ''' on it. noData, ctlFileUpload and ctlFileDownload have no case in those switches. The upload
    ''' and download settings are read through ctlWebBrowser's sub data instead.
    ''' </summary>
    Enum TypeSetting
        noData = 0
        ctlCopy = 1
        ctlScan = 2
        ctlPrint = 3
        ctlFax = 4
        ctlBox = 5
        ctlPrintSend = 6
        ctlAddressManualInput = 7
        ctlScanToUsb = 8
        ctlWebBrowser = 9
        ctlUsbRead = 10
        ctlADReusableTime = 11
        ctlEnableHomeAddress = 12
        ctlAuthenticationCash = 13
        ctlServerReconnectSetting = 14
        ctlOverWriteUserInfo = 15
        ctlFileUpload = 16
        ctlFileDownload = 17
    End Enum
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' InitializeComponent must run before myInit, which configures the designer-created controls.
    ''' myIsMonochrome is stored here but only read later by InitCombo. No device values reach the
    ''' controls in the constructor; that happens in ObjectToGUI.
    ''' </summary>
    Public Sub New(ByVal _DeviceManagementInfo As CDeviceManagementInfo, ByVal _DeviceInfo As CDevice, ByVal _ParameterInfo As CParameterInfo)
        MyBase.New(_DeviceManagementInfo, _DeviceInfo, _ParameterInfo)

        Me.InitializeComponent()

        myIsMonochrome = _DeviceInfo.IsMonoMachine

        Me.myInit()
    End Sub
#End Region

#Region "初期化処理"
    ''' <summary>初期化処理</summary>
    Private Sub myInit()

        Me.myMessageBox = New CMessageBox(m_ParameterInfo.MessageBoxTitle)

        CFormUtility.SetControlStyle(Me, ToolTip1)

        ' Order of setup: each control gets its tooltip and parameter info, then all are docked
        ' into the shared area, the list gets its columns, and finally every detail control is
        ' hidden until a row is selected.
        Me.InitControl()

        Me.AllInitialize()

        Me.InitListView(SCROLLBAR_WIDTH)

        Me.AllOff()

        myIntervalTime = CResource.GetResource("IntervalTimeMessage", "", "")

    End Sub
#End Region

#Region "GUI初期化処理"
    ''' <summary>
    ''' 各種データの初期設定を行います
    ''' </summary>
    Private Sub InitControl()

        ' Most controls receive only the tooltip and parameter info, some with a leading Nothing.
        ' The AD ticket and reconnect controls also take the definition item they edit, a
        ' value-area control type and lblTitle_Acs.
        Me.ctlCopy.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlScan.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlPrint.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlFax.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlScanToUsb.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlUsbRead.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlBox.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlPrintSend.InitControl(Nothing, Me.ToolTip1, m_ParameterInfo)
        Me.ctlAddressManualInput.InitControl(Nothing, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlWebBrowser.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlADReusableTime.InitControl(DefAuth_AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2, PsaInputText.ControlType.ValueArea, Me.lblTitle_Acs, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlEnableHomeAddress.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlAuthenticationCash.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlServerReconnectSetting.InitControl(DefAuth_AuthSetting.AuthMode.ServerSetting.ServerReconnectSetting.IntervalTime, PsaInputText.ControlType.ValueArea, Me.lblTitle_Acs, Me.ToolTip1, Me.m_ParameterInfo)
        Me.ctlOverWriteUserInfo.InitControl(Me.ToolTip1, Me.m_ParameterInfo)
    End Sub

    Private Sub AllInitialize()
        ' Every detail control fills the same container, so they overlap. AllOff and the selection
        ' handler are what keep only one of them visible.
        Me.ctlCopy.Dock = DockStyle.Fill
        Me.ctlScan.Dock = DockStyle.Fill
        Me.ctlPrint.Dock = DockStyle.Fill
        Me.ctlFax.Dock = DockStyle.Fill
        Me.ctlBox.Dock = DockStyle.Fill
        Me.ctlPrintSend.Dock = DockStyle.Fill
        Me.ctlAddressManualInput.Dock = DockStyle.Fill
        Me.ctlScanToUsb.Dock = DockStyle.Fill
        Me.ctlWebBrowser.Dock = DockStyle.Fill
        Me.ctlUsbRead.Dock = DockStyle.Fill
        Me.ctlADReusableTime.Dock = DockStyle.Fill
        Me.ctlEnableHomeAddress.Dock = DockStyle.Fill
        Me.ctlAuthenticationCash.Dock = DockStyle.Fill
        Me.ctlServerReconnectSetting.Dock = DockStyle.Fill
        Me.ctlOverWriteUserInfo.Dock = DockStyle.Fill
    End Sub

#Region "一覧の初期設定"
    ''' <summary>一覧の初期設定</summary>
    ''' <param name="intScrollBarWidth">スクロールバーの幅</param>
    Public Sub InitListView(ByVal intScrollBarWidth As Integer)

        'カラム幅（スクロールバー分を削る）
        Dim iWidth As Double = Convert.ToDouble(Me.lstSetting.Width - intScrollBarWidth)

        ' Splits the usable width 10, 15 and 30 percent. The result column takes whatever remains,
        ' so rounding never leaves the columns short of or wider than the total. Example: a
        ' 622-pixel list leaves 600, giving 60, 90 and 180, and the result column gets 600 - 330 =
        ' 270.
        Dim iStatus As Integer = Convert.ToInt32(iWidth * 0.1)
        Dim iCol1 As Integer = Convert.ToInt32(iWidth * 0.15)
        Dim iCol2 As Integer = Convert.ToInt32(iWidth * 0.3)
        Dim iCol3 As Integer = Convert.ToInt32(iWidth) - (iStatus + iCol1 + iCol2)

        '初期表示
        Me.lstSetting.BeginUpdate()

        '一覧
        Me.lstSetting.View = View.Details
        '複数行の選択を禁止
        Me.lstSetting.MultiSelect = False
        '罫線
        Me.lstSetting.GridLines = True
        'CheckBox非表示
        Me.lstSetting.CheckBoxes = False
        '選択状態もフォーカスのないコントロールに表示する設定にする
        Me.lstSetting.HideSelection = False
        'ColumnHeader をクリックできないようにする
        Me.lstSetting.HeaderStyle = ColumnHeaderStyle.Nonclickable
        '行選択
        Me.lstSetting.FullRowSelect = True
        'ホバーセレクト無効
        Me.lstSetting.HoverSelection = False

        '状態
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Status", "", ""), iStatus, HorizontalAlignment.Left)
        'アイテム
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Item", "", ""), iCol1, HorizontalAlignment.Left)
        '値
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Value", "", ""), iCol2, HorizontalAlignment.Left)
        '結果
        Me.lstSetting.Columns.Add(CResource.GetResource("ColumnName_Result", "", ""), iCol3, HorizontalAlignment.Left)


        Me.lstSetting.EndUpdate()

    End Sub
#End Region

    ''' <summary>
    ''' Hides every detail control. myInit calls it so nothing shows before a row is chosen, and the
    ''' selection handler calls it before showing the one control for the selected row.
    ''' </summary>
    Private Sub AllOff()
        Me.ctlCopy.Visible = False
        Me.ctlScan.Visible = False
        Me.ctlPrint.Visible = False
        Me.ctlFax.Visible = False
        Me.ctlBox.Visible = False
        Me.ctlPrintSend.Visible = False
        Me.ctlAddressManualInput.Visible = False
        Me.ctlScanToUsb.Visible = False
        Me.ctlWebBrowser.Visible = False
        Me.ctlUsbRead.Visible = False
        Me.ctlADReusableTime.Visible = False
        Me.ctlEnableHomeAddress.Visible = False
        Me.ctlAuthenticationCash.Visible = False
        Me.ctlServerReconnectSetting.Visible = False
        Me.ctlOverWriteUserInfo.Visible = False
    End Sub
#End Region

#Region "フォーム内容をリストに反映"

    ''' <summary>フォーム内容をリストに反映</summary>
    Private Sub InitForm()
        ' Rebuilds the rows from scratch. Resetting the index is what keeps each control's Tag
        ' equal to its row position, because CreateViewSubItem hands out indexes in call order.
        Me.lstSetting.Items.Clear()
        Me.myListIndex = 0

        ' The row order is fixed, but two conditions can drop rows and shift every later index.
        ' The overwrite-user-info row exists only when IsServerSetting is true for the current
        ' auth setting, and the fax and box rows exist only when the device reports an HDD.
        ' Example: with neither, copy is row 4 and scan-to-USB is row 7.
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ADTicket", "", ""), TypeSetting.ctlADReusableTime)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_EnableHomeAddress", "", ""), TypeSetting.ctlEnableHomeAddress)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_AuthenticationCash", "", ""), TypeSetting.ctlAuthenticationCash)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerReconnectSetting", "", ""), TypeSetting.ctlServerReconnectSetting)
        If (Me.m_ParameterInfo.IsServerSetting(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting) = True) Then
            Me.CreateViewSubItem(CResource.GetResource("ColumnName_OverWriteUserInfo", "", ""), TypeSetting.ctlOverWriteUserInfo)
        End If
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitCopy", "", ""), TypeSetting.ctlCopy)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitScan", "", ""), TypeSetting.ctlScan)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitPrint", "", ""), TypeSetting.ctlPrint)
        If (Me.m_DeviceInfo.AdminDeviceInfo.DevicePartStatus.Hdd.IsExist = True) Then
            Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitFax", "", ""), TypeSetting.ctlFax)
            Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitBox", "", ""), TypeSetting.ctlBox)
        End If

        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitScanToUsb", "", ""), TypeSetting.ctlScanToUsb)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitUsbRead", "", ""), TypeSetting.ctlUsbRead)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitPrintSend", "", ""), TypeSetting.ctlPrintSend)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitAddressManualInput", "", ""), TypeSetting.ctlAddressManualInput)
        Me.CreateViewSubItem(CResource.GetResource("ColumnName_ServerFunctionLimitWebBrowser", "", ""), TypeSetting.ctlWebBrowser)

        ' Refreshes the tree with all three flags False after the list is built;
        ' DataChengedProcess calls it with the first two True.
        m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False, False)
    End Sub

    ''' <summary>
    ''' Builds one row: a status cell from comparing the control's current data with the
    ''' DeviceDataB02 value, then the item name, the display text and an empty result cell. The enum
    ''' goes into the row Tag for the selection handler. The row index goes into the control's Tag
    ''' as a string, which the DataChanged handlers convert back with Convert.ToInt32.
    ''' </summary>
    Private Sub CreateViewSubItem(ByVal strName As String, ByVal enmType As TypeSetting)
        Dim strDisplayData, strDefaultData, strDisplayValue As String

        strDisplayData = Me.GetDisplayData(enmType)
        strDefaultData = Me.GetDefaultData(enmType)
        strDisplayValue = Me.GetDisplayValue(enmType)

        ' The item text becomes sub-item 0, the status column, so the update marker or an empty
        ' string lands there.
        Dim lvi As ListViewItem = Me.lstSetting.Items.Add(GetEditMode(strDisplayData, strDefaultData))
        lvi.SubItems.Add(strName)
        lvi.SubItems.Add(strDisplayValue)
        lvi.SubItems.Add("")
        lvi.Tag = enmType

        Me.SetForeColor(lvi, enmType)

        Me.GetControl(enmType).Tag = Me.myListIndex.ToString()
        Me.myListIndex += 1
    End Sub

    ''' <summary>
    ''' Grey (ControlDark) when the control is disabled, normal window text otherwise.
    ''' DataChengedProcess calls this after each change because Enabled can change. For example,
    ''' toggling the authentication cache enables or disables the reconnect control.
    ''' </summary>
    Private Sub SetForeColor(ByVal objListViewItem As ListViewItem, ByVal enmType As TypeSetting)
        If Me.GetControl(enmType).Enabled Then
            objListViewItem.ForeColor = SystemColors.WindowText
        Else
            objListViewItem.ForeColor = SystemColors.ControlDark
        End If
    End Sub
#End Region

#Region "データの取得"
    ''' <summary>コントロールに入っているデータを返す</summary>
    Public Function GetDisplayData(ByVal enmType As TypeSetting) As String
        ' Types without a case return an empty string.
        Dim strRet As String = ""

        Select Case enmType
            Case TypeSetting.ctlCopy
                strRet = Me.ctlCopy.GetValue()
            Case TypeSetting.ctlScan
                strRet = Me.ctlScan.GetValue()
            Case TypeSetting.ctlPrint
                strRet = Me.ctlPrint.GetValue()
            Case TypeSetting.ctlFax
                strRet = Me.ctlFax.GetValue()
            Case TypeSetting.ctlBox
                strRet = Me.ctlBox.GetValue()
            Case TypeSetting.ctlPrintSend
                strRet = Me.ctlPrintSend.GetValue()
            Case TypeSetting.ctlAddressManualInput
                strRet = Me.ctlAddressManualInput.GetValue()
            Case TypeSetting.ctlScanToUsb
                strRet = ctlScanToUsb.GetValue()
            Case TypeSetting.ctlWebBrowser
                strRet = ctlWebBrowser.GetValue()
                ' For the web browser the string also carries the upload and download sub-values,
                ' but only while the browser itself is enabled. While it is disabled, changing
                ' those sub-settings does not make the row differ from GetDefaultData, which
                ' builds its string the same way.
                If (Convert.ToBoolean(ctlWebBrowser.GetValue()) = True) Then
                    strRet = strRet & Me.ctlWebBrowser.GetFileUploadValue() & Me.ctlWebBrowser.GetFileDownloadValue()
                End If
            Case TypeSetting.ctlUsbRead
                strRet = Me.ctlUsbRead.GetValue()
            Case TypeSetting.ctlADReusableTime
                strRet = Me.ctlADReusableTime.GetValue()
            Case TypeSetting.ctlEnableHomeAddress
                strRet = Me.ctlEnableHomeAddress.GetValue()
            Case TypeSetting.ctlAuthenticationCash
                strRet = Me.ctlAuthenticationCash.GetValue()
            Case TypeSetting.ctlServerReconnectSetting
                ' Passes the two words the reconnect control reports for its two choices.
                ' GetDefaultData produces "NonInterval", or "Interval," followed by the interval
                ' time, for the comparison.
                strRet = Me.ctlServerReconnectSetting.GetValue("NonInterval", "Interval")
            Case TypeSetting.ctlOverWriteUserInfo
                strRet = Me.ctlOverWriteUserInfo.GetValue()
        End Select

        Return strRet

    End Function

    ''' <summary>初期設定値を返す</summary>
    Private Function GetDefaultData(ByVal enmType As TypeSetting) As String
        ' Reads the same settings from DeviceDataB02 as strings, so that CreateViewSubItem and
        ' DataChengedProcess can compare them with GetDisplayData. Boolean properties go through
        ' CStr, which yields "True" or "False".
        Dim strRet As String = ""

        Select Case enmType
            Case TypeSetting.ctlCopy
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2
            Case TypeSetting.ctlScan
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2
            Case TypeSetting.ctlPrint
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2
            Case TypeSetting.ctlFax
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2
            Case TypeSetting.ctlBox
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableBox)
            Case TypeSetting.ctlPrintSend
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2
            Case TypeSetting.ctlAddressManualInput
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput
            Case TypeSetting.ctlScanToUsb
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScanToUsb)
            Case TypeSetting.ctlWebBrowser
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser)
                ' Mirrors GetDisplayData: the upload and download flags are appended only when the
                ' web browser is enabled. For example, enabled with upload on and download off
                ' gives "TrueTrueFalse".
                If (Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser = True) Then
                    strRet = strRet & CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload) & Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload.ToString()
                End If
            Case TypeSetting.ctlUsbRead
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableUsbRead)
            Case TypeSetting.ctlADReusableTime
                strRet = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2
            Case TypeSetting.ctlEnableHomeAddress
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsEnableHomeAddress)
            Case TypeSetting.ctlAuthenticationCash
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsAuthenticationCash)
            Case TypeSetting.ctlServerReconnectSetting
                ' The interval time is included only in the Interval case, so a different stored
                ' interval does not count as a change while NonInterval is stored.
                If (Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ServerReconnectSetting.ServerReconnect = "NonInterval") Then
                    strRet = "NonInterval"
                Else
                    strRet = "Interval," + Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.ServerSetting.ServerReconnectSetting.IntervalTime
                End If
            Case TypeSetting.ctlOverWriteUserInfo
                strRet = CStr(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.AuthMode.IsOverWriteUserInfo)

        End Select

        Return strRet

    End Function

    ''' <summary>コントロールに合わせた値を返す</summary>
    Public Function GetDisplayValue(ByVal enmType As TypeSetting) As String
        ' Returns the text shown in the value column. Several controls are given message texts
        ' from the parameter info to show for each state, and the AD ticket control is called with
        ' True.
        Dim strRet As String = ""

        Select Case enmType
            Case TypeSetting.ctlCopy
                strRet = Me.ctlCopy.GetText()
            Case TypeSetting.ctlScan
                strRet = Me.ctlScan.GetText()
            Case TypeSetting.ctlPrint
                strRet = Me.ctlPrint.GetText()
            Case TypeSetting.ctlFax
                strRet = Me.ctlFax.GetText()
            Case TypeSetting.ctlBox
                strRet = Me.ctlBox.GetText(Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
            Case TypeSetting.ctlPrintSend
                strRet = Me.ctlPrintSend.GetText()
            Case TypeSetting.ctlAddressManualInput
                strRet = Me.ctlAddressManualInput.GetText()
            Case TypeSetting.ctlScanToUsb
                strRet = Me.ctlScanToUsb.GetText(Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
            Case TypeSetting.ctlWebBrowser
                strRet = Me.ctlWebBrowser.GetText(Me.m_ParameterInfo.WebBrowserPermission, Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
            Case TypeSetting.ctlUsbRead
                strRet = Me.ctlUsbRead.GetText(Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
            Case TypeSetting.ctlADReusableTime
                strRet = Me.ctlADReusableTime.GetText(True)
            Case TypeSetting.ctlEnableHomeAddress
                strRet = Me.ctlEnableHomeAddress.GetText(Me.m_ParameterInfo.OnMessage, Me.m_ParameterInfo.OffMessage)
            Case TypeSetting.ctlAuthenticationCash
                strRet = Me.ctlAuthenticationCash.GetText(Me.m_ParameterInfo.DoUseMessage, Me.m_ParameterInfo.DoNotUseMessage)
            Case TypeSetting.ctlServerReconnectSetting
                strRet = Me.ctlServerReconnectSetting.GetText(Me.m_ParameterInfo.NonIntervalMessage, Me.m_ParameterInfo.IntervalMessage, myIntervalTime)
            Case TypeSetting.ctlOverWriteUserInfo
                strRet = Me.ctlOverWriteUserInfo.GetText(Me.m_ParameterInfo.Permission, Me.m_ParameterInfo.Disapproval)
        End Select

        Return strRet
    End Function

    ''' <summary>指定されたコントロールを返す</summary>
    Public Function GetControl(ByVal enmType As TypeSetting) As Control

        ' The single mapping from setting type to control, used for Enabled checks, Tag lookups
        ' and ChangeEnabled. Types without a control fall through to Nothing.
        Select Case enmType
            Case TypeSetting.ctlCopy
                Return Me.ctlCopy
            Case TypeSetting.ctlScan
                Return Me.ctlScan
            Case TypeSetting.ctlPrint
                Return Me.ctlPrint
            Case TypeSetting.ctlFax
                Return Me.ctlFax
            Case TypeSetting.ctlBox
                Return Me.ctlBox
            Case TypeSetting.ctlPrintSend
                Return Me.ctlPrintSend
            Case TypeSetting.ctlAddressManualInput
                Return Me.ctlAddressManualInput
            Case TypeSetting.ctlScanToUsb
                Return Me.ctlScanToUsb
            Case TypeSetting.ctlWebBrowser
                Return Me.ctlWebBrowser
            Case TypeSetting.ctlUsbRead
                Return Me.ctlUsbRead
            Case TypeSetting.ctlADReusableTime
                Return Me.ctlADReusableTime
            Case TypeSetting.ctlEnableHomeAddress
                Return Me.ctlEnableHomeAddress
            Case TypeSetting.ctlAuthenticationCash
                Return Me.ctlAuthenticationCash
            Case TypeSetting.ctlServerReconnectSetting
                Return Me.ctlServerReconnectSetting
            Case TypeSetting.ctlOverWriteUserInfo
                Return Me.ctlOverWriteUserInfo
            Case Else
                Return Nothing
        End Select

    End Function
#End Region

    Private Function GetEditMode(ByVal isDirty As Boolean) As String
        Try
            If (isDirty = True) Then
                Return CResource.GetResource("EditMode_Update", "", "")
            End If
            Return ""
        Catch ex As Exception
            'nop
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Returns the update marker text when the control's value string differs from the
    ''' DeviceDataB02 string, and an empty string when they match. Any exception, including one from
    ''' the resource lookup, is swallowed and yields an empty status.
    ''' </summary>
    Private Function GetEditMode(ByVal strValue As String, ByVal strDefaultValue As String) As String
        Try
            If (strValue <> strDefaultValue) Then
                Return CResource.GetResource("EditMode_Update", "", "")
            End If
            Return ""
        Catch ex As Exception
            'nop
        End Try

        Return ""

    End Function

#Region "Form初期設定"
    ''' <summary>
    ''' Monochrome devices get the two-way list for copy, print and print-send. Scan and fax always
    ''' get the three-way list, and address manual input has its own list. ObjectToGUI calls this
    ''' before its SetData calls, so each combo is filled before its value is set.
    ''' </summary>
    Private Sub InitCombo()
        If myIsMonochrome = True Then
            Me.ctlCopy.InitCombo(CAuthServerDetailSetting.GetFunctionLimitMonochrome2Way)
            Me.ctlPrint.InitCombo(CAuthServerDetailSetting.GetFunctionLimitMonochrome2Way)
            Me.ctlPrintSend.InitCombo(CAuthServerDetailSetting.GetFunctionLimitMonochrome2Way)
        Else
            Me.ctlCopy.InitCombo(CAuthServerDetailSetting.GetFunctionLimit3Way)
            Me.ctlPrint.InitCombo(CAuthServerDetailSetting.GetFunctionLimit3Way)
            Me.ctlPrintSend.InitCombo(CAuthServerDetailSetting.GetFunctionLimit3Way)
        End If
        Me.ctlScan.InitCombo(CAuthServerDetailSetting.GetFunctionLimit3Way)
        Me.ctlFax.InitCombo(CAuthServerDetailSetting.GetFunctionLimit3Way)
        Me.ctlAddressManualInput.InitCombo(CAuthServerDetailSetting.GetFunctionLimitAddressManualInput)
    End Sub

    Private Sub ObjectToGUI()
        ' Detaching first matters for two reasons. The SetData calls below cannot run
        ' DataChengedProcess while rows are missing or stale. And because Refresh2Temp calls this
        ' method again, detaching before AddHandlerProcess keeps each handler attached once.
        ' RemoveHandler on a handler that is not attached does nothing.
        Me.RemoveHandlerProcess()

        Me.InitCombo()

        ' Controls are loaded from DeviceData, the copy being edited. DeviceDataB02 is only read
        ' for comparisons. Most controls get True as the last argument; see the two PKI-dependent
        ' calls below.
        Me.ctlCopy.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableCopy2, True)
        Me.ctlScan.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableScan2, True)
        Me.ctlPrint.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrint2, True)
        Me.ctlFax.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableFaxSend2, True)
        Me.ctlBox.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableBox, True)
        Me.ctlPrintSend.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnablePrintSend2, True)
        Me.ctlAddressManualInput.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput, True)
        Me.ctlScanToUsb.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableScanToUsb, True)
        Me.ctlWebBrowser.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser, True)
        ' The web browser control's two sub data values hold the file upload and file download
        ' flags, read back in GUIToObject through GetSubData1 and GetSubData2.
        Me.ctlWebBrowser.SetSubData1(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload)
        Me.ctlWebBrowser.SetSubData2(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload)
        Me.ctlUsbRead.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.FunctionLimit.IsEnableUsbRead, True)
        Me.ctlADReusableTime.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2, True)
        Dim blnNonIntervalChecked As Boolean = False
        ' The reconnect control takes one flag per choice plus the interval time. Exactly one flag
        ' is True, depending on whether ServerReconnect equals "NonInterval".
        If (Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ServerReconnectSetting.ServerReconnect = "NonInterval") Then
            blnNonIntervalChecked = True
        Else
            blnNonIntervalChecked = False
        End If
        Me.ctlServerReconnectSetting.SetData(blnNonIntervalChecked, Not blnNonIntervalChecked, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.ServerSetting.ServerReconnectSetting.IntervalTime, True)
        ' Runs after the reconnect control's SetData, so that control's Enabled state ends up
        ' following IsAuthenticationCash. The authentication-cache handler keeps the same link on
        ' later edits.
        Me.ChangeEnabled(TypeSetting.ctlServerReconnectSetting, Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash)
        Me.ctlEnableHomeAddress.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsEnableHomeAddress, True)
        ' These two pass Not IsPkiMode as the last argument instead of True, which ties them to
        ' the device's PKI security mode.
        Me.ctlAuthenticationCash.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsAuthenticationCash, Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)
        Me.ctlOverWriteUserInfo.SetData(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode.IsOverWriteUserInfo, Not m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)

        '一覧の初期設定
        Me.InitForm()

        ' Handlers are attached only after InitForm has given every listed control its row index
        ' in Tag.
        Me.AddHandlerProcess()

        ' Selects the first row, which is always the AD ticket row because InitForm adds it
        ' unconditionally. The list therefore cannot be empty here, and the selection handler can
        ' show that row's detail control.
        Me.lstSetting.Items(0).Selected = True
    End Sub

    ''' <summary>
    ''' Callers must pass a type that GetControl maps; any other type gives Nothing.
    ''' </summary>
    Private Sub ChangeEnabled(ByVal enmType As TypeSetting, ByVal blnEnabled As Boolean)
        Me.GetControl(enmType).Enabled = blnEnabled
    End Sub
#End Region

    ''' <summary>
    ''' Fills the controls from the device data and builds the list.
    ''' </summary>
    Private Sub MfpServerDetailSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ObjectToGUI()
    End Sub

#Region "イベントハンドラー"
    ''' <summary>
    ''' Each control's DataChanged goes to its own handler. The handlers differ only in the setting
    ''' type they forward.
    ''' </summary>
    Private Sub AddHandlerProcess()
        AddHandler ctlCopy.DataChanged, AddressOf ctlCopy_DataChanged
        AddHandler ctlScan.DataChanged, AddressOf ctlScan_DataChanged
        AddHandler ctlPrint.DataChanged, AddressOf ctlPrint_DataChanged
        AddHandler ctlFax.DataChanged, AddressOf ctlFax_DataChanged
        AddHandler ctlBox.DataChanged, AddressOf ctlBox_DataChanged
        AddHandler ctlPrintSend.DataChanged, AddressOf ctlPrintSend_DataChanged
        AddHandler ctlAddressManualInput.DataChanged, AddressOf ctlAddressManualInput_DataChanged
        AddHandler ctlScanToUsb.DataChanged, AddressOf ctlScanToUsb_DataChanged
        AddHandler ctlWebBrowser.DataChanged, AddressOf ctlWebBrowser_DataChanged
        AddHandler ctlUsbRead.DataChanged, AddressOf ctlUsbRead_DataChanged
        AddHandler ctlADReusableTime.DataChanged, AddressOf ctlADReusableTime_DataChanged
        AddHandler ctlEnableHomeAddress.DataChanged, AddressOf ctlEnableHomeAddress_DataChanged
        AddHandler ctlAuthenticationCash.DataChanged, AddressOf ctlAuthenticationCash_DataChanged
        AddHandler ctlServerReconnectSetting.DataChanged, AddressOf ctlServerReconnectSetting_DataChanged
        AddHandler ctlOverWriteUserInfo.DataChanged, AddressOf ctlOverWriteUserInfo_DataChanged
    End Sub

    ''' <summary>
    ''' The row index comes from the sender's Tag, set by CreateViewSubItem as a string and parsed
    ''' back with Convert.ToInt32.
    ''' </summary>
    Private Sub ctlCopy_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlCopy)
    End Sub
    Private Sub ctlScan_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlScan)
    End Sub

    Private Sub ctlPrint_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPrint)
    End Sub
    Private Sub ctlFax_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlFax)
    End Sub

    Private Sub ctlBox_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlBox)
    End Sub

    Private Sub ctlPrintSend_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlPrintSend)
    End Sub
    Private Sub ctlAddressManualInput_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlAddressManualInput)
    End Sub

    Private Sub ctlScanToUsb_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlScanToUsb)
    End Sub
    Private Sub ctlWebBrowser_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlWebBrowser)
    End Sub
    Private Sub ctlUsbRead_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlUsbRead)
    End Sub

    Private Sub ctlADReusableTime_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlADReusableTime)
    End Sub

    Private Sub ctlEnableHomeAddress_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlEnableHomeAddress)
    End Sub

    ''' <summary>
    ''' Besides its own row, an authentication cache change enables or disables the reconnect
    ''' control to match the new value. It then reprocesses the reconnect row, using that control's
    ''' own Tag since it is not the sender, so the reconnect row's colour and status follow at once.
    ''' </summary>
    Private Sub ctlAuthenticationCash_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlAuthenticationCash)
        Dim isAuthCash As Boolean = False
        Me.ctlAuthenticationCash.GetData(isAuthCash)
        Me.ChangeEnabled(TypeSetting.ctlServerReconnectSetting, isAuthCash)
        Me.DataChengedProcess(Convert.ToInt32(Me.ctlServerReconnectSetting.Tag), TypeSetting.ctlServerReconnectSetting)
    End Sub
    Private Sub ctlServerReconnectSetting_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlServerReconnectSetting)
    End Sub

    Private Sub ctlOverWriteUserInfo_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.DataChengedProcess(Convert.ToInt32(CType(sender, Control).Tag), TypeSetting.ctlOverWriteUserInfo)
    End Sub

    ''' <summary>
    ''' Mirror of AddHandlerProcess; ObjectToGUI calls it before reloading the controls.
    ''' </summary>
    Private Sub RemoveHandlerProcess()
        RemoveHandler ctlCopy.DataChanged, AddressOf ctlCopy_DataChanged
        RemoveHandler ctlScan.DataChanged, AddressOf ctlScan_DataChanged
        RemoveHandler ctlPrint.DataChanged, AddressOf ctlPrint_DataChanged
        RemoveHandler ctlFax.DataChanged, AddressOf ctlFax_DataChanged
        RemoveHandler ctlBox.DataChanged, AddressOf ctlBox_DataChanged
        RemoveHandler ctlPrintSend.DataChanged, AddressOf ctlPrintSend_DataChanged
        RemoveHandler ctlAddressManualInput.DataChanged, AddressOf ctlAddressManualInput_DataChanged
        RemoveHandler ctlScanToUsb.DataChanged, AddressOf ctlScanToUsb_DataChanged
        RemoveHandler ctlWebBrowser.DataChanged, AddressOf ctlWebBrowser_DataChanged
        RemoveHandler ctlUsbRead.DataChanged, AddressOf ctlUsbRead_DataChanged
        RemoveHandler ctlADReusableTime.DataChanged, AddressOf ctlADReusableTime_DataChanged
        RemoveHandler ctlEnableHomeAddress.DataChanged, AddressOf ctlEnableHomeAddress_DataChanged
        RemoveHandler ctlAuthenticationCash.DataChanged, AddressOf ctlAuthenticationCash_DataChanged
        RemoveHandler ctlServerReconnectSetting.DataChanged, AddressOf ctlServerReconnectSetting_DataChanged
        RemoveHandler ctlOverWriteUserInfo.DataChanged, AddressOf ctlOverWriteUserInfo_DataChanged
    End Sub
#End Region


#Region "グループ設定変更時の処理"

    ''' <summary>
    ''' The central change path. It writes all controls into DeviceData, then compares the whole
    ''' server setting with DeviceDataB02. If they differ, the validator runs with the row index:
    ''' failure sets ServerEditFlag to Error and locates a row to mark, success sets it to Off. If
    ''' they match, the flag is copied from DeviceDataB02. Finally it refreshes this row's cells,
    ''' marks the error row, marks this row as updated when needed and refreshes the tree.
    ''' intListIndex must be a valid row index.
    ''' </summary>
    Private Sub DataChengedProcess(ByVal intListIndex As Integer, ByVal enmType As TypeSetting, _
                                   Optional ByVal IsNeedAllValidate As Boolean = True)

        ' -1 means there is no row to mark. strErrorID receives the resource key of the message,
        ' which is later shown in the result column.
        Dim strErrorID As String = String.Empty
        Dim intErrorIndex As Integer = -1

        ' Every control is copied, not only the changed one, so the comparison and validation see
        ' the complete current state.
        Me.GUIToObject(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode) 'データ更新
        If (Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.IsSameServerSetting(Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting) = False) Then
            If (Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag <> CEnumDefine.EEditFlag.Error) Then
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.Off
            End If
            '選択している値が現在の設定と異なっている場合、選択したデータのバリデートを行う。
            If (Not CAuthServerDetailSetting.Validator(Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.AuthMode, intListIndex, strErrorID)) Then
                ' Only a failing AD ticket time or reconnect interval resolves to a row. Other
                ' error items leave -1, so the flag becomes Error without any row showing it.
                intErrorIndex = Me.GetErrorIndex()
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.Error
            Else
                Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = CEnumDefine.EEditFlag.Off
            End If
        Else
            'デフォルト設定の場合、編集フラグは更新しない
            Me.m_DeviceInfo.DeviceData.Authentication.AuthSetting.ServerEditFlag = Me.m_DeviceInfo.DeviceDataB02.Authentication.AuthSetting.ServerEditFlag
        End If

        ' Guards against an empty list, such as before InitForm has built rows.
        If (Me.lstSetting.Items.Count > 0) Then
            ' Clears only this row's status and result before recomputing them; other rows keep
            ' whatever earlier calls wrote.
            Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_STATUS).Text = ""
            Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_VALUE).Text = Me.GetDisplayValue(enmType)
            Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_RESULT).Text = ""
            Me.SetForeColor(Me.lstSetting.Items.Item(intListIndex), enmType)

            ' The error row is found from the validator's error item, not from intListIndex, so it
            ' can be a different row from the one being processed.
            If (intErrorIndex <> -1) Then
                Me.lstSetting.Items.Item(intErrorIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Error", "", "")
                Me.lstSetting.Items.Item(intErrorIndex).SubItems(COLUMN_RESULT).Text = CResource.GetResource(strErrorID, "", "")
            End If

            '選択項目のバリデート結果表示エラーがある場合、選択項目の状態に”変更”が表示されないようにする為、
            ' 選択項目の状態確認とエラー表示を先に行わせる
            If (intErrorIndex <> intListIndex AndAlso _
                Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_STATUS).Text <> CResource.GetResource("EditMode_Error", "", "")) Then
                ' The update marker needs both a value that differs from DeviceDataB02 and an
                ' enabled control; a disabled control's row is left blank. Example: copy changed
                ' while enabled shows the update text. The reconnect row with the authentication
                ' cache off stays blank even if its value differs.
                Dim strDefaultData As String = Me.GetDefaultData(enmType)
                Dim strDisplayData As String = Me.GetDisplayData(enmType)
                If (strDefaultData <> strDisplayData And Me.GetControl(enmType).Enabled = True) Then
                    Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_STATUS).Text = CResource.GetResource("EditMode_Update", "", "")
                ElseIf (Me.GetControl(enmType).Enabled = False) Then
                    Me.lstSetting.Items.Item(intListIndex).SubItems(COLUMN_STATUS).Text = ""
                End If
            End If
        End If

        ' Refreshes the tree with the first two flags True after every change.
        Me.m_ParameterInfo.UpdateTree(m_DeviceInfo, True, True, False)

    End Sub

    ''' <summary>
    ''' The guard is needed because ListView also raises this event when the selection is cleared,
    ''' leaving no selected index. Otherwise the handler hides every detail control and shows the
    ''' one matching the row's Tag.
    ''' </summary>
    Private Sub lstSetting_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If (lstSetting.SelectedIndices.Count > 0) Then
            Me.AllOff()
            ' The row Tag holds the TypeSetting that CreateViewSubItem stored.
            Select Case CType(lstSetting.Items(lstSetting.SelectedIndices(0)).Tag, TypeSetting)
                Case TypeSetting.ctlCopy
                    Me.ctlCopy.Visible = True
                Case TypeSetting.ctlScan
                    Me.ctlScan.Visible = True
                Case TypeSetting.ctlPrint
                    Me.ctlPrint.Visible = True
                Case TypeSetting.ctlFax
                    Me.ctlFax.Visible = True
                Case TypeSetting.ctlBox
                    Me.ctlBox.Visible = True
                Case TypeSetting.ctlPrintSend
                    Me.ctlPrintSend.Visible = True
                Case TypeSetting.ctlAddressManualInput
                    Me.ctlAddressManualInput.Visible = True
                Case TypeSetting.ctlScanToUsb
                    Me.ctlScanToUsb.Visible = True
                Case TypeSetting.ctlWebBrowser
                    Me.ctlWebBrowser.Visible = True
                Case TypeSetting.ctlUsbRead
                    Me.ctlUsbRead.Visible = True
                Case TypeSetting.ctlADReusableTime
                    Me.ctlADReusableTime.Visible = True
                Case TypeSetting.ctlEnableHomeAddress
                    Me.ctlEnableHomeAddress.Visible = True
                Case TypeSetting.ctlAuthenticationCash
                    Me.ctlAuthenticationCash.Visible = True
                Case TypeSetting.ctlServerReconnectSetting
                    Me.ctlServerReconnectSetting.Visible = True
                Case TypeSetting.ctlOverWriteUserInfo
                    Me.ctlOverWriteUserInfo.Visible = True
            End Select
        End If
    End Sub


    ''' <summary>GUIからCDeviceInfoへデータをコピー</summary>
    ''' <param name="objAuthMode">オブジェクトモード</param>
    Private Sub GUIToObject(ByVal objAuthMode As DataObjectV719.Device.UserAuth.Parameter.CAuthMode)
        ' Writes every control's value into objAuthMode. Enum-like values go straight to GetData.
        ' For each Boolean property, a local is seeded with the current value, passed to GetData
        ' and written back, so a flag the control leaves unchanged keeps its previous value.
        Dim intIntervalTime As String = String.Empty
        Dim blnIsEnableBox As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableBox
        Dim blnIsEnableScanToUsb As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableScanToUsb
        Dim blnIsEnableWebBrowser As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser
        Dim blnIsEnableFileUpload As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload
        Dim blnIsEnableFileDownload As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload
        Dim blnIsEnableUsbRead As Boolean = objAuthMode.ServerSetting.FunctionLimit.IsEnableUsbRead

        Me.ctlCopy.GetData(objAuthMode.ServerSetting.FunctionLimit.EnableCopy2)
        Me.ctlScan.GetData(objAuthMode.ServerSetting.FunctionLimit.EnableScan2)
        Me.ctlPrint.GetData(objAuthMode.ServerSetting.FunctionLimit.EnablePrint2)
        Me.ctlFax.GetData(objAuthMode.ServerSetting.FunctionLimit.EnableFaxSend2)
        Me.ctlBox.GetData(blnIsEnableBox)
        Me.ctlPrintSend.GetData(objAuthMode.ServerSetting.FunctionLimit.EnablePrintSend2)
        Me.ctlAddressManualInput.GetData(objAuthMode.ServerSetting.FunctionLimit.EnableAddressManualInput)
        Me.ctlScanToUsb.GetData(blnIsEnableScanToUsb)
        Me.ctlWebBrowser.GetData(blnIsEnableWebBrowser)
        ' The web browser's two sub data values carry the file upload and file download flags.
        Me.ctlWebBrowser.GetSubData1(blnIsEnableFileUpload)
        Me.ctlWebBrowser.GetSubData2(blnIsEnableFileDownload)
        Me.ctlUsbRead.GetData(blnIsEnableUsbRead)

        objAuthMode.ServerSetting.FunctionLimit.IsEnableBox = blnIsEnableBox
        objAuthMode.ServerSetting.FunctionLimit.IsEnableScanToUsb = blnIsEnableScanToUsb
        objAuthMode.ServerSetting.FunctionLimit.IsEnableWebBrowser = blnIsEnableWebBrowser
        objAuthMode.ServerSetting.FunctionLimit.IsEnableFileUpload = blnIsEnableFileUpload
        objAuthMode.ServerSetting.FunctionLimit.IsEnableFileDownload = blnIsEnableFileDownload
        objAuthMode.ServerSetting.FunctionLimit.IsEnableUsbRead = blnIsEnableUsbRead

        Me.ctlADReusableTime.GetData(objAuthMode.ServerSetting.ActiveDirectoryTicket.ReusableTimeV2)
        Dim blnIsNonInterval As Boolean = False
        Dim blnIsInterval As Boolean = False
        Me.ctlServerReconnectSetting.GetData(blnIsNonInterval, blnIsInterval, intIntervalTime)
        ' IntervalTime is written only when Interval is chosen, so choosing NonInterval keeps the
        ' last stored interval time.
        If (blnIsNonInterval) Then
            objAuthMode.ServerSetting.ServerReconnectSetting.ServerReconnect = "NonInterval"
        Else
            objAuthMode.ServerSetting.ServerReconnectSetting.ServerReconnect = "Interval"
            objAuthMode.ServerSetting.ServerReconnectSetting.IntervalTime = intIntervalTime
        End If

        ' The same seed-and-write-back pattern applies to the three flags that sit directly on the
        ' auth mode.
        Dim enableHomeAddress As Boolean = objAuthMode.IsEnableHomeAddress
        Dim enableAuthCash As Boolean = objAuthMode.IsAuthenticationCash
        Dim blnIsOverWriteUserInfo As Boolean = objAuthMode.IsOverWriteUserInfo
        Me.ctlEnableHomeAddress.GetData(enableHomeAddress)
        Me.ctlAuthenticationCash.GetData(enableAuthCash)
        Me.ctlOverWriteUserInfo.GetData(blnIsOverWriteUserInfo)
        objAuthMode.IsEnableHomeAddress = enableHomeAddress
        objAuthMode.IsAuthenticationCash = enableAuthCash
        objAuthMode.IsOverWriteUserInfo = blnIsOverWriteUserInfo

    End Sub

#End Region

    ''' <summary>
    ''' Replaces the edited device with a copy of the given one and reloads the controls and the
    ''' list. It then runs DataChengedProcess for every row to recompute status, error and colour.
    ''' BeginUpdate and EndUpdate hold repainting until all rows are done. Each row's call also
    ''' writes the controls back and refreshes the tree.
    ''' </summary>
    Public Sub Refresh2Temp(ByVal _DeviceInfo As CDevice)
        Me.m_DeviceInfo = _DeviceInfo.Copy
        'グリッド用コンボボックス内容設定
        Me.ObjectToGUI()

        Me.lstSetting.BeginUpdate()
        For index As Integer = 0 To Me.lstSetting.Items.Count - 1
            Me.DataChengedProcess(index, CType(Me.lstSetting.Items(index).Tag, TypeSetting))
        Next
        Me.lstSetting.EndUpdate()
    End Sub

#Region "スレッド間のデータやり取り"
    Private Function GetErrorIndex() As Integer
        ' Uses the shared ErrorItem_AUTH_SETTING value from Define.Validater to pick the row to
        ' mark.
        Return Me.GetErrorIndex(Define.Validater.ErrorItem_AUTH_SETTING)
    End Function
    ''' <summary>
    ''' Maps an error item to a row through the matching control's Tag. Only the AD ticket reusable
    ''' time and the reconnect interval are mapped; every other item returns -1.
    ''' </summary>
    Private Function GetErrorIndex(ByVal objSecurityErrorItemList As Define.Constant.Fixed.AUTH_SETTING) As Integer
        Dim intErrorIndex As Integer = -1
        Select Case objSecurityErrorItemList
            Case Define.Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ActiveDirectoryTicket_ReusableTimeV2
                intErrorIndex = Convert.ToInt32(Me.ctlADReusableTime.Tag)
            Case Define.Constant.Fixed.AUTH_SETTING.AuthMode_ServerSetting_ServerReconnectSetting_IntervalTime
                intErrorIndex = Convert.ToInt32(Me.ctlServerReconnectSetting.Tag)
        End Select
        Return intErrorIndex
    End Function

#End Region

End Class
End Namespace
