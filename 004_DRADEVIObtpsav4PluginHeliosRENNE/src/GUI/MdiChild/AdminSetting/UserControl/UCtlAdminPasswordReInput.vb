' Edits one password setting with a check box and up to three password boxes, and reports it to
' the settings screen in two ways: GetData for saving, and GetValue and GetText for comparing and
' listing. InitControl picks the mode first, either on/off messages or changed / not changed
' messages. SetData then stores the loaded state in myCheckInit and myPasswordInit and fills the
' boxes. While the whole control is disabled, GetData and GetValue answer from that stored state
' instead of the boxes, so the loaded setting is reported unchanged. A change of the check box or
' of any of the three boxes raises DataChanged so the host can read the value again.
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.MdiChild.AdminSetting.UserControl

    ''' <summary>
    ''' Sets a password with a check box ("set the password"), the present password (txtOldPassword),
    ''' the new one (txtItem) and the new one again (txtRePassword); the boxes follow the check box.
    ''' Set up with on/off messages (WebDAV counter password) it lists as UCtlAdminCheckText does;
    ''' set up with changed / not changed / initial messages (FTP print password) it lists and
    ''' compares whether the password is being changed.
    ''' </summary>
    Public Class UCtlAdminPasswordReInput
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised with this control as sender, passing on the inner control's event args, whenever
        ''' the check box or one of the three text boxes changes; this includes a check box change
        ''' made by SetData.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkData_Acs As CheckBox
        Friend lblTitleName_Acs As Label
        Friend lblOldPassword_Acs As Label
        Friend lblRePassword_Acs As Label
        Friend WithEvents txtItem As PsaInputText
        Friend WithEvents txtOldPassword As PsaInputText
        Friend WithEvents txtRePassword As PsaInputText
        Friend lblDetail As Label

        ''' <summary>
        ''' Read only by GetText for the no-setting message; while it is Nothing, GetText returns an
        ''' empty string in that case.
        ''' </summary>
        Private myParameterInfo As CParameterInfo
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""
        Private myChangedMessage As String = ""
        Private myNotChangedMessage As String = ""
        Private myInitMessage As String = ""
        ''' <summary>
        ''' Set by whichever InitControl overload was called. True makes the check box mean "change
        ''' the password" and makes GetValue return the changed / not changed messages instead of
        ''' the password.
        ''' </summary>
        Private myIsChangeMode As Boolean = False
        Private myDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes
        ''' <summary>
        ''' myCheckInit and myPasswordInit hold what SetData was given. GetData, GetValue and
        ''' GetText fall back on them while the control is disabled or the password is not being
        ''' changed.
        ''' </summary>
        Private myCheckInit As Boolean
        Private myPasswordInit As String = ""

        ''' <summary>
        ''' Builds the layout in code: the check box on top, then three label/box rows 28 pixels
        ''' apart (present, new, new again) with the boxes at x 184, and the help text below.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.chkData_Acs = New CheckBox()
            Me.lblOldPassword_Acs = New Label()
            Me.txtOldPassword = New PsaInputText()
            Me.lblTitleName_Acs = New Label()
            Me.txtItem = New PsaInputText()
            Me.lblRePassword_Acs = New Label()
            Me.txtRePassword = New PsaInputText()
            Me.lblDetail = New Label()
            Me.SuspendLayout()
            Me.chkData_Acs.Name = "chkData_Acs"
            Me.chkData_Acs.SetBounds(0, 0, 400, 24)
            Me.lblOldPassword_Acs.Name = "lblOldPassword_Acs"
            Me.lblOldPassword_Acs.SetBounds(20, 30, 160, 20)
            Me.txtOldPassword.Name = "txtOldPassword"
            Me.txtOldPassword.Location = New Drawing.Point(184, 28)
            Me.lblTitleName_Acs.Name = "lblTitleName_Acs"
            Me.lblTitleName_Acs.SetBounds(20, 58, 160, 20)
            Me.txtItem.Name = "txtItem"
            Me.txtItem.Location = New Drawing.Point(184, 56)
            Me.lblRePassword_Acs.Name = "lblRePassword_Acs"
            Me.lblRePassword_Acs.SetBounds(20, 86, 160, 20)
            Me.txtRePassword.Name = "txtRePassword"
            Me.txtRePassword.Location = New Drawing.Point(184, 84)
            Me.lblDetail.Name = "lblDetail"
            Me.lblDetail.SetBounds(0, 112, 400, 28)
            Me.Controls.AddRange(New Control() {Me.chkData_Acs, Me.lblOldPassword_Acs, Me.txtOldPassword, Me.lblTitleName_Acs, Me.txtItem, Me.lblRePassword_Acs, Me.txtRePassword, Me.lblDetail})
            Me.Size = New Drawing.Size(404, 144)
            Me.ResumeLayout(False)
        End Sub

