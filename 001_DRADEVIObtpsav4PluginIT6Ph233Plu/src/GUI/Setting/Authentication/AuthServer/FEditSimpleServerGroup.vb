' Counterpart of plugin 004's FEditSimpleServerGroup.vb (data objects V751 instead of V719).
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.DataObject.Form
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Utility
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.Parameter

Namespace GUI.Setting.Authentication.AuthServer

    ''' <summary>
    ''' Dialog that edits one simple server group. It has a name, two server choices, a
    ''' synchronized-server choice, a round-robin mode and a reconnect setting. On load, ObjectToGUI
    ''' fills the controls from EditSimpleServerGroupInfo, first applying defaults if the group has
    ''' no entry, and binds the choice lists built from the device. OK writes the controls back
    ''' through GUIToObject, then validates against the device's simple server group list. On
    ''' failure it focuses the matching control and shows the error; on success it closes with OK.
    ''' </summary>
    Public Class FEditSimpleServerGroup
        Inherits Form

        ''' <summary>
        ''' Holds the message box title and help folder path used by myInit.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' Source of the combo item lists and of the server group lists used in GUIToObject and by
        ''' validation.
        ''' </summary>
        Private myDeviceInfo As CDevice
        ''' <summary>
        ''' The group being edited in place. The caller sets it through EditSimpleServerGroupInfo
        ''' before the form loads and reads the same instance back after OK.
        ''' </summary>
        Private mySimpleEditServerGroupInfo As CSimpleServerGroupInfo
        ''' <summary>
        ''' Built in myInit with the parameter info's title. All error messages in this form go
        ''' through it.
        ''' </summary>
        Private myMessageBox As CMessageBox

#Region "Public Shared Method"
        ''' <summary>
        ''' Runs all control setup at construction. Data loading waits for the Load event, so the
        ''' edited group can be assigned between construction and showing.
        ''' </summary>
        Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            MyBase.New()

            'この呼び出しは、Windows フォーム デザイナで必要です。
            InitializeComponent()

            'InitializeComponent() 呼び出しの後で初期化を追加します
            myInit(_ParameterInfo, _DeviceInfo)
        End Sub

        Public Property EditSimpleServerGroupInfo() As CSimpleServerGroupInfo
            Get
                Return mySimpleEditServerGroupInfo
            End Get
            Set(ByVal value As CSimpleServerGroupInfo)
                ' No copy is made: later edits in GUIToObject change the instance the caller
                ' assigned here.
                mySimpleEditServerGroupInfo = value
            End Set
        End Property
#End Region

