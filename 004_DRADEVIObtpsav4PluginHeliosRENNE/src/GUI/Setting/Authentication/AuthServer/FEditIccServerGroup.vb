Namespace GUI.Setting.Authentication.AuthServer
    ''' <summary>
    ''' Edits one PIN-code authentication server group: its name, whether its servers are used in
    ''' turn (round robin) and the attribute the card is searched by. Checked against the group's
    ''' servers (Define.Validater) before OK closes.
    ''' </summary>
    Public Class FEditIccServerGroup
        Inherits CServerGroupEditForm

        Friend txtServerGroupName As TextBox
        Friend rdoRoundRobin As RadioButton()
        Friend txtCardSearchAttribute As TextBox
        Private myEditInfo As DataObjectV719.Device.UserAuth.Parameter.CIccServerGroupInfo

        Public Sub New(ByVal objParameterInfo As CParameterInfo, ByVal objDeviceInfo As DataObjectV719.CDevice)
            MyBase.New(objParameterInfo, objDeviceInfo, "FEditIccServerGroup")
            Me.txtServerGroupName = AddText("ServerGroupName", Define.Validater.DefAuth_IccServerGroupInfo.ServerGroupName)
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
                ' Exactly "RoundRobinEnable" means in turn, as the list shows it (CParameterInfo).
                Me.rdoRoundRobin(0).Checked = Value.ServerGroupConnectSetting.Equals("RoundRobinEnable")
                Me.rdoRoundRobin(1).Checked = Not Me.rdoRoundRobin(0).Checked
                Me.txtCardSearchAttribute.Text = Value.CardSearchAttribute
            End Set
        End Property

        Protected Overrides Sub GUIToObject()
            myEditInfo.ServerGroupName = Me.txtServerGroupName.Text
            myEditInfo.ServerGroupConnectSetting = If(Me.rdoRoundRobin(0).Checked, "RoundRobinEnable", "RoundRobinDisable")
            myEditInfo.CardSearchAttribute = Me.txtCardSearchAttribute.Text
        End Sub

        Protected Overrides Function IsValid() As Boolean
            Return Define.Validater.Execute(myEditInfo, myDeviceInfo.DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList)
        End Function
    End Class
End Namespace
