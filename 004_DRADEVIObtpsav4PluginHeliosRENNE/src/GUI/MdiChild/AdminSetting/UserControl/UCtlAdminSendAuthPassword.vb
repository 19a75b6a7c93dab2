' Counterpart of plugin 001's control of the same name (fax send-authentication password), set up
' and compared as plugin 004's CSendAuth does.
Namespace GUI.MdiChild.AdminSetting.UserControl
    ''' <summary>
    ''' Fax send approval: destination confirmation display (CheckText), approval password on/off
    ''' (CheckSubText) and the password (LabelText). The password box starts empty; an empty box
    ''' leaves the device's password as it is.
    ''' </summary>
    Public Class UCtlAdminSendAuthPassword
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Raised by Changed for every change of either checkbox or the password box. This includes
        ''' the changes SetData makes, because the WithEvents handlers are attached from the
        ''' constructor on.
        ''' </summary>
        Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Friend WithEvents chkDestCheck_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents chkAuthPassword_Acs As System.Windows.Forms.CheckBox
        Friend WithEvents lblPassword As System.Windows.Forms.Label
        Friend WithEvents txtPassword As GUI.UserComponent.PsaInputText
        Friend WithEvents lblDetail As System.Windows.Forms.Label
        ''' <summary>
        ''' Values passed to the last SetData call. While the control is disabled, GetData returns
        ''' these instead of reading the checkboxes.
        ''' </summary>
        Private myOriginalDestCheck As Boolean
        Private myOriginalAuthPassword As Boolean
        Private myParameterInfo As CParameterInfo
        ''' <summary>
        ''' An empty message makes OnOff fall back to the resource text.
        ''' </summary>
        Private myOnMessage As String = ""
        Private myOffMessage As String = ""

        Public Sub New()
            MyBase.New()
            chkDestCheck_Acs = New System.Windows.Forms.CheckBox
            chkAuthPassword_Acs = New System.Windows.Forms.CheckBox
            lblPassword = New System.Windows.Forms.Label
            txtPassword = New GUI.UserComponent.PsaInputText
            lblDetail = New System.Windows.Forms.Label
            chkDestCheck_Acs.Name = "chkDestCheck_Acs"
            chkAuthPassword_Acs.Name = "chkAuthPassword_Acs"
            lblPassword.Name = "lblPassword"
            txtPassword.Name = "txtPassword"
            lblDetail.Name = "lblDetail"
            chkDestCheck_Acs.SetBounds(0, 0, 400, 24)
            chkAuthPassword_Acs.SetBounds(0, 26, 400, 24)
            lblPassword.SetBounds(16, 54, 160, 20)
            txtPassword.SetBounds(180, 52, 200, 22)
            ' The password box accepts at most 8 characters.
            txtPassword.MaxLength = 8
            lblDetail.SetBounds(0, 80, 400, 40)
            Me.Controls.AddRange(New Control() {chkDestCheck_Acs, chkAuthPassword_Acs, lblPassword, txtPassword, lblDetail})
        End Sub

        Public Property CheckText() As String
            Get
                Return chkDestCheck_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkDestCheck_Acs.Text = Value
            End Set
        End Property

        Public Property CheckSubText() As String
            Get
                Return chkAuthPassword_Acs.Text
            End Get
            Set(ByVal Value As String)
                chkAuthPassword_Acs.Text = Value
            End Set
        End Property

        Public Property LabelText() As String
            Get
                Return lblPassword.Text
            End Get
            Set(ByVal Value As String)
                lblPassword.Text = Value
            End Set
        End Property

        Public Property HelpText() As String
            Get
                Return lblDetail.Text
            End Get
            Set(ByVal Value As String)
                lblDetail.Text = Value
            End Set
        End Property

        Public Property PasswordChar() As Char
            Get
                Return txtPassword.PasswordChar
            End Get
            Set(ByVal Value As Char)
                txtPassword.PasswordChar = Value
            End Set
        End Property

        Public Sub SetData(ByVal _DestCheck As Boolean, ByVal _AuthPassword As Boolean)
            ' Assigning Checked runs Changed, and so raises DataChanged, only when the value
            ' differs from the current one.
            chkDestCheck_Acs.Checked = _DestCheck
            chkAuthPassword_Acs.Checked = _AuthPassword
            myOriginalDestCheck = _DestCheck
            myOriginalAuthPassword = _AuthPassword
            ' The box is cleared because the stored password is never shown. An empty box later
            ' means no new password was entered.
            txtPassword.Text = ""
            ' Changed already sets this when the checkbox value changes. This line covers the case
            ' where the value stays the same and no event runs.
            txtPassword.Enabled = _AuthPassword
        End Sub

        Public Sub GetData(ByRef _DestCheck As Boolean, ByRef _AuthPassword As Boolean, ByRef _Password As String)
            ' While the control is disabled, _Password is not written, so the caller's own value
            ' passes through unchanged.
            If Not Enabled Then
                _DestCheck = myOriginalDestCheck
                _AuthPassword = myOriginalAuthPassword
                Return
            End If
            _DestCheck = chkDestCheck_Acs.Checked
            _AuthPassword = chkAuthPassword_Acs.Checked
            ' With an empty box, _Password also keeps its incoming value. Disabling the box does
            ' not clear its text, so the text is read here whatever txtPassword.Enabled is.
            If txtPassword.Text <> "" Then
                _Password = txtPassword.Text
            End If
        End Sub

        ''' <summary>The value as shown in the setting list: the two switches (the password is not shown).</summary>
        Public Function GetText() As String
            ' Each checkbox's title and on/off state are joined by the CConst display separators.
            ' The password never appears here.
            Return chkDestCheck_Acs.Text & GUI.Common.CConst.DISP_EQUAL & OnOff(chkDestCheck_Acs.Checked) & GUI.Common.CConst.DISP_SEPARATER & _
                   chkAuthPassword_Acs.Text & GUI.Common.CConst.DISP_EQUAL & OnOff(chkAuthPassword_Acs.Checked)
        End Function

        ''' <summary>The two switches; a password typed in (a new one) is appended, so it counts as a change.</summary>
        Public Function GetValue() As String
            ' Example: with the first switch checked, the second unchecked and "abc" typed, the
            ' result is "True", separator, "False", separator, "abc". With the box empty, it
            ' equals CreateValueList for the same switches, so only a switch change or a typed
            ' password makes it differ. Unlike GetData, this ignores Enabled.
            Dim strValue As String = CreateValueList(chkDestCheck_Acs.Checked, chkAuthPassword_Acs.Checked, "")
            If txtPassword.Text <> "" Then strValue &= GUI.Common.CConst.DATA_SEPARATER & txtPassword.Text
            Return strValue
        End Function

        ''' <summary>The value of stored settings: the stored password is not shown in the box, so it is not part of it.</summary>
        Public Function CreateValueList(ByVal _DestCheck As Boolean, ByVal _AuthPassword As Boolean, ByVal _Password As String) As String
            Return Convert.ToString(_DestCheck) & GUI.Common.CConst.DATA_SEPARATER & Convert.ToString(_AuthPassword)
        End Function

        Private Function OnOff(ByVal blnValue As Boolean) As String
            ' Messages given to InitControl take precedence over the resource texts.
            If blnValue AndAlso myOnMessage <> "" Then Return myOnMessage
            If Not blnValue AndAlso myOffMessage <> "" Then Return myOffMessage
            ' Without them, the text comes from the resource key Function_On or Function_Off, with
            ' "On" or "Off" passed as the last argument.
            Return Library.CResource.GetResource(If(blnValue, "Function_On", "Function_Off"), "", If(blnValue, "On", "Off"))
        End Function

        ''' <summary>初期化: the password box's kind and definition, the texts of on and off.</summary>
        Public Sub InitControl(ByVal objDefineItem As Define.Objects.Defines.Parameter.CDefineItem, ByVal enmControlType As GUI.UserComponent.PsaInputText.ControlType, _
                               ByRef objToolTip As System.Windows.Forms.ToolTip, ByVal objParameterInfo As CParameterInfo, ByVal strOnMessage As String, ByVal strOffMessage As String)
            ' InitControl must run before GetText for the custom on/off texts to apply. Until
            ' then, OnOff uses the resource texts.
            myParameterInfo = objParameterInfo
            myOnMessage = strOnMessage
            myOffMessage = strOffMessage
            GUI.UserComponent.CCheckBox.InitControl(chkDestCheck_Acs, objToolTip)
            GUI.UserComponent.CCheckBox.InitControl(chkAuthPassword_Acs, objToolTip)
            txtPassword.InitControl(objDefineItem, enmControlType, lblPassword, Nothing, objToolTip)
        End Sub

        Private Sub Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDestCheck_Acs.CheckedChanged, chkAuthPassword_Acs.CheckedChanged, txtPassword.TextChanged
            ' This is re-evaluated on every change, not only on the second checkbox's own changes.
            ' Unchecking it disables the box but leaves any typed text in place.
            txtPassword.Enabled = chkAuthPassword_Acs.Checked
            RaiseEvent DataChanged(Me, e)
        End Sub
    End Class
End Namespace