#Region "Init"
        ' ------------------------------------------------------------------------------------------
        ' Function  : Init
        ' Content   : 初期化処理
        ' object    : _ParameterInfo - Parameter info object
        '             _DeviceInfo - Device info object
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As CDevice)
            'Set parameter info, device info
            myParameterInfo = _ParameterInfo
            ' Both values are stored before anything else, because the message box, form style and
            ' combo lists read them.
            myDeviceInfo = _DeviceInfo

            'Create message box 
            myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

            'FormStyle
            CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_600_440, btnOK, btnCancel, Nothing, ttlToolTip, hlpHelp, myParameterInfo.HelpFolderPath, True, False, True)

            'Control initialize
            InitControl()
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : InitControl
        ' Content   : コントロール初期化
        ' parameter : -
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub InitControl()
            ' These three tooltips stay Nothing, so the combo boxes get no tooltip. Only the name
            ' box and the reconnect control receive ttlToolTip.
            Dim SelectServer1Tooltip As ToolTip = Nothing
            Dim SelectServer2Tooltip As ToolTip = Nothing
            Dim SelectSynchronizedServerTooltip As ToolTip = Nothing

            ' The name box is given lblNecessary, which marks it as a required field.
            txtServerGroupName.InitControl(Validater.DefAuth_SimpleServerGroupInfo.ServerGroupName, PsaInputText.ControlType.All, lblServerGroupName, lblNecessary, ttlToolTip)

            ' Each combo is bound to its own validation definition and label. Their items are
            ' filled in ObjectToGUI, except for the synchronized server, which InitControl also
            ' fills at the end.
            CComboBox.InitControl(Validater.DefAuth_SimpleServerGroupInfo.ServerSelect1, cmbServerSelect1, lblServerSelect1, SelectServer1Tooltip)
            CComboBox.InitControl(Validater.DefAuth_SimpleServerGroupInfo.ServerSelect2, cmbServerSelect2, lblServerSelect2, SelectServer2Tooltip)
            CComboBox.InitControl(Validater.DefAuth_SimpleServerGroupInfo.SynchronizedServer, cmbSynchronizedServer, lblSynchronizedServer, SelectSynchronizedServerTooltip)

            ' The reconnect control validates the interval as a value range and gets the shared
            ' necessary label, tooltip and parameter info.
            ctlSelectServerReconnecting.InitControl(Validater.DefAuth_SimpleServerGroupInfo.ServerReconnectSetting.IntervalTime,
                                                    PsaInputText.ControlType.ValueArea, lblNecessary, ttlToolTip, myParameterInfo)

            'Add Item to combobox.
            CFormUtility.SetComboBoxItem(cmbSynchronizedServer, CAuthSimpleServerGroupInfo.GetSynchronizedServerItemList())
        End Sub

