' Edits one PIN-code group server entry in place. The constructor adds, in order, the kind choice,
' address, port, search attribute, SSL check, and then the login control. Setting
' EditIccServerGroupServerInfo fills every control from the entry. On OK, GUIToObject writes the
' controls back into that same object before Define.Validater.Execute checks it. The edit property
' must therefore be set before OK, because GUIToObject dereferences myEditInfo.
Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Edits one server of the PIN-code authentication server groups: the kind of server (Windows
    ''' server or other), its address and port, the attribute a user is searched by
    ''' (the validator requires one), SSL, and the account and method used to log in to
    ''' it (UCtlLdapAuthSetting). Checked with Define.Validater before OK closes.
    ''' </summary>
    Public Class FEditIccServerGroupServer
        Inherits CServerGroupEditForm

        ''' <summary>
        ''' Index 0 is WinServer and index 1 is Other, following the AddChoice argument order.
        ''' </summary>
        Friend rdoServerKind As RadioButton()
        Friend txtServerAddress As TextBox
        Friend txtPortNo As TextBox
        Friend txtSearchAttribute As TextBox
        Friend chkSslOn As CheckBox
        Friend ctlLdapUser As GUI.MdiChild.AuthSetting.UserControl.UCtlLdapAuthSetting
        Private myEditInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo
        Private myOriginalInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            MyBase.New(objParameterInfo, objDeviceInfo, "FEditIccServerGroupServer")
            ' Supplies the length limits of the text rows and is also handed to the login
            ' control's InitControl.
            Dim objDefine As Define.Objects.Auth.Parameter.AuthSetting.CIccServerGroupServerInfo = Define.Validater.DefAuth_IccServerGroupServerInfo
            Me.rdoServerKind = AddChoice("ServerKind", "WinServer", "Other")
            Me.txtServerAddress = AddText("ServerAddress", objDefine.ServerAddress)
            Me.txtPortNo = AddText("PortNo", objDefine.PortNo)
            Me.txtSearchAttribute = AddText("SearchAttribute", objDefine.SearchAttribute)
            Me.chkSslOn = AddCheck("SslOn")
            ' The login rows' captions and the texts beside their boxes, as the LDAP server screen names them.
            Dim strLdapUser As String = "GUI.MdiChild.AuthSetting.MfpAuthLdapServerSetting.pnlDetail.grpSetting.ctlLdapUser."
            ' The titles are set in the initializer, before AddRow, so the control is placed at
            ' the size it has after construction.
            Me.ctlLdapUser = New GUI.MdiChild.AuthSetting.UserControl.UCtlLdapAuthSetting With {.Name = "ctlLdapUser",
                .TitleAuthMode = CResource.GetResource(strLdapUser & "lblAuthType_Acs"), .TitleUserName = CResource.GetResource(strLdapUser & "lblUserName_Acs"),
                .TitleEnablePassword = CResource.GetResource(strLdapUser & "chkEnablePassword_Acs"), .TitlePassword = CResource.GetResource(strLdapUser & "lblPassword_Acs"),
                .TitleDomainName = CResource.GetResource(strLdapUser & "lblDomainName_Acs")}
            Me.ctlLdapUser.txtUserName.SupplementText = CResource.GetResource(strLdapUser & "txtUserName.lblSupplement")
            Me.ctlLdapUser.txtPassword.SupplementText = CResource.GetResource(strLdapUser & "txtPassword.lblSupplement")
            Me.ctlLdapUser.txtDomainName.SupplementText = CResource.GetResource(strLdapUser & "txtDomainName.lblSupplement")
            ' The control is placed below the SSL check, and myNextTop moves past its height.
            AddRow(Me.ctlLdapUser)
            ' The offered authentication methods depend on the device's FIPS-mode flag. The
            ' control is initialized after it has been placed on the form.
            Me.ctlLdapUser.InitControl(objDefine, Utility.CAuthLdapServerSetting.GetAuthenticationMethodItemList(objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsFipsModeEnable), Me.ToolTip1, objParameterInfo)
        End Sub

        Public Property EditIccServerGroupServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                Return myEditInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                ' Value must not be Nothing, and neither may its ServerKind, because both are read
                ' at once.
                myEditInfo = Value
                ' Only an exact "Other" is the other kind, as the list shows it (CParameterInfo).
                Me.rdoServerKind(1).Checked = Value.ServerKind.Equals("Other")
                ' The second choice is set first and the first takes the opposite, so exactly one
                ' is checked. Any value other than "Other", empty included, shows WinServer.
                Me.rdoServerKind(0).Checked = Not Me.rdoServerKind(1).Checked
                Me.txtServerAddress.Text = Value.ServerAddress
                Me.txtPortNo.Text = Value.PortNo
                Me.txtSearchAttribute.Text = Value.SearchAttribute
                Me.chkSslOn.Checked = Value.IsSslOn
                Me.ctlLdapUser.SetData(Value.LdapUser, Value.AuthenticationMethod)
            End Set
        End Property

        ''' <summary>The entry as the device holds it.</summary>
        Public Property OriginalIccServerGroupServerInfo() As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo
            Get
                ' Returns whatever the caller set; nothing in this form writes it.
                Return myOriginalInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupServerInfo)
                myOriginalInfo = Value
            End Set
        End Property

        Protected Overrides Sub GUIToObject()
            ' This mirrors the setter: only the second choice writes "Other", and anything else
            ' writes "WinServer".
            myEditInfo.ServerKind = If(Me.rdoServerKind(1).Checked, "Other", "WinServer")
            myEditInfo.ServerAddress = Me.txtServerAddress.Text
            myEditInfo.PortNo = Me.txtPortNo.Text
            myEditInfo.SearchAttribute = Me.txtSearchAttribute.Text
            myEditInfo.IsSslOn = Me.chkSslOn.Checked
            ' The current method is seeded into a local and stored back after GetData. If GetData
            ' leaves it unchanged, the entry keeps its previous method.
            Dim strMethod As String = myEditInfo.AuthenticationMethod
            Me.ctlLdapUser.GetData(myEditInfo.LdapUser, strMethod)
            myEditInfo.AuthenticationMethod = strMethod
        End Sub

        Protected Overrides Function IsValid() As Boolean
            ' Only the entry is passed to the check; the group dialog's call also passes the
            ' server list.
            Return Define.Validater.Execute(myEditInfo)
        End Function
    End Class
End Namespace
