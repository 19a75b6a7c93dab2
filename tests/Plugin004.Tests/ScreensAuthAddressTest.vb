' Builds the plugin's device-info, authentication, address-book and box screens and checks what
' they show and how an edit passes through each screen's checks into the device data.
' ScreensAuthAddressTest builds each screen on its own: NewParameter joins a fresh CDevice to an
' unshown device window, ShowView has AbstractMfpView.CreateView pick the screen for a tree node
' and hosts it in a throwaway Form. The window tests instead share an xUnit class fixture that
' saves a device under a temporary folder, opens the real device window through the plugin's
' IAction calls and waits for its function tree. Screens are then reached by selecting tree nodes,
' dialogs are answered by handlers queued in CDialogAnswers, and CDialogAnswers.WriteFromWindow
' runs the window's write. Results are then read from the window's device or from the store.
' Derived fixtures change only the authentication type or seed more address entries, and one
' fixture instance serves every test of its class.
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

    ''' <summary>
    ''' Returns the parameter and hands back through objInfo the management info that CreateView
    ''' also needs, so callers get both from one call. Each call replaces DeviceData with a copy of
    ''' DeviceDataB02. Setup meant for the screens must therefore go on DeviceDataB02 before the
    ''' call, or on DeviceData after it. The TrackEdit test sets IsEveryUserPatternEnable after
    ''' calling this for that reason.
    ''' </summary>
    Private Shared Function NewParameter(ByVal objDevice As CDevice, ByRef objInfo As CDeviceManagementInfo) As CParameterInfo
        ' Assigning DeviceData here discards whatever a test put on DeviceData earlier; VLAN data
        ' and AdminDeviceInfo are not touched, so counters and VLAN settings set before the call
        ' still reach the screen.
        objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
        objInfo = New CDeviceManagementInfo With {.HostAddress = "10.0.4.9", .RegisterName = "Test"}
        Dim objParameter As New CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)
        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.MessageBoxTitle = "Test"}
        ' The window is built from a plugin with only its message-box title set and is never
        ' shown; it only gives the screens a window object to reach.
        objParameter.FDeviceView = New GUI.Main.FDeviceView(objPlugin)
        Return objParameter
    End Function

    ''' <summary>Makes the node's screen and shows it in a form, as the window's detail area does.</summary>
    Private Shared Function ShowView(ByVal objNode As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByVal objDevice As CDevice, ByVal objHost As Form) As MdiChild.AbstractMfpView
        ' Declared Nothing because NewParameter fills it ByRef; CreateView then receives the same
        ' info object the parameter holds.
        Dim objInfo As CDeviceManagementInfo = Nothing
        Dim objParameter As CParameterInfo = NewParameter(objDevice, objInfo)
        Dim objView As MdiChild.AbstractMfpView = MdiChild.AbstractMfpView.CreateView(objNode, objInfo, objDevice, objParameter)
        ' The view is added to a form and the form shown before any assertion, because a screen
        ' that is never shown would not have run its load-time code.
        objHost.Controls.Add(objView)
        objHost.Show()
        ' Pumps pending window messages so handlers queued by Show run and the lists are filled
        ' before the caller reads them.
        Application.DoEvents()
        Return objView
    End Function

    ''' <summary>
    ''' Searches all nested controls for the name and takes the first match. A control that is
    ''' missing throws IndexOutOfRangeException and one of another type throws InvalidCastException,
    ''' so a renamed control fails the test right at the lookup rather than later.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Every node of these groups opens on a user-and-track device without throwing; a node the
    ''' plugin has no screen for (box root) gives no screen.
    ''' </summary>
    <Fact>
    Public Sub EveryNodeOfTheGroupsOpens()
        ' The nodes of the device-info, authentication, address-book and box groups, VLAN variants
        ' included; each must produce a non-null screen. BoxInfo is deliberately absent and
        ' checked separately below.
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
        ' Failures are gathered rather than asserted one by one, so a single run reports every
        ' node that throws instead of stopping at the first.
        Dim objFailed As New List(Of String)
        For Each objNode As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType In objNodes
            ' A new device per node, so changes one screen makes while loading cannot leak into
            ' the next node's screen.
            Dim objDevice As New CDevice
            ' UserBarcodeAuth is the simple mode that the auth root screen labels user-and-track,
            ' as the next test's label check confirms; both the main and the _ZusBK field are set
            ' so either screen variant sees it.
            objDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
            objDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
            ' The VLAN copies are taken after the modes are set so VLAN nodes open on the same
            ' settings; taken earlier, they would still hold the defaults.
            objDevice.DeviceDataVLAN = objDevice.DeviceDataB02.Copy()
            objDevice.DeviceDataB02VLAN = objDevice.DeviceDataB02.Copy()
            Try
                ' Using disposes the form, and with it the hosted view, before the next node is
                ' opened.
                Using objHost As New Form
                    Assert.NotNull(ShowView(objNode, objDevice, objHost))
                End Using
            Catch ex As Exception
                ' The node's enum name plus the whole exception text, stack included, so the
                ' joined message shows where each screen failed.
                objFailed.Add(objNode.ToString() & ": " & ex.ToString())
            End Try
        Next
        ' All failures joined one per line become the assertion message, so a red run lists them
        ' all at once.
        Assert.True(objFailed.Count = 0, String.Join(Environment.NewLine, objFailed))
        ' A node the plugin has no screen for must give Nothing from CreateView rather than throw;
        ' BoxInfo is that case.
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
        ' Counters go on AdminDeviceInfo, which NewParameter leaves alone, so they reach the
        ' screen unchanged. Each row's value is a number turned into text by the screen, 1234
        ' showing as "1234".
        objDevice.AdminDeviceInfo.CounterInfo.TotalCounterInfoList.Add(New Device.AdminInfo.Counter.CTotalCounterInfo With {.CounterType = "Print", .Count = 1234})
        objDevice.AdminDeviceInfo.CounterInfo.TotalCounterInfoList.Add(New Device.AdminInfo.Counter.CTotalCounterInfo With {.CounterType = "DuplexCount", .Count = 56})
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType, objDevice, objHost)
            ' CreateView must map the counter node to MfpCounterInfo; any other type fails here
            ' before the list lookup.
            Assert.IsType(Of MdiChild.DeviceInfo.MfpCounterInfo)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstCounter")
            ' Total printed, then the duplex total, each value in the last of four cells.
            Assert.Equal("1234", objList.Items(0).SubItems(3).Text)
            Assert.Equal("56", objList.Items(1).SubItems(3).Text)
        End Using
    End Sub

    ''' <summary>
    ''' A local file whose device has no by-size counters: the counter screen adds none to the
    ''' device's data and shows none.
    ''' </summary>
    <Fact>
    Public Sub CounterNodeOfALocalFileWithoutBySizeCountersShowsNone()
        ' Built by hand instead of through ShowView because IsLocalFileManagement must be set on
        ' the very info object CreateView receives, and ShowView makes its own info.
        Dim objDevice As New CDevice
        Dim objInfo As CDeviceManagementInfo = Nothing
        Dim objParameter As CParameterInfo = NewParameter(objDevice, objInfo)
        ' Set after NewParameter, which creates the info, and before CreateView, so the screen
        ' loads in local-file mode.
        objInfo.IsLocalFileManagement = True
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = MdiChild.AbstractMfpView.CreateView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceCounterType, objInfo, objDevice, objParameter)
            objHost.Controls.Add(objView)
            objHost.Show()
            Application.DoEvents()
            ' The device's by-size list must still be empty after loading, so the screen neither
            ' added default rows to the data nor left them for a later write.
            Assert.Equal(0, objDevice.AdminDeviceInfo.CounterInfo.DetailCounterInfo.BySizeCounterInfoList.Count)
            Dim objList As ListView = Find(Of ListView)(objView, "lstCounter")
            ' The SubItems.Count check guards the index, so rows with fewer than four cells are
            ' skipped instead of throwing; no row may show the checked value in its fourth cell.
            Assert.DoesNotContain(objList.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems.Count > 3 AndAlso i.SubItems(3).Text = "50")
        End Using
    End Sub

    ' ---- group 2: authentication and accounting ----

    <Fact>
    Public Sub AuthNodeShowsTheUserAndTrackModeAndUserNodeListsTheUsers()
        Dim objDevice As New CDevice
        Dim objAuth As Device.CAuthentication = objDevice.DeviceDataB02.Authentication
        objAuth.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
        objAuth.AuthSetting.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserBarcodeAuth
        ' The device-only authentication type, together with the assigned user, gives the root
        ' screen a complete user-and-track setting to describe.
        objAuth.AuthSetting.AuthMode.AuthType = "Device"
        objAuth.AuthSetting.AuthMode.AssignedAuthUser = "10"
        Dim objUser As New Device.UserAuth.CUserInfo
        objUser.AuthUserSetting.UserName = "bob"
        objUser.AuthUserSetting.Address = "bob@example.com"
        ' One user with a name and an address, so the user screen's list must show exactly one
        ' row.
        objAuth.UserCollection.Add(objUser)

        Using objHost As New Form
            ' The first form is disposed before the second node opens, so each screen is built on
            ' its own fresh parameter from the same device.
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType, objDevice, objHost)
            Assert.IsType(Of MdiChild.AuthSetting.MfpAuthSetting)(objView)
            ' The label is compared with the resource text, not a literal, so the check holds in
            ' any UI language.
            Assert.Equal(Library.CResource.GetResource("AuthModeSimple_UserAuthAndTrack", "", ""), Find(Of Control)(objView, "lblSettingMode").Text)
        End Using
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthUserType, objDevice, objHost)
            Dim objList As ListView = Find(Of ListView)(objView, "lstUser")
            Assert.Equal(1, objList.Items.Count)
            ' Column 1 holds the user name and column 2 the address.
            Assert.Equal("bob", objList.Items(0).SubItems(1).Text)
            Assert.Equal("bob@example.com", objList.Items(0).SubItems(2).Text)
        End Using
    End Sub

    ''' <summary>
    ''' The auth device info screen shown again (a later visit of its node): its list keeps its two
    ''' columns and is filled again.
    ''' </summary>
    <Fact>
    Public Sub AuthDeviceInfoNodeShownAgainKeepsItsRows()
        Dim objDevice As New CDevice
        ' UserAuth mode, so the common-setting list has rows to show.
        objDevice.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserAuth
        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoType, objDevice, objHost)
            Dim objList As ListView = Find(Of ListView)(objView, "lstCommonSetting")
            ' The row count before the second visit is the baseline; it must be above zero, or the
            ' later equality would pass on two empty lists.
            Dim intRows As Integer = objList.Items.Count
            Assert.True(intRows > 0)
            ' ReView reloads the same screen for the same node. If it added columns or rows
            ' without clearing first, the counts would grow, e.g. two columns becoming four; equal
            ' counts show the list was cleared and filled again.
            objView.ReView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthDeviceInfoType, objView)
            Assert.Equal(2, objList.Columns.Count)
            Assert.Equal(intRows, objList.Items.Count)
        End Using
    End Sub

    ''' <summary>
    ''' A user is checked before it goes into the list: a name the definitions require, and with
    ''' card authentication plus PIN a PIN of the card's digit count.
    ''' </summary>
    <Fact>
    Public Sub UserValidatorRefusesAMissingNameAndAWrongPin()
        ' Sets up the user-setting definitions the Validator reads, before any Validator call in
        ' this test.
        Define.Validater.InitAuth_AuthUserSetting()
        Dim objDevice As New CDevice
        ' Uses DeviceData of a new device directly; no parameter is built, so NewParameter's copy
        ' from DeviceDataB02 plays no part.
        Dim objAuth As Device.CAuthentication = objDevice.DeviceData.Authentication
        Dim objCard As Device.AdminSetting.Permanent.CAuthDeviceSetting = objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting
        Dim strError As String = ""

        Dim objUser As New Device.UserAuth.CUserInfo
        ' A user with no name fails and leaves a message in strError, which the Validator fills
        ' ByRef.
        Assert.False(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
        Assert.NotEqual("", strError)

        objUser.AuthUserSetting.UserName = "carol"
        ' With a name and no card authentication the user passes and strError is set back to
        ' empty, so the message is cleared on success.
        Assert.True(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
        Assert.Equal("", strError)

        ' Card authentication with PIN and a four-digit PIN makes the PIN a checked field from
        ' here on.
        objCard.DeviceAuthMethod = "CardAuth"
        objCard.CardAuthSetting.CardActionSetting = "ICCardAuthPINCodeAuth"
        objCard.CardAuthSetting.PinCodeDigit = "4"
        ' Three refused PINs: empty, one with a letter, and one of three digits where four are
        ' required. Each must fail, and the Validater's error item must name the PIN field, not
        ' the user name.
        For Each strPin As String In New String() {"", "12a4", "123"}
            objUser.AuthUserSetting.PINCode = strPin
            Assert.False(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
            Assert.Equal(Define.Constant.Fixed.AUTH_USER_SETTING.PINCode, Define.Validater.ErrorItem_AUTH_USER_SETTING)
        Next
        ' A leading zero is kept: "0123" has four digits and passes, so the PIN is checked as a
        ' string of digits, not as a number.
        objUser.AuthUserSetting.PINCode = "0123"
        Assert.True(Utility.CUser.Validator(objUser, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, objAuth.AuthSetting, 0, objAuth.UserCollection, objAuth.TrackCollection, False, strError, objCard))
    End Sub

    ''' <summary>
    ''' Users copied from a card device pasted onto a device whose card type differs (the device list
    ''' and the VLAN list): the pasted users lose their card data, the copied users keep theirs, so a
    ''' later paste onto a device of their card type takes it.
    ''' </summary>
    <Fact>
    Public Sub UsersPastedOntoAnotherCardTypeLeaveTheCopiedCardDataAlone()
        ' The clipboard collection holds one user carrying card data of a type the target device
        ' does not use.
        Dim objClip As New Device.UserAuth.CUserInfoCollection
        Dim objCopied As New Device.UserAuth.CUserInfo
        objCopied.AuthUserSetting.UserName = "dave"
        objCopied.UserAuthData.DeviceAuthMethod = "CardAuth"
        objCopied.UserAuthData.CardType = "Felica"
        objCopied.UserAuthData.AuthData = "0123456789"
        objCopied.UserAuthData.AuthDataSize = "10"
        objClip.Add(objCopied)
        Dim objOther As New CDevice
        ' Both the device list and the VLAN list get the other card type, so both paste paths are
        ' tested against a mismatch.
        For Each objData As Device.CDeviceData In {objOther.DeviceData, objOther.DeviceDataVLAN}
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare"
        Next
        Dim objInfo As New CDeviceManagementInfo
        ' The management info is passed as both the source and the target argument; only the
        ' device's card type decides what the paste keeps.
        Dim objPasted As Device.UserAuth.CUserInfoCollection = Utility.CUser.GetPasteEnableData(objInfo, objClip, objOther, objInfo)
        Dim objPastedVlan As Device.UserAuth.CUserInfoCollection = Utility.CUser.GetPasteEnableDataVLAN(objInfo, objClip, objOther, objInfo)
        ' Each pasted copy has its card data emptied.
        Assert.Equal({"", ""}, {objPasted(0).UserAuthData.AuthData, objPastedVlan(0).UserAuthData.AuthData})
        ' The clipboard's user keeps all four card fields. The paste works on copies, so the same
        ' clipboard can still be pasted elsewhere with its data.
        Assert.Equal({"CardAuth", "Felica", "0123456789", "10"}, {objCopied.UserAuthData.DeviceAuthMethod, objCopied.UserAuthData.CardType, objCopied.UserAuthData.AuthData, objCopied.UserAuthData.AuthDataSize})

        ' A device of the copied card type, pasted onto after the two mismatched pastes, gets the
        ' card data unchanged, which shows the clipboard was not emptied by them.
        Dim objSame As New CDevice
        objSame.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
        objSame.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica"
        Assert.Equal("0123456789", Utility.CUser.GetPasteEnableData(objInfo, objClip, objSame, objInfo)(0).UserAuthData.AuthData)
    End Sub

    ''' <summary>
    ''' Department Edit > OK on a department whose stored copy and scan patterns name custom slots the
    ''' device no longer lists (the combos hold no selection), copy pattern off and scan pattern on:
    ''' OK goes through and both stored patterns are kept.
    ''' </summary>
    <Fact>
    Public Sub TrackEditOkKeepsCustomPatternsTheDeviceNoLongerLists()
        ' Sets up the track-setting definitions that the dialog's OK checks against.
        Define.Validater.InitAuth_TrackSetting()
        Dim objDevice As New CDevice
        Dim objInfo As CDeviceManagementInfo = Nothing
        Dim objParameter As CParameterInfo = NewParameter(objDevice, objInfo)
        ' Set after NewParameter, whose copy would otherwise overwrite it; enables the per-user
        ' pattern settings so the pattern combos take part in OK.
        objDevice.DeviceData.Authentication.AuthCustomPatternSetting.IsEveryUserPatternEnable = True
        Dim objTrack As New Device.UserAuth.CTrackInfo
        ' SetDefault first, so every field not set here has its default; the copy pattern's
        ' IsEnable keeps that default, which the final check expects to be False.
        objTrack.SetDefault()
        objTrack.TrackSetting.TrackName = "T1"
        objTrack.TrackSetting.TrackPassword = "1"
        ' These custom pattern names are not among the device's patterns, so the dialog's combos
        ' open with no selection.
        objTrack.TrackSetting.CopyCustomPattern.CustomPattern = "Custom1"
        objTrack.TrackSetting.ScanCustomPattern.IsEnable = True
        objTrack.TrackSetting.ScanCustomPattern.CustomPattern = "Custom2"
        ' No answers are queued; the Using scope still disposes the answer set after the dialog is
        ' closed.
        Using objAnswers As New CDialogAnswers()
            Using objEdit As New GUI.Setting.Authentication.Track.FEdit(objParameter, objDevice, True)
                ' Edit and original are separate copies, so the dialog can compare them and
                ' objTrack itself stays untouched.
                objEdit.EditTrackInfo = objTrack.Copy()
                objEdit.OriginalTrackInfo = objTrack.Copy()
                ' Shown and pumped so the dialog's load code has filled its combos before OK is
                ' pressed.
                objEdit.Show()
                Application.DoEvents()
                Find(Of Button)(objEdit, "btnOK").PerformClick()
                With objEdit.EditTrackInfo.TrackSetting
                    ' OK must keep both stored names and the flags as set, rather than clearing a
                    ' pattern whose combo shows nothing.
                    Assert.Equal({"False", "Custom1", "True", "Custom2"}, {.CopyCustomPattern.IsEnable.ToString(), .CopyCustomPattern.CustomPattern, .ScanCustomPattern.IsEnable.ToString(), .ScanCustomPattern.CustomPattern})
                End With
                objEdit.Close()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The batch counter-limit check: a limit typed as a decimal ("1.5") on a checked category is
    ''' refused as not a number, as a word is.
    ''' </summary>
    <Fact>
    Public Sub CounterLimitRefusesADecimalAsNotANumber()
        ' The counter-limit check reads the same track definitions.
        Define.Validater.InitAuth_TrackSetting()
        Dim objLimit As New GUI.Setting.Authentication.CResultCounterLimitSetting
        Dim objCombos As ComboBox() = {New ComboBox, New ComboBox, New ComboBox}
        Dim objChecks As CheckBox() = {New CheckBox, New CheckBox, New CheckBox}
        ' Three combo, check box and label triples, one per category, then the definitions the
        ' limits are checked against.
        objLimit.SetControls(objCombos(0), objChecks(0), New Label, objCombos(1), objChecks(1), New Label, objCombos(2), objChecks(2), New Label, Define.Validater.DefAuth_TrackSetting)
        ' Only the first category is checked, so only its combo's text is examined.
        objChecks(0).Checked = True
        ' Both a word and a decimal give the same resource key, so "1.5" counts as not a number
        ' rather than being rounded or truncated.
        For Each strValue As String In {"abc", "1.5"}
            objCombos(0).Text = strValue
            Assert.Equal("Message_NoNumeric", objLimit.Varidator())
        Next
        ' A whole number passes: Varidator returns an empty string when every checked limit is
        ' valid.
        objCombos(0).Text = "15"
        Assert.Equal("", objLimit.Varidator())
    End Sub

    ' ---- group 3: address book ----

    ''' <summary>
    ''' A VLAN program key (numbered from 401) on a device whose VLAN book names its pages, two keys a
    ''' page: the key's dialog opens and shows its page's name (key 404: the second page).
    ''' </summary>
    <Fact>
    Public Sub VlanProgramKeyDialogShowsItsPageName()
        ' A device from the store comes with its program-key collections already filled, so index
        ' 3 below exists.
        Dim objDevice As CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        Dim objInfo As CDeviceManagementInfo = Nothing
        ' NewParameter copies only DeviceDataB02, so the VLAN page names set afterwards are seen
        ' by the dialog.
        Dim objParameter As CParameterInfo = NewParameter(objDevice, objInfo)
        ' Two keys a page: with numbering from 401, keys 401–402 are on the first page and 403–404
        ' on the second. Three page names are listed, so key 404 maps to "Page2".
        With objDevice.DeviceDataB02VLAN.Address.ProgramPageNameInf
            .ProgramKeyPerPage = "2"
            For i As Integer = 1 To 3
                .ProgramPageNameList.Add(New Device.Address.Parameter.CProgramPageName With {.Index = i.ToString(), .Name = "Page" & i.ToString()})
            Next
        End With
        ' Index 3 is the fourth key, whose number the next line pins to "404" so the page
        ' arithmetic above holds.
        Dim objKey As Device.Address.CProgramKey = objDevice.DeviceDataB02VLAN.Address.ProgramKeyCollection(3)
        Assert.Equal("404", objKey.KeyNo)
        objKey.Name = "VKey"
        ' An e-mail send mode with a destination gives the dialog a complete key to show.
        objKey.SendConfiguration.AddressInfo.SendMode = "Email"
        objKey.SendConfiguration.AddressInfo.EmailMode.ToInfo = "bob@example.org"
        ' The edit and original copies keep the device's own key unchanged by whatever the dialog
        ' does.
        Using objEdit As New GUI.Setting.Address.ProgramKey.FSingleEdit(objParameter, objDevice, True)
            objEdit.EditProgramKey = objKey.Copy()
            objEdit.OriginalProgramKey = objKey.Copy()
            objEdit.Show()
            ' Read right after Show, with no pumping: Form.Show raises Load before returning, so
            ' the label is already set.
            Assert.Equal("Page2", objEdit.Controls.Find("lblPageName", True)(0).Text)
            objEdit.Close()
        End Using
    End Sub


    <Fact>
    Public Sub SpeedDialNodeListsTheDevicesSlotsAndCountsTheRegisteredOnes()
        Dim objDevice As New CDevice
        For i As Integer = 1 To 5
            ' Five empty slots, none in use and with no send mode, numbered 1 to 5 both internally
            ' and for display.
            Dim objAbbr As New Device.Address.CAbbr With {.AbbrNo = i.ToString(), .DispAbbrNo = i.ToString(), .WellUse = "False", .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_Empty}
            objAbbr.SendConfiguration.AddressInfo.SendMode = "None"
            objDevice.DeviceDataB02.Address.AbbrCollection.Add(objAbbr)
        Next
        ' Slot index 1 becomes the one registered entry: named, marked unchanged and given an
        ' e-mail send mode.
        With objDevice.DeviceDataB02.Address.AbbrCollection(1)
            .Name = "Alice"
            .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_NoChanged
            .SendConfiguration.AddressInfo.SendMode = "Email"
        End With

        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objDevice, objHost)
            Assert.IsType(Of MdiChild.AddressSetting.MfpAbbrSetting)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstDial")
            ' Every slot is listed, empty ones included, so five rows for five slots.
            Assert.Equal(5, objList.Items.Count)
            ' Slot number 2 is shown padded to four digits, "2" becoming "0002".
            Assert.Equal("0002", objList.Items(1).SubItems(1).Text)
            Assert.Equal("Alice", objList.Items(1).SubItems(2).Text)
            ' Registered entries over all slots.
            Assert.StartsWith("1 / 5", Find(Of Label)(objView, "lblDialItemCount").Text)
        End Using
    End Sub

    ' ---- group 4: box ----

    <Fact>
    Public Sub BoxListNodeListsTheDevicesUserBoxes()
        Dim objDevice As New CDevice
        ' One user box, so the list must hold exactly one row.
        Dim objBox As New Device.Box.CBoxInfo With {.BoxID = "7"}
        objBox.ComInf.BoxName = "Scans"
        objBox.CreateInf.UserName = "bob"
        objDevice.DeviceDataB02.DeviceBox.UserBoxList.Add(objBox)

        Using objHost As New Form
            Dim objView As MdiChild.AbstractMfpView = ShowView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.BoxList, objDevice, objHost)
            Assert.IsType(Of MdiChild.BoxInfo.MfpBoxList)(objView)
            Dim objList As ListView = Find(Of ListView)(objView, "lstBox")
            Assert.Equal(1, objList.Items.Count)
            ' ID in column 1, box name in column 2, creator's user name in column 4.
            Assert.Equal("7", objList.Items(0).SubItems(1).Text)
            Assert.Equal("Scans", objList.Items(0).SubItems(2).Text)
            Assert.Equal("bob", objList.Items(0).SubItems(4).Text)
        End Using
    End Sub

    ''' <summary>
    ''' The rules that give the server-mode nodes (FDeviceView's tree): server setting for device +
    ''' server, not for device + external server, which has the extension-server nodes instead (server
    ''' down limit with counter management on); the LDAP server node only for a user mode on a card device.
    ''' </summary>
    <Fact>
    Public Sub ServerAndExtensionServerNodesFollowTheAuthType()
        Dim objInfo As CDeviceManagementInfo = Nothing
        ' The device is only needed to build the parameter; the checks call the parameter's node
        ' rules on a standalone CAuthSetting.
        Dim objParameter As CParameterInfo = NewParameter(New CDevice, objInfo)
        Dim objAuth As New Device.UserAuth.CAuthSetting
        objAuth.AuthMode.AuthType = "DeviceAndServer"
        ' Device plus server gives the server-setting node and no extension-server node.
        Assert.True(objParameter.DoAuthServerSetting(objAuth.AuthMode))
        Assert.False(objParameter.DoAuthExtServerSetting(objAuth.AuthMode))

        ' Device plus external server with counter management on: server setting off,
        ' extension-server setting on, middle-server setting off and server-down setting on.
        objAuth.AuthMode.AuthType = "DeviceAndExtServer"
        objAuth.AuthMode.CounterManagement = "On"
        Assert.False(objParameter.DoAuthServerSetting(objAuth.AuthMode))
        Assert.True(objParameter.DoAuthExtServerSetting(objAuth.AuthMode))
        Assert.False(objParameter.DoAuthMiddleServerSetting(objAuth.AuthMode))
        Assert.True(objParameter.DoExServerDownSetting(objAuth.AuthMode))

        ' A card device alone does not give the LDAP node; the authentication mode must be
        ' UserAuth as well, and a method of "None" takes the node away again.
        Dim objCard As New Device.AdminSetting.Permanent.CAuthDeviceSetting With {.DeviceAuthMethod = "CardAuth"}
        Assert.False(objParameter.DoAuthLdapServerSetting(objAuth, objCard))
        objAuth.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.UserAuth
        Assert.True(objParameter.DoAuthLdapServerSetting(objAuth, objCard))
        objCard.DeviceAuthMethod = "None"
        Assert.False(objParameter.DoAuthLdapServerSetting(objAuth, objCard))
    End Sub

End Class

''' <summary>
''' The device window of a stand-in device in user and department authentication with one address
''' entry and one group, opened once as the host opens it; screens are opened from their tree nodes.
''' </summary>
Public Class AuthAddressWindowFixture
    Implements IDisposable

    ''' <summary>
    ''' A new GUID per fixture instance, so fixtures of different test classes never share or delete
    ''' each other's folder.
    ''' </summary>
    Public ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "helios-auth-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Set once in the constructor and used by every test of the class; tests therefore see each
    ''' other's edits to the window.
    ''' </summary>
    Public ReadOnly Window As GUI.Main.FDeviceView

    ''' <summary>
    ''' The plain device-only authentication type with no authentication device method.
    ''' </summary>
    Public Sub New()
        Me.New("Device")
    End Sub

    ''' <summary>The same device in another authentication type (its cache function on), with that authentication device method.</summary>
    Protected Sub New(ByVal strAuthType As String, Optional ByVal strAuthMethod As String = "")
        ' The folder is created and the variable set before the first CDeviceStore call; Dispose
        ' clears the variable and deletes the folder.
        IO.Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Folder)
        Dim objDevice As CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        ' The main and the B02 data get identical settings and identical seeding, so whichever
        ' copy the window reads it finds the same device.
        For Each objData As Device.CDeviceData In {objDevice.DeviceData, objDevice.DeviceDataB02}
            objData.Authentication.AuthSetting.SimpleAuthenticateMode = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
            objData.Authentication.AuthSetting.AuthMode.AuthType = strAuthType
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = strAuthMethod
            ' The cache function is enabled for every authentication type this constructor is
            ' given.
            objData.Authentication.AuthSetting.AuthMode.AuthCasheFunction = "Enable"
            objData.Authentication.AuthSetting.ServerGroupSetting.IsEnable = True   ' the device has server groups
            ' Slot index 0 becomes a registered e-mail entry.
            With objData.Address.AbbrCollection(0)
                .Name = "Alice"
                .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_NoChanged
                .SendConfiguration.AddressInfo.SendMode = "Email"
                .SendConfiguration.AddressInfo.EmailMode.ToInfo = "alice@example.org"
            End With
            ' Group index 0 becomes a registered group whose only member is speed-dial number "1",
            ' the entry above.
            With objData.Address.GroupAbbrCollection(0)
                .Name = "Team"
                .EditFlag = Device.Common.CEnumDefine.EEditFlag.Exist
                .AbbrNoList.Add("1")
            End With
            ' Called after the base setup on each data set, so derived fixtures add to it and may
            ' rely on slot 0 and group 0 already being filled.
            Seed(objData)
        Next
        ' Saved under the host key the management info and the target bean use below, and the
        ' tests load by the same key after a write.
        DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save("10.0.4.10", objDevice)

        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.MessageBoxTitle = "Test"}
        ' Trailing slashes of either kind are trimmed and one platform separator added, so a base
        ' directory with or without one gives the same path.
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & IO.Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = Folder & IO.Path.DirectorySeparatorChar
        objPlugin.HelpFolderPath = Folder & IO.Path.DirectorySeparatorChar
        ' Host key and register name must match the target bean set below, so the window finds the
        ' saved device.
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.10", .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        ' The plugin builds the window; the cast fails if the plugin returns another form type.
        Window = CType(objPlugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
        ' The window is driven through the host's action interface: target device, then Init with
        ' the plugin id, then Execute.
        Dim objAction As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = Window
        Dim objTarget As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
        objTarget.SetValue("Key", "10.0.4.10")
        objTarget.SetValue("RegistrationName", "Test")
        objAction.SetTargetDevice(objTarget)
        Dim objContext As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
        objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
        objAction.Init(objContext, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
        ' Shown before Execute, so the window has its handles when Execute starts loading.
        Window.Show()
        objAction.Execute(Window)
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        ' Polls up to 90 seconds until the function tree has nodes, pumping messages each round so
        ' the window's loading can finish. A timeout is not an error here; OpenNode's NotNull
        ' fails later instead.
        Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
        While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>More of the device's address book (a derived fixture's), given to the loaded and the read copy alike.</summary>
    Protected Overridable Sub Seed(ByVal objData As Device.CDeviceData)
    End Sub

    ''' <summary>Selects the screen's node in the window's tree, as a click does; the screen shown and its node.</summary>
    Public Function OpenNode(ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, ByRef objNode As TreeNode) As MdiChild.AbstractMfpView
        Dim objTree As TreeView = CType(Window.Controls.Find("treFunc", True)(0), TreeView)
        objNode = FindNode(objTree.Nodes, enmType)
        Assert.NotNull(objNode)
        ' Setting SelectedNode raises the tree's selection events, which make the window show the
        ' node's screen.
        objTree.SelectedNode = objNode
        Application.DoEvents()
        ' Only direct children of pnlView are scanned, and only a visible one counts, so a screen
        ' of an earlier node that is still in the panel but hidden is not returned.
        For Each objControl As Control In Window.Controls.Find("pnlView", True)(0).Controls
            If TypeOf objControl Is MdiChild.AbstractMfpView AndAlso objControl.Visible Then Return CType(objControl, MdiChild.AbstractMfpView)
        Next
        Return Nothing
    End Function

    Private Shared Function FindNode(ByVal objNodes As TreeNodeCollection, ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As TreeNode
        For Each objNode As TreeNode In objNodes
            ' Tags are compared as integers with the enum value; untagged nodes are skipped but
            ' their children are still searched, depth first, and the first match wins.
            If objNode.Tag IsNot Nothing AndAlso Convert.ToInt32(objNode.Tag) = CInt(enmType) Then Return objNode
            Dim objFound As TreeNode = FindNode(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    Public ReadOnly Property WriteEnabled As Boolean
        Get
            ' Write counts as possible exactly when the window's write button is enabled; tests
            ' use this to see whether errors block a write.
            Return Window.Controls.Find("btnWrite_AcsD", True)(0).Enabled
        End Get
    End Property

    ''' <summary>The device the window holds (after a write, the one it read back).</summary>
    Public Function WindowDevice() As CDevice
        ' Reads the window's private device field by reflection; if the field were renamed,
        ' GetField would return Nothing and this would throw NullReferenceException.
        Return CType(GetType(GUI.Main.FDeviceView).GetField("m_DeviceInfo", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(Window), CDevice)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The window goes first, then the variable is cleared, then the folder and everything in
        ' it is deleted.
        Window.Dispose()
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>
''' Screens of groups 2 and 3 opened from their nodes in a loaded window: a change goes through the
''' screen's own code into the device data and marks the node; a wrong value is an error on its row
''' and keeps Write off.
''' </summary>
Public Class ScreensAuthAddressWindowTest
    Implements IClassFixture(Of AuthAddressWindowFixture)

    ''' <summary>
    ''' xUnit makes one fixture for this class and passes it to every test's constructor, so the
    ''' tests share one window and see each other's edits.
    ''' </summary>
    Private ReadOnly m_Fixture As AuthAddressWindowFixture

    Public Sub New(ByVal objFixture As AuthAddressWindowFixture)
        m_Fixture = objFixture
    End Sub

    ''' <summary>
    ''' Same lookup as in the other test classes: first control of that name at any depth, failing
    ''' at once if it is missing or of another type.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Strengthen Auth Setting: switched on, the setting is edited and Write is on; a time-out the
    ''' definitions do not allow is shown on its row (the value as typed), the node is in error and
    ''' Write is off; a right one takes its place.
    ''' </summary>
    <Fact>
    Public Sub StrengthenAuthIsMarkedAndAnOutOfRangeTimeOutKeepsWriteOff()
        Dim objNode As TreeNode = Nothing
        ' Opening the node also fills objNode through OpenNode's ByRef parameter.
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthStrengthenAuthSetting, objNode)
        Dim objList As ListView = Find(Of ListView)(objView, "lstSetting")
        ' The enable box sits inside the ctlEnable editor; ticking it alone must mark the setting
        ' edited and allow Write.
        Find(Of CheckBox)(Find(Of Control)(objView, "ctlEnable"), "chkData_Acs").Checked = True
        Assert.True(AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)

        ' Typing into the editor's text box runs the screen's change handling with no further
        ' step.
        Dim objTimeOut As TextBox = AdminWindowFixture.EditorText(objView, "ctlTimeOut")
        objTimeOut.Text = "99999"
        ' The time-out is the list's last row; its first cell shows the error mark and its third
        ' cell the value exactly as typed.
        Dim objRow As ListViewItem = objList.Items(objList.Items.Count - 1)
        Assert.Equal(Library.CResource.GetResource("EditMode_Error", "", ""), objRow.SubItems(0).Text)
        Assert.Equal("99999", objRow.SubItems(2).Text)
        Assert.False(m_Fixture.WriteEnabled)

        ' A value in range clears the error, allows Write and is stored on the device as the same
        ' text.
        objTimeOut.Text = "30"
        Assert.True(m_Fixture.WriteEnabled)
        Assert.Equal("30", AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.AuthSetting.StrengthenAuthSetting.DomainSetting.TimeOut)
    End Sub

    ''' <summary>Prohibition Setting: a changed lock is taken and marks the operation level edited (Write on).</summary>
    <Fact>
    Public Sub ProhibitionChangeMarksTheOperationLevelEdited()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthProhibitionSetting, objNode)
        ' The lock's combo sits inside its own editor control; index 1 is the choice that turns
        ' the lock on.
        Dim objCombo As ComboBox = Find(Of ComboBox)(Find(Of Control)(objView, "ctlPriorityJobChangeLock"), "cmbData")
        objCombo.SelectedIndex = 1
        ' The flag must be on in the device data and the operation level marked edited, which is
        ' what allows Write.
        Assert.True(AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsPriorityJobChangeLock)
        Assert.True(AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.OperationLevel.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)
    End Sub

    ''' <summary>
    ''' Group Setting > Edit on the registered group: its dialog shows the member entry selected, and
    ''' OK gives the group its new name and a language text (the device lists no languages: empty,
    ''' never Nothing, so the dialog opens again).
    ''' </summary>
    <Fact>
    Public Sub GroupEditShowsItsMemberAndKeepsALanguageText()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, objNode)
        ' Selecting the row is not enough; the screen enables Edit only in the list's MouseUp
        ' handler.
        Find(Of ListView)(objView, "lstGroup").Items(0).Selected = True
        ' The row chosen as a click does (the screen follows the list's MouseUp).
        objView.GetType().GetMethod("lstGroup_MouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objView, New Object() {Nothing, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.True(Find(Of Button)(objView, "btnEdit_AcsD").Enabled)
        Dim strMemberMark As String = Nothing
        ' Any exception while reading the dialog is stored in the mark as the form's type and
        ' message, so the assertion shows what went wrong; OK is pressed either way so the dialog
        ' always closes.
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Try
                                                       strMemberMark = Find(Of ListView)(f, "lstAbbr").Items(0).SubItems(0).Text
                                                       Find(Of Control)(f, "txtName").Text = "Team2"
                                                   Catch ex As Exception
                                                       strMemberMark = f.GetType().Name & ": " & ex.Message
                                                   End Try
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        ' The member row is compared with the resource text for a selected entry.
        Assert.Equal(Library.CResource.GetResource("EditMode_Select", "", ""), strMemberMark)
        With AdminWindowFixture.DeviceOf(objView).DeviceData.Address.GroupAbbrCollection(0)
            Assert.Equal("Team2", .Name)
            ' The group must end with a language text, even when empty, not Nothing.
            Assert.NotNull(.Language)
        End With
        Assert.True(m_Fixture.WriteEnabled)
    End Sub

    ''' <summary>
    ''' Title Setting on a new device: slot 01 is free (the title screen's ErrorDelete); Edit > a title >
    ''' OK makes it an added one (Add, an entry) and the list edited; the window's write keeps it as
    ''' registered (the screen's Modified, still an entry); Delete marks it and the write empties the slot again.
    ''' </summary>
    <Fact>
    Public Sub TitleSlotEditIsAddedAndTheWriteKeepsItRegistered()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, objNode)
        ' The list is fetched again after each write, because the window then holds the device it
        ' read back.
        Dim objList As Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection = AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList
        ' Slot 01 starts free on a new device, marked ErrorDelete.
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.ErrorDelete, objList(0).EditFlag)
        Find(Of ListView)(objView, "lstTitle").Items(0).Selected = True
        objView.GetType().GetMethod("lstTitle_MouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objView, New Object() {Nothing, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        ' The handler types a title and presses OK in the dialog that Edit opens.
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Find(Of Control)(f, "txtMailInfo").Text = "Invoice"
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        Assert.Equal("Invoice", objList(0).SubjectTitle)
        ' Edited from free, the slot becomes Add, and the list is marked edited so Write turns on.
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Add, objList(0).EditFlag)
        Assert.True(objList.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)

        ' After the write the stored title is still an entry, now marked Modified, and the list is
        ' no longer edited.
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objList = m_Fixture.WindowDevice().DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList
        Assert.Equal({"Invoice", "True"}, {objList(0).SubjectTitle, objList(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.Modified, objList(0).EditFlag)
        Assert.False(objList.IsEdited())

        ' Reopened so the screen works on the read-back device rather than the replaced one.
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTitleType, objNode)
        ' Clearing first ensures only row 0 is selected before the MouseUp runs.
        Find(Of ListView)(objView, "lstTitle").SelectedItems.Clear()
        Find(Of ListView)(objView, "lstTitle").Items(0).Selected = True
        objView.GetType().GetMethod("lstTitle_MouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objView, New Object() {Nothing, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        ' One Yes for the delete confirmation; Left of zero shows the confirmation was shown and
        ' answered.
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"))
            Find(Of Button)(objView, "btnDelete_Acs").PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
        Assert.True(AdminWindowFixture.DeviceOf(objView).DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.IsEdited())
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        objList = m_Fixture.WindowDevice().DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList
        ' After the second write the slot keeps its number "1", loses its title and is free again,
        ' marked ErrorDelete.
        Assert.Equal({"1", "", "False"}, {objList(0).SubjectNo, objList(0).SubjectTitle, objList(0).IsEntry.ToString()})
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.ErrorDelete, objList(0).EditFlag)
    End Sub

    ''' <summary>
    ''' ICC Server Group List on a device with server groups: its five slots are listed, free (4); Edit >
    ''' a name > OK makes slot 01 a new group (1) and marks the list; the window's write registers it (3),
    ''' listed by its name.
    ''' </summary>
    <Fact>
    Public Sub IccServerGroupEditIsMarkedAndTheWriteRegistersIt()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, objNode)
        Dim objList As ListView = Find(Of ListView)(objView, "lstTitle")
        ' All five slots are listed even while free.
        Assert.Equal(5, objList.Items.Count)
        objList.SelectedItems.Clear()
        objList.Items(0).Selected = True
        ' The handler clicks the dialog's own OK button, so the dialog runs its own checks.
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Find(Of Control)(f, "txtServerGroupName").Text = "IccG1"
                                                   Find(Of Button)(f, "btnOK").PerformClick()
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_Acs").PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
        Dim objGroups As Device.UserAuth.Parameter.CIccServerGroupInfoList = AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList
        Assert.Equal("IccG1", objGroups(0).ServerGroupName)
        ' The flag is compared by its numeric value, not by name.
        Assert.Equal(CType(1, Device.Common.CEnumDefine.EEditFlag), objGroups(0).EditFlag)
        Assert.True(objGroups.IsEdited())
        Assert.True(m_Fixture.WriteEnabled)
        ' A server needs the attribute users are searched by (the validator refuses it empty as "Format").
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupServerInfoList, objNode)
        Find(Of ListView)(objView, "lstTitle").Items(0).Selected = True
        ' With an empty search attribute OK is refused and an error message appears, which the
        ' second handler answers, so no answers are left. With "uid" the message does not appear
        ' and one answer is left unused, hence Left is 0, then 1.
        For Each strAttribute As String In {"", "uid"}
            Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                       Find(Of Control)(f, "txtServerAddress").Text = "10.0.0.9"
                                                       Find(Of Control)(f, "txtPortNo").Text = "389"
                                                       Find(Of Control)(f, "txtSearchAttribute").Text = strAttribute
                                                       Find(Of Button)(f, "btnOK").PerformClick()
                                                       ' Closes the server dialog when its OK refused the
                                                       ' input and left it open.
                                                       If f.Visible Then f.Close()
                                                   End Sub, CDialogAnswers.Press("OK"))
                Find(Of Button)(objView, "btnEdit_Acs").PerformClick()
                Assert.Equal(If(strAttribute = "", 0, 1), objAnswers.Left)
            End Using
        Next

        ' Write, then read the device the window holds again.
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objServer As Device.UserAuth.Parameter.CIccServerGroupServerInfo = m_Fixture.WindowDevice().DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupServerInfoList(0)
        Assert.Equal({"10.0.0.9", "389", "uid", "True"}, {objServer.ServerAddress, objServer.PortNo, objServer.SearchAttribute, objServer.IsEntry.ToString()})
        objGroups = m_Fixture.WindowDevice().DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList
        Assert.Equal(CType(3, Device.Common.CEnumDefine.EEditFlag), objGroups(0).EditFlag)
        Assert.True(objGroups(0).IsEntry)
        Assert.False(objGroups.IsEdited())
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, objNode)
        ' The group's name must appear in some cell of the first row, whatever its column.
        Assert.Contains("IccG1", Find(Of ListView)(objView, "lstTitle").Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text))
    End Sub


    ''' <summary>
    ''' ICC Server Group List > Edit after two ICC servers: the dialog offers them as the first and the
    ''' second server; the group written with both holds them on the device, and its dialog opened again
    ''' after the read-back shows both chosen.
    ''' </summary>
    <Fact>
    Public Sub IccServerGroupTakesTwoServersThroughItsDialog()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupServerInfoList, objNode)
        ' Servers are put on rows 3 and 4 (indexes 2 and 3), so the group below can pick them by
        ' those numbers.
        For intServer As Integer = 3 To 4
            Find(Of ListView)(objView, "lstTitle").SelectedItems.Clear()
            Find(Of ListView)(objView, "lstTitle").Items(intServer - 1).Selected = True
            Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                       ' Runs while this iteration's Edit click is handled,
                                                       ' so intServer still holds the iteration's value.
                                                       Find(Of Control)(f, "txtServerAddress").Text = "10.0.0." & intServer.ToString()
                                                       Find(Of Control)(f, "txtPortNo").Text = "389"
                                                       Find(Of Control)(f, "txtSearchAttribute").Text = "uid"
                                                       Find(Of Button)(f, "btnOK").PerformClick()
                                                   End Sub)
                Find(Of Button)(objView, "btnEdit_Acs").PerformClick()
                Assert.Equal(0, objAnswers.Left)
            End Using
        Next
        ' Written before the group edit, so the group dialog offers the two servers as registered.
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)

        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, objNode)
        Find(Of ListView)(objView, "lstTitle").SelectedItems.Clear()
        ' Row index 2 is the third group.
        Find(Of ListView)(objView, "lstTitle").Items(2).Selected = True
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Find(Of Control)(f, "txtServerGroupName").Text = "IccG3"
                                                   ' The combo named ...1 gets server 3 and the one
                                                   ' named ...2 gets server 4.
                                                   For Each c As ComboBox In f.Controls.Find("cmbServerSelect1", True).Concat(f.Controls.Find("cmbServerSelect2", True))
                                                       c.SelectedValue = If(c.Name.EndsWith("1"), 3, 4)
                                                   Next
                                                   Find(Of Button)(f, "btnOK").PerformClick()
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_Acs").PerformClick()
            Assert.Equal(0, objAnswers.Left)
        End Using
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        ' Read from the store rather than the window, so this checks what the write actually
        ' saved.
        Dim objGroup As Device.UserAuth.Parameter.CIccServerGroupInfo = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load("10.0.4.10").DeviceData.Authentication.AuthSetting.ServerGroupSetting.IccServerGroupInfoList(2)
        Assert.Equal({"IccG3", "3", "4"}, {objGroup.ServerGroupName, objGroup.ServerSelect1, objGroup.ServerSelect2})

        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthICCServerGroupInfoList, objNode)
        Find(Of ListView)(objView, "lstTitle").SelectedItems.Clear()
        Find(Of ListView)(objView, "lstTitle").Items(2).Selected = True
        Dim strShown As String = ""
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   ' Both combos' displayed texts joined; after the
                                                   ' read-back they must show "3,4".
                                                   strShown = String.Join(",", f.Controls.Find("cmbServerSelect1", True).Concat(f.Controls.Find("cmbServerSelect2", True)).Select(Function(c) c.Text))
                                                   ' Cancel, so viewing the group changes nothing.
                                                   CDialogAnswers.Press("Cancel")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_Acs").PerformClick()
        End Using
        Assert.Equal("3,4", strShown)
    End Sub

    ''' <summary>
    ''' Program Key Setting > a free key > Speed Dial > Browse lists the registered e-mail entry; the key
    ''' made with it is written and read back pointing at that entry.
    ''' </summary>
    <Fact>
    Public Sub ProgramKeySpeedDialIsMadeThroughBrowse()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType, objNode)
        Dim objList As ListView = Find(Of ListView)(objView, "lstProgramKey")
        objList.SelectedItems.Clear()
        objList.Items(0).Selected = True
        ' Enabled by hand instead of invoking the MouseUp handler.
        Find(Of Button)(objView, "btnEdit_AcsD").Enabled = True ' as the mouse-up on the row does
        Dim strListed As String = ""
        ' Four dialogs answered in order: type choice, key editor, the browse list opened from the
        ' editor, then the dialog opened by the scan-setting button.
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Find(Of RadioButton)(f, "rdoSpeedDial_Acs").Checked = True
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub,
                                               Sub(f As Form)
                                                   Find(Of Control)(f, "txtName").Text = "DialKey"
                                                   ' Browse opens its list dialog before returning, so
                                                   ' the third handler has filled strListed by the next
                                                   ' line.
                                                   Find(Of Button)(Find(Of Control)(f, "ctlAbbr"), "btnBrowse_AcsD").PerformClick()
                                                   If strListed = "" Then CDialogAnswers.Press("Cancel")(f) : Return ' an empty list: the test fails instead of waiting
                                                   Find(Of Button)(f, "btnScanSetting_AcsD").PerformClick()
                                                   CDialogAnswers.Press("OK")(f)
                                                   If f.Visible Then f.Close()
                                               End Sub,
                                               Sub(f As Form)
                                                   Dim objRecords As ListView = Find(Of ListView)(f, "lstRecord")
                                                   ' The third cell of every listed record is joined
                                                   ' with ";"; a single entry gives just its name.
                                                   strListed = String.Join(";", objRecords.Items.Cast(Of ListViewItem)().Select(Function(x) x.SubItems(2).Text))
                                                   ' Selects the first record and presses OK, or closes
                                                   ' the list when it is empty.
                                                   If objRecords.Items.Count > 0 Then objRecords.Items(0).Selected = True : CDialogAnswers.Press("OK")(f) Else f.Close()
                                               End Sub,
                                               Sub(f As Form)
                                                   Find(Of RadioButton)(f, "rdoEntryOn_Acs").Checked = True
                                                   CDialogAnswers.Press("OK")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        Assert.Equal("Alice", strListed)
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objKey As Device.Address.CProgramKey = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load("10.0.4.10").DeviceData.Address.ProgramKeyCollection(0)
        ' The stored speed-dial number is turned into an integer first, so "0001" and "1" both
        ' give "1".
        Assert.Equal({"DialKey", "Abbr", "1"}, {objKey.Name, objKey.SendConfiguration.AddressInfo.SendMode, CInt(objKey.SendConfiguration.AddressInfo.AbbrNo).ToString()})
    End Sub