#End Region
#Region "Object To GUI"
        ' ------------------------------------------------------------------------------------------
        ' Function  : ObjectToGUI
        ' Content   : オブジェクトから画面に表示するには
        ' parameter : -
        ' return    : -
        ' Exception : CFormException    - Form Exception Object
        '             CConvertException - Convert Exception Object
        ' ------------------------------------------------------------------------------------------
        Private Sub ObjectToGUI()
            ' Replaced below by the list from GetServerSelect1ItemList; the initial empty list is
            ' never used.
            Dim myArrayList As New ArrayList '20100128

            'Check data object.
            If mySimpleEditServerGroupInfo.IsEntry() = False Then
                ' Defaults are applied to the live object, so a new group gets default values even
                ' if the dialog is then cancelled.
                mySimpleEditServerGroupInfo.SetDefault()
            End If

            'Display data information.
            'Server group name
            txtServerGroupName.Text = mySimpleEditServerGroupInfo.ServerGroupName

            'Server select 1
            myArrayList = CAuthSimpleServerGroupInfo.GetServerSelect1ItemList(myDeviceInfo, mySimpleEditServerGroupInfo) '20100128
            ' With an empty list the first combo stays unbound and ServerSelect1 keeps its current
            ' value; GUIToObject also skips it then.
            If (myArrayList.Count > 0) Then

                'Add Item to combobox.
                CFormUtility.SetComboBoxItem(cmbServerSelect1, myArrayList) '20100128

                ' An empty value and "0" both mean no choice, and select the first item.
                If mySimpleEditServerGroupInfo.ServerSelect1.Equals(String.Empty) Or mySimpleEditServerGroupInfo.ServerSelect1.Equals("0") Then
                    cmbServerSelect1.SelectedIndex = 0
                Else
                    'Convert index for data displaying 
                    cmbServerSelect1.SelectedValue = Convert.ToInt32(mySimpleEditServerGroupInfo.ServerSelect1)
                End If

                ' The selected value is written straight back, so the object records the
                ' first-item default even if the user never opens the combo.
                mySimpleEditServerGroupInfo.ServerSelect1 = Convert.ToString(cmbServerSelect1.SelectedValue)
            End If

            'Server select 2
            'Add Item to combobox.
            CFormUtility.SetComboBoxItem(cmbServerSelect2, CAuthSimpleServerGroupInfo.GetServerSelect2ItemList(myDeviceInfo, mySimpleEditServerGroupInfo))
            ' An empty ServerSelect2 selects the first item. Any other value is matched as an
            ' Int32, e.g. "2" selects the item whose value is 2.
            If mySimpleEditServerGroupInfo.ServerSelect2.Equals(String.Empty) Then
                cmbServerSelect2.SelectedIndex = 0
            Else
                'Convert index for data displaying 
                cmbServerSelect2.SelectedValue = Convert.ToInt32(mySimpleEditServerGroupInfo.ServerSelect2)
            End If

            'External server
            'Add Item to combobox.
            CFormUtility.SetComboBoxItem(cmbSynchronizedServer, CAuthSimpleServerGroupInfo.GetExternalServerItemList(myDeviceInfo))

            ' The same rule as the second server: empty selects the first item, anything else is
            ' matched as an Int32.
            If mySimpleEditServerGroupInfo.SynchronizedServer.Equals(String.Empty) Then
                cmbSynchronizedServer.SelectedIndex = 0
            Else
                'Convert index for data displaying 
                cmbSynchronizedServer.SelectedValue = Convert.ToInt32(mySimpleEditServerGroupInfo.SynchronizedServer)
            End If

            'ServerGroupConnectSetting
            Select Case mySimpleEditServerGroupInfo.ServerGroupConnectSetting
                ' Values other than these two strings leave both radio buttons as the designer set
                ' them.
                Case "RoundRobinDisable"
                    rdoRoundRobinDisable.Checked = True
                Case "RoundRobinEnable"
                    rdoRoundRobinEnable.Checked = True
            End Select

            'ServerReconnectSetting
            If (mySimpleEditServerGroupInfo.ServerReconnectSetting.IsServerReconnect) Then
                ' Both branches pass the stored interval, so the control shows it even when
                ' reconnecting is off.
                ctlSelectServerReconnecting.SetData(mySimpleEditServerGroupInfo.ServerReconnectSetting.IsServerReconnect, mySimpleEditServerGroupInfo.ServerReconnectSetting.IntervalTime)
            Else
                ctlSelectServerReconnecting.SetData(False, mySimpleEditServerGroupInfo.ServerReconnectSetting.IntervalTime)
            End If

            ' The SelectionChangeCommitted handlers are attached only after loading, so the
            ' selections made above do not run them. The same methods are also hooked to
            ' SelectedValueChanged through Handles.
            AddHandler cmbServerSelect1.SelectionChangeCommitted, AddressOf cmbServerSelect1_Changed
            AddHandler cmbServerSelect2.SelectionChangeCommitted, AddressOf cmbServerSelect2_Changed
            AddHandler cmbSynchronizedServer.SelectionChangeCommitted, AddressOf cmbSynchronizedServer_Changed
        End Sub

