Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Main
Imports DRADEVIO.bt.psa.v4.SdkLibV719
Imports Xunit

''' <summary>
''' The four wizards of the device window, each driven page by page as a user does (a timer presses
''' the buttons of the open wizard), writing to the stand-in device kept in a temp folder: change
''' authentication mode, change counter area, restore authentication settings, and the super restore
''' the first load offers after a wizard's write did not end.
''' </summary>
Public Class WizardsTest

    Private Const COLOR_OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"

    Private Shared Function NewPlugin(ByVal strHost As String, ByVal strFolder As String) As CHeliosRENNEVOPh21MRPlugin
        Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin
        objPlugin.DataFolderPath = strFolder & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = strFolder & Path.DirectorySeparatorChar
        objPlugin.HelpFolderPath = strFolder & Path.DirectorySeparatorChar
        objPlugin.CryptoKey = "device-key"
        objPlugin.MessageBoxTitle = "Test"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = COLOR_OID, .RegisterName = "Test", .GroupName = "Group"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        Return objPlugin
    End Function

    Private Shared Function NewFolder(ByVal strName As String) As String
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "helios-wiz-" & strName & "-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Return strFolder
    End Function

    Private Shared Sub DropFolder(ByVal strFolder As String)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
        If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
    End Sub

    ''' <summary>The device as the window holds it after a load: its data, and the same as read (B01/B02).</summary>
    Private Shared Function Loaded(ByVal strHost As String) As CDevice
        Dim objDevice As CDevice = CDeviceStore.Load(strHost)
        objDevice.DeviceDataB01 = objDevice.DeviceData.Copy()
        objDevice.DeviceDataB02 = objDevice.DeviceData.Copy()
        objDevice.DeviceDataB01VLAN = objDevice.DeviceDataVLAN.Copy()
        objDevice.DeviceDataB02VLAN = objDevice.DeviceDataVLAN.Copy()
        Return objDevice
    End Function

    ''' <summary>
    ''' Runs a wizard while a timer plays the user: for each open wizard dialog of the given type it
    ''' hands the current page to onPage, then presses Next when it is enabled, except on a write page
    ''' (which moves on by itself when the write has ended).
    ''' </summary>
    Private Shared Function Drive(Of T As Form)(ByVal run As Func(Of Boolean), ByVal onPage As Action(Of Control)) As Boolean
        Dim dtmGiveUp As Date = Date.Now.AddMinutes(15)
        Using objTimer As New Timer With {.Interval = 300}
            AddHandler objTimer.Tick, Sub()
                                          For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                              ' A wizard that never ends fails the test instead of holding the run.
                                              If TypeOf objForm Is T AndAlso Date.Now > dtmGiveUp Then
                                                  objForm.DialogResult = DialogResult.Cancel
                                              ElseIf TypeOf objForm Is T Then
                                                  Dim objPage As Control = objForm.Controls.Find("pnlClient_No", True)(0).Controls(0)
                                                  If onPage IsNot Nothing Then onPage(objPage)
                                                  Dim objNext As Button = CType(objForm.Controls.Find("btnNext_Acs", True)(0), Button)
                                                  If objNext.Enabled AndAlso Not objPage.GetType().Name.Contains("Progress") Then objNext.PerformClick()
                                              End If
                                          Next
                                      End Sub
            objTimer.Start()
            Return run()
        End Using
    End Function

    Private Shared Function TextOf(ByVal objPage As Control, ByVal strName As String) As String
        Return objPage.Controls.Find(strName, True)(0).Text
    End Function

    <Fact>
    Public Sub ChangeAuthModeWizardWritesTheChosenModeAndShowsTheOldOne()
        Dim strFolder As String = NewFolder("authmode")
        Try
            Dim objPlugin = NewPlugin("10.0.9.1", strFolder)
            Dim objWizard As New ChangeAuthMode.CWizardControl(objPlugin.TargetDeviceManagementInfo, Loaded("10.0.9.1"), New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "", False)
            Dim strBefore As String = Nothing, strAfter As String = Nothing
            ' The user's part: "User Auth (Device)" on the select page, Next; Write Start; Complete.
            Assert.True(Drive(Of ChangeAuthMode.FWizardMain)(AddressOf objWizard.Execute,
                Sub(objPage)
                    Select Case objPage.GetType().Name
                        Case "ChangeAuthModeSelectModePanel"
                            For Each objItem As ListViewItem In CType(objPage.Controls.Find("lstAuthTemplate", True)(0), ListView).Items
                                objItem.Selected = (CInt(objItem.Tag) = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
                            Next
                        Case "ChangeAuthModeWriteCompletePanel"
                            strBefore = TextOf(objPage, "txtAuthModeBefore")
                            strAfter = TextOf(objPage, "txtAuthModeAfter")
                    End Select
                End Sub))
            Assert.Equal(CInt(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode), CInt(CDeviceStore.Load("10.0.9.1").DeviceData.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK))
            ' The result page shows the mode the device had before the write, and the new one.
            Assert.Equal(ChangeAuthMode.CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity), strBefore)
            Assert.Equal(ChangeAuthMode.CWizardResource.GetAuthModeDisplayExpression_ZusBK(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode), strAfter)
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    ''' <summary>
    ''' A device with a card reader put in server authentication by the Auth Mode Change wizard (Server):
    ''' the device reports its authentication mode from the type the wizard wrote, so the window offers
    ''' the Auth LDAP Server Setting for it.
    ''' </summary>
    <Fact>
    Public Sub ServerModeFromTheWizardOffersTheLdapServerSetting()
        Dim strFolder As String = NewFolder("server")
        Try
            Dim objDevice As CDevice = CDeviceStore.NewDevice()
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.DeviceAuthMethod = "CardAuth"
            CDeviceStore.Save("10.0.9.7", objDevice)
            Dim objPlugin = NewPlugin("10.0.9.7", strFolder)
            Dim objBefore As CDevice = Loaded("10.0.9.7")
            Dim objParameter As New GUI.CParameterInfo(objPlugin.TargetDeviceManagementInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objBefore)
            Assert.False(objParameter.DoAuthLdapServerSetting(objBefore.DeviceData.Authentication.AuthSetting, objBefore.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting))
            Dim objWizard As New ChangeAuthMode.CWizardControl(objPlugin.TargetDeviceManagementInfo, objBefore, New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "", False)
            Assert.True(Drive(Of ChangeAuthMode.FWizardMain)(AddressOf objWizard.Execute,
                Sub(objPage)
                    If objPage.GetType().Name = "ChangeAuthModeSelectModePanel" Then
                        For Each objItem As ListViewItem In CType(objPage.Controls.Find("lstAuthTemplate", True)(0), ListView).Items
                            objItem.Selected = (CInt(objItem.Tag) = CAuthSetting.EAuthModeSimple_ZusBK.ServerMode)
                        Next
                    End If
                End Sub))
            Dim objAfter As CDevice = Loaded("10.0.9.7")
            Assert.Equal("Server", objAfter.DeviceData.Authentication.AuthSetting.AuthMode.AuthType)
            Assert.True(objParameter.DoAuthLdapServerSetting(objAfter.DeviceData.Authentication.AuthSetting, objAfter.DeviceData.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting))
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    ''' <summary>
    ''' The mode page offers every mode of the device's group except the one it is in: a user-only device is
    ''' offered department-only and none, a department-only and a user + department device user-only and none.
    ''' </summary>
    <Theory>
    <InlineData(CAuthSetting.EAuthModeSimple_ZusBK.AccountMode, CAuthSetting.EAuthModeSimple_ZusBK.CardMode)>
    <InlineData(CAuthSetting.EAuthModeSimple_ZusBK.CardMode, CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)>
    <InlineData(CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode, CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)>
    Public Sub ChangeAuthModeOffersTheOtherModesButNotTheCurrentOne(ByVal enmCurrent As CAuthSetting.EAuthModeSimple_ZusBK, ByVal enmOther As CAuthSetting.EAuthModeSimple_ZusBK)
        Dim objSetting As New ChangeAuthMode.CWizardSetting(New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate().AuthSettingTemplateList)
        objSetting.Device = CDeviceStore.NewDevice()
        objSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = enmCurrent
        Dim objPage As New ChangeAuthMode.ChangeAuthModeSelectModePanel
        CType(objPage, ChangeAuthMode.IWizardPanel).WizardSetting = objSetting
        Using objForm As New Form
            objForm.Controls.Add(objPage)
            objForm.Show()
            Application.DoEvents()
            Dim offered As List(Of Integer) = CType(objPage.Controls.Find("lstAuthTemplate", True)(0), ListView).Items.Cast(Of ListViewItem)().Select(Function(i) CInt(i.Tag)).ToList()
            Assert.DoesNotContain(CInt(enmCurrent), offered)
            Assert.Contains(CInt(enmOther), offered)
            Assert.Contains(CInt(CAuthSetting.EAuthModeSimple_ZusBK.OpenSecurity), offered)
        End Using
    End Sub

    ''' <summary>
    ''' Leaving account hybrid for plain account mode asks what to do with the users: the choice
    ''' captioned delete (削除する) sets the users to be cleared.
    ''' </summary>
    <Fact>
    Public Sub ChangeAuthModeUserChoiceCaptionedDeleteClearsTheUsers()
        Dim objSetting As New ChangeAuthMode.CWizardSetting(New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.Template.CTemplate().AuthSettingTemplateList)
        objSetting.Device = CDeviceStore.NewDevice()
        objSetting.Device.DeviceDataB02.Authentication.AuthSetting.SimpleAuthenticateMode_ZusBK = CAuthSetting.EAuthModeSimple_ZusBK.AccountHybridMode
        Dim objPage As New ChangeAuthMode.ChangeAuthModeSelectModePanel
        CType(objPage, ChangeAuthMode.IWizardPanel).WizardSetting = objSetting
        Using objForm As New Form
            objForm.Controls.Add(objPage)
            objForm.Show()
            Application.DoEvents()
            For Each objItem As ListViewItem In CType(objPage.Controls.Find("lstAuthTemplate", True)(0), ListView).Items
                objItem.Selected = (CInt(objItem.Tag) = CAuthSetting.EAuthModeSimple_ZusBK.AccountMode)
            Next
            Application.DoEvents()
            Dim objGroup As Control = objPage.Controls.Find("grpBoxUserHandling", True)(0)
            Assert.True(objGroup.Enabled)
            CType(objGroup.Controls.Cast(Of Control)().Single(Function(c) c.Text = "削除する"), RadioButton).Checked = True
            Assert.Equal("On", CType(objPage, ChangeAuthMode.IWizardPanel).WizardSetting.AuthDataClear)
        End Using
    End Sub

    <Fact>
    Public Sub CounterAreaWizardWritesTheUsersShareAndShowsTheOldOne()
        Dim strFolder As String = NewFolder("counter")
        Try
            Dim objPlugin = NewPlugin("10.0.9.2", strFolder)
            Dim objDevice As CDevice = Loaded("10.0.9.2")
            Dim strOldUsers As String = objDevice.DeviceData.Authentication.GetUserMaxEntryCount().ToString()
            Dim objWizard As New ChangeCounterArea.CWizardControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "")
            Dim strBefore As String = Nothing, strAfter As String = Nothing
            ' The user's part: Next; 600 users on the share page, Next; Complete.
            Assert.True(Drive(Of ChangeCounterArea.FWizardMain)(AddressOf objWizard.Execute,
                Sub(objPage)
                    Select Case objPage.GetType().Name
                        Case "ChangeCounterAreaEditPanel"
                            CType(objPage.Controls.Find("trbChangeArea", True)(0), TrackBar).Value = 600
                        Case "ChangeCounterAreaCompletePanel"
                            strBefore = TextOf(objPage, "lblUserBeforeCount_No")
                            strAfter = TextOf(objPage, "lblUserAfterCount_No")
                    End Select
                End Sub))
            Dim objStored As CDevice = CDeviceStore.Load("10.0.9.2")
            Assert.Equal(600, objStored.DeviceData.Authentication.GetUserMaxEntryCount())
            Assert.Equal(400, objStored.DeviceData.Authentication.GetTrackMaxEntryCount())
            Assert.Equal(strOldUsers, strBefore)
            Assert.Equal("600", strAfter)
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub CounterAreaWizardWritesTheShareToANewLocalFile()
        Dim strFolder As String = NewFolder("counterlocal")
        Try
            Dim objPlugin = NewPlugin("10.0.9.6", strFolder)
            objPlugin.TargetDeviceManagementInfo.IsLocalFileManagement = True
            objPlugin.TargetDeviceManagementInfo.LocalFileName = "local.bin"
            Assert.True(objPlugin.SaveLocalFile("", "", Path.Combine(strFolder, "local.bin"), objPlugin.CryptoKey))
            Dim objDevice As CDevice = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
            Dim objWizard As New ChangeCounterArea.CWizardControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "")
            ' The user's part: Next; 600 users on the share page, Next; Complete.
            Assert.True(Drive(Of ChangeCounterArea.FWizardMain)(AddressOf objWizard.Execute,
                Sub(objPage)
                    If objPage.GetType().Name = "ChangeCounterAreaEditPanel" Then CType(objPage.Controls.Find("trbChangeArea", True)(0), TrackBar).Value = 600
                End Sub))
            ' The local file holds the new share; no device was written.
            Dim objSaved As CDevice = MainControl.CLocalFileConctol.LoadLocalFile(objPlugin.DataFolderPath, objPlugin.TargetDeviceManagementInfo, objPlugin.CryptoKey)
            Assert.Equal(600, objSaved.DeviceData.Authentication.GetUserMaxEntryCount())
            Assert.Equal(600, objSaved.DeviceDataB02.Authentication.GetUserMaxEntryCount())
            Assert.False(CDeviceStore.Exists("10.0.9.6"))
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub CounterAreaShareMustChangeBeforeNext()
        Dim strFolder As String = NewFolder("counter-rule")
        Try
            Dim objPlugin = NewPlugin("10.0.9.3", strFolder)
            Dim objDevice As CDevice = Loaded("10.0.9.3")
            Dim intUsers As Integer = objDevice.DeviceData.Authentication.GetUserMaxEntryCount()
            Dim objWizard As New ChangeCounterArea.CWizardControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "")
            Dim lstNext As New List(Of Boolean)
            ' On the share page: Next is offered only once the share differs from the device's; the
            ' user then moves it back and cancels.
            Using objTimer As New Timer With {.Interval = 300}
                AddHandler objTimer.Tick, Sub()
                                              For Each objForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                  If TypeOf objForm Is ChangeCounterArea.FWizardMain Then
                                                      Dim objPage As Control = objForm.Controls.Find("pnlClient_No", True)(0).Controls(0)
                                                      Dim objNext As Button = CType(objForm.Controls.Find("btnNext_Acs", True)(0), Button)
                                                      If objPage.GetType().Name <> "ChangeCounterAreaEditPanel" Then
                                                          objNext.PerformClick()
                                                      Else
                                                          Dim objBar As TrackBar = CType(objPage.Controls.Find("trbChangeArea", True)(0), TrackBar)
                                                          lstNext.Add(objNext.Enabled)
                                                          objBar.Value = If(objBar.Value = objBar.Minimum, objBar.Maximum, objBar.Minimum)
                                                          lstNext.Add(objNext.Enabled)
                                                          objBar.Value = intUsers
                                                          lstNext.Add(objNext.Enabled)
                                                          CType(objForm.Controls.Find("btnCancel", True)(0), Button).PerformClick()
                                                      End If
                                                  End If
                                              Next
                                          End Sub
                objTimer.Start()
                Assert.False(objWizard.Execute())
            End Using
            Assert.Equal({False, True, False}, lstNext.ToArray())
            ' Cancelled: nothing was written.
            Assert.Equal(intUsers, CDeviceStore.Load("10.0.9.3").DeviceData.Authentication.GetUserMaxEntryCount())
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub AuthRestoreWizardWritesTheBackupsUsersToTheDevice()
        Dim strFolder As String = NewFolder("restore")
        Try
            Dim objPlugin = NewPlugin("10.0.9.4", strFolder)
            ' The window hands the wizard its device with the backup's authentication data in place.
            Dim objDevice As CDevice = Loaded("10.0.9.4")
            Dim objUser As New CUserInfo
            objUser.AuthUserSetting.UserName = "alice"
            objDevice.DeviceData.Authentication.UserCollection.Add(objUser)
            Dim objRestore As New AuthRestore.AuthRestoreControl(objPlugin.TargetDeviceManagementInfo, objDevice, Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "", False, True, True, False, False)
            ' The user's part: Next on the choice page, Process Start on the confirm page.
            Assert.True(Drive(Of AuthRestore.AuthRestoreWizard)(AddressOf objRestore.Execute, Nothing))
            Dim objStored As CDevice = CDeviceStore.Load("10.0.9.4")
            Assert.Equal(1, objStored.DeviceData.Authentication.UserCollection.Count)
            Assert.Equal("alice", objStored.DeviceData.Authentication.UserCollection(0).AuthUserSetting.UserName)
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub SuperRestoreWritesBackWhatAnUnendedWizardWriteLeft()
        Dim strFolder As String = NewFolder("super")
        Try
            Dim objPlugin = NewPlugin("10.0.9.5", strFolder)
            Dim intUsers As Integer = Loaded("10.0.9.5").DeviceData.Authentication.GetUserMaxEntryCount()
            ' A counter-area write the device does not take (its data file can not be replaced):
            ' the wizard ends without success and the management info names the device's backup.
            Dim strTemp As String = Path.Combine(strFolder, "10.0.9.5", "device.bin.tmp")
            Directory.CreateDirectory(strTemp)
            Dim objWizard As New ChangeCounterArea.CWizardControl(objPlugin.TargetDeviceManagementInfo, Loaded("10.0.9.5"), Nothing, strFolder, objPlugin.DataFolderPath, objPlugin.CryptoKey, "Test", "")
            Assert.True(Drive(Of ChangeCounterArea.FWizardMain)(AddressOf objWizard.Execute,
                Sub(objPage)
                    If objPage.GetType().Name = "ChangeCounterAreaEditPanel" Then CType(objPage.Controls.Find("trbChangeArea", True)(0), TrackBar).Value = 700
                End Sub))
            Dim objInfo As CDeviceManagementInfo = objWizard.ResultManagementInfo
            Assert.True(objInfo.SuperRestoreInfo.Enable)
            Assert.True(File.Exists(objInfo.SuperRestoreInfo.FileName))
            ' The device works again and has meanwhile been changed by another write.
            Directory.Delete(strTemp)
            Dim objChanged As CDevice = CDeviceStore.Load("10.0.9.5")
            objChanged.DeviceData.Authentication.AuthSetting.AuthMode.AssignedAuthUser = "300"
            CDeviceStore.Save("10.0.9.5", objChanged)

            ' At the next first load: the super restore reads the backup with the crypto key and,
            ' confirmed (Do Super Restore, Next, Process Start, Complete), writes it back.
            Dim objSuper As New SuperRestore.CSuperRestoreControl(objInfo, strFolder, objPlugin.DataFolderPath, "")
            Assert.True(objSuper.Init(objPlugin.DataFolderPath, objPlugin.CryptoKey))
            Assert.True(Drive(Of SuperRestore.FSuperRestoreWizard)(AddressOf objSuper.Execute, Nothing))
            Assert.Equal(intUsers, CDeviceStore.Load("10.0.9.5").DeviceData.Authentication.GetUserMaxEntryCount())
            Assert.False(objSuper.DeviceManagementInfo.SuperRestoreInfo.Enable)
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

    <Fact>
    Public Sub SuperRestoreIsNotOfferedForABackupTheKeyCannotRead()
        Dim strFolder As String = NewFolder("super-key")
        Try
            Dim objPlugin = NewPlugin("10.0.9.6", strFolder)
            Dim objContainer = DRADEVIO.bt.psa.v4.BackupV719.CBackupDataFactory.CreateBackupContainer(Nothing, Loaded("10.0.9.6"))
            Dim strFile As String = Path.Combine(strFolder, "other.bin")
            Assert.True(DRADEVIO.bt.psa.v4.BackupV719.CBackupDataFactory.SaveWithCryptoTo(objContainer, strFile, "another-key"))
            Dim objInfo As CDeviceManagementInfo = objPlugin.TargetDeviceManagementInfo.Copy()
            objInfo.SuperRestoreInfo.Enable = True
            objInfo.SuperRestoreInfo.FileName = strFile
            Assert.False(New SuperRestore.CSuperRestoreControl(objInfo, strFolder, objPlugin.DataFolderPath, "").Init(objPlugin.DataFolderPath, objPlugin.CryptoKey))
            ' Readable with its own key; a name of no file is refused as well.
            Assert.True(New SuperRestore.CSuperRestoreControl(objInfo, strFolder, objPlugin.DataFolderPath, "").Init(objPlugin.DataFolderPath, "another-key"))
            objInfo.SuperRestoreInfo.FileName = Path.Combine(strFolder, "none.bin")
            Assert.False(New SuperRestore.CSuperRestoreControl(objInfo, strFolder, objPlugin.DataFolderPath, "").Init(objPlugin.DataFolderPath, objPlugin.CryptoKey))
        Finally
            DropFolder(strFolder)
        End Try
    End Sub

End Class
