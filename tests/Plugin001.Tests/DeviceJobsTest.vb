' Drives the plugin's device window and its wizards through whole user jobs and checks what lands
' in the device store or in the encrypted local file. NewPlugin builds a configured plugin, and
' ChangeAndWrite with LoadedInputTwiceSend form a write-then-reload pair; each opens its own
' window, so the reload sees only what was persisted. The wizard tests run the wizard's modal loop
' while a WinForms timer clicks through its pages on the UI thread. Tests that touch the store set
' the process-wide device-folder environment variable before building any plugin, then clear it
' and delete their files in Finally; the shared xUnit collection keeps these tests from running
' side by side.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports Xunit
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The device window's jobs as a user runs them: a change on a screen written to the stand-in device
''' and seen again after a new start; the same in local-file mode; export to a backup file and import
''' from it; the authentication-restore wizard writing a backup's users to the device.
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class DeviceJobsTest

    ''' <summary>
    ''' sysObjectId given to every device's management info; the export test also checks that it
    ''' comes back unchanged from an exported file.
    ''' </summary>
    Private Const OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1"

    ''' <summary>
    ''' Builds a new plugin the way the host would set it up: data folder, log folder, crypto key,
    ''' admin password and an enabled ADMIN load entry. Each call returns a separate instance, so
    ''' two calls for one host share only what the store or the local file keeps.
    ''' </summary>
    Private Shared Function NewPlugin(ByVal strHost As String, ByVal strLogFolder As String) As CIT6Ph233Plugin
        Dim objPlugin As New CIT6Ph233Plugin
        ' The host hands the data folder with a closing separator (the plugin joins file names to it).
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        ' Log folder is the test's own folder, or the temp path, so logs go where the Finally
        ' blocks can remove them.
        objPlugin.LogFolderPath = strLogFolder
        ' A local file or export must be read back with this same key; the tests show that another
        ' key yields Nothing instead of the device.
        objPlugin.CryptoKey = "device-key"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = OID, .RegisterName = "Test"}
        objInfo.AdminInfo.Password = "admin"
        ' Only the admin function is loaded here; the local-file test adds the address book before
        ' it opens the group and program-key screens.
        objInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADMIN, True))
        objPlugin.TargetDeviceManagementInfo = objInfo
        Return objPlugin
    End Function

    ''' <summary>Opens the window on the plugin's device, switches "input twice (send)" on, writes.</summary>
    Private Shared Function ChangeAndWrite(ByVal objPlugin As CIT6Ph233Plugin) As Boolean
        ' GetDeviceInfoForm returns a general form that is cast to FDeviceView; Using disposes the
        ' window, so the next helper call starts from a fresh one.
        Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
            ' LoadDevice(False) must succeed before TargetDevice holds data; the next assert
            ' requires the setting to start off, so a true value read later can only come from
            ' this write.
            Assert.True(objWindow.LoadDevice(False))
            Assert.False(CBool(objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend))
            objWindow.Show()
            ' Controls are found by name with a recursive search; index (0) throws if the screen's
            ' control names change.
            Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AdminFaxSendAuthType)
            Dim objCheck As CheckBox = CType(objView.Controls.Find("ctlInputTwiceSend", True)(0).Controls.Find("chkData_Acs", True)(0), CheckBox)
            ' The change goes through the check box, not the data object, so the test relies on
            ' the screen carrying it into the device data before WriteDevice.
            objCheck.Checked = True
            Return objWindow.WriteDevice()
        End Using
    End Function

    ''' <summary>
    ''' Read half of the pair: opens another window, loads and reports the setting without changing
    ''' anything.
    ''' </summary>
    Private Shared Function LoadedInputTwiceSend(ByVal objPlugin As CIT6Ph233Plugin) As Boolean
        Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
            Assert.True(objWindow.LoadDevice(False))
            Return CBool(objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend)
        End Using
    End Function

    <Fact>
    Public Sub WriteButtonKeepsAChangeForTheNextStart()
        ' GUID in "N" format gives a fresh folder name for each run, so leftover folders from
        ' earlier runs cannot leak data in.
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-write-" & Guid.NewGuid().ToString("N"))
        ' Set before any plugin exists, so the load, the write and the direct store read below all
        ' use this folder.
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            ' WriteDevice must report success for this first plugin.
            Assert.True(ChangeAndWrite(NewPlugin("10.0.0.21", strFolder)))
            ' A second plugin instance shares no memory with the first; a true value here proves
            ' the change was persisted.
            Assert.True(LoadedInputTwiceSend(NewPlugin("10.0.0.21", strFolder)))
            ' Reads the store directly, without the plugin, to show the value sits in the stored
            ' device itself.
            Assert.True(CBool(DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.21").DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend))
        Finally
            ' Cleared in Finally so later tests do not point at a folder that is about to be
            ' deleted.
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub LocalFileModeWritesTheFileAndLoadsItAgain()
        ' No device-folder variable is set here; the folder only serves as the log folder, since
        ' all writes go to the local file.
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-local-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Dim strName As String = "it6-local-" & Guid.NewGuid().ToString("N") & ".bin"
        ' The file is placed in the base directory because NewPlugin made that the DataFolderPath,
        ' and LoadLocalFile gets DataFolderPath and the management info holding LocalFileName.
        Dim strFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName)
        Try
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("10.0.0.22", strFolder)
            objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
            objPlugin.TargetDeviceManagementInfo.LocalFileName = strName
            ' The host makes a new local file for the device (no file to load from), with the crypto key:
            ' a new device of the management info's model, with its address-book and title slots.
            objPlugin.TargetDeviceManagementInfo.ModelName = "IT6 Model"
            Assert.True(objPlugin.SaveLocalFile("", "", strFile, objPlugin.CryptoKey))
            ' Reads the new file back with the same key to check what a fresh local file holds.
            Dim objNew As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
            Assert.Equal("IT6 Model", objNew.ModelName)
            ' 100 group slots and 10 title slots are what a new file is built with; the steps
            ' below index slot 0 of the groups and program keys 0 and 1, so these slots must
            ' exist.
            Assert.Equal(100, objNew.DeviceDataB02.Address.GroupAbbrCollection.Count)
            Assert.Equal(10, objNew.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Count)

            ' A key put into free slot 1 (NewReserved, as Program Key Setting leaves it), a group just added (Add, as
            ' Group Setting leaves it) and a registered key in slot 2 (NeedMatching, as a file made from a device holds
            ' it) are entries before Write: Delete offered, no Paste over them; so are the keys read back from the file
            ' after the Write (which turns the registered key into Update).
            objPlugin.TargetDeviceManagementInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADDRESS_BOOK, True))
            ' Two passes: the first edits the data, checks the buttons and writes; the second
            ' reopens the window and checks the same buttons on the data read back from the file.
            For Each blnReadBack As Boolean In {False, True}
                Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
                    Assert.True(objWindow.LoadDevice(False))
                    objWindow.Show()
                    With objWindow.TargetDevice.DeviceData.Address
                        If Not blnReadBack Then
                            ' Named group with the Add flag, as Group Setting leaves a group just
                            ' added.
                            .GroupAbbrCollection(0).Name = "Team" : .GroupAbbrCollection(0).EditFlag = EEditFlag.Add
                            ' Both keys get a name built from "Key" and their KeyNo, plus an
                            ' e-mail destination, so they are complete entries.
                            For Each objKey As DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CProgramKey In {.ProgramKeyCollection(0), .ProgramKeyCollection(1)}
                                objKey.Name = "Key" & objKey.KeyNo : objKey.SendConfiguration.AddressInfo.SendMode = "Email"
                                objKey.SendConfiguration.AddressInfo.EmailMode.ToInfo = "key@example.com"
                            Next
                            ' Slot 1 gets NewReserved and slot 2 NeedMatching, the two states the
                            ' button checks below must treat as entries.
                            .ProgramKeyCollection(0).EditFlag = EEditFlag.NewReserved : .ProgramKeyCollection(1).EditFlag = EEditFlag.NeedMatching
                        End If
                        ' On the first pass the flag is the NeedMatching just set; after the write
                        ' and reload it must have become Update.
                        Assert.Equal(If(blnReadBack, EEditFlag.Update, EEditFlag.NeedMatching), .ProgramKeyCollection(1).EditFlag)
                    End With
                    ' Pairs each screen's tree node with the name of its list view.
                    For Each objScreen As KeyValuePair(Of FunctionTreeNodeType, String) In {New KeyValuePair(Of FunctionTreeNodeType, String)(FunctionTreeNodeType.AddressGroupType, "lstGroup"), New KeyValuePair(Of FunctionTreeNodeType, String)(FunctionTreeNodeType.AddressProgramType, "lstProgramKey")}
                        Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(objScreen.Key)
                        ' Only row 0 is checked on the group screen; rows 0 and 1 are checked on
                        ' the program-key screen, one for each flag set above.
                        For Each intRow As Integer In If(objScreen.Key = FunctionTreeNodeType.AddressGroupType, {0}, {0, 1})
                            Dim objList As ListView = CType(objView.Controls.Find(objScreen.Value, True)(0), ListView)
                            ' Selection is cleared first so exactly one row is selected when the
                            ' buttons are refreshed.
                            objList.SelectedItems.Clear()
                            objList.Items(intRow).Selected = True
                            ' Called late-bound through CObj, so it is resolved at run time on the
                            ' concrete view; it recomputes the buttons from the current selection.
                            CObj(objView).SetButtonsEnabled()
                            ' Failure message names the list and row, telling which entry lost its
                            ' Delete button.
                            Assert.True(objView.Controls.Find("btnDelete_Acs", True)(0).Enabled, objScreen.Value & " " & intRow)
                            Assert.False(objView.Controls.Find("btnPaste_Acs", True)(0).Enabled)
                        Next
                    Next
                    ' Only the first pass writes; the second pass only reads.
                    If Not blnReadBack Then Assert.True(objWindow.WriteDevice())
                End Using
            Next

            ' Same plugin, still in local-file mode, so the input-twice change goes into the file.
            Assert.True(ChangeAndWrite(objPlugin))
            Assert.True(LoadedInputTwiceSend(objPlugin))
            ' Written to the file (with the key), not to a device.
            Assert.False(DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Exists("10.0.0.22"))
            ' A wrong key gives Nothing rather than the device, showing the file cannot be read
            ' without its key.
            Assert.Null(MainControl.CLocalFileConctol.ImportLocalFile(strFile, "other-key"))
        Finally
            If File.Exists(strFile) Then File.Delete(strFile)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub TheLocalFileWriteMakesTheBoxesOfEveryDeletedUserPublic()
        Dim strName As String = "it6-boxes-" & Guid.NewGuid().ToString("N") & ".bin"
        Dim strFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName)
        Try
            ' Only the local file is touched, so the temp path serves as the log folder and no
            ' device folder is set.
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("127.0.62.4", Path.GetTempPath())
            objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
            objPlugin.TargetDeviceManagementInfo.LocalFileName = strName
            ' New file with no source to load from, written under the plugin's crypto key.
            Assert.True(objPlugin.SaveLocalFile("", "", strFile, objPlugin.CryptoKey))
            Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
            ' Two deleted users whose boxes are to become Public; their private boxes are next to each other.
            For Each strNo As String In {"1", "2"}
                ' Each user is flagged Delete with BoxOperation "Public", the case where the write
                ' must turn that user's boxes public.
                Dim objUser As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo With {.EditFlag = EEditFlag.Delete}
                objUser.AuthUserSetting.AuthNo = strNo
                objUser.AuthUserSetting.UserName = "user" & strNo
                objUser.AuthUserSetting.BoxOperation = "Public"
                objDevice.DeviceData.Authentication.UserCollection.Add(objUser)
                ' A box belongs to its user through CreateInf.UserName matching the user's name;
                ' BoxID equals the user's AuthNo.
                Dim objBox As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo With {.BoxID = strNo}
                objBox.ComInf.BoxName = strNo
                objBox.ComInf.BoxAttribute.Attribute = "Private"
                objBox.CreateInf.UserName = "user" & strNo
                objDevice.DeviceData.DeviceBox.UserBoxList.Add(objBox)
            Next
            ' Writes through the local-file control, not through the window, so the check covers
            ' that write path alone.
            Assert.True(MainControl.CLocalFileConctol.WriteToLocalFile(objDevice, objPlugin.TargetDeviceManagementInfo, objPlugin.DataFolderPath, objPlugin.CryptoKey, False, False))
            ' Boxes are read from the same in-memory device after the write: both must still be
            ' there and must now be Public.
            Dim objBoxes As List(Of DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo) = objDevice.DeviceData.DeviceBox.UserBoxList.Cast(Of DRADEVIO.bt.psa.v4.DataObjectV751.Device.Box.CBoxInfo)().Where(Function(b) b.BoxID = "1" OrElse b.BoxID = "2").ToList()
            Assert.Equal(2, objBoxes.Count)
            Assert.All(objBoxes, Sub(b) Assert.Equal("Public", b.ComInf.BoxAttribute.Attribute))
        Finally
            If File.Exists(strFile) Then File.Delete(strFile)
        End Try
    End Sub

    <Fact>
    Public Sub ExportedFileImportsWithItsKeyOnly()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-export-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Try
            ' New device whose only address-book content is one group, "Sales", in DeviceDataB02.
            Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV751.CDevice
            Dim objGroup As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.Address.CGroupAbbr
            objGroup.Name = "Sales"
            objDevice.DeviceDataB02.Address.GroupAbbrCollection.Add(objGroup)
            Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.0.23", .SysObjectId = OID, .MacAddress = "02:00:00:00:00:23"}
            Dim strFile As String = Path.Combine(strFolder, "export.bin")

            ' Exported under key "k1"; importing with "k2" must give Nothing and importing with
            ' "k1" the device.
            Assert.True(MainControl.CLocalFileConctol.ExportToFile(objDevice, objInfo, strFile, "k1"))
            Assert.Null(MainControl.CLocalFileConctol.ImportLocalFile(strFile, "k2"))
            Dim objImported As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = MainControl.CLocalFileConctol.ImportLocalFile(strFile, "k1")
            Assert.Equal("Sales", objImported.DeviceDataB02.Address.GroupAbbrCollection(0).Name)
            ' What CFileImport checks before taking the address book: same model and MAC address.
            Assert.Equal(OID, objImported.SysObjectId)
            ' The MAC address comes from the management info passed to ExportToFile, not from the
            ' device object.
            Assert.Equal("02:00:00:00:00:23", objImported.MacAddress)
        Finally
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AnAddressBookTakenFromABackupIsWrittenThoughItsFlagsSayUnchanged()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-import-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            ' The plugin is built inline; the window is disposed before the store is read.
            Using objWindow As Main.FDeviceView = CType(NewPlugin("10.0.0.26", strFolder).GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                ' File > Import leaves the backup's title 01 in the edited data as the file holds it: registered, flag as read.
                Dim objTitle As DRADEVIO.bt.psa.v4.DataObjectV751.Device.AdminSetting.Permanent.Parameter.CSubjectSetting = objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(0)
                objTitle.SubjectTitle = "Invoice"
                objTitle.IsEntry = True
                ' Flag None would normally mean unchanged; the write must still send the
                ' registered title, as the test's name states.
                objTitle.EditFlag = DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None
                Assert.True(objWindow.WriteDevice())
            End Using
            ' Read from the store after the window is gone, so the title must have been written to
            ' the device.
            Assert.Equal("Invoice", DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.26").DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList(0).SubjectTitle)
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub AuthRestoreWizardWritesTheBackupsUsersToTheDevice()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-restore-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("10.0.0.24", strFolder)
            ' Backup device holding one user, "alice", used as the wizard's source.
            Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV751.CDevice
            Dim objUser As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CUserInfo
            objUser.AuthUserSetting.UserName = "alice"
            objDevice.DeviceData.Authentication.UserCollection.Add(objUser)

            ' Execute shows the wizard modally and returns only after it closes, so the clicks
            ' must come from a timer.
            Dim objRestore As New Main.AuthRestore.AuthRestoreControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "", False, True, True, False, False)
            ' The user's part: Next on the confirm page; the progress page moves on by itself.
            Using objTimer As New Timer With {.Interval = 300}
                ' Ticks run on the UI thread inside the modal loop every 300 ms; ToArray copies
                ' OpenForms so a click cannot change the collection being walked.
                AddHandler objTimer.Tick, Sub()
                                              For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                  If TypeOf objForm Is Main.AuthRestore.AuthRestoreWizard Then
                                                      Dim objNext As Button = CType(objForm.Controls.Find("btnNext_Acs", True)(0), Button)
                                                      ' Next is clicked only while it is enabled and the
                                                      ' confirm panel is the current page; other pages are
                                                      ' left to move on alone.
                                                      If objNext.Enabled AndAlso objForm.Controls.Find("pnlClient_No", True)(0).Controls(0).GetType().Name = "AuthRestoreConfirmPanel" Then objNext.PerformClick()
                                                  End If
                                              Next
                                          End Sub
                objTimer.Start()
                ' The timer is disposed only after Execute returns, so it keeps clicking for the
                ' whole run.
                Assert.True(objRestore.Execute())
            End Using
            Dim objStored = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.24")
            ' Exactly one stored user, the backup's, shows the wizard wrote its users.
            Assert.Equal(1, objStored.DeviceData.Authentication.UserCollection.Count)
            Assert.Equal("alice", objStored.DeviceData.Authentication.UserCollection(0).AuthUserSetting.UserName)
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub CounterAreaWizardWritesTheUsersShareToTheDeviceOrLocalFile(ByVal blnLocal As Boolean)
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-counter-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        ' Set in both modes; in local mode the final checks also assert that no device entry was
        ' created in this folder.
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Dim strName As String = "it6-counter-" & Guid.NewGuid().ToString("N") & ".bin"
        Try
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("10.0.0.25", strFolder)
            Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice
            If blnLocal Then
                objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
                objPlugin.TargetDeviceManagementInfo.LocalFileName = strName
                ' The file name is joined to DataFolderPath, the base directory, which is where
                ' the Finally block deletes it.
                Assert.True(objPlugin.SaveLocalFile("", "", objPlugin.DataFolderPath & strName, objPlugin.CryptoKey))
                objDevice = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
            Else
                objDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.25")
            End If
            ' Two departments registered (the users' share was never set).
            For Each strName2 As String In {"Sales", "Support"}
                Dim objTrack As New DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CTrackInfo
                objTrack.TrackSetting.TrackName = strName2
                objDevice.DeviceData.Authentication.TrackCollection.Add(objTrack)
            Next
            ' DeviceDataB02 gets a copy of the authentication data, so both data sets hold the two
            ' departments before the wizard runs.
            objDevice.DeviceDataB02.Authentication = objDevice.DeviceData.Authentication.Copy()
            If Not blnLocal Then
                ' Device mode: save, reload, then copy DeviceData to DeviceDataB02 so the wizard
                ' starts from the stored state.
                DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.25", objDevice)
                objDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.25")
                objDevice.DeviceDataB02 = objDevice.DeviceData.Copy()
            End If
            Dim objWizard As New Main.ChangeCounterArea.CWizardControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "")
            ' The user's part: Next on the start page, 600 users on the share page, Next; the write
            ' page moves on by itself; Next on the last page closes the wizard.
            Using objTimer As New Timer With {.Interval = 300}
                AddHandler objTimer.Tick, Sub()
                                              For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                  If TypeOf objForm Is Main.ChangeCounterArea.FWizardMain Then
                                                      ' The current page is the first control inside the
                                                      ' client panel.
                                                      Dim objPage As Control = objForm.Controls.Find("pnlClient_No", True)(0).Controls(0)
                                                      If objPage.GetType().Name = "ChangeCounterAreaEditPanel" Then
                                                          ' Sets the users' share to 600 on every tick while
                                                          ' the share page is shown.
                                                          CType(objPage.Controls.Find("trbChangeArea", True)(0), TrackBar).Value = 600
                                                      End If
                                                      Dim objNext As Button = CType(objForm.Controls.Find("btnNext_Acs", True)(0), Button)
                                                      ' The write-progress page is never clicked, because
                                                      ' it moves on by itself.
                                                      If objNext.Enabled AndAlso objPage.GetType().Name <> "ChangeCounterAreaWriteProgressPanel" Then objNext.PerformClick()
                                                  End If
                                              Next
                                          End Sub
                objTimer.Start()
                Assert.True(objWizard.Execute())
            End Using
            ' What the next start reads: the device, or the local file's read copy (no device written).
            Dim objStored As DRADEVIO.bt.psa.v4.DataObjectV751.Device.CAuthentication
            If blnLocal Then
                ' Local mode reads the file's DeviceDataB02, the copy the next start loads.
                objStored = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey).DeviceDataB02.Authentication
                Assert.False(DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Exists("10.0.0.25"))
            Else
                objStored = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.25").DeviceData.Authentication
            End If
            ' The 600 set on the trackbar goes to users and 400 stays for departments.
            Assert.Equal(600, objStored.GetUserMaxEntryCount())
            Assert.Equal(400, objStored.GetTrackMaxEntryCount())
            ' Both departments survive the change of share.
            Assert.Equal(2, objStored.TrackCollection.GetEntryCount())
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            ' strName lies in the base directory, so the file is deleted from there.
            If File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName)) Then File.Delete(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strName))
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ChangeAuthModeWizardWritesTheNewModeToTheDevice()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-authmode-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objPlugin As CIT6Ph233Plugin = NewPlugin("10.0.0.26", strFolder)
            ' A device with an authentication server in its first slot and 989 of its entries for users.
            Dim objDevice As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.26")
            ' Seeds the stored device: users' share "989" and an LDAP server filled into slot 0.
            With objDevice.DeviceData.Authentication.AuthSetting
                .AuthMode.AssignedAuthUser = "989"
                .ServerGroupSetting.AuthenticationServerInfoList(0).ServerName = "ldap1"
                .ServerGroupSetting.AuthenticationServerInfoList(0).ServerType = "Ldap"
                .ServerGroupSetting.AuthenticationServerInfoList(0).IsEntryInfo = True
            End With
            ' Save, reload and copy DeviceData to DeviceDataB02, so the wizard starts from the
            ' stored state.
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.26", objDevice)
            objDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.26")
            objDevice.DeviceDataB02 = objDevice.DeviceData.Copy()
            ' An empty template is passed; the wizard's other arguments come from the plugin.
            Dim objWizard As New Main.ChangeAuthMode.CWizardControl(objPlugin.TargetDeviceManagementInfo, objDevice, New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "", False)
            ' Collects the texts of the offered modes; items are re-read on every tick the select
            ' page shows, so repeats are possible, which the assertions allow.
            Dim lstTexts As New List(Of String)
            ' The user's part: on the select page the server mode, Next; Write Start; the progress
            ' page moves on by itself; Complete on the last page.
            Using objTimer As New Timer With {.Interval = 300}
                AddHandler objTimer.Tick, Sub()
                                              For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                  If TypeOf objForm Is Main.ChangeAuthMode.FWizardMain Then
                                                      Dim objPage As Control = objForm.Controls.Find("pnlClient_No", True)(0).Controls(0)
                                                      If objPage.GetType().Name = "ChangeAuthModeSelectModePanel" Then
                                                          Dim objList As ListView = CType(objPage.Controls.Find("lstAuthTemplate", True)(0), ListView)
                                                          For Each objItem As ListViewItem In objList.Items
                                                              lstTexts.Add(objItem.Text)
                                                              ' Selects only the item whose Tag is the
                                                              ' external-server mode; every other item is
                                                              ' deselected.
                                                              objItem.Selected = (CInt(objItem.Tag) = DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK)
                                                          Next
                                                      End If
                                                      Dim objNext As Button = CType(objForm.Controls.Find("btnNext_Acs", True)(0), Button)
                                                      ' Next is clicked on every page but the
                                                      ' write-progress page, covering Next, Write Start
                                                      ' and Complete.
                                                      If objNext.Enabled AndAlso objPage.GetType().Name <> "ChangeAuthModeWriteProgressPanel" Then objNext.PerformClick()
                                                  End If
                                              Next
                                          End Sub
                objTimer.Start()
                Assert.True(objWizard.Execute())
            End Using
            ' Every mode offered from "off" has its text.
            Assert.NotEmpty(lstTexts)
            ' No offered mode may have an empty text.
            Assert.DoesNotContain("", lstTexts)
            Dim objStored As DRADEVIO.bt.psa.v4.DataObjectV751.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load("10.0.0.26")
            ' Choosing the external-server mode must store AuthType "Server" and the matching
            ' simple-mode value.
            Assert.Equal("Server", objStored.DeviceData.Authentication.AuthSetting.AuthMode.AuthType)
            Assert.Equal(CInt(DRADEVIO.bt.psa.v4.DataObjectV751.Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.ExternalServerAuth_ZusBK), objStored.DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK)
            ' The device keeps its server slots (the server too) and the users' share.
            Assert.Equal(20, objStored.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Count)
            Assert.Equal("ldap1", objStored.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList(0).ServerName)
            ' The share set as the string "989" must come back as 989 after the mode change.
            Assert.Equal(989, objStored.DeviceData.Authentication.GetUserMaxEntryCount())
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