#End Region
#Region "GUI To Object"
        ' ------------------------------------------------------------------------------------------
        ' Function  : GUIToObject
        ' Content   : 画面情報からオブジェクトを設定するには
        ' parameter : objSimpleServerGroupInfo - Simple server group information object
        ' return    : -
        ' Exception : CFormException    - Form Exception Object
        '             CConvertException - Convert Exception Object
        ' ------------------------------------------------------------------------------------------
        Private Sub GUIToObject(ByVal objSimpleServerGroupInfo As CSimpleServerGroupInfo)
            ' Zero-based position into the device's ServerGroupInfoList, derived from the
            ' synchronized server's value.
            Dim n As Integer
            'Set value for parameter object
            objSimpleServerGroupInfo.Index = mySimpleEditServerGroupInfo.Index

            objSimpleServerGroupInfo.ServerGroupName = txtServerGroupName.Text

            'Server Regist 1
            If (cmbServerSelect1.Items.Count > 0) Then
                ' An empty combo leaves ServerSelect1 unchanged instead of writing an empty value.
                objSimpleServerGroupInfo.ServerSelect1 = Convert.ToString(cmbServerSelect1.SelectedValue)
            End If

            'Server Regist 2
            If (cmbServerSelect2.Items.Count > 0) Then
                objSimpleServerGroupInfo.ServerSelect2 = Convert.ToString(cmbServerSelect2.SelectedValue)
            End If

            'ExternalServer
            If cmbSynchronizedServer.SelectedValue.Equals(String.Empty) Or cmbSynchronizedServer.SelectedValue.Equals("") Then
                ' Both tests compare with the same empty string. An empty value resets the
                ' selection to the first item and stores that item's value.
                cmbSynchronizedServer.SelectedIndex = 0
                objSimpleServerGroupInfo.SynchronizedServer = Convert.ToString(cmbSynchronizedServer.SelectedValue)

            ElseIf (cmbSynchronizedServer.Items.Count > 1) AndAlso
                (Convert.ToInt32(cmbSynchronizedServer.SelectedValue) > 0) Then

                ' The combo value is treated as one-based, e.g. value 2 gives n = 1, the second
                ' entry of the full ServerGroupInfoList, not of the simple list.
                n = Convert.ToInt32(cmbSynchronizedServer.SelectedValue) - 1
                ' The value is stored only if that group is registered. Otherwise
                ' SynchronizedServer keeps its previous value while the combo still shows the new
                ' choice.
                If (myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList(n).IsEntryInfo) Then
                    objSimpleServerGroupInfo.SynchronizedServer = Convert.ToString(cmbSynchronizedServer.SelectedValue)
                End If

            Else
                ' A value of 0 or less, or a list with one item or none, falls back to the first
                ' item and stores its value.
                cmbSynchronizedServer.SelectedIndex = 0
                objSimpleServerGroupInfo.SynchronizedServer = Convert.ToString(cmbSynchronizedServer.SelectedValue)
            End If

            ' Exactly one of the two strings is written. Any state other than RoundRobinDisable
            ' checked is saved as RoundRobinEnable.
            If (rdoRoundRobinDisable.Checked) Then
                objSimpleServerGroupInfo.ServerGroupConnectSetting = "RoundRobinDisable"
            Else
                objSimpleServerGroupInfo.ServerGroupConnectSetting = "RoundRobinEnable"
            End If

            ' The interval text is copied only when the interval radio is checked. With
            ' reconnecting off, the old IntervalTime is kept.
            If ctlSelectServerReconnecting.rdoInterval.Checked Then
                objSimpleServerGroupInfo.ServerReconnectSetting.IsServerReconnect = True
                objSimpleServerGroupInfo.ServerReconnectSetting.IntervalTime = ctlSelectServerReconnecting.txtReconnectTime.Text
            Else
                objSimpleServerGroupInfo.ServerReconnectSetting.IsServerReconnect = False
            End If
        End Sub

#End Region
#Region "Combo Box Events"
        ' ------------------------------------------------------------------------------------------
        ' Function  : cmbServerSelect1_Changed
        ' Content   : Server selection strategy ComboBox set values
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub cmbServerSelect1_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbServerSelect1.SelectedValueChanged
            '処理無し
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : cmbServerSelect2_Changed
        ' Content   : Server selection strategy ComboBox set values
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub cmbServerSelect2_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbServerSelect2.SelectedValueChanged
            '処理無し
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : cmbSynchronizedServer_Changed
        ' Content   : External server ComboBox set values
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub cmbSynchronizedServer_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSynchronizedServer.SelectedValueChanged
            '処理無し
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : cmbUserNameSelect_Changed
        ' Content   : User name ComboBox set values
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub cmbUserNameSelect_Changed(ByVal sender As Object, ByVal e As EventArgs)
            '処理無し
        End Sub


        ' ------------------------------------------------------------------------------------------
        ' Function  : cmbRegistSimpleInfoServer_Changed
        ' Content   : Synchronize with external server ComboBox set values
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub cmbRegistSimpleInfoServer_Changed(ByVal sender As Object, ByVal e As EventArgs)
            '処理無し
        End Sub
