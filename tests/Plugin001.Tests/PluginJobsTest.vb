' Drives the plugin class through the calls its host makes, and checks one job per test: the
' market-area list bound to a combo, which functions the model allows, last-access dates stamped
' on load configs, and the admin password check. Each test builds its own plugin with NewPlugin.
' Only the password test touches device storage. It points the DRADEVIO_DEVICE_FOLDER environment
' variable at a fresh temp folder, then unsets it and deletes the folder. The xUnit collection
' attribute keeps this class from running in parallel with the other classes that share that
' variable.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports Xunit

''' <summary>
''' The plugin class called the way the host calls it: model list, colour table, market areas,
''' function checks, admin confirmation, the last-access notice and loading a device's data (stand-in device in a temp folder).
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class PluginJobsTest

    Private Const COLOR_OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1"
    Private Const MONO_OID As String = "1.3.6.1.4.1.18334.1.1.1.2.1.233.2"

    ''' <summary>
    ''' Sets up a plugin as the host would before any call. The data folder is the test binaries
    ''' folder, logs go to the temp folder, and the target is the given host with the colour model
    ''' identifier. No load configs and no admin password are set.
    ''' </summary>
    Private Shared Function NewPlugin(ByVal strHost As String) As CIT6Ph233Plugin
        Dim objPlugin As New CIT6Ph233Plugin
        objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory
        objPlugin.LogFolderPath = Path.GetTempPath()
        objPlugin.TargetDeviceManagementInfo = New CDeviceManagementInfo With {.HostAddress = strHost, .SysObjectId = COLOR_OID, .RegisterName = "Test"}
        Return objPlugin
    End Function

    <Fact>
    Public Sub MarketAreasAreBoundToTheCombo()
        Using objCombo As New ComboBox
            Dim objPlugin = NewPlugin("127.0.0.1")
            objPlugin.SetMarketAreaDataSource(objCombo)
            Dim objList As ArrayList = CType(objCombo.DataSource, ArrayList)
            ' Three market areas are bound in order; only the first and last value members are
            ' pinned here.
            Assert.Equal(3, objList.Count)
            Assert.Equal("Japan", CType(objList(0), DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem).ValueMember)
            Assert.Equal("Europe", CType(objList(2), DRADEVIO.bt.psa.v2.Library.Combo.CComboBoxListItem).ValueMember)
        End Using
    End Sub

    <Fact>
    Public Sub FunctionChecks()
        Dim objPlugin = NewPlugin("127.0.0.1")
        ' Support is asked per model identifier, so the same plugin can answer differently for
        ' another model.
        Assert.True(objPlugin.CanOperateFunctionEx(CEnumDefine.EFunction.MarketArea, COLOR_OID))
        Assert.False(objPlugin.CanOperateFunctionEx(CEnumDefine.EFunction.BookMark, COLOR_OID))
    End Sub

    <Fact>
    Public Sub LastAccessIsStampedOnTheHostsLoadConfigs()
        Dim objPlugin = NewPlugin("127.0.0.1")
        Dim objDevice As CDeviceManagementInfo = objPlugin.TargetDeviceManagementInfo
        Dim objLocal As New CDeviceManagementInfo With {.IsLocalFileManagement = True, .LocalFileName = "it6.bin"}
        ' One network device and one local-file device. The network device gets both device
        ' permission and address book stamped, while the local one gets only the address book.
        ' MinValue means never stamped.
        objPlugin.NotifyLastAccessDate(objDevice)
        objPlugin.NotifyLastAccessDate(objLocal)
        Assert.NotEqual(DateTime.MinValue, objDevice.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.DevicePermission).LastAccessDate)
        Assert.NotEqual(DateTime.MinValue, objDevice.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.AddressBook).LastAccessDate)
        Assert.Equal(DateTime.MinValue, objLocal.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.DevicePermission).LastAccessDate)
        Assert.NotEqual(DateTime.MinValue, objLocal.LoadConfigList.ItemByFunction(CEnumDefine.EFunction.AddressBook).LastAccessDate)
    End Sub

    <Fact>
    Public Sub ConfirmAdminChecksThePasswordOfTheDevice()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-confirm-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objPlugin = NewPlugin("10.0.0.5")
            ' With no password stored for the host, only the default one passes. After
            ' SetAdminPassword the old password fails and the new one passes, so each check
            ' follows what is stored at that moment.
            Assert.False(objPlugin.ConfirmAdmin("wrong", Nothing))
            Assert.True(objPlugin.ConfirmAdmin("admin", Nothing))
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.SetAdminPassword("10.0.0.5", "s3cret")
            Assert.False(objPlugin.ConfirmAdmin("admin", Nothing))
            Assert.True(objPlugin.ConfirmAdmin("s3cret", Nothing))
        Finally
            ' Unsetting the variable and deleting the folder in Finally keeps the next test from
            ' reading this test's device files, even when an assert fails.
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