End Class

''' <summary>The same device with a second entry, Bob, in its group Team and in a second group, Pair.</summary>
Public Class GroupMemberWindowFixture
    Inherits AuthAddressWindowFixture

    ''' <summary>
    ''' Runs on both data sets after the base setup, so slot 0 and group 0 already exist.
    ''' </summary>
    Protected Overrides Sub Seed(ByVal objData As Device.CDeviceData)
        With objData.Address.AbbrCollection(1)
            .Name = "Bob"
            .EditFlag = Device.Common.CEnumDefine.EEditFlag.EF_NoChanged
            .SendConfiguration.AddressInfo.SendMode = "Email"
            .SendConfiguration.AddressInfo.EmailMode.ToInfo = "bob@example.org"
        End With
        ' Number "2" is added to group 0, whose member list then reads "1,2".
        objData.Address.GroupAbbrCollection(0).AbbrNoList.Add("2")
        ' Group index 1 is registered with both entries as members.
        With objData.Address.GroupAbbrCollection(1)
            .Name = "Pair"
            .EditFlag = Device.Common.CEnumDefine.EEditFlag.Exist
            .AbbrNoList.Add("1")
            .AbbrNoList.Add("2")
        End With
    End Sub
End Class

''' <summary>
''' Address Setting > Delete on Bob: both groups lose him (the group rules mark them edited). Group
''' Setting > Delete on Team then frees it: the window's write leaves group 1 free on the device, and
''' Pair, which only lost a member, keeps Alice.
''' </summary>
Public Class GroupMemberDeleteTest
    Implements IClassFixture(Of GroupMemberWindowFixture)

    Private ReadOnly m_Fixture As GroupMemberWindowFixture

    Public Sub New(ByVal objFixture As GroupMemberWindowFixture)
        m_Fixture = objFixture
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    <Fact>
    Public Sub AGroupDeletedAfterLosingAMemberIsFreedAndOneThatOnlyLostAMemberKeepsTheOthers()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objNode)
        Find(Of ListView)(objView, "lstDial").SelectedItems.Clear()
        ' Row index 1 is the second entry, the one that belongs to both groups.
        Find(Of ListView)(objView, "lstDial").Items(1).Selected = True
        Find(Of Button)(objView, "btnDelete_Acs").Enabled = True ' as the mouse-up on the row does
        ' Two Yes answers, one for each confirmation the delete raises.
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"), CDialogAnswers.Press("Yes"))
            Find(Of Button)(objView, "btnDelete_Acs").PerformClick()
        End Using
        ' Group 0 keeps only number "1" in the window's device right after the delete, before any
        ' write.
        Assert.Equal({"1"}, m_Fixture.WindowDevice().DeviceData.Address.GroupAbbrCollection(0).AbbrNoList.Cast(Of String)().ToArray())
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType, objNode)
        Find(Of ListView)(objView, "lstGroup").SelectedItems.Clear()
        Find(Of ListView)(objView, "lstGroup").Items(0).Selected = True
        ' Enabled by hand, as on the speed-dial screen above.
        Find(Of Button)(objView, "btnDelete_Acs").Enabled = True
        Using objAnswers As New CDialogAnswers(CDialogAnswers.Press("Yes"), CDialogAnswers.Press("Yes"))
            Find(Of Button)(objView, "btnDelete_Acs").PerformClick()
        End Using
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        ' Loaded from the store, so the checks see what the write saved.
        Dim objGroups As Device.Address.CGroupAbbrCollection = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load("10.0.4.10").DeviceData.Address.GroupAbbrCollection
        ' The message shows the flag the group ended with if it is still an entry.
        Assert.False(objGroups(0).IsEntry, "group 1 is still registered: " & objGroups(0).EditFlag.ToString())
        Assert.True(objGroups(1).IsEntry)
        ' Group 1 keeps its name, and its member list is now only "1".
        Assert.Equal({"Pair", "1"}, {objGroups(1).Name, String.Join(",", objGroups(1).AbbrNoList.Cast(Of String)())})
    End Sub
End Class

''' <summary>
''' Address Setting > Change No on Alice when the move cannot be finished (a TSI entry to a box that
''' the device reports without a speed-dial number): the failure is shown, Alice stays at her number,
''' the number picked stays free and her group still lists her.
''' </summary>
Public Class SpeedDialChangeNoFailureTest
    Implements IClassFixture(Of AuthAddressWindowFixture)

    Private ReadOnly m_Fixture As AuthAddressWindowFixture

    Public Sub New(ByVal objFixture As AuthAddressWindowFixture)
        m_Fixture = objFixture
    End Sub

    <Fact>
    Public Sub AChangeNoThatFailsIsShownAndLeavesTheEntryWhereItWas()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objNode)
        ' The window's device data; the screen edits the same device, so the TSI entry and the
        ' slot change below are what the screen sees.
        Dim objData As Device.CDeviceData = m_Fixture.WindowDevice().DeviceData
        ' A TSI entry to box 1 with no speed-dial number; it is this entry that makes the number
        ' change fail.
        objData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList.Add(New Device.AdminSetting.Permanent.Parameter.CTsi With {.Destination = "Box", .BoxNo = "1", .AbbrNo = Nothing})
        ' Slot 10 free in the state the number-change dialog lists (the stand-in's free slots are EF_Empty).
        objData.Address.AbbrCollection(9).EditFlag = Device.Common.CEnumDefine.EEditFlag.NORMAL
        Dim objList As ListView = CType(objView.Controls.Find("lstDial", True)(0), ListView)
        objList.SelectedItems.Clear()
        objList.Items(0).Selected = True
        Dim intPicked As Integer = -1
        ' Answers in order: number dialog (pick the first number, press OK), then Yes to the
        ' confirmation, then OK to the failure message.
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Dim objNumbers As ListView = CType(f.Controls.Find("lstAbbrNo", True)(0), ListView)
                                                   objNumbers.Items(0).Selected = True
                                                   ' The row's Tag holds the picked slot's number as an
                                                   ' integer.
                                                   intPicked = Convert.ToInt32(objNumbers.Items(0).Tag)
                                                   CType(f.Controls.Find("btnOK", True)(0), Button).PerformClick()
                                               End Sub, CDialogAnswers.Press("Yes"), CDialogAnswers.Press("OK"))
            CType(objView.Controls.Find("btnChangeNo_AcsD", True)(0), Button).PerformClick()
            ' Pumps messages for two seconds, so work posted after the click finishes before the
            ' checks.
            Dim dtEnd As DateTime = DateTime.Now.AddSeconds(2)
            While DateTime.Now < dtEnd
                Application.DoEvents()
            End While
            Assert.Equal(0, objAnswers.Left)
        End Using
        ' The only slot made listable above is index 9, and the first listed number's Tag equals
        ' it.
        Assert.Equal(9, intPicked)
        ' Failure leaves the entry at its slot, its name and flag unchanged, the picked slot still
        ' empty and NORMAL, and group 0 still listing "1".
        Assert.Equal({"Alice", Device.Common.CEnumDefine.EEditFlag.EF_NoChanged.ToString()}, {objData.Address.AbbrCollection(0).Name, objData.Address.AbbrCollection(0).EditFlag.ToString()})
        Assert.Equal({"", Device.Common.CEnumDefine.EEditFlag.NORMAL.ToString()}, {objData.Address.AbbrCollection(9).Name, objData.Address.AbbrCollection(9).EditFlag.ToString()})
        Assert.Equal({"1"}, objData.Address.GroupAbbrCollection(0).AbbrNoList.Cast(Of String)().ToArray())
    End Sub
