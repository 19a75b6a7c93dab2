' Lets a user edit one public-user entry: an enable checkbox, a login checkbox, and a two-column
' grid with one permission combo per device function. InitControl must run first, because it
' stores the HDD and monochrome flags and builds the grid. That grid fixes the row order (12 rows
' with fax and box when HDD, 10 without) and the combo kind per row in htTitle, and every other
' method indexes it by fixed row numbers. SetData turns device strings such as "On" or "BlackOnly"
' into combo indices through ConvertValueForO2GUI and keeps a snapshot copy of the setting.
' GetData and GetValue turn the indices back into strings through ConvertValueForGUI2O: GetData
' writes them into a CAuthUserSetting, and GetValue builds a comma-separated list with
' CreateValueList. Checkbox, combo and grid edits are reported through DataChanged, and while the
' control is disabled GetData returns the SetData snapshot instead of the grid.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
Imports DRADEVIO.bt.psa.v4.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library.CFormUtility
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Enumerate

Namespace GUI.MdiChild.AuthSetting.UserControl

    ''' <summary>
    ''' Holds state in two places: the child controls, and the snapshot fields below. The control's
    ''' own Enabled flag decides which of the two GetData reads from.
    ''' </summary>
    Public Class UCtlPublicUser
        Private myDefineItem As CDefineItem = New CDefineItem
        '画面固有データ
        Private myParameterInfo As CParameterInfo
        ''' <summary>オリジナルのチェックON/OFF</summary>
        Private myOriginalChecked As Boolean
        ''' <summary>
        ''' Snapshot copied from the argument by the security overload of SetData. GetData copies
        ''' from it while the control is disabled, so that overload must have run before such a
        ''' read.
        ''' </summary>
        Private myAuthUserSetting As CAuthUserSetting
        ''' <summary>
        ''' Login state recorded by SetData. The print-measure overload of SetData also reads it as
        ''' a gate before it accepts a new login value.
        ''' </summary>
        Private myOriginalLogined As Boolean
        ''' <summary>
        ''' Set by InitControl and read only by initFunctionView, where it picks the monochrome
        ''' combo-kind table instead of the colour one.
        ''' </summary>
        Private myIsMonochrom As Boolean

        ''' <summary>
        ''' Chooses the 12-row layout (with fax and box) or the 10-row layout. Every hard-coded row
        ''' index in this class depends on it, so it has to match the flag used when
        ''' initFunctionView built the rows.
        ''' </summary>
        Private IsHdd As Boolean
        ''' <summary>
        ''' Maps each row's resource key to its e_ComboStatus. It is rebuilt by initFunctionView,
        ''' and GetValue, SetData, GetData and the combo handler look up the same keys, so reads and
        ''' writes use the same value table as the combo shown on that row.
        ''' </summary>
        Private htTitle As Hashtable

        ''' <summary>
        ''' Raised for user edits and also for programmatic changes. When SetData flips a checkbox,
        ''' the CheckedChanged handlers fire and forward the change here as well.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        'ComboBox用の列挙型
        Private Enum e_ComboStatus

            ''' <summary>初期化直後用</summary>
            COMBO_NONE = 1
            ''' <summary>許可/非許可対応ComboBox</summary>
            COMBO_EnableDisable = 2
            ''' <summary>All/Black only/Off対応ComboBox</summary>
            COMBO_ColorAndBlack = 3
            ''' <summary>Scan memory to USB対応ComboBox</summary>
            COMBO_EspecialAddressManualInput = 4
            ''' <summary>True/False対応ComboBox</summary>
            COMBO_Boolean = 5
            ''' <summary>All/Off対応ComboBox</summary>
            COMBO_AllOrNone = 6
        End Enum

        ''' <summary>
        ''' Editing control currently hooked by dgvFunctionLimit_EditingControlShowing. It is kept
        ''' so CellEndEdit can remove exactly that handler, and it is Nothing while no combo is
        ''' hooked.
        ''' </summary>
        Private dataGridViewComboBox As _
            DataGridViewComboBoxEditingControl

        Public Sub New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Returns one of the two caller strings depending on the enable checkbox, or the
        ''' no-setting message of the CParameterInfo passed to InitControl when the control itself
        ''' is disabled. For example, GetText("Yes", "No") on an enabled, unchecked control returns
        ''' "No".
        ''' </summary>
        Public Function GetText(ByVal _CheckedValue As String, ByVal _UnCheckedValue As String) As String
            If MyBase.Enabled Then
                If chkData_Acs.Checked Then
                    Return _CheckedValue
                Else
                    Return _UnCheckedValue
                End If
            Else
                Return myParameterInfo.GetNoSettingMessage
            End If
        End Function

        ''' <summary>【プロパティ】</summary>
        Public Property TitleText() As String
            Get
                Return chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkData_Acs.Text = Value
            End Set
        End Property

        ''' <summary>【プロパティ】</summary>
        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>データチェックを行う。</summary>
        Public ReadOnly Property DataCheck() As Boolean
            Get
                ' Reads the checkbox directly, whatever the Enabled state, unlike GetText and
                ' GetData, which switch behaviour when the control is disabled.
                Return chkData_Acs.Checked
            End Get
        End Property

        ''' <summary>パラメータリストを作成</summary>
        Public Function CreateValueList(ByVal blnEnablePublicUser As Boolean, ByVal blnEnablePuLogin As Boolean, ByVal strEnableCopy As String, ByVal strEnableScan As String, ByVal strEnableFaxSend As String, ByVal strEnableBox As String, ByVal strEnablePrint As String, ByVal strEnablePrintSend As String, ByVal strEnableScanToUSBSend As String, ByVal strEnableUsbRead As String, ByVal strEnableWebBrowser As String, ByVal strEnableFileUpload As String, ByVal strEnableFileDownload As String, ByVal strEnableAddressManualInput As String) As String
            ' When the public user is off the result is the single field "False". Otherwise it has
            ' 14 fields, and the output order differs from the parameter order: after scan-to-USB
            ' come address manual input, web browser, upload and download, with USB read last. For
            ' example, (True, False, "All", "All", "All", "True", "All", "All", "On", "On", "On",
            ' "On", "On", "FaxOnly") gives
            ' "True,False,All,All,All,True,All,All,On,FaxOnly,On,On,On,On".
            If blnEnablePublicUser Then
                Return blnEnablePublicUser.ToString & "," & blnEnablePuLogin.ToString & "," & strEnableCopy & "," & strEnableScan & "," & strEnableFaxSend & "," & _
                       strEnableBox & "," & strEnablePrint & "," & strEnablePrintSend & "," & strEnableScanToUSBSend & "," & strEnableAddressManualInput & "," & strEnableWebBrowser + "," & strEnableFileUpload + "," & strEnableFileDownload + "," & strEnableUsbRead
            Else
                Return blnEnablePublicUser.ToString
            End If
        End Function
        ''' <summary>
        ''' Overload for the layout without fax and box, giving 12 fields with the same tail order.
        ''' Because both overloads take only Boolean and String arguments, the compiler picks
        ''' between them by argument count.
        ''' </summary>
        Public Function CreateValueList(ByVal blnEnablePublicUser As Boolean, ByVal blnEnablePuLogin As Boolean, ByVal strEnableCopy As String, ByVal strEnableScan As String, ByVal strEnablePrint As String, ByVal strEnablePrintSend As String, ByVal strEnableScanToUSBSend As String, ByVal strEnableUsbRead As String, ByVal strEnableWebBrowser As String, ByVal strEnableFileUpload As String, ByVal strEnableFileDownload As String, ByVal strEnableAddressManualInput As String) As String
            ' As in the longer overload, a False flag drops every other argument and returns just
            ' "False".
            If blnEnablePublicUser Then
                Return blnEnablePublicUser.ToString & "," & blnEnablePuLogin.ToString & "," & strEnableCopy & "," & strEnableScan & "," & strEnablePrint & "," & _
                       strEnablePrintSend & "," & strEnableScanToUSBSend & "," & strEnableAddressManualInput & "," & strEnableWebBrowser + "," & strEnableFileUpload + "," & strEnableFileDownload + "," & strEnableUsbRead
            Else
                Return blnEnablePublicUser.ToString
            End If
        End Function

        ''' <summary>チェック値、設定値を取得します</summary>
        Public Function GetValue() As String
            '最大値を返す
            If IsHdd = True Then
                ' HDD layout: reads column 1 of rows 0 to 11 in row order, converting each with
                ' its row's combo kind. The arguments follow the 14-parameter overload's parameter
                ' order, not its output order. Convert.ToInt32 of an empty cell gives 0, which is
                ' read as the first choice.
                Return CreateValueList(chkData_Acs.Checked, chkLogin_Acs.Checked, _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(0).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(1).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_FaxEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(2).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_BoxEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(3).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(4).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(5).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(6).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(7).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(8).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(9).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(10).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(11).Cells(1).Value)))

            Else
                ' Non-HDD layout: rows 0 to 9 without fax and box, passed to the 12-parameter
                ' overload. The fax and box keys are never looked up on this path, since htTitle
                ' does not contain them.
                Return CreateValueList(chkData_Acs.Checked, chkLogin_Acs.Checked, _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(0).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(1).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(2).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(3).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(4).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(5).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(6).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(7).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(8).Cells(1).Value)), _
                    ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(9).Cells(1).Value)))
            End If
        End Function

        ''' <summary>
        ''' 値のセット処理 印字計測用
        ''' </summary>
        Public Sub SetData(ByVal _checked As Boolean, ByVal _Login As Boolean)
            ' Setting the checkbox can raise chkData_Acs_CheckedChanged, which clears the login
            ' box when unchecking; the login state is then set explicitly below.
            chkData_Acs.Checked = _checked
            myOriginalChecked = _checked
            ' A new login value is accepted only when the stored login was already True. Otherwise
            ' it is forced False. For example, with myOriginalLogined False, SetData(True, True)
            ' still leaves the login box unchecked, and later calls to this overload keep it that
            ' way until the security overload stores True.
            If myOriginalLogined Then
                chkLogin_Acs.Checked = _Login
                myOriginalLogined = _Login
            Else
                chkLogin_Acs.Checked = False
                myOriginalLogined = False
            End If
        End Sub

        ''' <summary>
        ''' 値のセット処理 セキュリティー用
        ''' </summary>
        Public Sub SetData(ByVal _Checked As Boolean, _
                            ByVal _AuthUserSetting As CAuthUserSetting, _
                            ByVal _Enabled As Boolean, _
                            ByVal _Login As Boolean, ByVal _sKeyMode As String)

            ' Enabled is set first; when it changes, UCtlPublicUser_EnabledChanged recolours the
            ' grid by this flag. SetStateColor(_Checked) further down then overrides those colours
            ' by the checkbox state.
            MyBase.Enabled = _Enabled

            ' May raise chkData_Acs_CheckedChanged, which toggles the grid and login box and
            ' clears login when unchecked. Because _Login is applied later in this method, the
            ' value passed in wins over that clearing.
            chkData_Acs.Checked = _Checked

            ' HDD layout: each setting string is converted to the combo index of its row, in the
            ' same row order that initFunctionView created. For example, on a colour device
            ' EnableCopy2 = "BlackOnly" (any case) puts 1 into row 0.
            If IsHdd = True Then
                '--------------------------------
                ' Function Permission
                '--------------------------------
                'Copy
                Me.dgvFunctionLimit.Rows(0).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableCopy2)
                'Scan
                Me.dgvFunctionLimit.Rows(1).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableScan2)
                'Fax
                Me.dgvFunctionLimit.Rows(2).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_FaxEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableFaxSend2)
                'Box
                Me.dgvFunctionLimit.Rows(3).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_BoxEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableBox)
                'Print
                Me.dgvFunctionLimit.Rows(4).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnablePrint2)
                'Printer Send
                Me.dgvFunctionLimit.Rows(5).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnablePrintSend2)
                'Scan To Usb
                Me.dgvFunctionLimit.Rows(6).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableScanToUsb)
                'Usb Read
                Me.dgvFunctionLimit.Rows(7).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableUsbRead)
                'Web Browser
                Me.dgvFunctionLimit.Rows(8).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableWebBrowser)
                ' File Upload
                Me.dgvFunctionLimit.Rows(9).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableFileUpload)
                ' File Download
                Me.dgvFunctionLimit.Rows(10).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableFileDownload)
                ' Address Manual input
                Me.dgvFunctionLimit.Rows(11).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableAddressManualInput)

                ' With web browser "Off", the upload and download rows (9 and 10) become read-only
                ' and grey. Nothing here clears ReadOnly, so rows locked by an earlier call stay
                ' locked when the value is not "Off"; only the combo selection handler sets them
                ' back to editable.
                If _AuthUserSetting.FunctionLimit.EnableWebBrowser = "Off" Then
                    Me.dgvFunctionLimit.Rows(9).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(9).Cells(0).Style.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).Cells(0).Style.SelectionForeColor = Color.Gray
                End If
            Else
                '--------------------------------
                ' Function Permission
                '--------------------------------
                'Copy
                Me.dgvFunctionLimit.Rows(0).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableCopy2)
                'Scan
                Me.dgvFunctionLimit.Rows(1).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableScan2)
                'Print
                Me.dgvFunctionLimit.Rows(2).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnablePrint2)
                'Printer Send
                Me.dgvFunctionLimit.Rows(3).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnablePrintSend2)
                'Scan To Usb
                Me.dgvFunctionLimit.Rows(4).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableScanToUsb)
                'Usb Read
                Me.dgvFunctionLimit.Rows(5).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableUsbRead)
                'Web Browser
                Me.dgvFunctionLimit.Rows(6).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableWebBrowser)
                ' File Upload
                Me.dgvFunctionLimit.Rows(7).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableFileUpload)
                ' File Download
                Me.dgvFunctionLimit.Rows(8).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableFileDownload)
                ' Address Manual input
                Me.dgvFunctionLimit.Rows(9).Cells(1).Value = ConvertValueForO2GUI(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), _AuthUserSetting.FunctionLimit.EnableAddressManualInput)

                ' Same lock for the 10-row layout, where upload and download are rows 7 and 8.
                If _AuthUserSetting.FunctionLimit.EnableWebBrowser = "Off" Then
                    Me.dgvFunctionLimit.Rows(7).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(7).Cells(0).Style.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).Cells(0).Style.SelectionForeColor = Color.Gray
                End If
            End If

            ' The grid is usable only while the public user is checked, independent of the
            ' _Enabled argument.
            dgvFunctionLimit.Enabled = _Checked

            SetStateColor(_Checked)

            ' The separate address-input combo, filled by InitCombo, is selected by the raw
            ' setting string. GetData does not read this combo back; the grid's address row is
            ' what GetData and GetValue use.
            cmbAddressManualInput.SelectedValue = _AuthUserSetting.FunctionLimit.EnableAddressManualInput

            ' The originals are stored before the VendorKM override below. A disabled control
            ' therefore returns the passed _Checked and _Login from GetData, not the forced True.
            myOriginalChecked = _Checked
            ' Snapshot used by GetData when the control is disabled.
            myAuthUserSetting = _AuthUserSetting.Copy
            chkLogin_Acs.Checked = _Login
            myOriginalLogined = _Login

            ' The login box, address label and address combo follow the public-user flag here.
            ' chkData_Acs_CheckedChanged later updates only the login box, not the label or combo.
            chkLogin_Acs.Enabled = _Checked
            lblAddressManualInput.Enabled = _Checked
            cmbAddressManualInput.Enabled = _Checked

            ' In "VendorKM" key mode both checkboxes are forced on and locked. Forcing them can
            ' raise CheckedChanged and, through it, DataChanged.
            If _sKeyMode = "VendorKM" Then
                chkData_Acs.Checked = True
                chkData_Acs.Enabled = False

                chkLogin_Acs.Checked = True
                chkLogin_Acs.Enabled = False
            End If
        End Sub

        ''' <summary>選択されている項目の値を取得する。</summary>
        Public Sub GetData(ByRef _Checked As Boolean, ByRef _AuthUserSetting As CAuthUserSetting, ByRef _Login As Boolean)
            ' Enabled path: reads the controls and overwrites FunctionLimit fields on the caller's
            ' object in place, so _AuthUserSetting and its FunctionLimit must already exist.
            ' ColorPrint, BwPrint and ColorSend are not touched on this path.
            If MyBase.Enabled Then
                _Checked = chkData_Acs.Checked

                ' The row mapping mirrors SetData. An index outside the row's value table is
                ' written as String.Empty.
                If IsHdd = True Then
                    ' For example, index 2 on a ColorAndBlack row is written as "Off", and index 1
                    ' as "BlackOnly".
                    _AuthUserSetting.FunctionLimit.EnableCopy2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(0).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableScan2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(1).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableFaxSend2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_FaxEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(2).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableBox = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_BoxEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(3).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnablePrint2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(4).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnablePrintSend2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(5).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableScanToUsb = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(6).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableUsbRead = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(7).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableWebBrowser = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(8).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableFileUpload = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(9).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableFileDownload = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(10).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableAddressManualInput = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(11).Cells(1).Value))
                Else
                    ' 10-row layout. EnableFaxSend2 and EnableBox keep whatever the caller's
                    ' object already held.
                    _AuthUserSetting.FunctionLimit.EnableCopy2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_CopyEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(0).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableScan2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(1).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnablePrint2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrintEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(2).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnablePrintSend2 = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_PrinterSendEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(3).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableScanToUsb = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanToUSBSendEnabled"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(4).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableUsbRead = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableUSBtoBox"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(5).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableWebBrowser = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(6).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableFileUpload = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileUpload"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(7).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableFileDownload = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableFileDownload"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(8).Cells(1).Value))
                    _AuthUserSetting.FunctionLimit.EnableAddressManualInput = ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_ScanAddressManualInput"), e_ComboStatus), Convert.ToInt32(Me.dgvFunctionLimit.Rows(9).Cells(1).Value))
                End If

                ' Login is read from the checkbox, which the VendorKM mode of SetData may have
                ' forced on.
                _Login = chkLogin_Acs.Checked
            Else
                ' Disabled path: nothing displayed is read. All results come from what SetData
                ' last stored, so the security overload of SetData must have run first.
                _Checked = myOriginalChecked

                '機能制限は元に戻す対象には含めない
                _AuthUserSetting.ColorPrint = myAuthUserSetting.ColorPrint.Copy()
                ' Together with ColorPrint on the line above, four sub-settings are replaced with
                ' copies from the snapshot, FunctionLimit included. Any other parts of the
                ' caller's object keep their values.
                _AuthUserSetting.BwPrint = myAuthUserSetting.BwPrint.Copy()
                _AuthUserSetting.FunctionLimit = myAuthUserSetting.FunctionLimit.Copy()
                _AuthUserSetting.ColorSend = myAuthUserSetting.ColorSend.Copy()

                _Login = myOriginalLogined
            End If
        End Sub

        ''' <summary>
        ''' コンボボックスの初期化
        ''' </summary>
        ''' <param name="_DataList">Listcolumn形式のコンボボックスデータ</param>
        Public Sub InitCombo(ByVal _DataList As ArrayList)
            'コンボ初期化
            SetComboBoxItem(cmbAddressManualInput, _DataList)
        End Sub


        ''' <summary>
        ''' 初期化
        ''' </summary>
        ''' <param name="objToolTip">コントロールのツールチップヘルプに使用するToolTipクラス</param>
        Overloads Sub InitControl(ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal blnIsMonochrome As Boolean, ByVal bHdd As Boolean)
            ' The flags are stored before initFunctionView because it reads IsHdd and
            ' myIsMonochrom to choose the rows and combo kinds. Each call adds a fresh set of
            ' rows, because initFunctionView only appends.
            IsHdd = bHdd
            myParameterInfo = objParameterInfo
            myIsMonochrom = blnIsMonochrome
            ' Both checkboxes go through the shared CCheckBox setup with the same ToolTip.
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkData_Acs, objToolTip)
            DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent.CCheckBox.InitControl(chkLogin_Acs, objToolTip)

            ' Builds htTitle and the grid rows, which GetValue, SetData and GetData all need.
            initFunctionView()
        End Sub

        ''' <summary>チェック状態が変更された時</summary>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            'チェックされていないなら、disable
            Me.dgvFunctionLimit.Enabled = chkData_Acs.Checked

            ' Recolours the setting column to match the new checkbox state.
            SetStateColor(chkData_Acs.Checked)

            ' Unchecking also clears login. That raises chkLogin_Acs_CheckedChanged, and so its
            ' DataChanged, before the one at the end of this handler.
            chkLogin_Acs.Enabled = chkData_Acs.Checked
            If chkData_Acs.Checked = False Then
                chkLogin_Acs.Checked = False
            End If

            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>チェックの値が変わった時</summary>
        Private Sub clbFunctionPermission_DataChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbFunctionPermission.DataChanged
            ' Changes from this control are forwarded unchanged to the parent.
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub chkLogin_Acs_CheckedChanged(sender As Object, e As EventArgs) Handles chkLogin_Acs.CheckedChanged
            ' Login changes are forwarded, including those made by code in SetData and
            ' chkData_Acs_CheckedChanged.
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>チェックの値が変わった時</summary>
        Private Sub cmbAddressManualInput_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAddressManualInput.SelectedValueChanged
            '変更を親に伝える
            RaiseEvent DataChanged(Me, e)
        End Sub

        ''' <summary>
        ''' Builds the Display/Value table for one combo kind. Value is the index that
        ''' ConvertValueForO2GUI produces and ConvertValueForGUI2O consumes, so the rows and numbers
        ''' here must stay in step with both. COMBO_NONE matches no case and returns Nothing.
        ''' </summary>
        Private Function SetAlternateChoicesUsingItems(ByVal oNu As e_ComboStatus) As System.Data.DataTable
            ' Stays Nothing for any kind not listed below.
            Dim Items As System.Data.DataTable = Nothing

            Select Case oNu
                Case e_ComboStatus.COMBO_ColorAndBlack
                    ' フルカラー／白黒設定用
                    Items = New System.Data.DataTable("EnableColorBlack")
                    Items.Columns.Add("Display", GetType(String))
                    Items.Columns.Add("Value", GetType(Int32))
                    ' Labels come from resources. Every table ends with the "NonPermission" label
                    ' as its last value.
                    Items.Rows.Add(New Object() {CResource.GetResource("EnableColorBlack", "", ""), 0})
                    Items.Rows.Add(New Object() {CResource.GetResource("EnableBlackOnly", "", ""), 1})
                    Items.Rows.Add(New Object() {CResource.GetResource("NonPermission", "", ""), 2})
                Case e_ComboStatus.COMBO_EnableDisable
                    ' 許可／非許可設定用
                    Items = New System.Data.DataTable("Permission")
                    Items.Columns.Add("Display", GetType(String))
                    Items.Columns.Add("Value", GetType(Int32))
                    Items.Rows.Add(New Object() {CResource.GetResource("Permission", "", ""), 0})
                    Items.Rows.Add(New Object() {CResource.GetResource("NonPermission", "", ""), 1})
                ' Three choices whose values 0, 1 and 2 correspond to "On", "FaxOnly" and "Off" in
                ' the converters.
                Case e_ComboStatus.COMBO_EspecialAddressManualInput
                    'Scan Memory To Usb
                    Items = New System.Data.DataTable("AddressManualInput")
                    Items.Columns.Add("Display", GetType(String))
                    Items.Columns.Add("Value", GetType(Int32))
                    Items.Rows.Add(New Object() {CResource.GetResource("Permission", "", ""), 0})
                    Items.Rows.Add(New Object() {CResource.GetResource("FaxOnly", "", ""), 1})
                    Items.Rows.Add(New Object() {CResource.GetResource("NonPermission", "", ""), 2})
                ' Boolean, AllOrNone and EnableDisable all show the same two labels, but index 0
                ' converts to "True", "All" and "On" respectively.
                Case e_ComboStatus.COMBO_Boolean
                    ' True/False設定用
                    Items = New System.Data.DataTable("Boolean")
                    Items.Columns.Add("Display", GetType(String))
                    Items.Columns.Add("Value", GetType(Int32))
                    Items.Rows.Add(New Object() {CResource.GetResource("Permission", "", ""), 0})
                    Items.Rows.Add(New Object() {CResource.GetResource("NonPermission", "", ""), 1})
                Case e_ComboStatus.COMBO_AllOrNone
                    ' All/ Off設定用
                    Items = New System.Data.DataTable("EnableMonochrome")
                    Items.Columns.Add("Display", GetType(String))
                    Items.Columns.Add("Value", GetType(Int32))
                    Items.Rows.Add(New Object() {CResource.GetResource("Permission", "", ""), 0})
                    Items.Rows.Add(New Object() {CResource.GetResource("NonPermission", "", ""), 1})
            End Select

            ' A new table is returned on each call, so every grid cell gets its own data source.
            Return Items
        End Function

        '現在のvalueを、今のGUI用のコンボボックスレベルに再デザインする
        Private Function ConvertValueForO2GUI(ByVal oNu As e_ComboStatus, ByVal sVal As String) As Int32
            ' Comparisons are made case-insensitive by upper-casing both sides. A Nothing sVal
            ' throws on ToUpper, the exception is swallowed, and the result is 0.
            Try
                ' Any kind not handled here, such as COMBO_NONE, falls through to the final Return
                ' 0, which is the first choice.
                If oNu = e_ComboStatus.COMBO_ColorAndBlack Then
                    ' For example, "BlackOnly" gives 1; "Off" or any unrecognised string gives 2,
                    ' which ConvertValueForGUI2O writes back as "Off".
                    If sVal.ToUpper.Equals("All".ToUpper) Then Return 0
                    If sVal.ToUpper.Equals("BlackOnly".ToUpper) Then Return 1
                    Return 2
                ElseIf oNu = e_ComboStatus.COMBO_EnableDisable Then
                    ' Only "On" counts as permitted. Any other string, such as "True", shows as
                    ' not permitted and is saved back as "Off".
                    If sVal.ToUpper.Equals("On".ToUpper) Then Return 0
                    Return 1
                ElseIf oNu = e_ComboStatus.COMBO_EspecialAddressManualInput Then
                    If sVal.ToUpper.Equals("On".ToUpper) Then Return 0
                    If sVal.ToUpper.Equals("FaxOnly".ToUpper) Then Return 1
                    Return 2
                ElseIf oNu = e_ComboStatus.COMBO_Boolean Then
                    ' Compared with Boolean.TrueString ("True"). "false", an empty string or any
                    ' other text gives 1.
                    If sVal.ToUpper.Equals(Boolean.TrueString.ToUpper) Then Return 0
                    Return 1
                ElseIf oNu = e_ComboStatus.COMBO_AllOrNone Then
                    ' "All" gives 0 and "Off" gives 1. A "BlackOnly" value on a monochrome row is
                    ' also shown as 0 (All), and anything else as 1.
                    If sVal.ToUpper.Equals("All".ToUpper) Then Return 0
                    If sVal.ToUpper.Equals("Off".ToUpper) Then Return 1

                    '対応できていない場合、とりあえず、"All"に
                    If sVal.ToUpper.Equals("BlackOnly".ToUpper) Then Return 0
                    Return 1
                End If
            Catch ex As Exception
                '例外の場合も、なんとか読み込みたいので、
                'ここの例外クリア。
            End Try

            '対応できていない場合、とりあえず、"All"に
            Return 0
        End Function

        '今のGUI用のコンボボックスのvalue値を、現在の値形式にコンバートする
        Private Function ConvertValueForGUI2O(ByVal oNu As e_ComboStatus, ByVal nVal As Int32) As String
            ' Stays empty and is returned for an index outside the row's table or an unhandled
            ' kind. For example, ColorAndBlack with 3, or EnableDisable with 2, gives "".
            Dim ret As String = String.Empty

            Try
                If oNu = e_ComboStatus.COMBO_ColorAndBlack Then
                    ' Index-to-string mapping for the three-choice colour table. A round trip
                    ' through both converters turns any unrecognised device string into "Off".
                    If 0 = nVal Then Return "All"
                    If 1 = nVal Then Return "BlackOnly"
                    If 2 = nVal Then Return "Off"
                ElseIf oNu = e_ComboStatus.COMBO_EnableDisable Then
                    ' Two-choice table: 0 gives "On", 1 gives "Off".
                    If 0 = nVal Then Return "On"
                    If 1 = nVal Then Return "Off"
                ElseIf oNu = e_ComboStatus.COMBO_EspecialAddressManualInput Then
                    If 0 = nVal Then Return "On"
                    If 1 = nVal Then Return "FaxOnly"
                    If 2 = nVal Then Return "Off"
                ElseIf oNu = e_ComboStatus.COMBO_Boolean Then
                    ' Returns Boolean.TrueString/FalseString ("True"/"False"), not "On"/"Off".
                    If 0 = nVal Then Return Boolean.TrueString
                    If 1 = nVal Then Return Boolean.FalseString
                ElseIf oNu = e_ComboStatus.COMBO_AllOrNone Then
                    If 0 = nVal Then Return "All"
                    If 1 = nVal Then Return "Off"
                End If
            Catch ex As Exception
                '例外の場合、空で返す
            End Try

            Return ret
        End Function

        Private Sub initFunctionView()

            '--------------------------------
            '"Function Permisson"の初期化
            '--------------------------------
            Me.dgvFunctionLimit.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Row heights are recalculated from the displayed cells only, not the headers.
            Me.dgvFunctionLimit.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders

            ' Creates the title column (0) and the setting column (1). Every method reads and
            ' writes column 1 as the combo value.
            Me.dgvFunctionLimit.ColumnCount = 2

            'ヘッダー作成
            Me.dgvFunctionLimit.Columns.Item(0).HeaderText = CResource.GetResource("HeaderText_Function", "", "")
            ' The header texts come from resources.
            Me.dgvFunctionLimit.Columns.Item(1).HeaderText = CResource.GetResource("HeaderText_Setting", "", "")

            'Combo定義
            '列順に。
            Dim lstTitle(0 To 12) As String
            ' lstTitle has 13 slots, but only 0 to nLastDefine are filled. nLastDefine is the
            ' inclusive loop bound, so the grid gets 12 rows (HDD) or 10 rows.
            Dim nLastDefine As Int32 = 11

            ' The order of these assignments defines the row indices that every other method
            ' hard-codes.
            If IsHdd Then
                lstTitle(0) = "ListColumn_CopyEnabled"
                lstTitle(1) = "ListColumn_ScanEnabled"
                lstTitle(2) = "ListColumn_FaxEnabled"
                lstTitle(3) = "ListColumn_BoxEnabled"
                lstTitle(4) = "ListColumn_PrintEnabled"
                lstTitle(5) = "ListColumn_PrinterSendEnabled"
                lstTitle(6) = "ListColumn_ScanToUSBSendEnabled"
                lstTitle(7) = "ListColumn_EnableUSBtoBox"
                lstTitle(8) = "ListColumn_EnableWebBrowser"
                lstTitle(9) = "ListColumn_EnableFileUpload"
                lstTitle(10) = "ListColumn_EnableFileDownload"
                lstTitle(11) = "ListColumn_ScanAddressManualInput"
                nLastDefine = 11
            Else
                lstTitle(0) = "ListColumn_CopyEnabled"
                lstTitle(1) = "ListColumn_ScanEnabled"
                lstTitle(2) = "ListColumn_PrintEnabled"
                lstTitle(3) = "ListColumn_PrinterSendEnabled"
                lstTitle(4) = "ListColumn_ScanToUSBSendEnabled"
                lstTitle(5) = "ListColumn_EnableUSBtoBox"
                lstTitle(6) = "ListColumn_EnableWebBrowser"
                lstTitle(7) = "ListColumn_EnableFileUpload"
                lstTitle(8) = "ListColumn_EnableFileDownload"
                lstTitle(9) = "ListColumn_ScanAddressManualInput"
                nLastDefine = 9
            End If

            ' A fresh table on each call, so the Add calls below cannot hit duplicate keys from an
            ' earlier run.
            htTitle = New Hashtable

            ' Chooses the combo kind per row for colour and HDD. For example, on the 10-row
            ' layout, row 3 (printer send) is ColorAndBlack on a colour device but AllOrNone when
            ' monochrome, so a device value "BlackOnly" shows as All there.
            If Not (myIsMonochrom) Then
                If IsHdd Then
                    htTitle.Add(lstTitle(0), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(1), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(2), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(3), e_ComboStatus.COMBO_Boolean)
                    htTitle.Add(lstTitle(4), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(5), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(6), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(7), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(8), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(9), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(10), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(11), e_ComboStatus.COMBO_EspecialAddressManualInput)
                Else
                    htTitle.Add(lstTitle(0), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(1), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(2), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(3), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(4), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(5), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(6), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(7), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(8), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(9), e_ComboStatus.COMBO_EspecialAddressManualInput)
                End If
            Else
                ' In both monochrome layouts scan keeps ColorAndBlack, and in the HDD layout box
                ' keeps Boolean.
                If IsHdd Then
                    htTitle.Add(lstTitle(0), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(1), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(2), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(3), e_ComboStatus.COMBO_Boolean)
                    htTitle.Add(lstTitle(4), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(5), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(6), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(7), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(8), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(9), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(10), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(11), e_ComboStatus.COMBO_EspecialAddressManualInput)
                Else
                    htTitle.Add(lstTitle(0), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(1), e_ComboStatus.COMBO_ColorAndBlack)
                    htTitle.Add(lstTitle(2), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(3), e_ComboStatus.COMBO_AllOrNone)
                    htTitle.Add(lstTitle(4), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(5), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(6), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(7), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(8), e_ComboStatus.COMBO_EnableDisable)
                    htTitle.Add(lstTitle(9), e_ComboStatus.COMBO_EspecialAddressManualInput)
                End If
            End If


            '項目追加ループ
            For i As Integer = 0 To nLastDefine

                'Row作成
                Dim objGridRow As New DataGridViewRow

                'カラムTEXT作成
                Dim objCombo As DataGridViewComboBoxCell
                Dim objText As DataGridViewTextBoxCell

                'タイトル定義
                objText = New DataGridViewTextBoxCell
                ' The title cell is styled like a label, and its selection colours match so that
                ' selecting the row does not highlight it.
                objText.Style.SelectionForeColor = SystemColors.ControlText
                objText.Style.SelectionBackColor = SystemColors.ButtonFace
                objText.Style.BackColor = SystemColors.ButtonFace
                objText.Value = CResource.GetResource(lstTitle(i), "", "")

                'ComboBox定義
                objCombo = New DataGridViewComboBoxCell
                objCombo.DisplayStyle = _
                    System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox

                'コンバータA
                Dim What As e_ComboStatus = CType(htTitle.Item(lstTitle(i)), e_ComboStatus)
                ' Looks up this row's kind and binds the matching value table. A kind with no
                ' table would leave the data source empty.
                objCombo.DataSource = SetAlternateChoicesUsingItems(What)

                ' The cell stores the integer Value and shows the Display text, which is why
                ' readers use Convert.ToInt32 on Cells(1).Value.
                objCombo.ValueMember = "Value"
                objCombo.DisplayMember = "Display"

                ' Starts on the first choice until SetData replaces it.
                objCombo.Value = 0

                'オブジェクト登録
                objGridRow.Cells.Add(objText)
                objGridRow.Cells.Add(objCombo)
                ' Rows are appended, so a second call to initFunctionView would double the grid.
                Me.dgvFunctionLimit.Rows.Add(objGridRow)
            Next
        End Sub
        ''' <summary>
        ''' Recolours column 1 of every row: white with black text when active, button face with
        ''' light grey text when not. Row ReadOnly flags and the title column are left alone.
        ''' </summary>
        Private Sub SetStateColor(ByVal IsBoolean As Boolean)
            Const COL_INDEX As Integer = 1 'セキュリティー権限行
            ' An empty grid, before InitControl has run, makes this loop do nothing.
            For i As Integer = 0 To Me.dgvFunctionLimit.Rows.Count - 1
                If IsBoolean Then
                    Me.dgvFunctionLimit.Rows(i).Cells(COL_INDEX).Style.BackColor = Color.White
                    Me.dgvFunctionLimit.Rows(i).Cells(COL_INDEX).Style.ForeColor = Color.Black
                Else
                    Me.dgvFunctionLimit.Rows(i).Cells(COL_INDEX).Style.BackColor = SystemColors.ButtonFace
                    Me.dgvFunctionLimit.Rows(i).Cells(COL_INDEX).Style.ForeColor = Color.LightGray
                End If
            Next
        End Sub

        Private Sub UCtlPublicUser_EnabledChanged(sender As Object, e As EventArgs) Handles MyBase.EnabledChanged
            ' Colours by the control's own Enabled state. SetData calls SetStateColor again
            ' afterwards with the checkbox state, so that call decides the final colours.
            SetStateColor(MyBase.Enabled)
        End Sub

        Private Sub dgvFunctionLimit_EditingControlShowing( _
            ByVal sender As Object, _
            ByVal e As  _
                System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) _
            Handles dgvFunctionLimit.EditingControlShowing

            'Show ComboBox
            If TypeOf e.Control Is DataGridViewComboBoxEditingControl Then
                ' The grid reuses its editing control. The handler is hooked only for a column
                ' named "colInst" and kept in a field so that CellEndEdit can remove it, which
                ' stops handlers from piling up on the reused control.
                Dim dgv As DataGridView = CType(sender, DataGridView)
                If dgv.CurrentCell.OwningColumn.Name = "colInst" Then

                    Me.dataGridViewComboBox = _
                        CType(e.Control, DataGridViewComboBoxEditingControl)

                    AddHandler dataGridViewComboBox.SelectedIndexChanged, _
                        AddressOf dataGridViewComboBox_SelectedIndexChanged
                End If
            End If
        End Sub
        Private Sub dgvFunctionLimit_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvFunctionLimit.CellEndEdit
            ' Unhooks after each edit so the next EditingControlShowing can attach once again.
            If dataGridViewComboBox IsNot Nothing Then

                RemoveHandler dataGridViewComboBox.SelectedIndexChanged, _
                    AddressOf dataGridViewComboBox_SelectedIndexChanged

                dataGridViewComboBox = Nothing
            End If
        End Sub

        Private Sub dataGridViewComboBox_SelectedIndexChanged( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs)

            ' Marking the cell dirty and ending the edit commits the new selection into the cell's
            ' Value, so the reads below see the new choice. EndEdit also raises CellEndEdit, which
            ' unhooks this handler.
            dgvFunctionLimit.NotifyCurrentCellDirty(True)
            dgvFunctionLimit.EndEdit()


            Dim cb As DataGridViewComboBoxEditingControl = _
                    CType(sender, DataGridViewComboBoxEditingControl)

            ' HDD layout: row 8 is web browser. "On" makes the upload and download rows (9 and 10)
            ' editable again in black; any other value locks and greys them, like the lock that
            ' SetData applies.
            If IsHdd And dgvFunctionLimit.CurrentCell.RowIndex = 8 Then

                If ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(8).Cells(1).Value)).Equals("On") Then
                    Me.dgvFunctionLimit.Rows(9).ReadOnly = False
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.ForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(9).Cells(0).Style.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(10).ReadOnly = False
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.ForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(10).Cells(0).Style.SelectionForeColor = Color.Black
                Else
                    Me.dgvFunctionLimit.Rows(9).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(9).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(9).Cells(0).Style.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(10).Cells(0).Style.SelectionForeColor = Color.Gray
                End If
            End If

            ' 10-row layout: web browser is row 6, and it controls rows 7 and 8. After either
            ' branch the change is reported through DataChanged, whatever row was edited.
            If Not IsHdd And dgvFunctionLimit.CurrentCell.RowIndex = 6 Then

                If ConvertValueForGUI2O(CType(htTitle.Item("ListColumn_EnableWebBrowser"), e_ComboStatus), Convert.ToInt32(dgvFunctionLimit.Rows(6).Cells(1).Value)).Equals("On") Then
                    Me.dgvFunctionLimit.Rows(7).ReadOnly = False
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.ForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(7).Cells(0).Style.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(8).ReadOnly = False
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.ForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.SelectionForeColor = Color.Black
                    Me.dgvFunctionLimit.Rows(8).Cells(0).Style.SelectionForeColor = Color.Black
                Else
                    Me.dgvFunctionLimit.Rows(7).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(7).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(7).Cells(0).Style.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).ReadOnly = True
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.ForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).DefaultCellStyle.SelectionForeColor = Color.Gray
                    Me.dgvFunctionLimit.Rows(8).Cells(0).Style.SelectionForeColor = Color.Gray
                End If
            End If

            '変更を親に伝える
            RaiseEvent DataChanged(Me, e)
        End Sub
    End Class
End Namespace
