Imports System.IO
Imports Xunit
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719
Imports EEditFlag = DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine.EEditFlag

''' <summary>
''' The rules of 004's own code that rest on what a device reports for its address book: entries
''' brought in from a file or another device take the device's empty slots (Utility.CAbbr).
''' </summary>
Public Class DeviceDefaultsTest

    Private Shared Function NewEntry(ByVal strName As String) As V719.Device.Address.CAbbr
        Dim objAbbr As New V719.Device.Address.CAbbr With {.Name = strName}
        objAbbr.SendConfiguration.AddressInfo.SendMode = "Email"
        Return objAbbr
    End Function

    <Fact>
    Public Sub ImportedEntriesTakeTheNextEmptySlotsAndSkipTakenOnes()
        Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        Dim colSlots As V719.Device.Address.CAbbrCollection = objDevice.DeviceData.Address.AbbrCollection
        ' slot 2 holds an entry the device has; the others are empty
        colSlots(1).Name = "kept"
        colSlots(1).EditFlag = EEditFlag.EF_NoChanged
        Dim colImport As New V719.Device.Address.CAbbrCollection
        colImport.Add(NewEntry("first"))
        colImport.Add(NewEntry("second"))

        Dim intPlaced As Integer = Utility.CAbbr.AddressAbbr(colImport, colSlots, 0, False, _
            objDevice.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction, _
            objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting)

        Assert.Equal(2, intPlaced)
        Assert.Equal("first", colSlots(0).Name)
        Assert.Equal("1", colSlots(0).AbbrNo)
        Assert.Equal("kept", colSlots(1).Name)
        Assert.Equal("second", colSlots(2).Name)
        Assert.Equal("3", colSlots(2).AbbrNo)
    End Sub

    Private Const ColourModel As String = "1.3.6.1.4.1.18334.1.1.1.2.1.121.1"

    ''' <summary>The parameter info of a window on that device (validator definitions loaded).</summary>
    Private Shared Function ParameterOf(ByVal objDevice As V719.CDevice, ByRef objInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo) As GUI.CParameterInfo
        Define.Validater.Init(AppDomain.CurrentDomain.BaseDirectory, "Japan", False, "127.0.0.1")
        objInfo = New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo With {.HostAddress = "10.0.4.12", .RegisterName = "Test"}
        Return New GUI.CParameterInfo(objInfo, "Test", AppDomain.CurrentDomain.BaseDirectory, "", objDevice)
    End Function

    ''' <summary>
    ''' Ip Sec Setting on a new device, in the window as the host opens it: with an SA, a peer and a
    ''' protocol assignment registered in its slots, ticking "Ipsec Setting" takes IPsec on with the
    ''' policy the device has (pass, no cookie, pass ICMP and ICMPv6, dead peer detection 15).
    ''' </summary>
    <Fact>
    Public Sub IpsecTickedOnANewDeviceTakesItsPolicy()
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), "helios-ipsec-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(strFolder)
        Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", strFolder)
        Try
            Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
            objDevice.SysObjectId = ColourModel
            With objDevice.DeviceDataB02.DeviceAdminSetting.NetworkSetting
                .WebService.WebService.FriendlyName = "MFP"
                .TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList(0).IsEntry = True
                .TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList(0).IsEntry = True
                .TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList(0).IsEntry = True
            End With
            objDevice.DeviceData = objDevice.DeviceDataB02.Copy()
            DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.Save("10.0.4.12", objDevice)

            Dim objPlugin As New CHeliosRENNEVOPh21MRPlugin With {.DataFolderPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & Path.DirectorySeparatorChar, .LogFolderPath = strFolder & Path.DirectorySeparatorChar, .HelpFolderPath = strFolder & Path.DirectorySeparatorChar, .MessageBoxTitle = "Test"}
            Dim objInfo As New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo With {.HostAddress = "10.0.4.12", .RegisterName = "Test", .GroupName = "Group"}
            objInfo.AdminInfo.Password = "admin"
            objPlugin.TargetDeviceManagementInfo = objInfo
            Using objWindow As GUI.Main.FDeviceView = CType(objPlugin.GetDeviceInfoForm(), GUI.Main.FDeviceView)
                Dim objAction As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = objWindow
                Dim objTarget As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                objTarget.SetValue("Key", "10.0.4.12")
                objTarget.SetValue("RegistrationName", "Test")
                objAction.SetTargetDevice(objTarget)
                Dim objContext As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
                objContext.SetValue("pluginid", "CHeliosRENNEVOPh21MRPlugin")
                objAction.Init(objContext, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
                objWindow.Show()
                objAction.Execute(objWindow)
                Dim objTree As System.Windows.Forms.TreeView = CType(objWindow.Controls.Find("treFunc", True)(0), System.Windows.Forms.TreeView)
                Dim dtEnd As DateTime = DateTime.Now.AddSeconds(90)
                While objTree.Nodes.Count = 0 AndAlso DateTime.Now < dtEnd
                    System.Windows.Forms.Application.DoEvents()
                    Threading.Thread.Sleep(20)
                End While
                ' Admin Setting > Network Root > Ip Sec Setting, then tick "Ipsec Setting"
                objTree.SelectedNode = FindNode(objTree.Nodes, CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType)
                System.Windows.Forms.Application.DoEvents()
                Dim objSetting As System.Windows.Forms.Control = objWindow.Controls.Find("ctlIpsecSetting", True)(0)
                Dim chkIpsec As System.Windows.Forms.CheckBox = CType(objSetting.Controls.Find("chkData_Acs", True)(0), System.Windows.Forms.CheckBox)
                Assert.True(chkIpsec.Enabled)
                chkIpsec.Checked = True

                While Not TypeOf objSetting Is GUI.MdiChild.AbstractMfpView
                    objSetting = objSetting.Parent
                End While
                Dim objData As V719.Device.CDeviceData = CType(GetType(GUI.MdiChild.AbstractMfpView).GetField("m_DeviceInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objSetting), V719.CDevice).DeviceData
                With objData.DeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec
                    Assert.True(.IsEnable)
                    Assert.Equal("On,Off,On,On,15", String.Join(",", .IpsecPolicy.DefaultAction, .IpsecPolicy.Cookie, .IpsecPolicy.IpsecSettingPassedIcmp, .IpsecPolicy.IpsecSettingPassedIcmpV6, .IpsecPolicy.DeadPeerDetection))
                End With
            End Using
        Finally
            Environment.SetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER", Nothing)
            Directory.Delete(strFolder, True)
        End Try
    End Sub

    Private Shared Function FindNode(ByVal objNodes As System.Windows.Forms.TreeNodeCollection, ByVal enmType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType) As System.Windows.Forms.TreeNode
        For Each objNode As System.Windows.Forms.TreeNode In objNodes
            If objNode.Tag IsNot Nothing AndAlso Convert.ToInt32(objNode.Tag) = CInt(enmType) Then Return objNode
            Dim objFound As System.Windows.Forms.TreeNode = FindNode(objNode.Nodes, enmType)
            If objFound IsNot Nothing Then Return objFound
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A program key on a colour model: refused ("Model Type Color") until its scan setting is on;
    ''' with it on, the key passes and its edit dialog shows the scan setting on.
    ''' </summary>
    <Fact>
    Public Sub ProgramKeyOnAColourModelNeedsItsScanSetting()
        Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        objDevice.SysObjectId = ColourModel
        Dim objInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo = Nothing
        Dim objParameter As GUI.CParameterInfo = ParameterOf(objDevice, objInfo)
        Dim objKey As V719.Device.Address.CProgramKey = objDevice.DeviceData.Address.ProgramKeyCollection(0)
        objKey.Name = "ScanBob"
        objKey.SendConfiguration.AddressInfo.SendMode = "Email"
        objKey.SendConfiguration.AddressInfo.EmailMode.ToInfo = "bob@example.org"
        Dim strError As String = ""

        Assert.False(Utility.CProgramKey.Validator(objKey, strError, "", True, "", False))
        Assert.Equal("Error_ModelTypeColor", strError)
        ' Scan Setting > Entry On > OK
        objKey.IsEnableScanSetting = True
        Assert.True(Utility.CProgramKey.Validator(objKey, strError, "", True, "", False))

        Using objEdit As New GUI.Setting.Address.ProgramKey.FSingleEdit(objParameter, objDevice)
            objEdit.EditProgramKey = objKey.Copy()
            objEdit.OriginalProgramKey = objKey.Copy()
            objEdit.Show()
            Assert.EndsWith(Library.CResource.GetResource("ListColumn_SettingOn", "", ""), objEdit.Controls.Find("lblScanSetting", True)(0).Text)
            objEdit.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The department list's check after an edit: a department changed and changed back to the
    ''' values it was loaded with is unchanged again, one still changed is an update.
    ''' </summary>
    <Fact>
    Public Sub DepartmentChangedBackIsUnchangedAgain()
        Dim objDevice As V719.CDevice = DRADEVIO.bt.psa.v4.SdkLibV719.CDeviceStore.NewDevice()
        Dim objInfo As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo = Nothing
        ParameterOf(objDevice, objInfo)
        Dim colOriginal As New V719.Device.UserAuth.CTrackInfoCollection
        For Each strName As String In {"T001", "T002"}
            Dim objTrack As New V719.Device.UserAuth.CTrackInfo With {.EditFlag = EEditFlag.NoChange}
            objTrack.TrackSetting.TrackName = strName
            colOriginal.Add(objTrack)
        Next
        ' as loaded: the limits a device leaves empty read "0"
        Utility.CTrack.SettingDefaultCollection(colOriginal)
        Dim colTracks As V719.Device.UserAuth.CTrackInfoCollection = colOriginal.Copy()
        ' both edited (the edit dialog marks them), the first one back to its loaded name
        colTracks(0).EditFlag = EEditFlag.Update
        colTracks(1).EditFlag = EEditFlag.Update
        colTracks(1).TrackSetting.TrackName = "T003"

        Utility.CTrack.AllValidator(objDevice.DeviceData.Authentication.AuthSetting, objDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Security, colTracks, colOriginal, False)

        Assert.Equal(EEditFlag.NoChange, colTracks(0).EditFlag)
        Assert.Equal(EEditFlag.Update, colTracks(1).EditFlag)
    End Sub

End Class