End Class

''' <summary>The FTP address of a speed dial on a window of its own (its entry would be listed by the other screens' tests).</summary>
Public Class ScreensAddressFtpWindowTest
    Implements IClassFixture(Of AuthAddressWindowFixture)

    Private ReadOnly m_Fixture As AuthAddressWindowFixture

    Public Sub New(ByVal objFixture As AuthAddressWindowFixture)
        m_Fixture = objFixture
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Speed Dial > a free slot > FTP with no password: without Anonymous OK refuses it ("Necessary" on
    ''' the password); with Anonymous (and Passive) ticked it is taken, written, and after the read-back
    ''' the device holds it anonymous and its editor shows Anonymous and Passive ticked, Proxy not.
    ''' </summary>
    <Fact>
    Public Sub AnonymousFtpSpeedDialIsTakenWithoutAPassword()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objNode)
        ' The unticked run must be refused and the ticked run accepted, on the same slot index 9.
        For Each blnAnonymous As Boolean In {False, True}
            Dim objList As ListView = Find(Of ListView)(objView, "lstDial")
            objList.SelectedItems.Clear()
            objList.Items(9).Selected = True
            ' The Validater's error state is set to other values first, so the assertions after
            ' the refused run can only pass if OK's check set them again.
            Define.Validater.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.System
            Define.Validater.ErrorItem_ABBR = Define.Constant.Fixed.ABBR.AbbrNo
            ' Type choice (FTP), then the editor; the editor handler closes the dialog itself if
            ' OK left it open.
            Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                       Find(Of RadioButton)(f, "rdoFtp_Acs").Checked = True
                                                       CDialogAnswers.Press("OK")(f)
                                                   End Sub,
                                                   Sub(f As Form)
                                                       Find(Of Control)(f, "txtName").Text = "FtpDrop"
                                                       Dim objFtp As Control = Find(Of Control)(f, "ctlFtp")
                                                       Find(Of Control)(objFtp, "txtHost").Text = "ftp.example.org"
                                                       Find(Of Control)(objFtp, "txtFilePath").Text = "scans"
                                                       Find(Of CheckBox)(objFtp, "chkAnonymous_Acs").Checked = blnAnonymous
                                                       Find(Of CheckBox)(objFtp, "chkPassive_Acs").Checked = True
                                                       ' The password stays empty in both runs; only the
                                                       ' anonymous box changes.
                                                       Find(Of Control)(objFtp, "txtPassword").Text = ""
                                                       Find(Of Button)(f, "btnOK").PerformClick()
                                                       If f.Visible Then f.Close()
                                                   End Sub)
                Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
                ' Both handlers must have run in each run, refused or accepted.
                Assert.Equal(0, objAnswers.Left)
            End Using
            Dim objAbbr As Device.Address.CAbbr = AdminWindowFixture.DeviceOf(objView).DeviceData.Address.AbbrCollection(9)
            If blnAnonymous Then
                Assert.Equal({"FtpDrop", "Ftp"}, {objAbbr.Name, objAbbr.SendConfiguration.AddressInfo.SendMode})
            Else
                ' Refused: the error is Necessary on the FTP password field and the slot did not
                ' take the new name.
                Assert.Equal(Define.Constant.Fixed.ERR_STATUS.Necessary, Define.Validater.ErrorStatus)
                Assert.Equal(Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_Password, Define.Validater.ErrorItem_ABBR)
                Assert.NotEqual("FtpDrop", objAbbr.Name)
            End If
        Next

        ' Written and read from the store: address set, password empty, anonymous and passive on,
        ' proxy off.
        CDialogAnswers.WriteFromWindow(m_Fixture.Window)
        Dim objFtpMode As Device.Address.Parameter.CFtpServerMode = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Load("10.0.4.10").DeviceData.Address.AbbrCollection(9).SendConfiguration.AddressInfo.FtpServerMode
        Assert.Equal({"ftp.example.org", "", "True", "True", "False"}, {objFtpMode.Address, objFtpMode.Password, objFtpMode.IsAnonymous.ToString(), objFtpMode.IsPassive.ToString(), objFtpMode.IsProxy.ToString()})
        objView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType, objNode)
        Find(Of ListView)(objView, "lstDial").SelectedItems.Clear()
        Find(Of ListView)(objView, "lstDial").Items(9).Selected = True
        Dim strShown As String = ""
        Using objAnswers As New CDialogAnswers(Sub(f As Form)
                                                   Dim objFtp As Control = Find(Of Control)(f, "ctlFtp")
                                                   ' After the read-back the editor must show the same
                                                   ' three boxes, as "True,True,False".
                                                   strShown = String.Join(",", {"chkAnonymous_Acs", "chkPassive_Acs", "chkProxy_Acs"}.Select(Function(s) Find(Of CheckBox)(objFtp, s).Checked.ToString()))
                                                   CDialogAnswers.Press("Cancel")(f)
                                               End Sub)
            Find(Of Button)(objView, "btnEdit_AcsD").PerformClick()
        End Using
        Assert.Equal("True,True,False", strShown)
    End Sub

