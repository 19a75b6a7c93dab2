Imports System.IO
Imports System.Windows.Forms
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI
Imports Xunit

''' <summary>
''' The device window as the host gets it (GetDeviceInfoForm) on a V751 device filled here and kept by
''' the stand-in SDK: the window loads it through CMfpLoadControl, builds CParameterInfo and the
''' function tree, and the fax "send auth" MDI screen shows the device's values; a change on the
''' screen goes into the loaded device data and marks the screen edited.
''' </summary>
<Collection("StandInDeviceFolder")>
Public Class MdiScreenTest

    Private Shared Function FindControl(Of T As Control)(ByVal objParent As Control, ByVal strName As String) As T
        Return CType(objParent.Controls.Find(strName, True)(0), T)
    End Function

    <Fact>
    Public Sub FaxSendAuthScreenShowsAndEditsTheLoadedDevice()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "it6-mdi-" & Guid.NewGuid().ToString("N"))
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objDevice As New DRADEVIO.bt.psa.v4.DataObjectV751.CDevice
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend = True
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration = False
            DRADEVIO.bt.psa.v4.SdkLibV751.CDeviceStore.Save("10.0.0.8", objDevice)

            Dim objPlugin As New CIT6Ph233Plugin
            objPlugin.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory
            objPlugin.LogFolderPath = strFolder
            Dim objInfo As New CDeviceManagementInfo With {.HostAddress = "10.0.0.8", .SysObjectId = "1.3.6.1.4.1.18334.1.1.1.2.1.233.1", .RegisterName = "Test"}
            objInfo.AdminInfo.Password = "admin"
            ' The host's load settings: admin settings are read from the device.
            objInfo.LoadConfigList.Add(New CLoadConfig(DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.CEnumDefine.EFunction.ADMIN, True))
            objPlugin.TargetDeviceManagementInfo = objInfo

            Using objWindow As Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), Main.FDeviceView)
                Assert.True(objWindow.LoadDevice(False))
                Assert.True(CBool(objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend))
                Assert.NotNull(objWindow.ParameterInfo.FunctionNodeArray(FunctionTreeNodeType.AdminFaxSendAuthType))

                ' The screen the tree node opens, on the window's loaded device and CParameterInfo.
                Using objView As New MdiChild.AdminSetting.Fax.MfpSendAuth(objWindow.TargetDeviceManagementInfo, objWindow.TargetDevice, objWindow.ParameterInfo)
                objView.Show()
                Dim objList As ListView = FindControl(Of ListView)(objView, "lstSetting")
                Assert.Equal(3, objList.Items.Count)
                Assert.Equal(Library.CResource.GetResource("Function_On"), objList.Items(1).SubItems(1).Text)
                Assert.Equal(Library.CResource.GetResource("Function_Off"), objList.Items(2).SubItems(1).Text)
                Assert.Equal(DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common.CEnumDefine.EEditFlag.EEditContent, objView.ReviewSubItem())

                ' Switching "input twice (send)" off on the screen writes it to the loaded device data.
                Dim objCheck As CheckBox = FindControl(Of CheckBox)(FindControl(Of Control)(objView, "ctlInputTwiceSend"), "chkData_Acs")
                objCheck.Checked = False
                Assert.False(CBool(objWindow.TargetDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceSend))
                Assert.Equal(Library.CResource.GetResource("Function_Off"), objList.Items(1).SubItems(1).Text)
                End Using
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            If Directory.Exists(strFolder) Then Directory.Delete(strFolder, True)
        End Try
    End Sub

End Class
