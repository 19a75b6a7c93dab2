' Stand-in for the host program's part that runs the jobs of the device-access library Sdk2Com (002):
' the module that hands the Sdk2Com verbs to the library, each job started the way the host starts it
' (create the job, give it the device address and admin password, Execute, read Result and Fault).
'   Host Sdk2Com samples [count]                          sample address-book entries, groups, program keys and users for templates
'   Host Sdk2Com getaddress <address> [password]          read the address book and related settings
'   Host Sdk2Com getauth <address> [password]             read users, auth settings, tracks and the card settings of the config file
'   Host Sdk2Com vlan <address> [password]                VLAN capability probe
'   Host Sdk2Com getdatetime <address> [password]         background date/time read
'   Host Sdk2Com maintain <address> <password> add|update|delete:<no>:<name>:<email> ...   address-book maintenance
'   Host Sdk2Com getrootcert <address> [password]         background root-certificate read
'   Host Sdk2Com writeconfig <address> <password> <file>  send a configuration file to the device
'   Host Sdk2Com writedatetime <address> <password> <yyyy-MM-ddTHH:mm> [+hh:mm]   set the device clock (and time zone)
'   Host Sdk2Com writerootcert <address> <password> <file.der> ...   add root certificates to the device
'   Host Sdk2Com writesample <address> <password> <count>   write sample users, tracks and addresses (job 7's data) with the bulk-copy writer
'   Host Sdk2Com bulkcopy <source> <target> [password]    bulk copy: load the source, confirm the target's destinations,
'                                                         write the target, read the target back and look for the source's entries
'                                                         (prints the loaded source's users, entries, groups and program keys)
'     <source> is a device address, or <004|001>:<local file> for a plugin's local file (a name under the
'     plugin's data folder, read with its crypto key; see Host plugin): the plugin's GetBulkCopySourceDeviceLoadTask
'     loads it and the library converts it, as the host hands an older plugin's source to the bulk copy.
' The device is the OpenAPISDK stand-in: its data lives under DRADEVIO_DEVICE_FOLDER (default
' "devices" beside Host.exe). The admin password of a new device is 12345678.
Imports System.ComponentModel
Imports DRADEVIO.bt.psa.v3.DataObjectV30B
Imports DRADEVIO.bt.psa.v3.Library.Sdk2Com
Imports DRADEVIO.bt.psa.v3.Library.Sdk2Com.Sequence

