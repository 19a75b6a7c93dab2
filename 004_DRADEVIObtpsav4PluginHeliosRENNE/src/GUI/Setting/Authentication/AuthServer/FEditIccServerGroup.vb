Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Edits one PIN-code authentication server group: its name, its first and second server
    ''' (the servers no other group holds; "0" for no second server), whether its servers are used
    ''' in turn (round robin) and the attribute the card is searched by. Checked against the
    ''' group's servers (Define.Validater) before OK closes.
    ''' </summary>
    Public Class FEditIccServerGroup
        Inherits CServerGroupEditForm

        Friend txtServerGroupName As TextBox
        Friend cmbServerSelect1 As ComboBox
        Friend cmbServerSelect2 As ComboBox
        Friend rdoRoundRobin As RadioButton()
        Friend txtCardSearchAttribute As TextBox
        Private myEditInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            MyBase.New(objParameterInfo, objDeviceInfo, "FEditIccServerGroup")
            Me.txtServerGroupName = AddText("ServerGroupName", Define.Validater.DefAuth_IccServerGroupInfo.ServerGroupName)
            Me.cmbServerSelect1 = AddCombo("ServerSelect1")
            Me.cmbServerSelect2 = AddCombo("ServerSelect2")
            Me.rdoRoundRobin = AddChoice("ServerGroupConnectSetting", "RoundRobinEnable", "RoundRobinDisable")
            Me.txtCardSearchAttribute = AddText("CardSearchAttribute", Define.Validater.DefAuth_IccServerGroupInfo.CardSearchAttribute)
        End Sub

        Public Property EditIccServerGroupInfo() As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo
            Get
                Return myEditInfo
            End Get
            Set(ByVal Value As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo)
                myEditInfo = Value
                Me.txtServerGroupName.Text = Value.ServerGroupName
                ' As the plain group dialog (FEditServerGroup): empty or "0" selects the first
                ' server; the second list starts with "0", no second server.
                Dim alSelectItem As ArrayList = Utility.CAuthICCServerGroupInfo.GetServerSelect1ItemList(myDeviceInfo, Value)
                If alSelectItem.Count > 0 Then
                    Library.CFormUtility.SetComboBoxItem(Me.cmbServerSelect1, alSelectItem)
                    If Value.ServerSelect1.Equals(String.Empty) Or Value.ServerSelect1.Equals("0") Then
                        Me.cmbServerSelect1.SelectedIndex = 0
                    Else
                        Me.cmbServerSelect1.SelectedValue = Convert.ToInt32(Value.ServerSelect1)
                    End If
                End If
                Library.CFormUtility.SetComboBoxItem(Me.cmbServerSelect2, Utility.CAuthICCServerGroupInfo.GetServerSelect2ItemList(myDeviceInfo, Value))
                If Value.ServerSelect2.Equals(String.Empty) Then
                    Me.cmbServerSelect2.SelectedIndex = 0
                Else
                    Me.cmbServerSelect2.SelectedValue = Convert.ToInt32(Value.ServerSelect2)
                End If
                ' Exactly "RoundRobinEnable" means in turn, as the list shows it (CParameterInfo).
                Me.rdoRoundRobin(0).Checked = Value.ServerGroupConnectSetting.Equals("RoundRobinEnable")
                Me.rdoRoundRobin(1).Checked = Not Me.rdoRoundRobin(0).Checked
                Me.txtCardSearchAttribute.Text = Value.CardSearchAttribute
            End Set
        End Property

        Protected Overrides Sub GUIToObject()
            myEditInfo.ServerGroupName = Me.txtServerGroupName.Text
            ' With no servers to offer, ServerSelect1 keeps its value.
            If Me.cmbServerSelect1.Items.Count > 0 Then myEditInfo.ServerSelect1 = Convert.ToString(Me.cmbServerSelect1.SelectedValue)
            myEditInfo.ServerSelect2 = Convert.ToString(Me.cmbServerSelect2.SelectedValue)
            myEditInfo.ServerGroupConnectSetting = If(Me.rdoRoundRobin(0).Checked, "RoundRobinEnable", "RoundRobinDisable")
            myEditInfo.CardSearchAttribute = Me.txtCardSearchAttribute.Text
        End Sub

        Protected Overrides Function IsValid() As Boolean
            Return Define.Validater.Execute(myEditInfo, myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList)
        End Function
    End Class
End Namespace
