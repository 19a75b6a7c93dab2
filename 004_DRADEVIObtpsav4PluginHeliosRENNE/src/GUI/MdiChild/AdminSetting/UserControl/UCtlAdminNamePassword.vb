' Counterpart of plugin 001's control of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Common.CConst

Namespace GUI.MdiChild.AdminSetting.UserControl
''' <summary>
''' This panel edits an account name, a password-enabled flag and a password. SetData records the
''' initial values, which GetData and GetValue fall back on.
''' </summary>
Public Class UCtlAdminNamePassword

    Private myTitleName As String
    Private myDispSpread As CConst.DoDispValueOnSpread
    Private myParameterInfo As CParameterInfo
    Private myInitCheck As Boolean
    Private myInitName As String
    Private myInitPassword As String

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Public Property"
    ''' <summary>
    ''' Title - User Name
    ''' </summary>
    Public Property TitleTextUserName() As String
        Get
            Return lblUserName_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblUserName_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Title - Password
    ''' </summary>
    Public Property TitleTextPassword() As String
        Get
            Return lblPassword_Acs.Text
        End Get
        Set(ByVal Value As String)
            lblPassword_Acs.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' Title - Account Name - Enable Password CheckBox
    ''' </summary>
    Public Property TitleEnablePassword() As String
        Get
            Return chkEnable_Acs.Text
        End Get
        Set(ByVal Value As String)
            chkEnable_Acs.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Detail TextBox
    ''' </summary>
    Public Property HelpText() As String
        Get
            Return lblDetail.Text
        End Get
        Set(ByVal Value As String)
            lblDetail.Text = Value
        End Set
    End Property

#End Region

