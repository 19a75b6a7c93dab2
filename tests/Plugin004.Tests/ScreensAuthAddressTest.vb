Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports Xunit

''' <summary>
''' The device-info, authentication, address-book and box screens as the window makes them:
''' CParameterInfo on a V719 device filled here (joined to a device window, as the screens reach
''' the window for the tree and the clipboard), AbstractMfpView.CreateView for the node, and the
''' screen's own code showing the device's values; then the checks a changed value goes through.
''' </summary>
Public Class ScreensAuthAddressTest

    Private Shared Function NewParameter(ByVal objDevice As CDevice, ByRef objInfo As CDeviceManagementInfo) As CParameterInfo
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        objInfo = New CDeviceManagementInfo With {.HostAddress = "10.0.4.9", .RegisterName = "Test"}
        Dim objParameter As New CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)
        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.MessageBoxTitle = "Test"}
        objParameter.FDeviceView = New GUI.Main.FDeviceView(objPlugin)
        Return objParameter
    End Function

    ''' <summary>Makes the node's screen and shows it in a form, as the window's detail area does.</summary>
    Private Shared Function ShowView(ByVal objNode As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objDevice As CDevice, ByVal objHost As Form) As MdiChild.AbstractMfpView
        Dim objInfo As CDeviceManagementInfo = Nothing
        Dim objParameter As CParameterInfo = NewParameter(objDevice, objInfo)
        Dim objView As MdiChild.AbstractMfpView = MdiChild.AbstractMfpView.CreateView(objNode, objInfo, objDevice, objParameter)
        objHost.Controls.Add(objView)
        objHost.Show()
        Application.DoEvents()
        Return objView
    End Function

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Every node of these groups opens on a user-and-track device without throwing; a node whose
    ''' screen the first commit does not hold (box root) gives no screen.
    ''' </summary>
    <Fact>
    Public Sub EveryNodeOfTheGroupsOpens()
        Dim objNodes As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType() = {
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceSystemType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInOutputType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthAccountType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapServerSetting,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.PrintEasyAuthentication,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthModeServerDetailType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerSetting,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.TempAttestationSetting, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.ExtensionServerDown,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthJobExecution, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthStrengthenAuthSetting,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapCardInformationWriteSetting, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthServerGroupInfo,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupServerInfoList,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupInfoList, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserTypeVLAN,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN,
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxList}
        Dim objFailed As New List(Of String)
        For Each objNode As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType In objNodes
            Dim objDevice As New CDevice
            objDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
            objDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
            objDevice.DeviceDataVLAN = objDevice.DeviceDataB02.Copy()
            objDevice.DeviceDataB02VLAN = objDevice.DeviceDataB02.Copy()
            Try
                Using objHost As New Form
                    Assert.NotNull(ShowView(objNode, objDevice, objHost))
                End Using
            Catch ex As Exception
                objFailed.Add(objNode.ToString() & ": " & ex.ToString())
            End Try
        Next
        Assert.True(objFailed.Count = 0, String.Join(Environment.NewLine, objFailed))
        Using objHost As New Form
            Dim objInfo As CDeviceManagementInfo = Nothing
            Dim objDevice As New CDevice
            Assert.Null(MdiChild.AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxInfo, objInfo, objDevice, NewParameter(objDevice, objInfo)))
        End Using
    End Sub

    ' ---- group 1: device info ----

    <Fact>
    Public Sub CounterNodeShowsTheDevicesTotalCounters()
        Dim objDevice As New CDevice
        objDevice.AdminDeviceInfo.CounterInfo.TotalCounterInfoList.Add(New Device.AdminInfo.Counter.CTotalCounterInfo With {.CounterType = "Print", .Count = 1234})
        objDevice.AdminDeviceInfo.CounterInfo.TotalCounterInfoList.Add(New Device.AdminInfo.Counter.CTotalCounterInfo With {.CounterType = "DuplexCount", .Count = 56})
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType, objDevice, objHost)
            Assert.IsType(Of MdiChild.DeviceInfo.MfpCounterInfo)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstCounter")
            ' Total printed, then the duplex total, each value in the last of four cells.
            Assert.Equal("1234", objList.Items(0).SubItems(3).Text)
            Assert.Equal("56", objList.Items(1).SubItems(3).Text)
        End Using
    End Sub

    ' ---- group 2: authentication and accounting ----

    <Fact>
    Public Sub AuthNodeShowsTheUserAndTrackModeAndUserNodeListsTheUsers()
        Dim objDevice As New CDevice
        Dim objAuth As Device.CAuthentication = objDevice.DeviceDataB02.Authentication
        objAuth.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
        objAuth.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
        objAuth.AuthSetting.AuthMode.AuthType = "Device"
        objAuth.AuthSetting.AuthMode.AssignedAuthUser = "10"
        Dim objUser As New Device.UserAuth.CUserInfo
        objUser.AuthUserSetting.UserName = "bob"
        objUser.AuthUserSetting.Address = "bob@example.com"
        objAuth.UserCollection.Add(objUser)

        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType, objDevice, objHost)
            Assert.IsType(Of MdiChild.AuthSetting.MfpAuthSetting)(objView)
            Assert.Equal(Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", ""), Find(Of Control)(objView, "lblSettingMode").Text)
        End Using
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType, objDevice, objHost)
            Dim objList As ListView = Find(Of ListView)(objView, "lstUser")
            Assert.Equal(1, objList.Items.Count)
            Assert.Equal("bob", objList.Items(0).SubItems(1).Text)
            Assert.Equal("bob@example.com", objList.Items(0).SubItems(2).Text)
        End Using
    End Sub

    ''' <summary>
    ''' A user is checked before it goes into the list: a name the definitions require, and with
    ''' card authentication plus PIN a PIN of the card's digit count.
    ''' </summary>
    <Fact>
    Public Sub UserValidatorRefusesAMissingNameAndAWrongPin()
        Define.Validater.InitAuth_AuthUserSetting()
        Dim objDevice As New CDevice
        Dim objAuth As Device.CAuthentication = objDevice.DeviceData.Authentication
        Dim objCard As Device.AdminSetting.Permanent.CAuthDeviceSetting = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
        Dim strError As String = ""

        Dim objUser As New Device.UserAuth.CUserInfo
        Assert.False(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
        Assert.NotEqual("", strError)

        objUser.AuthUserSetting.UserName = "carol"
        Assert.True(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
        Assert.Equal("", strError)

        objCard.DeviceAuthMethod = "CardAuth"
        objCard.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth"
        objCard.CardAuthSetting.PinCodeDigit = "4"
        For Each strPin As String In New String() {"", "12a4", "123"}
            objUser.AuthUserSetting.PINCode = strPin
            Assert.False(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
            Assert.Equal(Define.Constant.Fixed.AUTH_USER_SETTING.PINCode, Define.Validater.ErrorItem_AUTH_USER_SETTING)
        Next
        objUser.AuthUserSetting.PINCode = "0123"
        Assert.True(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
    End Sub

    ' ---- group 3: address book ----

    <Fact>
    Public Sub SpeedDialNodeListsTheDevicesSlotsAndCountsTheRegisteredOnes()
        Dim objDevice As New CDevice
        For i As Integer = 1 To 5
            Dim objAbbr As New Device.Address.CAbbr With {.AbbrNo = i.ToString(), .DispAbbrNo = i.ToString(), .WellUse = "False", .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_Empty}
            objAbbr.SendConfiguration.AddressInfo.SendMode = "None"
            objDevice.DeviceDataB02.Address.AbbrCollection.Add(objAbbr)
        Next
        With objDevice.DeviceDataB02.Address.AbbrCollection(1)
            .Name = "Alice"
            .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_NoChanged
            .SendConfiguration.AddressInfo.SendMode = "Email"
        End With

        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objDevice, objHost)
            Assert.IsType(Of MdiChild.AddressSetting.MfpAbbrSetting)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstDial")
            Assert.Equal(5, objList.Items.Count)
            Assert.Equal("2", objList.Items(1).SubItems(1).Text)
            Assert.Equal("Alice", objList.Items(1).SubItems(2).Text)
            ' Registered entries over all slots.
            Assert.StartsWith("1 / 5", Find(Of Label)(objView, "lblDialItemCount").Text)
        End Using
    End Sub

    ' ---- group 4: box ----

    <Fact>
    Public Sub BoxListNodeListsTheDevicesUserBoxes()
        Dim objDevice As New CDevice
        Dim objBox As New Device.Box.CBoxInfo With {.BoxID = "7"}
        objBox.ComInf.BoxName = "Scans"
        objBox.CreateInf.UserName = "bob"
        objDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(objBox)

        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxList, objDevice, objHost)
            Assert.IsType(Of MdiChild.BoxInfo.MfpBoxList)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstBox")
            Assert.Equal(1, objList.Items.Count)
            Assert.Equal("7", objList.Items(0).SubItems(1).Text)
            Assert.Equal("Scans", objList.Items(0).SubItems(2).Text)
            Assert.Equal("bob", objList.Items(0).SubItems(4).Text)
        End Using
    End Sub

End Class