#End Region
#Region "Button Event"
        ' ------------------------------------------------------------------------------------------
        ' Function  : btnOK_Click
        ' Content   : Set value if the device selected is form device
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            ' Filled by Validator with the resource id of the message to show, then passed to
            ' SetFocusErrorControl.
            Dim strErrorResource As String = "" '実際にエラーが出た項目の定数情報

            'Set value for user simple info object
            GUIToObject(mySimpleEditServerGroupInfo)

            'Validate data and focus error field
            If CAuthSimpleServerGroupInfo.Validator(mySimpleEditServerGroupInfo, _
                                                    Convert.ToInt32(mySimpleEditServerGroupInfo.Index) - 1, _
                                                    myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.SimpleServerGroupInfoList, _
                                                    strErrorResource) = False Then

                'Focus invalid field
                SetFocusErrorControl(strErrorResource)
                ' The form stays open, so the user can correct the field and press OK again.
                Return
            End If

            ' Setting DialogResult closes the modal dialog and tells the caller to read the edited
            ' object.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : btnCancel_Click
        ' Content   : Cancel button click event
        ' parameter : sender - the generic Form sender.
        '             e - Event
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
            'Form close--> return DialogResult.Cancel.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Sub

        ' ------------------------------------------------------------------------------------------
        ' Function  : SetFocusErrorControl
        ' Content   : Focus error control
        ' parameter : strErrorResource - error resource string
        ' return    : -
        ' Exception : -
        ' ------------------------------------------------------------------------------------------
        Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
            ' The control to focus is chosen from
            ' Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO, not from
            ' strErrorResource. Any item not listed moves focus to the OK button.
            Select Case Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerGroupName
                    txtServerGroupName.Focus()
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect1
                    cmbServerSelect1.Focus()
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.ServerSelect2
                    cmbServerSelect2.Focus()
                Case Fixed.AUTH_SETTING_AUTHENTICATION_SIMPLE_SERVER_GROUP_INFO.SynchronizedServer
                    cmbSynchronizedServer.Focus()
                Case Else
                    btnOK.Focus()
            End Select

            ' Show error message
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        End Sub

#End Region
#Region "Help"
        ' ------------------------------------------------------------------------------------------
        ' Function  : Help Event
        ' Content   : Open Help File
        ' parameter : 
        ' return    : -
        ' Exception :  
        ' ------------------------------------------------------------------------------------------
        Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
            ' Opens help through the form's HelpProvider, which myInit set up with the help folder
            ' path.
            CFormUtility.DoShowHelp(Me, hlpHelp)
        End Sub
#End Region
#Region "FSingleEdit_KeyDown"
        ' ------------------------------------------------------------------------------------------
        ' Function  : FEditSimpleServerGroup_KeyDown
        ' Content   :  Alt+F4 key Press event
        ' parameter : -
        ' return    : -
        ' Exception :  -
        ' ------------------------------------------------------------------------------------------
        Private Sub FEditSimpleServerGroup_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
            ' Alt+F4 goes through the Cancel button, so closing this way also returns Cancel.
            If e.Alt AndAlso e.KeyCode = Keys.F4 Then 'Alt+F4 pressed.
                btnCancel.PerformClick()
            End If
        End Sub
#End Region

#Region "FEditSimpleServerGroup_Load"
        ' ------------------------------------------------------------------------------------------
        ' Function  : FSingleEdit_Load
        ' Content   : Form Load Event
        ' parameter : -
        ' return    : -
        ' Exception :  -
        ' ------------------------------------------------------------------------------------------
        Private Sub FSingleEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
            ' ObjectToGUI must run on load, after the caller has assigned
            ' EditSimpleServerGroupInfo; before that the field is Nothing.
            ObjectToGUI() '20100128
            ' The designer title is used as a format string, e.g. a title "Group {0}" with Index
            ' "2" becomes "Group 2".
            Me.Text = String.Format(Me.Text, mySimpleEditServerGroupInfo.Index)
        End Sub

#End Region

    End Class
End Namespace
