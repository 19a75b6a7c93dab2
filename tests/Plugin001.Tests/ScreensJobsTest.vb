' Exercises the device window's screens and their helper routines on devices kept in a per-test
' folder. Storage tests seed a device with CDeviceStore.Save, open the window through
' GetDeviceInfoForm and LoadDevice, show a screen with ShowView, and read its controls by name.
' Write tests change the loaded data and call WriteDevice, then open a second window on the same
' host to prove the change was stored and read back. Other tests call the Utility routines (group
' delete, program-key and track counts, user paste) directly on built objects. InFolder owns the
' DRADEVIO_DEVICE_FOLDER variable for each storage test, and dialogs are filled and confirmed
' through AddressJobsTest.Answering.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports Xunit
Imports Dev = DRADEVIO.bt.psa.v4.DataObjectV751
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The window's screens as a user reaches them from the tree on a device of the stand-in SDK: the
''' counter and box lists show what the device holds; a group added on the address-book screen is
''' written and found again after a new start; a local file that can't be read is refused.
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class ScreensJobsTest

    Private Const OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1"

    Private Shared Function NewPlugin(ByVal strHost As String, ByVal strLogFolder As String) As CIT6Ph233Plugin
        Dim objPlugin As New CIT6Ph233Plugin
        ' TrimEnd followed by one separator leaves exactly one trailing separator whatever the
        ' base directory ends with. For example, both "bin" and "bin\" become "bin\" on Windows.
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = strLogFolder
        ' The local-counter test passes this same key to SaveLocalFile, so the window opened later
        ' on that plugin is working with the key the file was saved with.
        objPlugin.CryptoKey = "screens-key"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = OID, .RegisterName = "Test"}
        objInfo.AdminInfo.Password = "admin"
        ' Only the address-book load config is added, enabled. Tests that need tracks or
        ' authentication servers use NewAuthPlugin instead.
        objInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADDRESS_BOOK, True))
        objPlugin.TargetDeviceManagementInfo = objInfo
        Return objPlugin
    End Function

    ''' <summary>The plugin of NewPlugin with the authentication settings loaded too.</summary>
    Private Shared Function NewAuthPlugin(ByVal strHost As String, ByVal strLogFolder As String) As CIT6Ph233Plugin
        Dim objPlugin As CIT6Ph233Plugin = NewPlugin(strHost, strLogFolder)
        ' Adds the authentication load config on top of the address book, so tracks and server
        ' settings are loaded and written with the device.
        objPlugin.TargetDeviceManagementInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.AUTHORIZE, True))
        Return objPlugin
    End Function

    ''' <summary>
    ''' Find searches nested children when its second argument is True. Index 0 throws on an empty
    ''' result, so a renamed control fails the test at once rather than later.
    ''' </summary>
    Private Shared Function FindControl(Of T As Control)(ByVal objParent As Control, ByVal strName As String) As T
        Return CType(objParent.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Gives a job its own empty folder under the temp path as device storage. The Finally unsets
    ''' the variable and deletes the folder even when an assert inside the job fails, so tests in
    ''' the collection never see each other's devices.
    ''' </summary>
    Private Shared Sub InFolder(ByVal strPrefix As String, ByVal job As Action(Of String))
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), strPrefix & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            job(strFolder)
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub CounterAndBoxListsShowTheDevicesValues()
        InFolder("it6-counter-", Sub(strFolder)
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.31")
            ' Counts is indexed by the Total enum value converted to Integer. The counter screen
            ' shows this value in the fourth column of its first row.
            objDevice.AdminDeviceInfo.CounterInfo.TotalCounterInfoList.Counts(CInt(Dev.Device.AdminInfo.Counter.CTotalCounterInfoList.ETotalCounterType2.Total)) = 12345
            ' One user box with ID 7 is added, so the box list must show exactly one row carrying
            ' its name.
            Dim objBox As New Dev.Device.Box.CBoxInfo With {.BoxID = "7"}
            objBox.ComInf.BoxName = "SalesBox"
            objDevice.DeviceData.DeviceBox.UserBoxList.Add(objBox)
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.31", objDevice)

            Using objWindow As Main.FDeviceView = CType(NewPlugin("10.0.0.31", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                ' ShowView returns the screen opened for that tree node type; the list is then
                ' found inside that screen, not the whole window.
                Dim objCounter As ListView = FindControl(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.DeviceCounterType), "lstCounter")
                Assert.Equal("12345", objCounter.Items(0).SubItems(3).Text)
                Dim objBoxes As ListView = FindControl(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.BoxList), "lstBox")
                Assert.Equal(1, objBoxes.Items.Count)
                ' The name may sit in any column, so only its presence among the row's cells is
                ' checked.
                Assert.Contains(objBoxes.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(s) s.Text = "SalesBox")
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ALocalFileWithoutBySizeCountersShowsNoneOnTheCounterScreen()
        InFolder("it6-localcounter-", Sub(strFolder)
            ' The file sits in the base directory, which is the plugin's data folder here, and the
            ' window is given only its name. The GUID keeps runs from clashing.
            Dim strName As String = "it6-localcounter-" & Guid.NewGuid().ToString("N") & ".bin"
            Dim strFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName)
            Try
                Dim objPlugin As CIT6Ph233Plugin = NewPlugin("127.0.62.3", strFolder)
                objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
                objPlugin.TargetDeviceManagementInfo.LocalFileName = strName
                ' The plugin writes the file itself, so the window then loads a local device that
                ' holds no by-size counters.
                Assert.True(objPlugin.SaveLocalFile("", "", strFile, objPlugin.CryptoKey))
                Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
                    Assert.True(objWindow.LoadDevice(False))
                    objWindow.Show()
                    Dim objCounter As ListView = FindControl(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.DeviceCounterType), "lstCounter")
                    Assert.Equal(0, objWindow.TargetDevice.AdminDeviceInfo.CounterInfo.DetailCounterInfo.BySizeCounterInfoList.Count)
                    ' No counter row may show 50 in its fourth column. The SubItems.Count guard
                    ' keeps shorter rows from throwing.
                    Assert.DoesNotContain(objCounter.Items.Cast(Of ListViewItem)(), Function(i) i.SubItems.Count > 3 AndAlso i.SubItems(3).Text = "50")
                End Using
            Finally
                If File.Exists(strFile) Then File.Delete(strFile)
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub GroupAddedOnTheAddressBookIsWrittenAndLoadedAgain()
        InFolder("it6-group-", Sub(strFolder)
            Using objWindow As Main.FDeviceView = CType(NewPlugin("10.0.0.32", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressGroupType)
                ' A new device has its group slots, all free.
                Assert.Equal(100, FindControl(Of ListView)(objView, "lstGroup").Items.Count)
                Assert.StartsWith("0 / 100", FindControl(Of Label)(objView, "lblGroupItemCount").Text)
                ' What the group dialog leaves in slot 1 on OK: a name, one member, the slot's Exist turned Add.
                Dim objGroup As Dev.Device.Address.CGroupAbbr = objWindow.TargetDevice.DeviceData.Address.GroupAbbrCollection(0)
                Assert.Equal(EEditFlag.Exist, objGroup.EditFlag)
                objGroup.Name = "Sales"
                objGroup.AbbrNoList.Add("2")
                objGroup.EditFlag = EEditFlag.Add
                ' The group is stored only through WriteDevice; the second window below proves it.
                Assert.True(objWindow.WriteDevice())
            End Using
            ' A new plugin and window on the same host read the device back from the folder, so
            ' their values can come only from what was written.
            Using objWindow As Main.FDeviceView = CType(NewPlugin("10.0.0.32", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AddressGroupType)
                Assert.StartsWith("1 / 100", FindControl(Of Label)(objView, "lblGroupItemCount").Text)
                ' The third column of slot 1's row shows the group name.
                Assert.Equal("Sales", FindControl(Of ListView)(objView, "lstGroup").Items(0).SubItems(2).Text)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAGroupKeepsOrClearsItsSlotByWhetherTheDeviceHasIt()
        Dim objKeys As New Dev.Device.Address.CProgramKeyCollection
        ' On the device (unchanged or changed): marked for deletion at the next write.
        For Each eFlag As EEditFlag In {EEditFlag.Already, EEditFlag.MODIFY}
            Dim objGroup As New Dev.Device.Address.CGroupAbbr With {.GroupAbbrNo = "3", .Name = "Old", .EditFlag = eFlag}
            Utility.CGroupAbbr.DeleteGroupAbbr(objGroup, objKeys)
            Assert.Equal(EEditFlag.Delete, objGroup.EditFlag)
            Assert.Equal("", objGroup.Name)
            Assert.Equal("3", objGroup.GroupAbbrNo)
        Next
        ' Only added here: the slot is simply free again.
        Dim objNew As New Dev.Device.Address.CGroupAbbr With {.GroupAbbrNo = "4", .Name = "New", .EditFlag = EEditFlag.Add}
        Utility.CGroupAbbr.DeleteGroupAbbr(objNew, objKeys)
        ' A group that was only added locally goes straight back to Exist, the state of a free
        ' slot.
        Assert.Equal(EEditFlag.Exist, objNew.EditFlag)
    End Sub

    <Fact>
    Public Sub ProgramKeysTheScreenMarkedAreCountedAsItsEntries()
        ' The program-key screen's states: free, set here, registered, registered and changed, to be deleted.
        Dim objKeys As New Dev.Device.Address.CProgramKeyCollection
        For Each eFlag As EEditFlag In {EEditFlag.NeedInitialize, EEditFlag.NewReserved, EEditFlag.NeedMatching, EEditFlag.NeedModification, EEditFlag.NeedDeletion}
            ' KeyNo runs from 1 to 5, taken from the count before each add.
            objKeys.Add(New Dev.Device.Address.CProgramKey With {.KeyNo = (objKeys.Count + 1).ToString(), .EditFlag = eFlag})
        Next
        Dim intEntry, intEmpty, intError As Integer
        Utility.CProgramKey.DataCount(objKeys, intEntry, intEmpty, intError)
        ' Of the five flags, three count as entries and two as empty; intError is not checked.
        Assert.Equal(3, intEntry)
        Assert.Equal(2, intEmpty)
    End Sub

    <Fact>
    Public Sub ATrackAddedOnTheTrackScreenNeedsANameAndCountsAsAnEntry()
        ' As the Track Setting screen's Add: FEdit's OK runs CTrack.Validator, the screen counts with CTrack.DataCount.
        Define.Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1", OID)
        Dim objAuth As New Dev.Device.CAuthentication
        Dim objTrack As New Dev.Device.UserAuth.CTrackInfo With {.EditFlag = EEditFlag.AddEntry}
        ' A track with no name fails validation. After it is named, the same call passes; its flag
        ' is set again first instead of relying on what the first call left.
        Assert.False(Utility.CTrack.Validator(objAuth.AuthSetting, New Dev.Device.AdminSetting.Permanent.CSecurity, objTrack, 0, objAuth.TrackCollection, ""))
        objTrack.TrackSetting.TrackName = "Sales"
        objTrack.EditFlag = EEditFlag.AddEntry
        Assert.True(Utility.CTrack.Validator(objAuth.AuthSetting, New Dev.Device.AdminSetting.Permanent.CSecurity, objTrack, 0, objAuth.TrackCollection, ""))
        objTrack.EditFlag = EEditFlag.Add
        objAuth.TrackCollection.Add(objTrack)
        Dim intMax, intEntry, intEmpty, intError As Integer
        ' Stored with Add, the track counts as one entry. Flagged Delete, it counts as none.
        Utility.CTrack.DataCount(objAuth, intMax, intEntry, intEmpty, intError)
        Assert.Equal(1, intEntry)
        objTrack.EditFlag = EEditFlag.Delete
        Utility.CTrack.DataCount(objAuth, intMax, intEntry, intEmpty, intError)
        Assert.Equal(0, intEntry)
    End Sub

    <Fact>
    Public Sub ADepartmentNameTheSelectListLacksIsShownAndKept()
        ' The users' department select on a dialog: the users share "Closed", a department marked
        ' deleted, which the list leaves out; saved untouched, they keep it.
        Dim objTracks As New Dev.Device.UserAuth.CTrackInfoCollection
        For Each strName As String In {"Sales", "Closed"}
            Dim objTrack As New Dev.Device.UserAuth.CTrackInfo With {.IsDeleted = (strName = "Closed")}
            objTrack.TrackSetting.TrackName = strName
            objTracks.Add(objTrack)
        Next
        Using objForm As New Form
            Dim objSelect As New Setting.Authentication.UserControl.UCtlListSelect
            objForm.Controls.Add(objSelect)
            objForm.Show()
            objSelect.InitCombo(objTracks)
            Dim objLoaded As New Setting.Authentication.Parameter.CComboBox
            ' SetData is given a parameter with Equals set, and the combo then shows the deleted
            ' name even though its list lacks that item.
            objLoaded.Equals = True
            objSelect.SetData("Closed", objLoaded)
            Assert.Equal("Closed", FindControl(Of ComboBox)(objSelect, "cmbData").Text)
            Dim strName As String = Nothing
            ' GetData returns the shown text, so a dialog saved untouched keeps the deleted
            ' department's name.
            objSelect.GetData(strName, New Setting.Authentication.Parameter.CComboBox)
            Assert.Equal("Closed", strName)
        End Using
    End Sub

    <Fact>
    Public Sub ServersOfEachKindOnFreeSlotsAreWrittenAndListedByKind()
        InFolder("it6-servers-", Sub(strFolder)
            Dim strKinds As String() = {"Ldap", "Ntlm", "Ntlmv2", "ActiveDirectory"}
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.34", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                Dim objServers As Dev.Device.UserAuth.Parameter.CAuthenticationServerInfoList = objWindow.TargetDevice.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList
                For i As Integer = 0 To strKinds.Length - 1
                    ' A free slot has no kind yet (its Edit asks for one); what the kind's dialog leaves on OK.
                    Assert.Equal(EEditFlag.NoEntry, objServers(i).EditFlag)
                    Assert.Equal("", objServers(i).ServerType)
                    objServers(i).ServerType = strKinds(i)
                    objServers(i).LdapServerInfo.ServerAddress = "ldap.example"
                    objServers(i).NtlmInfo.NtlmDomain = "CORP"
                    objServers(i).ActiveDirectoryInfo.ActiveDirectoryDomain = "corp.example"
                    objServers(i).EditFlag = EEditFlag.Add
                    objServers(i).IsEntryInfo = True
                Next
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.34", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objList As ListView = FindControl(Of ListView)(objWindow.ShowView(FunctionTreeNodeType.AuthModeServerType), "lstTitle")
                ' Takes the last column of the first five rows: the four written kinds, then one
                ' free slot whose kind name is empty.
                Dim strShown As String() = objList.Items.Cast(Of ListViewItem)().Take(5).Select(Function(r) r.SubItems(r.SubItems.Count - 1).Text).ToArray()
                ' The expected names come from GetServerTypeName, so the display text is not
                ' pinned here.
                Assert.Equal(strKinds.Select(Function(k) objWindow.ParameterInfo.GetServerTypeName(New Dev.Device.UserAuth.Parameter.CAuthenticationServerInfo With {.ServerType = k, .IsEntryInfo = True})).Concat({""}), strShown)
                Assert.DoesNotContain("", strShown.Take(4))
                ' The registered LDAP server edited on the screen (its kind, then its dialog) is an edit.
                Dim objWrite As Button = FindControl(Of Button)(objWindow, "btnWrite_AcsD")
                ' Right after a load nothing is edited, so Write stays off until the edit below.
                Assert.False(objWrite.Enabled)
                objList.Items(0).Selected = True
                ' CObj makes the call late-bound, so SetButtonsEnabled is reached on whatever form
                ' holds the list. Without this call the selection alone leaves Edit off.
                CObj(objList.FindForm()).SetButtonsEnabled()
                ' Edit opens the kind dialog and then the LDAP dialog. The first handler picks
                ' LDAP, the second enters the new host; each presses OK.
                AddressJobsTest.Answering(Sub() FindControl(Of Button)(objList.FindForm(), "btnEdit_AcsD").PerformClick(), New List(Of String),
                    Sub(f)
                        FindControl(Of RadioButton)(f, "rdoLdap").Checked = True : AddressJobsTest.Ok(f)
                    End Sub,
                    Sub(f)
                        AddressJobsTest.Enter(f, "txtHost", "ldap2.example") : AddressJobsTest.Ok(f)
                    End Sub)
                Assert.True(objWrite.Enabled)
                Assert.True(objWindow.WriteDevice())
                ' Reading the store directly, not the window, proves the new host reached storage.
                Assert.Equal("ldap2.example", DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.34").DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(0).LdapServerInfo.ServerAddress)
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ATrackCounterClearMakesTheWindowWritableAndClearsTheDevicesCounters()
        InFolder("it6-clear-", Sub(strFolder)
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.35")
            Dim objTrack As New Dev.Device.UserAuth.CTrackInfo
            objTrack.TrackSetting.TrackID = "1"
            objTrack.TrackSetting.TrackName = "Sales"
            ' The track starts with a total of 150 on the device, so the clear has a value to
            ' reset to "0".
            objTrack.TrackCounter.TotalCounterList.Add(New Dev.Device.UserAuth.Parameter.CTypeCounter With {.Count = "150"})
            objDevice.DeviceData.Authentication.TrackCollection.Add(objTrack)
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.35", objDevice)
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.35", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                objWindow.ShowView(FunctionTreeNodeType.AuthAccountType)
                Dim objWrite As Button = FindControl(Of Button)(objWindow, "btnWrite_AcsD")
                Assert.False(objWrite.Enabled)
                ' What the Counter Clear dialog's OK does for the selected track, then the screen's tree update.
                Call New Setting.Authentication.CResultCounterLimitSetting().UpdateCounterClearSettingTrack(objWindow.TargetDevice.DeviceData.Authentication.TrackCollection(0))
                ' The clear alone does not turn Write on; only after UpdateTree does the window
                ' count the track as edited.
                objWindow.ParameterInfo.UpdateTree(objWindow.TargetDevice, False, False, False)
                Assert.True(objWrite.Enabled)
                Assert.True(objWindow.WriteDevice())
                ' After the write, the track's total reads "0".
                Assert.Equal("0", objWindow.TargetDevice.DeviceData.Authentication.TrackCollection(0).TrackCounter.TotalCounter(False))
            End Using
        End Sub)
    End Sub

    <Fact>
    Public Sub ADepartmentAddedWhileAnotherIsMarkedDeletedIsTheSelectedRow()
        InFolder("it6-trackadd-", Sub(strFolder)
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.37")
            For Each strName As String In {"Sales", "Support"}
                Dim objTrack As New Dev.Device.UserAuth.CTrackInfo
                ' TrackIDs come from the count before each add: 1 then 2.
                objTrack.TrackSetting.TrackID = (objDevice.DeviceData.Authentication.TrackCollection.Count + 1).ToString()
                objTrack.TrackSetting.TrackName = strName
                objDevice.DeviceData.Authentication.TrackCollection.Add(objTrack)
            Next
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.37", objDevice)
            Dim objPlugin As CIT6Ph233Plugin = NewAuthPlugin("10.0.0.37", strFolder)
            objPlugin.Template.TrackTemplateAutoApply = True
            Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AuthAccountType)
                ' What the screen's Delete leaves for a department the device has: listed, flagged for deletion.
                objWindow.TargetDevice.DeviceData.Authentication.TrackCollection(0).EditFlag = EEditFlag.Delete
                ' DispListView redraws the list with the first department flagged Delete; it stays
                ' as a row.
                CObj(objView).DispListView()
                AddressJobsTest.Answering(Sub() FindControl(Of Button)(objView, "btnAdd_AcsD").PerformClick(), New List(Of String),
                    Sub(f)
                        AddressJobsTest.Enter(f, "txtTrackName", "Design") : AddressJobsTest.Ok(f)
                    End Sub)
                Dim objList As ListView = FindControl(Of ListView)(objView, "lstTrack")
                Assert.Equal(3, objList.Items.Count)
                ' The added department is the third of three rows and the only selected one,
                ' although the row above it is flagged deleted.
                Assert.Equal({2}, objList.SelectedIndices.Cast(Of Integer)().ToArray())
            End Using
        End Sub)
    End Sub

    ''' <summary>
    ''' Users copied from a card device pasted onto a device whose card type differs (the device list
    ''' and the VLAN list): the pasted users lose their card data, the copied users keep theirs, so a
    ''' later paste onto a device of their card type takes it.
    ''' </summary>
    <Fact>
    Public Sub UsersPastedOntoAnotherCardTypeLeaveTheCopiedCardDataAlone()
        Dim objClip As New Dev.Device.UserAuth.CUserInfoCollection
        Dim objCopied As New Dev.Device.UserAuth.CUserInfo
        objCopied.AuthUserSetting.UserName = "dave"
        objCopied.UserAuthData.DeviceAuthMethod = "CardAuth"
        objCopied.UserAuthData.CardType = "Felica"
        objCopied.UserAuthData.AuthData = "0123456789"
        objCopied.UserAuthData.AuthDataSize = "10"
        objClip.Add(objCopied)
        Dim objOther As New Dev.CDevice
        For Each objData As Dev.Device.CDeviceData In {objOther.DeviceData, objOther.DeviceDataVLAN}
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            objData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Mifare"
        Next
        Dim objInfo As New CDeviceManagementInfo
        ' Both routines get the same management info in both places. The other device uses a
        ' different card type on both its data sets, so the pasted users come back with empty card
        ' data.
        Dim objPasted As Dev.Device.UserAuth.CUserInfoCollection = Utility.CUser.GetPasteEnableData(objInfo, objClip, objOther, objInfo)
        Dim objPastedVlan As Dev.Device.UserAuth.CUserInfoCollection = Utility.CUser.GetPasteEnableDataVLAN(objInfo, objClip, objOther, objInfo)
        Assert.Equal({"", ""}, {objPasted(0).UserAuthData.AuthData, objPastedVlan(0).UserAuthData.AuthData})
        ' The copied user keeps all four card fields, so the paste changed copies, not the
        ' clipboard's users.
        Assert.Equal({"CardAuth", "Felica", "0123456789", "10"}, {objCopied.UserAuthData.DeviceAuthMethod, objCopied.UserAuthData.CardType, objCopied.UserAuthData.AuthData, objCopied.UserAuthData.AuthDataSize})

        Dim objSame As New Dev.CDevice
        objSame.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
        objSame.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardType = "Felica"
        ' Pasted onto a device of the copied user's own card type, the card data is kept.
        Assert.Equal("0123456789", Utility.CUser.GetPasteEnableData(objInfo, objClip, objSame, objInfo)(0).UserAuthData.AuthData)
    End Sub

    <Fact>
    Public Sub ALocalFileThatCannotBeReadIsNotLoaded()
        InFolder("it6-nofile-", Sub(strFolder)
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("10.0.0.33", strFolder)
            objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
            ' A name that is not a file under the data folder (as an absolute path joined to it).
            objPlugin.TargetDeviceManagementInfo.LocalFileName = Path.Combine(strFolder, "none.bin")
            Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
                ' The load control is built directly on the plugin's folders and window, so
                ' LoadDeviceSetting runs without the window's own load. Nothing means the file was
                ' refused.
                Dim objLoad As New MainControl.CMfpLoadControl(objPlugin.TargetDeviceManagementInfo, objPlugin.DataFolderPath, strFolder, "", objPlugin, objWindow, False)
                Assert.Null(objLoad.LoadDeviceSetting())
            End Using
        End Sub)
    End Sub

    ''' <summary>A click on a server-group screen's first row, then its Edit button.</summary>
    Private Shared Sub EditFirstRow(ByVal objView As MdiChild.AbstractMfpView)
        ' Selecting in code raises no click, so SetButtonsEnabled turns Edit on. PerformClick does
        ' nothing on a disabled button.
        FindControl(Of ListView)(objView, "lstTitle").Items(0).Selected = True
        CObj(objView).SetButtonsEnabled()
        FindControl(Of Button)(objView, "btnEdit_Acs").PerformClick()
    End Sub

    <Fact>
    Public Sub ICCardAndSimpleServersAndGroupsAddedOnFreeSlotsAreWrittenAndKept()
        InFolder("it6-iccsimple-", Sub(strFolder)
            ' Collects any message shown during the dialogs; it must stay empty through both
            ' windows.
            Dim messages As New List(Of String)
            ' Makes a dialog handler that enters a server kind and the given address, then presses
            ' OK.
            Dim Server As Func(Of String, Action(Of Form)) = Function(strAddress) Sub(f)
                                                                                     AddressJobsTest.Enter(f, "txtServerKind", "Other")
                                                                                     AddressJobsTest.Enter(f, "txtServerAddress", strAddress)
                                                                                     AddressJobsTest.Ok(f)
                                                                                 End Sub
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.36", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                For Each eType As FunctionTreeNodeType In {FunctionTreeNodeType.AuthICCServerGroupServerInfoList, FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList}
                    Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(eType)
                    ' A new device's free server slots; the screen's Edit fills the first one.
                    Assert.Equal(20, FindControl(Of ListView)(objView, "lstTitle").Items.Count)
                    AddressJobsTest.Answering(Sub() EditFirstRow(objView), messages, Server(eType.ToString() & ".example"))
                Next
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.36", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objIcc As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AuthICCServerGroupInfoList)
                AddressJobsTest.Answering(Sub() EditFirstRow(objIcc), messages,
                    Sub(f)
                        AddressJobsTest.Enter(f, "txtServerGroupName", "IccGroup")
                        ' Server select 1 refers to the server written into slot 1 in the first
                        ' window.
                        AddressJobsTest.Enter(f, "txtServerSelect1", "1")
                        AddressJobsTest.Ok(f)
                    End Sub)
                ' The simple group's dialog offers the written server.
                Dim objSimple As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AuthSimpleServerGroupInfoList)
                Dim objOffered As Object = Nothing
                AddressJobsTest.Answering(Sub() EditFirstRow(objSimple), messages,
                    Sub(f)
                        ' SelectedValue is captured before the name is entered; the Integer 1
                        ' means the simple server from slot 1 is offered.
                        objOffered = FindControl(Of ComboBox)(f, "cmbServerSelect1").SelectedValue
                        AddressJobsTest.Enter(f, "txtServerGroupName", "SimpleGroup")
                        AddressJobsTest.Ok(f)
                    End Sub)
                Assert.Equal(1, objOffered)
                Assert.Empty(messages)
                Assert.True(objWindow.WriteDevice())
            End Using
            Using objWindow As Main.FDeviceView = CType(NewAuthPlugin("10.0.0.36", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                For Each eType As FunctionTreeNodeType In {FunctionTreeNodeType.AuthICCServerGroupInfoList, FunctionTreeNodeType.AuthSimpleServerGroupInfoList, FunctionTreeNodeType.AuthICCServerGroupServerInfoList, FunctionTreeNodeType.AuthSimpleServerGroupServerInfoList}
                    Dim objRow As ListViewItem = FindControl(Of ListView)(objWindow.ShowView(eType), "lstTitle").Items(0)
                    ' Each screen's first row must carry either a group name or a server address
                    ' ending as written.
                    Assert.Contains(objRow.SubItems.Cast(Of ListViewItem.ListViewSubItem)(), Function(c) c.Text.EndsWith("Group") OrElse c.Text.EndsWith(".example"))
                Next
                ' Nothing was changed since the load: the tree marks no edit.
                Assert.False(FindControl(Of Button)(objWindow, "btnWrite_AcsD").Enabled)
            End Using
        End Sub)
    End Sub

End Class