Namespace Host
    Public Module Sdk2ComVerbs
        Public Function Run(args As String()) As Integer
            If args.Length = 0 Then
                Console.WriteLine("usage: Host Sdk2Com samples [count] | getaddress|getauth|vlan|getdatetime <address> [password] | getrootcert <address> [password] | writeconfig <address> <password> <file> | maintain <address> <password> add|update|delete:<no>:<name>:<email> ... | writedatetime <address> <password> <yyyy-MM-ddTHH:mm> [+hh:mm] | writerootcert <address> <password> <file.der> ... | writesample <address> <password> <count> | bulkcopy <source> <target> [password]")
                Return 2
            End If
            Dim logFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sdk2com-log")
            IO.Directory.CreateDirectory(logFolder)
            If args(0) = "samples" Then
                Dim count As Integer = 2
                If args.Length > 1 AndAlso Not Integer.TryParse(args(1), count) Then
                    Console.WriteLine("usage: Host Sdk2Com samples [count]   (count: a number of samples, default 2)")
                    Return 2
                End If
                For i As Integer = 0 To count - 1
                    Dim a = CMakeSampleAbbr.GetAbbr(i)
                    Dim u = CMakeSampleAuthentication.GetUserInfo(i)
                    Console.WriteLine("abbr {0} {1} {2}; user {3} {4}", a.AbbrNo, a.Name, a.SendConfiguration.AddressInfo.EmailMode.ToInfo, u.AuthUserSetting.AuthNo, u.AuthUserSetting.UserName)
                    Dim g = CMakeSampleAbbr.GetGroupAbbr(i)
                    Dim k = CMakeSampleAbbr.GetProgramKey(i)
                    Console.WriteLine("group {0} {1} {2} entries {3}; program key {4} {5} {6}", g.GroupAbbrNo, g.Name, g.SendGroup, String.Join(",", g.AbbrNoList.Cast(Of String)()), k.KeyNo, k.Name, k.SendConfiguration.AddressInfo.EmailMode.ToInfo)
                Next
                Return 0
            End If
            If args.Length < 2 Then
                Console.WriteLine("a device address is needed")
                Return 2
            End If
            If args(0) = "bulkcopy" AndAlso args.Length > 2 Then Return BulkCopy(logFolder, args(1), args(2), If(args.Length > 3, args(3), "12345678"))
            If args(0) = "writesample" AndAlso args.Length > 3 Then Return WriteSample(logFolder, args(1), args(2), CInt(args(3)))
            Dim job As CAbstractMfpAccess
            Select Case args(0)
                Case "getaddress"
                    job = New CGetAddress(logFolder, CDevice.VLANCase.None)
                Case "getauth"
                    job = New CGetAuthentication(logFolder, CDevice.VLANCase.BulkMaintenance)
                Case "vlan"
                    job = New CDeviceVLANSupportConfirm(logFolder)
                Case "getdatetime"
                    job = New CGetDateTimeSetting(New BackgroundWorker(), logFolder)
                Case "maintain"
                    job = New CWriteMaintenanceAbbr(logFolder, CDevice.VLANCase.TargetVLANDisable)
                    For Each entry As String In args.Skip(3)
                        Dim f = entry.Split(":"c)
                        Dim a = CMakeSampleAbbr.GetAbbr(CInt(f(1)) - 1)
                        If f.Length > 2 Then a.Name = f(2)
                        If f.Length > 3 Then a.SendConfiguration.AddressInfo.EmailMode.ToInfo = f(3)
                        a.EditFlag = CType([Enum].Parse(GetType(Device.Common.CEnumDefine.EEditFlag), If(f(0) = "add", "Append", If(f(0) = "update", "Update", "Delete"))), Device.Common.CEnumDefine.EEditFlag)
                        job.TargetDevice.DeviceData.Address.AbbrCollection.Add(a)
                    Next
                Case "getrootcert"
                    job = New CGetRootCertificateSetting(New BackgroundWorker(), logFolder)
                Case "writerootcert"
                    job = New CWriteRootCertificateSetting(New BackgroundWorker(), logFolder)
                    For Each file As String In args.Skip(3)
                        Dim cert As New Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo()
                        cert.CertType = "Root"
                        cert.CertRawData = IO.File.ReadAllBytes(file)
                        cert.EditFlag = CType([Enum].Parse(GetType(Device.Common.CEnumDefine.EEditFlag), "Add"), Device.Common.CEnumDefine.EEditFlag)
                        job.TargetDevice.DeviceData.DeviceAdminSetting.ExternalCertificateInfoList.Add(cert)
                    Next
                Case "writeconfig"
                    Dim cfg As New CWriteConfigFileSetting(New BackgroundWorker(), logFolder)
                    cfg.ConfigFile = IO.File.ReadAllBytes(args(3))
                    job = cfg
                Case "writedatetime"
                    Dim op As New DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data.CDateTimeSettingOperation()
                    op.Operation = DRADEVIO.bt.psa.v3.Library.Sdk2Com.Data.CDateTimeSettingOperation.DateTimeSettingOperationEnum.Manual
                    op.DateTimeforManual = DateTime.ParseExact(args(3), "yyyy-MM-ddTHH:mm", Globalization.CultureInfo.InvariantCulture)
                    op.chekedGmt = args.Length > 4
                    If op.chekedGmt Then op.DateTimeGmt = args(4)
                    job = New CWriteDateTimeSetting(op, New BackgroundWorker(), logFolder)
                Case Else
                    Console.WriteLine("unknown verb: " & args(0))
                    Return 2
            End Select
            Prepare(job, args(1), If(args.Length > 2, args(2), "12345678"))
            job.Execute()
            Console.WriteLine("{0} on {1}: {2}", args(0), args(1), If(job.Result, "done", "failed at " & job.LastErrorApi))
            If job.Fault IsNot Nothing AndAlso job.Fault.detail IsNot Nothing Then
                Console.WriteLine("device answer: {0} {1}", job.Fault.detail.Result.ResultInfo, job.Fault.detail.Result.ErrorDetails)
            End If
            If args(0) = "getaddress" Then
                For Each a As Device.Address.CAbbr In job.TargetDevice.DeviceDataB02.Address.AbbrCollection
                    Console.WriteLine("abbr {0} {1} {2}{3}", a.AbbrNo, a.Name, a.SendConfiguration.AddressInfo.EmailMode.ToInfo, a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
                Next
            End If
            If args(0) = "getauth" AndAlso job.Result Then PrintAuthentication(job.TargetDevice.DeviceDataB02)
            If args(0) = "getauth" AndAlso job.Result Then
                Dim card = job.TargetDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.AuthDeviceSetting.CardAuthSetting.CardAuthAttributeSetting
                Console.WriteLine("config file: {0} bytes; card ID length {1}, area {2}, floor {3}", If(card.FelicaPrivate.BinarySize, "0"), card.HidIClass.IdLength, card.Ssfc.AreaNo, card.Ssfc.FloorNo)
            End If
            If args(0) = "getrootcert" Then
                For Each c As Device.AdminSetting.ExternalCertificateInfo.CExternalCertificateInfo In job.TargetDevice.DeviceDataB02.DeviceAdminSetting.ExternalCertificateInfoList
                    Console.WriteLine("certificate {0} {1} {2} valid {3}-{4}-{5} to {6}-{7}-{8}", c.CertId, c.CertType, c.Subject, c.ValidStart.Year, c.ValidStart.Month, c.ValidStart.Day, c.ValidEnd.Year, c.ValidEnd.Month, c.ValidEnd.Day)
                Next
            End If
            If args(0) = "vlan" Then
                Console.WriteLine("VLAN enabled: {0}", job.TargetDevice.IsVLANEnable)
            End If
            If args(0).EndsWith("datetime") Then
                Dim c = job.TargetDevice.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
                Console.WriteLine("device date/time: {0}-{1}-{2} {3}:{4} GMT {5} {6}:{7}", c.Year, c.Month, c.Day, c.Hour, c.Minute, c.TimeZone2.GmtDirection, c.TimeZone2.Hour, c.TimeZone2.Minute)
            End If
            Console.WriteLine("log: " & job.LogFileName)
            Return If(job.Result, 0, 1)
        End Function

        Private Function Prepare(Of T As CAbstractMfpAccess)(job As T, address As String, password As String) As T
            job.HostAddress = address
            job.AdminPassword = password
            job.TargetDevice.HostAddress = address
            ' The host hands every job its application options.
            job.AppOption = DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.AppOption.CAppOption.CreateInstance(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DRADEVIO", "PSDA", "Systemdata", "AppOption.xml"))
            Return job
        End Function

        Private Function Report(name As String, job As CAbstractMfpAccess) As Boolean
            Console.WriteLine("{0} on {1}: {2}", name, job.HostAddress, If(job.Result, "done", "failed at " & job.LastErrorApi))
            If Not job.Result AndAlso job.Fault IsNot Nothing AndAlso job.Fault.detail IsNot Nothing Then
                Console.WriteLine("device answer: {0} {1}", job.Fault.detail.Result.ResultInfo, job.Fault.detail.Result.ErrorDetails)
            End If
            Return job.Result
        End Function

        Private Sub PrintAuthentication(data As Device.CDeviceData)
            Dim auth = data.Authentication
            Console.WriteLine("auth type {0}, track type {1}", auth.AuthSetting.AuthMode.AuthType, auth.AuthSetting.TrackMode.TrackType)
            For Each u As Device.UserAuth.CUserInfo In auth.UserCollection
                Console.WriteLine("user {0} {1} {2} colour print {3}", u.AuthUserSetting.AuthNo, u.AuthUserSetting.UserName, u.AuthUserSetting.Address, If(u.AuthUserSetting.ColorPrint.IsPrint, "on", "off"))
            Next
            For Each t As Device.UserAuth.CTrackInfo In auth.TrackCollection
                Console.WriteLine("track {0} {1}", t.TrackSetting.TrackID, t.TrackSetting.TrackName)
            Next
        End Sub

        ''' <summary>Writes the sample data for templates to a device the way a bulk copy writes a loaded source.</summary>
        Private Function WriteSample(logFolder As String, address As String, password As String, count As Integer) As Integer
            Dim confirm = Prepare(New CBulkCopyDestinationConfirm(logFolder, True, True, CDevice.VLANCase.BulkCopy, New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo()), address, password)
            confirm.Execute()
            If Not Report("confirm", confirm) Then Return 1
            Dim source As New CDevice()
            source.HostAddress = address
            source.SysObjectId = confirm.TargetDevice.SysObjectId
            source.DeviceDataB02 = New Device.CDeviceData()
            source.DeviceDataB02.Authentication.AuthSetting = CMakeSampleAuthentication.GetAuthSetting()
            For i As Integer = 0 To count - 1
                source.DeviceDataB02.Authentication.UserCollection.Add(CMakeSampleAuthentication.GetUserInfo(i))
                source.DeviceDataB02.Authentication.TrackCollection.Add(CMakeSampleAuthentication.GetTrackInfo(i))
                source.DeviceDataB02.Address.AbbrCollection.Add(CMakeSampleAbbr.GetAbbr(i))
            Next
            Return Write(logFolder, source, confirm.TargetDevice, password)
        End Function

        Private Function Write(logFolder As String, source As CDevice, target As CDevice, password As String) As Integer
            Dim job = Prepare(New CBulkCopyWrite(source, logFolder, True, True, False, False, CDevice.VLANCase.kCaseSave), target.HostAddress, password)
            job.TargetDevice = target
            ' The loaded source's data is what the target gets; the host marks every entry to be written as it is
            ' (the flag the writer counts, sends and packages: NONE, Update and NON are one value).
            target.DeviceData = source.DeviceDataB02
            Dim update = CType([Enum].Parse(GetType(Device.Common.CEnumDefine.EEditFlag), "Update"), Device.Common.CEnumDefine.EEditFlag)
            For Each u As Device.UserAuth.CUserInfo In target.DeviceData.Authentication.UserCollection
                u.EditFlag = update
            Next
            For Each t As Device.UserAuth.CTrackInfo In target.DeviceData.Authentication.TrackCollection
                t.EditFlag = update
            Next
            For Each a As Device.Address.CAbbr In target.DeviceData.Address.AbbrCollection
                a.EditFlag = update
            Next
            For Each g As Device.Address.CGroupAbbr In target.DeviceData.Address.GroupAbbrCollection
                g.EditFlag = update
            Next
            For Each k As Device.Address.CProgramKey In target.DeviceData.Address.ProgramKeyCollection
                k.EditFlag = update
            Next
            job.Execute()
            Console.WriteLine("log: " & job.LogFileName)
            Return If(Report("write", job), 0, 1)
        End Function

        ''' <summary>Bulk copy from one device to another, then the target read back.</summary>
        Private Function BulkCopy(logFolder As String, source As String, targetAddress As String, password As String) As Integer
            ' A plugin's local file: the host loads it with that plugin's task, and the library converts what the task read.
            Dim task As DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.IExecutableTask = Nothing
            Dim sourceAddress As String = source
            Dim p As Integer = source.IndexOf(":"c)
            If p > 0 AndAlso (source.StartsWith("004:") OrElse source.StartsWith("001:")) Then
                Dim plugin = PluginVerbs.CreatePlugin(source.Substring(0, p), New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"local", source.Substring(p + 1)}})
                task = plugin.GetBulkCopySourceDeviceLoadTask("bulkcopy.log")
                sourceAddress = plugin.TargetDeviceManagementInfo.HostAddress
            End If
            Dim load = Prepare(New CBulkCopyLoad(task, logFolder, True, True, False, False), sourceAddress, password)
            load.Execute()
            If task IsNot Nothing AndAlso task.Device Is Nothing Then
                Console.WriteLine("the plugin's task read no local file {0}", source)
                Return 1
            End If
            If task IsNot Nothing Then Console.WriteLine("source: {0}, read by plugin {1}'s task and converted", source.Substring(p + 1), source.Substring(0, p))
            If Not Report("load", load) Then Return 1
            PrintAuthentication(load.TargetDevice.DeviceDataB02)
            For Each a As Device.Address.CAbbr In load.TargetDevice.DeviceDataB02.Address.AbbrCollection
                Console.WriteLine("source abbr {0} {1} {2}{3}", a.AbbrNo, a.Name, a.SendConfiguration.AddressInfo.EmailMode.ToInfo, a.SendConfiguration.AddressInfo.FaxMode.PhoneNumber)
            Next
            For Each g As Device.Address.CGroupAbbr In load.TargetDevice.DeviceDataB02.Address.GroupAbbrCollection
                Console.WriteLine("source group {0} {1} {2} entries {3}", g.GroupAbbrNo, g.Name, g.SendGroup, String.Join(",", g.AbbrNoList.Cast(Of Object)()))
            Next
            For Each k As Device.Address.CProgramKey In load.TargetDevice.DeviceDataB02.Address.ProgramKeyCollection
                Dim dest = k.SendConfiguration.AddressInfo
                Console.WriteLine("source program key {0} {1} {2} {3}", k.KeyNo, k.Name, dest.SendMode, If(dest.SendMode = "Abbr", dest.AbbrNo, If(dest.SendMode = "GroupAbbr", dest.GroupAbbrNo, dest.EmailMode.ToInfo & dest.FaxMode.PhoneNumber)))
            Next
            Dim userNames = load.TargetDevice.DeviceDataB02.Authentication.UserCollection.Cast(Of Device.UserAuth.CUserInfo)().Select(Function(x) x.AuthUserSetting.UserName).ToList()
            Dim abbrNames = load.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast(Of Device.Address.CAbbr)().Select(Function(x) x.Name).ToList()
            Dim confirm = Prepare(New CBulkCopyDestinationConfirm(logFolder, True, True, CDevice.VLANCase.BulkCopy, New DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement.CDeviceManagementInfo()), targetAddress, password)
            confirm.Execute()
            If Not Report("confirm", confirm) Then Return 1
            If Write(logFolder, load.TargetDevice, confirm.TargetDevice, password) <> 0 Then Return 1
            Dim readAuth = Prepare(New CGetAuthentication(logFolder, CDevice.VLANCase.BulkMaintenance), targetAddress, password)
            readAuth.Execute()
            Dim readAddress = Prepare(New CGetAddress(logFolder, CDevice.VLANCase.None), targetAddress, password)
            readAddress.Execute()
            If Not Report("read back users", readAuth) Or Not Report("read back addresses", readAddress) Then Return 1
            PrintAuthentication(readAuth.TargetDevice.DeviceDataB02)
            ' an entry or user that arrives without its name is missing too (empty names would match each other)
            Dim missing As Integer = 0
            For Each n As String In userNames
                If n = "" OrElse Not readAuth.TargetDevice.DeviceDataB02.Authentication.UserCollection.Cast(Of Device.UserAuth.CUserInfo)().Any(Function(x) x.AuthUserSetting.UserName = n) Then missing += 1
            Next
            For Each a As Device.Address.CAbbr In readAddress.TargetDevice.DeviceDataB02.Address.AbbrCollection
                Console.WriteLine("abbr {0} {1}", a.AbbrNo, a.Name)
            Next
            For Each n As String In abbrNames
                If n = "" OrElse Not readAddress.TargetDevice.DeviceDataB02.Address.AbbrCollection.Cast(Of Device.Address.CAbbr)().Any(Function(x) x.Name = n) Then missing += 1
            Next
            Console.WriteLine("source entries missing on the target: {0}", missing)
            Return If(missing = 0, 0, 1)
        End Function
    End Module
End Namespace