End Class

''' <summary>The window of a device in device + external server authentication (the extension-server nodes).</summary>
Public Class ExtServerWindowFixture
    Inherits AuthAddressWindowFixture

    ''' <summary>
    ''' Only the authentication type differs from the base fixture; the method stays empty.
    ''' </summary>
    Public Sub New()
        MyBase.New("DeviceAndExtServer")
    End Sub
End Class

''' <summary>
''' Uses the device-plus-external-server window, on which the extension-server nodes exist.
''' </summary>
Public Class ScreensExtServerWindowTest
    Implements IClassFixture(Of ExtServerWindowFixture)

    Private ReadOnly m_Fixture As ExtServerWindowFixture

    Public Sub New(ByVal objFixture As ExtServerWindowFixture)
        m_Fixture = objFixture
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal objView As Control, ByVal strName As String) As T
        Return CType(objView.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Authentication Cash (temporary save): switched on without a valid term and reconnect time,
    ''' the rows are errors, the page's flags say error (MultiError, as the server-down page marks
    ''' its own) and Write stays off; with both filled in the node is edited and Write is on.
    ''' </summary>
    <Fact>
    Public Sub TempSaveErrorKeepsWriteOffAndAFilledInChangeIsEdited()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.TempAttestationSetting, objNode)
        Dim objAuth As Device.UserAuth.CAuthSetting = AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.AuthSetting
        ' Ticking temporary save with no term and no reconnect time leaves those rows invalid.
        Find(Of CheckBox)(Find(Of Control)(objView, "ctlTempSaveUse"), "chkData_Acs").Checked = True
        Dim objList As ListView = Find(Of ListView)(objView, "lstSetting")
        ' Row index 1 shows the error mark, the setting's server-detail flag is MultiError and
        ' Write stays off.
        Assert.Equal(Library.CResource.GetResource("EditMode_Error", "", ""), objList.Items(1).SubItems(0).Text)
        Assert.Equal(Device.Common.CEnumDefine.EEditFlag.MultiError, objAuth.ServerDetailEditFlag)
        Assert.False(m_Fixture.WriteEnabled)

        Dim objValid As Control = Find(Of Control)(objView, "ctlValidChk")
        Find(Of CheckBox)(objValid, "chkData_Acs").Checked = True
        ' The value box sits inside the item's txtItem control; the first TextBox in it is typed
        ' into.
        Find(Of Control)(objValid, "txtItem").Controls.OfType(Of TextBox)().First().Text = "7"
        Dim objReconnect As Control = Find(Of Control)(objView, "ctlAutheServerReconnect")
        ' The interval choice must be picked before its value counts.
        Find(Of RadioButton)(objReconnect, "rdoInterval").Checked = True
        Find(Of Control)(objReconnect, "txtItem").Controls.OfType(Of TextBox)().First().Text = "5"
        ' The term reaches the device as typed, and the server-detail part is then marked edited,
        ' so Write is on.
        Assert.Equal("7", objAuth.AuthMode.CashExpirationDate)
        Assert.True(objAuth.IsServerDetailEdited())
        Assert.True(m_Fixture.WriteEnabled)
    End Sub
