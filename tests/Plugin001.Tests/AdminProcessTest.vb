' These tests drive the plugin's device window and a few admin-setting editors end to end, reading
' the on-screen results through control names. Each test makes its own temp folder, points
' DRADEVIO_DEVICE_FOLDER at it, and may seed a device record through CDeviceStore under HOST. It
' then opens a window with NewWindow, calls LoadDevice before showing or querying it, and checks
' controls and device data. Every load, save and window runs while the variable names that test's
' folder. The Finally block clears the variable and deletes the folder whatever the outcome.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports Xunit
Imports Dev = DRADEVIO.bt.psa.v4.DataObjectV751

''' <summary>
''' An admin screen driven by its process class (Common.Process.CSleepSetting): the sleep screen the
''' tree opens shows the device's power-save key through the process class, a choice made on it goes
''' into the device data, is written, and is there again after a new start.
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class AdminProcessTest

    ''' <summary>
    ''' The test identity is passed as SysObjectId in NewWindow.
    ''' </summary>
    Private Const OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1"
    ''' <summary>
    ''' The same value keys the CDeviceStore records seeded by the tests and is the window's
    ''' HostAddress, so seeded data and the loaded window meet on one key.
    ''' </summary>
    Private Const HOST As String = "10.0.0.41"

    ''' <summary>
    ''' Builds a fresh plugin for every call, so two windows in one test share nothing in memory.
    ''' The second sleep-screen check relies on this to prove the value came back from storage. The
    ''' cast throws if the plugin returns a form of another type.
    ''' </summary>
    Private Shared Function NewWindow(ByVal strLogFolder As String) As Main.FDeviceView
        Dim objPlugin As New CIT6Ph233Plugin
        ' Trims any trailing slashes and then adds exactly one separator, so a base directory such
        ' as "C:\bin\" becomes "C:\bin", then "C:\bin\" again, and never ends up with a doubled
        ' slash.
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
        objPlugin.LogFolderPath = strLogFolder
        objPlugin.CryptoKey = "admin-process-key"
        Dim objInfo As New CDeviceManagementInfo With {.HostAddress = HOST, .SysObjectId = OID, .RegisterName = "Test"}
        objInfo.AdminInfo.Password = "admin"
        objPlugin.TargetDeviceManagementInfo = objInfo
        Return CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
    End Function

    ''' <summary>
    ''' Controls.Find with True searches every nested child, and the first match is taken. A missing
    ''' name throws IndexOutOfRangeException, and a control of another type throws
    ''' InvalidCastException, so a renamed control fails the test loudly.
    ''' </summary>
    Private Shared Function FindControl(Of T As Control)(ByVal objParent As Control, ByVal strName As String) As T
        Return CType(objParent.Controls.Find(strName, True)(0), T)
    End Function

    <Fact>
    Public Sub IpsecPolicyDialogOpensOnAFreeSlot()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-ipsec-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                ' The dialog is handed the result of Copy() rather than the window's own
                ' TcpipGeneral object; its lists below are taken from that copy the same way.
                Dim objTcpip As Dev.Device.AdminSetting.Network.CTcpipGeneral = objWindow.TargetDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Copy()
                ' the slot as Clear leaves it: no action
                Using objDialog As New MdiChild.AdminSetting.Network.Ipsec.FIpsecPolicy(objWindow.ParameterInfo, False)
                    objDialog.TcpipGeneral = objTcpip
                    objDialog.PfsInfoList = objTcpip.Ipsec.CorrespondencePartAddress.PfsInfoList.Copy
                    objDialog.ProtocolAssignList = objTcpip.Ipsec.ProtocolAssign.ProtocolAssignList.Copy
                    objDialog.IpsecSaInfoList = objTcpip.Ipsec.IpsecSa.IpsecSaInfoList.Copy
                    ' Only Index is set, so the dialog opens on a slot with no stored action and
                    ' must pick its own default.
                    objDialog.EditIpsecPolicyInfo = New Dev.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo With {.Index = "1"}
                    objDialog.Show()
                    ' Processes the window messages queued by Show so the dialog's controls are
                    ' filled before they are read.
                    Application.DoEvents()
                    Assert.Equal("Protect", FindControl(Of ComboBox)(objDialog, "cmbAction").SelectedValue)
                    Assert.True(FindControl(Of Control)(objDialog, "btnSa").Enabled)
                    objDialog.Close()
                End Using
            End Using
        Finally
            ' The variable is process-wide, so it is cleared first and the folder removed last. A
            ' later test then never starts with the variable pointing at a deleted folder.
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub SleepScreenShowsWritesAndKeepsThePowerSaveKey()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-sleep-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            ' Seeds the stored device before any window exists, so LoadDevice starts from
            ' "LowPower".
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load(HOST)
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SavePowerKey = "LowPower"
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save(HOST, objDevice)

            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AdminSleepSettingType)
                Dim objList As ListView = FindControl(Of ListView)(objView, "lstSetting")
                ' The first row is the power-save key, its value the text of the device's choice.
                Assert.Equal(Library.CResource.GetResource("SavePowerKey_LowPower", "", "Low power"), objList.Items(0).SubItems(1).Text)

                ' Setting SelectedValue fires the editor's change handling. The next two asserts
                ' show the choice reaches the device data and the list row at once, before
                ' WriteDevice is called.
                FindControl(Of ComboBox)(FindControl(Of Control)(objView, "ctlSavePowerKey"), "cmbData").SelectedValue = "SleepMode"
                Assert.Equal("SleepMode", objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SavePowerKey)
                Assert.Equal(Library.CResource.GetResource("SavePowerKey_SleepMode", "", "Sleep mode"), objList.Items(0).SubItems(1).Text)
                Assert.True(objWindow.WriteDevice())
            End Using

            ' A second, independent window, so the assert below can only pass if WriteDevice
            ' persisted the choice.
            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AdminSleepSettingType)
                Assert.Equal("SleepMode", FindControl(Of ComboBox)(FindControl(Of Control)(objView, "ctlSavePowerKey"), "cmbData").SelectedValue)
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub StaplePriorityTurnedOffGivesBackThePowerSaveKeyChosenBeforeIt()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-staple-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load(HOST)
            ' The manual-staple support flag is turned on so the sleep screen offers the staple
            ' editor used below. The key and deep-sleep values seeded next are the user choices
            ' that must come back afterwards.
            objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction = True
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.SavePowerKey = "SleepMode"
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.DeepSleep.ExtendedEnable = "High"
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Power.ManualStapleSetting.StapleStartTime = "10"
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save(HOST, objDevice)

            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                objWindow.Show()
                Dim objView As MdiChild.AbstractMfpView = objWindow.ShowView(FunctionTreeNodeType.AdminSleepSettingType)
                Dim objKey As ComboBox = FindControl(Of ComboBox)(FindControl(Of Control)(objView, "ctlSavePowerKey"), "cmbData")
                Dim objDeep As ComboBox = FindControl(Of ComboBox)(FindControl(Of Control)(objView, "ctlDeepSleep"), "cmbData")
                Dim objStaple As Control = FindControl(Of Control)(objView, "ctlManualStapleSetting")
                ' Stapling priority on forces the low-power key; the start time is then edited with it still on.
                FindControl(Of CheckBox)(objStaple, "chkData_Acs").Checked = True
                Assert.Equal("LowPower", objKey.SelectedValue)
                ' The start time is changed while priority is still on, to check that editing it
                ' does not overwrite the remembered choices.
                FindControl(Of Control)(objStaple, "txtItem").Text = "20"
                ' Priority off again: the user's own choices come back.
                FindControl(Of CheckBox)(objStaple, "chkData_Acs").Checked = False
                Assert.Equal("SleepMode", objKey.SelectedValue)
                ' Deep sleep returns to its seeded "High" together with the key, not only the key
                ' itself.
                Assert.Equal("High", objDeep.SelectedValue)
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub MailReceivePrintCheckShowsTheOnOrOffTextOfTheWindow()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-mailprint-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                ' The mail receive print check set up with the window's parameter info, as an admin screen sets up its editors.
                Using objCheck As New MdiChild.AdminSetting.UserControl.UCtlAdminMailPlintMailReceivePrint
                    ' InitControl comes before SetData because it supplies the parameter info
                    ' whose OnMessage and OffMessage texts GetText is compared against.
                    objCheck.InitControl(objWindow.ParameterInfo)
                    objCheck.SetData(True)
                    Assert.Equal(objWindow.ParameterInfo.OnMessage, objCheck.GetText())
                    objCheck.SetData(False)
                    Assert.Equal(objWindow.ParameterInfo.OffMessage, objCheck.GetText())
                End Using
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

    <Fact>
    Public Sub TheIkeListNamesEachAuthenticationAlgorithmAnEntryHasOn()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-ike-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objDevice As Dev.CDevice = DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Load(HOST)
            ' Both IKE entries are switched on, each with a different set of ESP authentication
            ' flags, so the list must show one row per entry, with Ike1 in row 0 and Ike2 in row
            ' 1.
            With objDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
                .Ike1.IsEntry = True
                .Ike1.EspAuthAlgorithmInfo.IsSha1 = True
                .Ike2.IsEntry = True
                .Ike2.EspAuthAlgorithmInfo.IsMd5 = True
                .Ike2.EspAuthAlgorithmInfo.IsSha1 = True
            End With
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save(HOST, objDevice)

            Using objWindow As Main.FDeviceView = NewWindow(strFolder)
                Assert.True(objWindow.LoadDevice(False))
                Using objIke As New MdiChild.AdminSetting.UserControl.UCtlAdminListIke
                    objIke.InitControl(New ToolTip, objWindow.ParameterInfo)
                    objIke.SetData(objWindow.TargetDevice.DeviceData.DeviceAdminSetting.NetworkSetting.TcpipGeneral)
                    Dim objList As ListView = FindControl(Of ListView)(objIke, "lstSetting")
                    ' The authentication column: IKEv1 with SHA1 alone, IKEv2 with MD5 and SHA1.
                    Dim strSha1 As String = Library.CResource.GetResource("Ipsec_Item_Sha1", "", "")
                    Assert.Equal(strSha1, objList.Items(0).SubItems(2).Text)
                    ' Several algorithms are joined by a comma with no space, MD5 before SHA1, as
                    ' in "MD5,SHA1" when the resources hold those names.
                    Assert.Equal(Library.CResource.GetResource("Ipsec_Item_Md5", "", "") & "," & strSha1, objList.Items(1).SubItems(2).Text)
                End Using
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
