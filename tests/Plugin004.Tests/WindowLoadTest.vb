' Runs the plugin's device-information window end to end against a device saved in a temporary
' folder. The test builds and saves a device, points the plugin and its management info at the
' same host key, and gets the window from the plugin. It then drives the window through its
' IAction interface and pumps messages until the function tree fills. The folder's environment
' variable is set before the save and is cleared in Finally, along with the folder itself.
Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psda.Core.DataContainer.BeanDefine
Imports DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports Xunit

''' <summary>
''' The device window driven the way the host drives an action window (SetTargetDevice, Init,
''' Execute): it loads the stand-in device's data and builds the function tree from it.
''' </summary>
Public Class WindowLoadTest

    <Fact>
    Public Sub ExecuteLoadsTheDeviceAndBuildsTheFunctionTree()
        ' A GUID in "N" format (32 hex digits, no hyphens) gives each run its own folder, so
        ' repeated or parallel runs don't share files.
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "helios-load-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            ' A device with the fixed slots a real one has (six raw ports, the application list).
            Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV719.CDevice
            objDevice.SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"
            ' Index 1 to 6 maps to port 9101 to 9106; for example, index "3" gets "9103".
            For intPort As Integer = 1 To 6
                objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting.RawPort.PortSettingList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CPortSetting With {.Index = intPort.ToString(), .PortNo = (9100 + intPort).ToString()})
            Next
            objDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.COpenapiApp)
            objDevice.DeviceDataB02.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportScan = "True"
            ' DeviceData is set only after the slots above are filled, so it carries the ports,
            ' the application entry and the scan flag.
            objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
            ' The key here is the same host key used by TargetDeviceManagementInfo and by the
            ' target bean's "Key" below.
            DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save("10.0.4.7", objDevice)

            Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin
            ' TrimEnd removes any trailing slash, so exactly one separator ends the path.
            objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar
            objPlugin.LogFolderPath = strFolder & Path.DirectorySeparatorChar
            objPlugin.HelpFolderPath = strFolder & Path.DirectorySeparatorChar
            objPlugin.MessageBoxTitle = "Test"
            Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.4.7", .RegisterName = "Test", .GroupName = "Group"}
            objInfo.AdminInfo.Password = "admin"
            objPlugin.TargetDeviceManagementInfo = objInfo

            ' If the returned form is not an FDeviceView, the cast throws InvalidCastException.
            Using objWindow As GUI.Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
                Dim objAction As IAction = objWindow
                Dim objTarget As New Bean
                objTarget.SetValue("Key", "10.0.4.7")
                objTarget.SetValue("RegistrationName", "Test")
                objAction.SetTargetDevice(objTarget)
                Dim objContext As New Bean
                objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
                objAction.Init(objContext, New Bean)
                objWindow.Show()
                Assert.True(objAction.Execute(objWindow))
                ' Passing True to Find makes it search nested controls. Indexing (0) throws if no
                ' control named "treFunc" exists.
                Dim objTree As TreeView = CType(objWindow.Controls.Find("treFunc", True)(0), TreeView)
                Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
                ' The loop pumps messages every 20 ms so the window's queued work can run. It
                ' stops once the tree has a node or 90 seconds pass, and a timeout then fails the
                ' assert below.
                While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
                    Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
                ' The device-info root is named after the registered device.
                Assert.True(objTree.Nodes.Count > 0)
                Assert.Contains("(Test)", objTree.Nodes(0).Text)
            End Using
        Finally
            ' Setting the variable to Nothing removes it, so later tests don't see the deleted
            ' folder.
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