End Class

''' <summary>The same device in server authentication with an IC card reader (the Auth Ldap Server Setting node).</summary>
Public Class ServerCardWindowFixture
    Inherits AuthAddressWindowFixture

    ''' <summary>
    ''' Server authentication with card authentication, the pairing on which the LDAP server node
    ''' appears.
    ''' </summary>
    Public Sub New()
        MyBase.New("Server", "CardAuth")
    End Sub
End Class

''' <summary>
''' Uses the server-plus-card window, on which the Auth Ldap Server Setting node exists.
''' </summary>
Public Class ScreensServerCardWindowTest
    Implements IClassFixture(Of ServerCardWindowFixture)

    Private ReadOnly m_Fixture As ServerCardWindowFixture

    Public Sub New(ByVal objFixture As ServerCardWindowFixture)
        m_Fixture = objFixture
    End Sub

    ''' <summary>
    ''' Auth Ldap Server Setting switched on, Use Name Attribute chosen: an attribute name typed into its
    ''' box key by key ("cn") is taken and goes into the device data.
    ''' </summary>
    <Fact>
    Public Sub LdapServerUserNameAttributeTakesAnAttributeName()
        Dim objNode As TreeNode = Nothing
        Dim objView As MdiChild.AbstractMfpView = m_Fixture.OpenNode(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthLdapServerSetting, objNode)
        ' Turns the setting on with the first check box named chkData_Acs found in the view.
        CType(objView.Controls.Find("chkData_Acs", True)(0), CheckBox).Checked = True
        ' Selects the row whose Tag is the user-name item, so the editor for that item is the
        ' active one.
        CType(objView.Controls.Find("lstSetting", True)(0), ListView).Items.Cast(Of ListViewItem)().First(Function(x) CInt(x.Tag) = MdiChild.AuthSetting.MfpAuthLdapServerSetting.TypeSetting.ctlGetUserName).Selected = True
        Dim objName As Control = objView.Controls.Find("ctlGetUserName", True)(0)
        CType(objName.Controls.Find("rdoWith", True)(0), RadioButton).Checked = True
        ' The text box the keys go into sits inside the editor's txtItem control.
        Dim objBox As TextBox = objName.Controls.Find("txtItem", True)(0).Controls.OfType(Of TextBox)().First()
        ' each key as the box gets it from the keyboard (WM_CHAR)
        For Each c As Char In "cn"
            ' Calling WndProc directly works without focus or an active window; reading Handle
            ' creates the box's handle if it does not exist yet.
            GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(objBox, New Object() {Message.Create(objBox.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
        Assert.Equal("cn", objBox.Text)
        ' The typed text, "cn", must reach the device's user-name attribute as well as the box.
        Assert.Equal("cn", AdminWindowFixture.DeviceOf(objView).DeviceData.Authentication.AuthSetting.AuthDataSearch.ServerSetting.UserNameAttribute)
    End Sub
End Class
