' Builds a fixed-layout add/edit dialog for one user or for a batch of users. The constructor
' places every control and registers each function permission as a row of read, write and
' merge-state delegates. Loading the form runs ObjectToGUI, which fills the controls from
' EditUserInfo and EditState, so the caller must set these, TrackInfoCollection and
' OriginalUserInfo before showing it. OK runs GUIToObject, which writes the controls back into the
' same user and records in EditState which items were set. A single user is then validated against
' the list that Authentication returns, and only a passing user closes the dialog with OK. The
' myShown flag separates the dialog's own filling from what the user types.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Authentication.Parameter
Imports DRADEVIO.bt.psa.v2.Library.Combo

Namespace GUI.Setting.Authentication.User
    ''' <summary>
    ''' Add/edit dialog of the user list (MfpUserSetting): user name, password, mail address,
    ''' track, PIN code, account suspension, the function permissions, the counter limits
    ''' (UCtlLimitSettingAll), the admin rights (UCtlEmpowermentAuthority) and the copy/scan panel
    ''' custom patterns. With
    ''' blnSingleEdit False it edits several users at once: EditState says which items the users
    ''' share; a mixed text starts empty and a mixed flag indeterminate, and only what is typed or
    ''' ticked is marked (CheckState Checked) to be applied to every user by the caller's SetList.
    ''' A single user is checked with Utility.CUser.Validator before the dialog closes with OK.
    ''' </summary>
    Public Class FEdit
        Inherits System.Windows.Forms.Form

        Friend lblUserName_Acs As Label
        Friend txtUserName As TextBox
        Friend lblPassword_Acs As Label
        Friend WithEvents txtPassword As TextBox
        Friend lblMailAddress_Acs As Label
        Friend WithEvents txtMailAddress As TextBox
        Friend lblPINCode_Acs As Label
        Friend WithEvents txtPINCode As TextBox
        Friend lblTrack_Acs As Label
        Friend WithEvents cmbTrack As ComboBox
        Friend chkAccountStop_Acs As CheckBox
        Friend ctlLimit As UserControl.UCtlLimitSettingAll
        Friend grpFunctionLimit As GroupBox
        Friend ctlEmpowermentAuthority As GUI.MdiChild.AuthSetting.UserControl.UCtlEmpowermentAuthority
        Friend WithEvents chkCopyCustomPatternEnable As CheckBox
        Friend cmbCopyCustomPattern As ComboBox
        Friend WithEvents chkScanCustomPatternEnable As CheckBox
        Friend cmbScanCustomPattern As ComboBox
        Friend pnlContent As Panel
        Friend pnlButtons As Panel
        Friend WithEvents btnOK As Button
        Friend WithEvents btnCancel As Button
        Friend ToolTip1 As ToolTip

        ''' <summary>
        ''' Supplies the message box title and the help folder; it is read only in the constructor.
        ''' </summary>
        Protected myParameterInfo As CParameterInfo
        Protected myDeviceInfo As DataObjectV719.CDevice
        Protected mySingleEdit As Boolean
        Private myMessageBox As Library.CMessageBox
        ''' <summary>
        ''' ObjectToGUI and btnOK_Click use this without a null check, so it must be set before the
        ''' form loads.
        ''' </summary>
        Private myEditUserInfo As DataObjectV719.Device.UserAuth.CUserInfo
        ''' <summary>
        ''' This may be Nothing. The counter limits then compare with the edited setting itself, and
        ''' a failed validation keeps the edited user's EditFlag.
        ''' </summary>
        Private myOriginalUserInfo As DataObjectV719.Device.UserAuth.CUserInfo
        Private myTrackInfoCollection As DataObjectV719.Device.UserAuth.CTrackInfoCollection
        ''' <summary>
        ''' ObjectToGUI reads this to pick either the users' shared value or an empty or
        ''' indeterminate start. GUIToObject and Text_Changed then write into it what was set, so
        ''' the caller gets the same instance back.
        ''' </summary>
        Private myEditState As New CUserEditState
        Private myListIndex As Integer = -1
        Private myUserBoxCount As Integer
        ''' <summary>
        ''' The permissions of the function-limit group: caption key (ListColumn_*), how the
        ''' permission is read from and written to the user, and its batch-edit merge state.
        ''' </summary>
        Private Class CFunctionCheck
            ''' <summary>
            ''' The resource key the caption came from; the check box text holds the resolved
            ''' caption.
            ''' </summary>
            Public Caption As String
            ''' <summary>
            ''' Gets the permission's current value from the user setting, for filling the box when
            ''' the users agree.
            ''' </summary>
            Public Read As Func(Of DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, Boolean)
            ''' <summary>
            ''' Stores the box's value into the user setting; it is called only when the box is not
            ''' indeterminate.
            ''' </summary>
            Public Write As Action(Of DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, Boolean)
            ''' <summary>
            ''' Picks this permission's merge entry out of an edit state. Its CheckState is
            ''' Indeterminate when the users differ, and after OK it holds the box's final state.
            ''' </summary>
            Public State As Func(Of CUserEditState, CCheckBox)
            Public Box As CheckBox
        End Class
        ''' <summary>
        ''' The order of the AddFunctionCheck calls sets each row's index, and with it the box name,
        ''' the vertical position and the order in which the rows are read and written.
        ''' </summary>
        Private myFunctionChecks As New List(Of CFunctionCheck)

        ''' <summary>True once the form shows the user; typing before that is the dialog's own filling.</summary>
        Private myShown As Boolean

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice, ByVal blnSingleEdit As Boolean)
            MyBase.New()
            myParameterInfo = objParameterInfo
            myDeviceInfo = objDeviceInfo
            mySingleEdit = blnSingleEdit
            ' Error messages from the validation in btnOK_Click are shown with the caller's title.
            myMessageBox = New Library.CMessageBox(objParameterInfo.MessageBoxTitle)
            Me.lblUserName_Acs = NewLabel("lblUserName_Acs", 12)
            Me.txtUserName = NewText("txtUserName", 12)
            Me.lblPassword_Acs = NewLabel("lblPassword_Acs", 40)
            Me.txtPassword = NewText("txtPassword", 40)
            Me.txtPassword.PasswordChar = "*"c
            Me.lblMailAddress_Acs = NewLabel("lblMailAddress_Acs", 68)
            Me.txtMailAddress = NewText("txtMailAddress", 68)
            Me.lblPINCode_Acs = NewLabel("lblPINCode_Acs", 96)
            Me.txtPINCode = NewText("txtPINCode", 96)
            Me.txtPINCode.PasswordChar = "*"c
            Me.lblTrack_Acs = NewLabel("lblTrack_Acs", 124)
            ' DropDownList allows only the listed tracks to be picked; no free text can be typed.
            Me.cmbTrack = New ComboBox With {.Name = "cmbTrack", .DropDownStyle = ComboBoxStyle.DropDownList}
            Me.cmbTrack.SetBounds(180, 122, 280, 20)
            Me.chkAccountStop_Acs = New CheckBox With {.Name = "chkAccountStop_Acs", .Text = ResourceText("chkAccountStop_Acs")}
            Me.chkAccountStop_Acs.SetBounds(12, 150, 448, 24)
            Me.ctlLimit = New UserControl.UCtlLimitSettingAll With {.Name = "ctlLimit"}
            Me.ctlLimit.Location = New Drawing.Point(12, 356)
            Me.ctlEmpowermentAuthority = New GUI.MdiChild.AuthSetting.UserControl.UCtlEmpowermentAuthority With {.Name = "ctlEmpowermentAuthority"}
            Me.ctlEmpowermentAuthority.Location = New Drawing.Point(12, 490)
            Me.chkCopyCustomPatternEnable = New CheckBox With {.Name = "chkCopyCustomPatternEnable", .Text = ResourceText("tbFuncLimit.tabCustomPattern.grpCustomPattern.chkCopyCustomPatternEnable")}
            Me.cmbCopyCustomPattern = New ComboBox With {.Name = "cmbCopyCustomPattern", .DropDownStyle = ComboBoxStyle.DropDownList}
            Me.chkScanCustomPatternEnable = New CheckBox With {.Name = "chkScanCustomPatternEnable", .Text = ResourceText("tbFuncLimit.tabCustomPattern.grpScanCustomPattern.chkScanCustomPatternEnable")}
            Me.cmbScanCustomPattern = New ComboBox With {.Name = "cmbScanCustomPattern", .DropDownStyle = ComboBoxStyle.DropDownList}
            ' The pattern controls start at x=520, to the right of the admin-rights control placed
            ' at (12, 490).
            Me.chkCopyCustomPatternEnable.SetBounds(520, 490, 260, 22)
            Me.cmbCopyCustomPattern.SetBounds(540, 514, 240, 20)
            Me.chkScanCustomPatternEnable.SetBounds(520, 542, 260, 22)
            Me.cmbScanCustomPattern.SetBounds(540, 566, 240, 20)
            ' The group must exist before the AddFunctionCheck calls, because each call adds a box
            ' to it and resizes it.
            Me.grpFunctionLimit = New GroupBox With {.Name = "grpFunctionLimit", .Text = CResource.GetResource("ListColumn_FunctionLimit")}
            ' There are fourteen rows. After the last call (index 13) the group height is 28 + 14
            ' * 22 = 336, so from top 12 it ends at 348, just above ctlLimit at y=356.
            AddFunctionCheck("ListColumn_ColorEnabled", Function(o) o.ColorPrint.IsPrint, Sub(o, v) o.ColorPrint.IsPrint = v, Function(st) st.ColorEnabledCheck)
            AddFunctionCheck("ListColumn_BwEnabled", Function(o) o.BwPrint.IsPrint, Sub(o, v) o.BwPrint.IsPrint = v, Function(st) st.BwEnabledCheck)
            AddFunctionCheck("ListColumn_ColorSendEnabled", Function(o) o.ColorSend.IsSend, Sub(o, v) o.ColorSend.IsSend = v, Function(st) st.ColorSendEnabledCheck)
            AddFunctionCheck("ListColumn_CopyEnabled", Function(o) o.FunctionLimit.IsEnableCopy, Sub(o, v) o.FunctionLimit.IsEnableCopy = v, Function(st) st.CopyEnabledCheck)
            AddFunctionCheck("ListColumn_ScanEnabled", Function(o) o.FunctionLimit.IsEnableScan, Sub(o, v) o.FunctionLimit.IsEnableScan = v, Function(st) st.ScanEnabledCheck)
            AddFunctionCheck("ListColumn_FaxEnabled", Function(o) o.FunctionLimit.IsEnableFaxSend, Sub(o, v) o.FunctionLimit.IsEnableFaxSend = v, Function(st) st.FaxEnabledCheck)
            AddFunctionCheck("ListColumn_PrintEnabled", Function(o) o.FunctionLimit.IsEnablePrint, Sub(o, v) o.FunctionLimit.IsEnablePrint = v, Function(st) st.PrintEnabledCheck)
            AddFunctionCheck("ListColumn_PrinterSendEnabled", Function(o) o.FunctionLimit.IsEnablePrintSend, Sub(o, v) o.FunctionLimit.IsEnablePrintSend = v, Function(st) st.PrintSendEnabledCheck)
            AddFunctionCheck("ListColumn_BoxEnabled", Function(o) o.FunctionLimit.IsEnableBox, Sub(o, v) o.FunctionLimit.IsEnableBox = v, Function(st) st.BoxEnabledCheck)
            AddFunctionCheck("ListColumn_ScanToUSBSendEnabled", Function(o) o.FunctionLimit.IsEnableScanToUsb, Sub(o, v) o.FunctionLimit.IsEnableScanToUsb = v, Function(st) st.ScanToUSBEnabledCheck)
            AddFunctionCheck("ListColumn_EnableWebBrowser", Function(o) o.FunctionLimit.IsEnableWebBrowser, Sub(o, v) o.FunctionLimit.IsEnableWebBrowser = v, Function(st) st.EnableWebBrowser)
            AddFunctionCheck("ListColumn_MobilePrint", Function(o) o.FunctionLimit.IsEnableMobilePrint, Sub(o, v) o.FunctionLimit.IsEnableMobilePrint = v, Function(st) st.EnableMobilePrint)
            AddFunctionCheck("ListColumn_EnableUSBtoBox", Function(o) o.FunctionLimit.IsEnableUsbRead, Sub(o, v) o.FunctionLimit.IsEnableUsbRead = v, Function(st) st.EnableUsbRead)
            AddFunctionCheck("ListColumn_EnableAuthDevice", Function(o) o.FunctionLimit.IsEnableAuthDevice, Sub(o, v) o.FunctionLimit.IsEnableAuthDevice = v, Function(st) st.EnableAuthDevice)
            Me.pnlButtons = New Panel With {.Name = "pnlButtons", .Dock = DockStyle.Bottom, .Height = 40}
            Me.btnOK = New Button With {.Name = "btnOK", .Text = "OK"}
            ' Cancel closes the dialog through its DialogResult without a handler. OK has none, so
            ' btnOK_Click decides when the dialog closes.
            Me.btnCancel = New Button With {.Name = "btnCancel", .Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Me.btnOK.SetBounds(376, 8, 100, 26)
            Me.btnCancel.SetBounds(484, 8, 100, 26)
            Me.ToolTip1 = New ToolTip
            Me.pnlButtons.Controls.AddRange(New Control() {Me.btnOK, Me.btnCancel})
            Me.pnlContent = New Panel With {.Name = "pnlContent", .Dock = DockStyle.Fill, .AutoScroll = True}
            Me.pnlContent.Controls.AddRange(New Control() {Me.lblUserName_Acs, Me.txtUserName, Me.lblPassword_Acs, Me.txtPassword, Me.lblMailAddress_Acs, Me.txtMailAddress, _
                                                Me.lblPINCode_Acs, Me.txtPINCode, Me.lblTrack_Acs, Me.cmbTrack, Me.chkAccountStop_Acs, Me.ctlLimit, Me.grpFunctionLimit, Me.ctlEmpowermentAuthority, _
                                                Me.chkCopyCustomPatternEnable, Me.cmbCopyCustomPattern, Me.chkScanCustomPatternEnable, Me.cmbScanCustomPattern})
            ' The admin rights sit below the limits; the fields scroll above the buttons when the form is smaller.
            Me.Controls.AddRange(New Control() {Me.pnlContent, Me.pnlButtons})
            Me.Name = "FEdit"
            Library.CFormUtility.SetFormStyle(Me, Library.CFormUtility.FormSizeType.Size_800_600, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Nothing, objParameterInfo.HelpFolderPath, True)
            ' An empty control name gives the bare key "GUI.Setting.Authentication.User.FEdit" (no
            ' trailing dot), which is used as the form title.
            Me.Text = ResourceText("")
            ' The user name identifies one user, so it is edited only for a single user.
            Me.txtUserName.Enabled = blnSingleEdit
            ' Both controls get the same define item and share the form's tooltip.
            Me.ctlLimit.InitControl(Define.Validater.DefAuth_AuthUserSetting, Me.ToolTip1)
            Me.ctlEmpowermentAuthority.InitControl(Define.Validater.DefAuth_AuthUserSetting, Me.ToolTip1)
        End Sub

        ''' <summary>Adds one permission check box to the function-limit group.</summary>
        Private Sub AddFunctionCheck(ByVal strCaptionKey As String, _
                                     ByVal fncRead As Func(Of DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, Boolean), _
                                     ByVal subWrite As Action(Of DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting, Boolean), _
                                     ByVal fncState As Func(Of CUserEditState, CCheckBox))
            ' This is read before the Add, so the first box gets index 0. For example, index 2
            ' gives the name "chkFunction2_Acs" and a top of 20 + 2 * 22 = 64.
            Dim intIndex As Integer = myFunctionChecks.Count
            Dim chk As New CheckBox With {.Name = "chkFunction" & intIndex.ToString() & "_Acs", .Text = CResource.GetResource(strCaptionKey)}
            chk.SetBounds(12, 20 + intIndex * 22, 280, 20)
            Me.grpFunctionLimit.Controls.Add(chk)
            ' The group is grown on every call so it always fits the rows added so far: height 28
            ' + (index + 1) * 22.
            Me.grpFunctionLimit.SetBounds(476, 12, 300, 28 + (intIndex + 1) * 22)
            myFunctionChecks.Add(New CFunctionCheck With {.Caption = strCaptionKey, .Read = fncRead, .Write = subWrite, .State = fncState, .Box = chk})
        End Sub

        ''' <summary>
        ''' Labels sit at x=12, 164 wide, 2 pixels lower than their text box so the texts line up.
        ''' For example, lblPassword_Acs at 40 gets top 42, and its text comes from the resource
        ''' keyed by its own name.
        ''' </summary>
        Private Function NewLabel(ByVal strName As String, ByVal intTop As Integer) As Label
            Dim lbl As New Label With {.Name = strName, .Text = ResourceText(strName)}
            lbl.SetBounds(12, intTop + 2, 164, 20)
            Return lbl
        End Function

        ''' <summary>
        ''' Text boxes start at x=180, just right of the label column that ends at 12 + 164 = 176.
        ''' </summary>
        Private Function NewText(ByVal strName As String, ByVal intTop As Integer) As TextBox
            Dim txt As New TextBox With {.Name = strName}
            txt.SetBounds(180, intTop, 280, 20)
            Return txt
        End Function

        ''' <summary>
        ''' Control keys are qualified by the form's resource prefix. For example, "lblTrack_Acs"
        ''' becomes "GUI.Setting.Authentication.User.FEdit.lblTrack_Acs".
        ''' </summary>
        Private Function ResourceText(ByVal strControl As String) As String
            Return CResource.GetResource("GUI.Setting.Authentication.User.FEdit" & If(strControl = "", "", "." & strControl))
        End Function

        ''' <summary>Position of the user in the list (-1 for a batch edit); the duplicate check skips it.</summary>
        Public Property ListIndex() As Integer
            Get
                Return myListIndex
            End Get
            Set(ByVal Value As Integer)
                myListIndex = Value
            End Set
        End Property

        ''' <summary>The tracks a user can belong to (the track combo).</summary>
        Public Property TrackInfoCollection() As DataObjectV719.Device.UserAuth.CTrackInfoCollection
            Get
                Return myTrackInfoCollection
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.CTrackInfoCollection)
                myTrackInfoCollection = Value
            End Set
        End Property

        ''' <summary>The user being edited; after OK it holds the values entered.</summary>
        Public Property EditUserInfo() As DataObjectV719.Device.UserAuth.CUserInfo
            Get
                Return myEditUserInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.CUserInfo)
                myEditUserInfo = Value
            End Set
        End Property

        ''' <summary>The user as the device holds it (the counter limits compare with it).</summary>
        Public Property OriginalUserInfo() As DataObjectV719.Device.UserAuth.CUserInfo
            Get
                Return myOriginalUserInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.CUserInfo)
                myOriginalUserInfo = Value
            End Set
        End Property

        ''' <summary>Number of boxes the user owns on the device.</summary>
        Public Property UserBoxCount() As Integer
            Get
                Return myUserBoxCount
            End Get
            Set(ByVal Value As Integer)
                myUserBoxCount = Value
            End Set
        End Property

        ''' <summary>What the users of a batch edit share (built by the caller with Compare).</summary>
        Public Property EditState() As CUserEditState
            Get
                Return myEditState
            End Get
            Set(ByVal Value As CUserEditState)
                myEditState = Value
            End Set
        End Property

        ''' <summary>The user list the entry belongs to (the VLAN dialog uses the VLAN data).</summary>
        Protected Overridable ReadOnly Property Authentication() As DataObjectV719.Device.CAuthentication
            Get
                ' Only the validation in btnOK_Click goes through this property. ObjectToGUI reads
                ' the custom patterns and UserAndTrack from myDeviceInfo.DeviceData directly.
                Return myDeviceInfo.DeviceData.Authentication
            End Get
        End Property

        ''' <summary>
        ''' The device-side authentication settings passed to the validator; FEditVLAN returns the
        ''' VLAN data instead.
        ''' </summary>
        Protected Overridable ReadOnly Property AuthDeviceSetting() As DataObjectV719.Device.AdminSetting.Permanent.CAuthDeviceSetting
            Get
                Return myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
            End Get
        End Property

        ''' <summary>
        ''' Filling happens on Load rather than in the constructor, so the properties set after
        ''' construction are already in place.
        ''' </summary>
        Private Sub FEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ObjectToGUI()
        End Sub

        Private Sub ObjectToGUI()
            Dim objSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = myEditUserInfo.AuthUserSetting
            ' The name of the edit user is shown even in a batch edit, where the box is disabled.
            Me.txtUserName.Text = objSetting.UserName
            ' A text the users do not share starts empty. Text_Changed then marks it as set only
            ' if the user changes it.
            Me.txtPassword.Text = If(myEditState.PasswordText.Equals, objSetting.Password, "")
            Me.txtMailAddress.Text = If(myEditState.MailAddressText.Equals, objSetting.Address, "")
            Me.txtPINCode.Text = If(myEditState.PINCode.Equals, objSetting.PINCode, "")
            Dim aryTracks As New ArrayList
            ' The first item, with an empty value, stands for no track; tracks with an empty name
            ' are skipped.
            aryTracks.Add(New CComboBoxListItem("", ""))
            If myTrackInfoCollection IsNot Nothing Then
                For Each objTrack As DataObjectV719.Device.UserAuth.CTrackInfo In myTrackInfoCollection
                    If objTrack.TrackSetting.TrackName <> "" Then
                        aryTracks.Add(New CComboBoxListItem(objTrack.TrackSetting.TrackName, objTrack.TrackSetting.TrackName))
                    End If
                Next
            End If
            ' Binding and selecting here raise SelectedIndexChanged. myShown is still False, so
            ' Text_Changed does not mark the track as set.
            Me.cmbTrack.DataSource = aryTracks
            Me.cmbTrack.DisplayMember = "DisplayMember"
            Me.cmbTrack.ValueMember = "ValueMember"
            ' A track the users do not share selects the empty first item.
            Me.cmbTrack.SelectedValue = If(myEditState.TrackCombo.Equals, objSetting.TrackName, "")
            If myEditState.AccountStopSetting.Equals Then
                Me.chkAccountStop_Acs.Checked = objSetting.IsAccountStop
            Else
                ' ThreeState is switched on only for a mixed flag, so a shared flag offers just
                ' checked and unchecked.
                Me.chkAccountStop_Acs.ThreeState = True
                Me.chkAccountStop_Acs.CheckState = CheckState.Indeterminate
            End If
            ' A permission the users of a batch edit do not share starts indeterminate.
            For Each objCheck As CFunctionCheck In myFunctionChecks
                ' Unlike the text items, the permissions are judged by the state's CheckState, not
                ' by its Equals.
                If objCheck.State(myEditState).CheckState = CheckState.Indeterminate Then
                    objCheck.Box.ThreeState = True
                    objCheck.Box.CheckState = CheckState.Indeterminate
                Else
                    objCheck.Box.Checked = objCheck.Read(objSetting)
                End If
            Next
            With myEditState
                Me.ctlEmpowermentAuthority.SetData(.EmpowermentAuthorityAdminSetting, .EmpowermentAuthorityEditAdminTypeSetting, .EmpowermentAuthorityBoxAdminSetting, _
                                                   .EmpowermentAuthoritySecuritySetting, .EmpowermentAuthorityNetworkSetting, .EmpowermentAuthorityAuthenticationSetting, _
                                                   .EmpowermentAuthorityAdminTypeSetting, objSetting.EmpowermentAuthority.AdminEx.AdminType, objSetting.EmpowermentAuthority, True, _
                                                   myDeviceInfo, .EmpowermentAuthorityAdminType_IntermediateDefault)
            End With
            SetCustomPattern(Me.chkCopyCustomPatternEnable, Me.cmbCopyCustomPattern, objSetting.CopyCustomPattern, _
                             myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.CopyCustomPattern, myEditState.CopyCustomPatternEnable, myEditState.CopyCustomPattern)
            SetCustomPattern(Me.chkScanCustomPatternEnable, Me.cmbScanCustomPattern, objSetting.ScanCustomPattern, _
                             myDeviceInfo.DeviceData.Authentication.AuthCustomPatternSetting.ScanCustomPattern, myEditState.ScanCustomPatternEnable, myEditState.ScanCustomPattern)
            ' With no original user, the edited setting serves as its own original for the counter
            ' limits.
            Dim objOriginal As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = If(myOriginalUserInfo Is Nothing, objSetting, myOriginalUserInfo.AuthUserSetting)
            Me.ctlLimit.SetData(objSetting, myEditUserInfo.AuthCounter, myEditUserInfo.IsExecuteCounterClear, objOriginal, myEditState.LimitSetting, _
                                myEditUserInfo.IsDisplayValue, myDeviceInfo.DeviceData.Authentication.AuthSetting.UserAndTrack, myDeviceInfo.IsMonoMachine)
            ' This is set last, so none of the assignments above count as user input.
            myShown = True
        End Sub

        Private Sub GUIToObject(ByVal objUserInfo As DataObjectV719.Device.UserAuth.CUserInfo)
            Dim objSetting As DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting = objUserInfo.AuthUserSetting
            ' The name is taken only for a single user, so a batch edit never renames the users.
            If mySingleEdit Then objSetting.UserName = Me.txtUserName.Text
            ' These texts are written unconditionally. In a batch edit, whether they were typed is
            ' recorded separately, by Text_Changed, in the edit state.
            objSetting.Password = Me.txtPassword.Text
            objSetting.Address = Me.txtMailAddress.Text
            objSetting.PINCode = Me.txtPINCode.Text
            ' No selection is stored as an empty track name, the same value as the placeholder
            ' item.
            objSetting.TrackName = If(Me.cmbTrack.SelectedValue Is Nothing, "", Convert.ToString(Me.cmbTrack.SelectedValue))
            ' An indeterminate flag (users differ and left untouched) keeps each user's own value.
            myEditState.AccountStopSetting.CheckState = Me.chkAccountStop_Acs.CheckState
            ' In a single edit the box is never three-state, so Checked always decides the value.
            If Me.chkAccountStop_Acs.CheckState <> CheckState.Indeterminate Then
                objSetting.IsAccountStop = Me.chkAccountStop_Acs.Checked
            End If
            ' As for the suspension: an indeterminate permission keeps each user's own value.
            For Each objCheck As CFunctionCheck In myFunctionChecks
                ' The merge entry takes the box's final state, for example Checked. An
                ' indeterminate box leaves the entry Indeterminate and skips Write, so each user
                ' keeps their own value.
                objCheck.State(myEditState).CheckState = objCheck.Box.CheckState
                If objCheck.Box.CheckState <> CheckState.Indeterminate Then objCheck.Write(objSetting, objCheck.Box.Checked)
            Next
            With myEditState
                ' The admin rights are read back with the same edit-state entries that SetData
                ' received.
                Me.ctlEmpowermentAuthority.GetData(objSetting.EmpowermentAuthority, .EmpowermentAuthorityAdminSetting, .EmpowermentAuthorityEditAdminTypeSetting, _
                                                   .EmpowermentAuthorityBoxAdminSetting, .EmpowermentAuthoritySecuritySetting, .EmpowermentAuthorityNetworkSetting, _
                                                   .EmpowermentAuthorityAuthenticationSetting, .EmpowermentAuthorityAdminTypeSetting, myDeviceInfo)
            End With
            GetCustomPattern(Me.chkCopyCustomPatternEnable, Me.cmbCopyCustomPattern, objSetting.CopyCustomPattern, myEditState.CopyCustomPatternEnable, myEditState.CopyCustomPattern)
            GetCustomPattern(Me.chkScanCustomPatternEnable, Me.cmbScanCustomPattern, objSetting.ScanCustomPattern, myEditState.ScanCustomPatternEnable, myEditState.ScanCustomPattern)
            ' The limit control receives the current counter-clear flag, and its result is stored
            ' back on the user.
            Dim blnClearCounter As Boolean = objUserInfo.IsExecuteCounterClear
            Me.ctlLimit.GetData(objSetting, blnClearCounter, myEditState.LimitSetting)
            objUserInfo.IsExecuteCounterClear = blnClearCounter
        End Sub

        ''' <summary>
        ''' The copy or scan panel pattern, as the track dialog shows it: the on/off box (indeterminate
        ''' when the users differ) and the pattern list - Full, Standard, Basic and the device's
        ''' enabled custom patterns, led by a "Default" placeholder when the users' patterns differ.
        ''' </summary>
        Private Sub SetCustomPattern(ByVal chk As CheckBox, ByVal cmb As ComboBox, ByVal objPattern As Object, ByVal objDevicePatterns As Object, _
                                     ByVal objEnableState As CCheckBox, ByVal objPatternState As CTextBox)
            ' objPattern and objDevicePatterns are typed Object, so IsEnable, CustomPattern,
            ' Custom1 to Custom3 and Name are resolved by late binding at run time.
            chk.Checked = CBool(objPattern.IsEnable)
            ' Only the state is set here, not ThreeState, so once the user clicks a mixed box it
            ' cannot be clicked back to mixed.
            If Not objEnableState.Equals Then chk.CheckState = CheckState.Indeterminate
            Dim aryItems As New ArrayList
            ' The placeholder is added first, so index 0 selects it below.
            If Not objPatternState.Equals Then aryItems.Add(New CComboBoxListItem("Default", CResource.GetResource("CustomPattern_Default")))
            For Each strPattern As String In New String() {"Full", "Standard", "Basic"}
                aryItems.Add(New CComboBoxListItem(strPattern, CResource.GetResource("CustomPattern_" & strPattern)))
            Next
            ' Only the device's enabled custom slots are offered, each with the value "CustomN"
            ' and the device's own name. For example, if only Custom2 is enabled, the list is
            ' Full, Standard, Basic and Custom2, plus Default first when mixed.
            Dim aryCustoms As Object() = {objDevicePatterns.Custom1, objDevicePatterns.Custom2, objDevicePatterns.Custom3}
            For intNo As Integer = 1 To 3
                If CBool(aryCustoms(intNo - 1).IsEnable) Then aryItems.Add(New CComboBoxListItem("Custom" & intNo.ToString(), Convert.ToString(aryCustoms(intNo - 1).Name)))
            Next
            ' Here the members are set before the DataSource, unlike the track combo.
            cmb.DisplayMember = "DisplayMember"
            cmb.ValueMember = "ValueMember"
            cmb.DataSource = aryItems
            If Not objPatternState.Equals Then
                cmb.SelectedIndex = 0
            Else
                cmb.SelectedValue = Convert.ToString(objPattern.CustomPattern)
            End If
            ' An indeterminate box counts as Checked, so a mixed on/off state leaves the list
            ' enabled.
            cmb.Enabled = chk.Checked
        End Sub

        ''' <summary>The "Default" placeholder keeps each user's own pattern; any real choice is applied to all.</summary>
        Private Sub GetCustomPattern(ByVal chk As CheckBox, ByVal cmb As ComboBox, ByVal objPattern As Object, ByVal objEnableState As CCheckBox, ByVal objPatternState As CTextBox)
            ' The box's state is recorded whether or not it is mixed. A still-indeterminate box
            ' leaves IsEnable of each user unchanged.
            objEnableState.CheckState = chk.CheckState
            If chk.CheckState <> CheckState.Indeterminate Then objPattern.IsEnable = chk.Checked
            ' No selection is treated like the placeholder and changes nothing.
            Dim strValue As String = If(cmb.SelectedValue Is Nothing, "Default", cmb.SelectedValue.ToString())
            ' A disabled list (box unchecked) or the placeholder leaves the pattern and its state
            ' as they were. For example, a checked box with Standard selected stores "Standard"
            ' and marks the pattern as set.
            If cmb.Enabled AndAlso strValue <> "Default" Then
                objPattern.CustomPattern = strValue
                objPatternState.CheckState = CheckState.Checked
            End If
        End Sub

        Private Sub CustomPatternEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCopyCustomPatternEnable.CheckedChanged, chkScanCustomPatternEnable.CheckedChanged
            ' Returns while either list is still unassigned. When it runs, both lists are updated
            ' whichever box raised the event.
            If Me.cmbCopyCustomPattern Is Nothing OrElse Me.cmbScanCustomPattern Is Nothing Then Return
            Me.cmbCopyCustomPattern.Enabled = Me.chkCopyCustomPatternEnable.Checked
            Me.cmbScanCustomPattern.Enabled = Me.chkScanCustomPatternEnable.Checked
        End Sub

        ''' <summary>In a batch edit a text typed into a mixed item is applied to every user.</summary>
        Private Sub Text_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged, txtMailAddress.TextChanged, txtPINCode.TextChanged, cmbTrack.SelectedIndexChanged
            ' Changes made while ObjectToGUI fills the form are ignored; only the user's edits
            ' mark an item.
            If Not myShown Then Return
            If sender Is Me.txtPassword Then myEditState.PasswordText.CheckState = CheckState.Checked
            If sender Is Me.txtMailAddress Then myEditState.MailAddressText.CheckState = CheckState.Checked
            If sender Is Me.txtPINCode Then myEditState.PINCode.CheckState = CheckState.Checked
            ' The track combo goes through SelectedIndexChanged, so picking a different track
            ' marks it, even the empty one.
            If sender Is Me.cmbTrack Then myEditState.TrackCombo.CheckState = CheckState.Checked
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
            ' The values are written into the edited user before validation, so a failed check
            ' leaves them in it and in the edit state.
            GUIToObject(myEditUserInfo)
            ' A batch edit is not validated here and closes with OK directly.
            If mySingleEdit Then
                Dim strErrorResource As String = ""
                ' The list index lets the validator skip the user's own entry in the duplicate
                ' check, and strErrorResource carries the message key back.
                If Not Utility.CUser.Validator(myEditUserInfo, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, Me.Authentication.AuthSetting, _
                                               myListIndex, Me.Authentication.UserCollection, Me.Authentication.TrackCollection, _
                                               Utility.CUser.IsVisibleTrackSetting(myDeviceInfo), strErrorResource, Me.AuthDeviceSetting) Then
                    ' The validator marks the entry as an error; the dialog stays open for a correction.
                    myEditUserInfo.EditFlag = If(myOriginalUserInfo Is Nothing, myEditUserInfo.EditFlag, myOriginalUserInfo.EditFlag)
                    ' The dialog stays open; DialogResult is not set, so the user can correct the
                    ' entry and press OK again.
                    myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
                    Return
                End If
            End If
            ' Setting DialogResult closes the modal dialog; this is reached only by a batch edit
            ' or a user that passed validation.
            Me.DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