#Region "Public Event"

    ''' <summary>
    ''' Data changed
    ''' </summary>
    Public Event DataChanged(ByVal sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Public method"

    ''' <summary>
    ''' Set Data
    ''' </summary>
    ''' <param name="_ValueUserName">UserName</param>
    ''' <param name="_EnablePassword">Enable Password</param>
    ''' <param name="_ValuePassword">Password</param>
    Public Sub SetData(ByVal _ValueUserName As String, _
                            ByVal _EnablePassword As Boolean, _
                            ByVal _ValuePassword As String)

        txtUserName.Text = _ValueUserName
        chkEnable_Acs.Checked = _EnablePassword
        txtPassword.Text = _ValuePassword

        myInitName = _ValueUserName
        myInitCheck = _EnablePassword
        myInitPassword = _ValuePassword
        ' Setting Checked raises CheckedChanged only when the value actually changes, so the
        ' password controls are enabled here explicitly to match the loaded flag.
        SetControlEnabled(_EnablePassword)
    End Sub

    ''' <summary>
    ''' Get Data
    ''' </summary>
    ''' <param name="_ValueUserName">UserName</param>
    ''' <param name="_EnablePassword">Enable Password</param>
    ''' <param name="_ValuePassword">Password</param>
    Public Sub GetData(ByRef _ValueUserName As String, _
                            ByRef _EnablePassword As Boolean, _
                            ByRef _ValuePassword As String)

        If Me.Enabled Then
            _ValueUserName = txtUserName.Text
            _EnablePassword = chkEnable_Acs.Checked
            If _EnablePassword Then
                _ValuePassword = txtPassword.Text
            Else
                ' With the password turned off, the typed text is ignored and the password given
                ' to SetData is passed back unchanged.
                _ValuePassword = myInitPassword
            End If
        Else
            ' A disabled panel always reports the values last given to SetData, whatever the
            ' controls now show.
            _ValueUserName = myInitName
            _EnablePassword = myInitCheck
            _ValuePassword = myInitPassword
        End If

    End Sub

    ''' <summary>
    ''' Get Text
    ''' </summary>
    Public Function GetText() As String

        ' A disabled panel still shows its values unless InitControl was given a display mode that
        ' hides them. InitControl must run first, because myParameterInfo and myTitleName are only
        ' set there.
        If Me.Enabled OrElse GetDoDispValueOnSpread(myDispSpread) Then
            Dim rtn As String = ""
            ' The summary never includes the password itself, only the enabled or disabled
            ' message.
            rtn = myTitleName & "=" & txtUserName.Text & ", "
            If chkEnable_Acs.Checked Then
                rtn &= myParameterInfo.PasswordEnableMessage
            Else
                rtn &= myParameterInfo.PasswordDisableMessage
            End If
            Return rtn
        End If

        ' Used for a disabled panel whose display mode hides the values.
        Return myParameterInfo.GetNoSettingMessage()
    End Function

    ''' <summary>
    ''' Create Value List
    ''' </summary>
    ''' <param name="_ValueUserName">UserName</param>
    ''' <param name="_EnablePassword">Enable Password</param>
    ''' <param name="_ValuePassword">Password</param>
    Public Function CreateValueList(ByVal _ValueUserName As String, _
                            ByVal _EnablePassword As Boolean, _
                            ByVal _ValuePassword As String) As String

        '' FOR LOG
        '' <UserName>,<EnablePassword>,<Password (masked)>
        Return _ValueUserName & "," & _
            _EnablePassword.ToString & "," & _
            MaskPassword(_ValuePassword)

    End Function

    ''' <summary>
    ''' Get Value
    ''' </summary>
    Public Function GetValue() As String
        If Me.Enabled Then
            If chkEnable_Acs.Checked Then
                Return CreateValueList(txtUserName.Text, chkEnable_Acs.Checked, txtPassword.Text)
            Else
                ' The same substitution as GetData: with the password turned off, the password
                ' from SetData is logged instead of the typed text.
                Return CreateValueList(txtUserName.Text, chkEnable_Acs.Checked, myInitPassword)
            End If
        Else
            Return CreateValueList(myInitName, myInitCheck, myInitPassword)
        End If
    End Function

#End Region

#Region "Private method"

    ''' <summary>
    ''' Set Enabled
    ''' </summary>
    Private Sub SetControlEnabled(ByVal blnEnabled As Boolean)
        lblPassword_Acs.Enabled = blnEnabled
        txtPassword.Enabled = blnEnabled
    End Sub

    ''' <summary>
    ''' Mask Password
    ''' </summary>
    Private Shared Function MaskPassword(ByVal strPassword As String) As String
        ' Null and empty are returned as they are, so a log can tell "no password" from "password
        ' set".
        If String.IsNullOrEmpty(strPassword) Then
            Return strPassword
        End If
        ' Any non-empty password gives eight asterisks, whatever its length, e.g. "abc" and
        ' "longsecret" both give "********". The output is then, e.g., "admin,True,********".
        Return "********"
    End Function

#End Region

#Region "Event"

    ''' <summary>
    ''' Password Text Changed
    ''' </summary>
    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' UserName Text Changed
    ''' </summary>
    Private Sub txtUserName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        RaiseEvent DataChanged(Me, e)

    End Sub

    ''' <summary>
    ''' Password Check Changed
    ''' </summary>
    Private Sub chkEnable_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Enable the password controls before raising the event, so handlers see the panel in its
        ' new state.
        SetControlEnabled(chkEnable_Acs.Checked)
        RaiseEvent DataChanged(Me, e)

    End Sub


    ''' <summary>
    ''' Initialize Control
    ''' </summary>
    ''' <param name="objDefineUserName">Define Item</param>
    ''' <param name="objDefinePassword">Define Item</param>
    ''' <param name="objToolTip">Tool Tip</param>
    ''' <param name="objParameterInfo">Parameter Information</param>
    ''' <param name="strTitleName">Title Name</param>
    ''' <param name="enmDispSpread">Display Value</param>
    Public Sub InitControl(ByVal objDefineUserName As CDefineItem, _
                           ByVal objDefinePassword As CDefineItem, _
                           ByRef objToolTip As ToolTip, ByVal objParameterInfo As CParameterInfo, _
                           ByVal strTitleName As String, _
                           Optional ByVal enmDispSpread As CConst.DoDispValueOnSpread = CConst.DoDispValueOnSpread.Yes)

        Dim lblHiddenLabel1 As Label = Nothing
        Dim lblHiddenLabel2 As Label = Nothing

        '' User Name
        txtUserName.InitControl(objDefineUserName, UserComponent.PsaInputText.ControlType.Yomigana, lblUserName_Acs, lblHiddenLabel1, objToolTip)

        '' Password
        txtPassword.InitControl(objDefinePassword, UserComponent.PsaInputText.ControlType.AlphabetAndNumericWithSupplement, lblPassword_Acs, lblHiddenLabel2, objToolTip)

        myParameterInfo = objParameterInfo

        ' This defaults to Yes, so GetText shows values even when the panel is disabled unless the
        ' caller says otherwise.
        myDispSpread = enmDispSpread

        myTitleName = strTitleName

    End Sub

#End Region

End Class
End Namespace