#Region "外部で使用するプロパティ"
        Public Property CheckText() As String
            Get
                Return Me.chkData_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.chkData_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return Me.lblTitleName_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblTitleName_Acs.Text = Value
            End Set
        End Property

        Public Property LabelOldPasswordText() As String
            Get
                Return Me.lblOldPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblOldPassword_Acs.Text = Value
            End Set
        End Property

        Public Property LabelRePasswordText() As String
            Get
                Return Me.lblRePassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                Me.lblRePassword_Acs.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return Me.lblDetail.Text
            End Get
            Set(ByVal Value As String)
                Me.lblDetail.Text = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads from txtItem only but writes all three boxes, so the three mask alike when set
        ''' through here.
        ''' </summary>
        Public Property PasswordChar() As Char
            Get
                Return Me.txtItem.PasswordChar
            End Get
            Set(ByVal Value As Char)
                Me.txtItem.PasswordChar = Value
                Me.txtOldPassword.PasswordChar = Value
                Me.txtRePassword.PasswordChar = Value
            End Set
        End Property
#End Region

#Region "データセット・ゲット"
        ''' <summary>Whether the password is written, the password, and whether the present password is asked for.</summary>
        Public Sub SetData(ByVal _Write As Boolean, ByVal _Password As String, ByVal _CheckOldPassword As Boolean)
            ' The stored state is taken before the check box is set, so handlers of the
            ' DataChanged that follows already see it. A Nothing password is stored as an empty
            ' string.
            myCheckInit = _Write
            myPasswordInit = If(_Password, "")
            Me.chkData_Acs.Checked = _Write
            Me.txtItem.Text = myPasswordInit
            Me.txtRePassword.Text = myPasswordInit
            ' The present password is never prefilled; it has to be typed each time.
            Me.txtOldPassword.Text = ""
            ' The present-password row is shown only when asked for. SetControlEnabled still
            ' enables or disables it with the other rows, whatever its visibility.
            Me.lblOldPassword_Acs.Visible = _CheckOldPassword
            Me.txtOldPassword.Visible = _CheckOldPassword
            ' Called directly because CheckedChanged does not fire when Checked already had the
            ' given value.
            SetControlEnabled()
        End Sub

        ''' <summary>The present password; the check box then means "change it".</summary>
        Public Sub SetData(ByVal _Password As String)
            ' Reuses the full overload to store _Password with the check box off and no
            ' present-password row. It then clears the new-password boxes, so a change must be
            ' typed from scratch; GetData(String) returns the stored password until the box is
            ' checked.
            SetData(False, _Password, False)
            Me.txtItem.Text = ""
            Me.txtRePassword.Text = ""
            SetControlEnabled()
        End Sub

        Public Sub GetData(ByRef _Write As Boolean, ByRef _Password As String, ByRef _ReInputPassword As String, ByRef _CurrentPassword As String)
            ' While disabled, the stored password is returned both as the password and as the
            ' retyped one, so the two always match.
            If Me.Enabled Then
                _Write = Me.chkData_Acs.Checked
                _Password = Me.txtItem.Text
                _ReInputPassword = Me.txtRePassword.Text
                _CurrentPassword = Me.txtOldPassword.Text
            Else
                _Write = myCheckInit
                _Password = myPasswordInit
                _ReInputPassword = myPasswordInit
            End If
        End Sub

        ''' <summary>The new password while it is being changed, else the present one.</summary>
        Public Sub GetData(ByRef _Password As String)
            ' Example: after SetData("old"), an unchecked box returns "old", a checked box with
            ' "new" typed returns "new", and a disabled control returns "old" whatever the box
            ' says.
            If Me.Enabled AndAlso Me.chkData_Acs.Checked Then
                _Password = Me.txtItem.Text
            Else
                _Password = myPasswordInit
            End If
        End Sub

        Public Function GetValue() As String
            ' Change mode reports only whether a change is under way, never the password itself.
            If myIsChangeMode Then
                If Me.Enabled AndAlso Me.chkData_Acs.Checked Then Return myChangedMessage
                Return myNotChangedMessage
            End If
            ' On/off mode gives the flag text followed directly by the password. For example,
            ' checked with "abc" typed gives "Trueabc"; enabled but unchecked gives "False"
            ' whatever is typed.
            If Me.Enabled AndAlso Me.chkData_Acs.Checked Then Return Convert.ToString(True) & Me.txtItem.Text
            If Me.Enabled Then Return Convert.ToString(False)
            ' Disabled gives the stored state in the same form: SetData(True, "pw", ...) gives
            ' "Truepw", and SetData(False, ...) gives "False".
            Return Convert.ToString(myCheckInit) & If(myCheckInit, myPasswordInit, "")
        End Function

        Public Function GetText() As String
            ' Values are shown while enabled, or when myDispSpread asks for them on the list even
            ' while disabled; otherwise the no-setting message is shown.
            If Me.Enabled OrElse Common.CConst.GetDoDispValueOnSpread(myDispSpread) Then
                If myIsChangeMode Then
                    ' In change mode, with no password loaded and the box off, the initial message
                    ' (if one was given) is shown instead of "not changed".
                    If myPasswordInit = "" AndAlso Not Me.chkData_Acs.Checked AndAlso myInitMessage <> "" Then Return myInitMessage
                    Return GetValue()
                End If
                ' The password is masked with one asterisk per character, so 5 characters give
                ' "*****" after the on message and DISP_SEPARATER. This reads the live check box
                ' even when the control is disabled but shown on the list.
                If Me.chkData_Acs.Checked Then Return myOnMessage & GUI.Common.CConst.DISP_SEPARATER & New String("*"c, Me.txtItem.Text.Length)
                Return myOffMessage
            End If
            If myParameterInfo Is Nothing Then Return ""
            Return myParameterInfo.GetNoSettingMessage()
        End Function
#End Region

        ''' <summary>
        ''' The rows are enabled only while the box is checked. No DoControlEnable setting is
        ''' consulted here, so they always follow the check box.
        ''' </summary>
        Private Sub SetControlEnabled()
            Dim blnOn As Boolean = Me.chkData_Acs.Checked
            Me.lblTitleName_Acs.Enabled = blnOn
            Me.txtItem.Enabled = blnOn
            Me.lblOldPassword_Acs.Enabled = blnOn
            Me.txtOldPassword.Enabled = blnOn
            Me.lblRePassword_Acs.Enabled = blnOn
            Me.txtRePassword.Enabled = blnOn
        End Sub

        ''' <summary>
        ''' The rows are enabled or disabled before notifying, so listeners see the new enabled
        ''' state.
        ''' </summary>
        Private Sub chkData_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkData_Acs.CheckedChanged
            SetControlEnabled()
            RaiseEvent DataChanged(Me, e)
        End Sub

        Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItem.TextChanged, txtOldPassword.TextChanged, txtRePassword.TextChanged
            RaiseEvent DataChanged(Me, e)
        End Sub

#Region "初期化"
        ''' <summary>As UCtlAdminCheckText: the password's definition item, on / off messages.</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByVal enmControlType As PsaInputText.ControlType, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strOnMessage As String, _
                               ByVal strOffMessage As String, _
                               ByVal strTitle As String, _
                               ByVal enmControlEnable As Common.CConst.DoControlEnable, _
                               ByVal enmReadOnly As Common.CConst.IsReadOnly, _
                               Optional ByVal enmDispSpread As Common.CConst.DoDispValueOnSpread = Common.CConst.DoDispValueOnSpread.Yes)
            ' On/off mode clears change mode, so later GetValue calls return the flag-and-password
            ' form. All three boxes share objDefineItem and enmControlType, each tied to its own
            ' label.
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            myDispSpread = enmDispSpread
            myIsChangeMode = False
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            Me.txtOldPassword.InitControl(objDefineItem, enmControlType, Me.lblOldPassword_Acs, Nothing, objToolTip)
            Me.txtItem.InitControl(objDefineItem, enmControlType, Me.lblTitleName_Acs, Nothing, objToolTip)
            Me.txtRePassword.InitControl(objDefineItem, enmControlType, Me.lblRePassword_Acs, Nothing, objToolTip)
            SetControlEnabled()
        End Sub

        ''' <summary>Change mode: the list shows strChanged / strNotChanged (strInit while no password is set).</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, _
                               ByRef objToolTip As ToolTip, _
                               ByVal objParameterInfo As CParameterInfo, _
                               ByVal strChanged As String, _
                               ByVal strNotChanged As String, _
                               ByVal strInit As String)
            myParameterInfo = objParameterInfo
            myChangedMessage = strChanged
            myNotChangedMessage = strNotChanged
            myInitMessage = strInit
            myIsChangeMode = True
            CCheckBox.InitControl(Me.chkData_Acs, objToolTip)
            ' Change mode forces the Password control type on all three boxes instead of taking
            ' one from the caller.
            Me.txtOldPassword.InitControl(objDefineItem, PsaInputText.ControlType.Password, Me.lblOldPassword_Acs, Nothing, objToolTip)
            Me.txtItem.InitControl(objDefineItem, PsaInputText.ControlType.Password, Me.lblTitleName_Acs, Nothing, objToolTip)
            Me.txtRePassword.InitControl(objDefineItem, PsaInputText.ControlType.Password, Me.lblRePassword_Acs, Nothing, objToolTip)
            SetControlEnabled()
        End Sub
#End Region

    End Class

End Namespace
