' Host verbs for the device-access library Sdk2Com (002): each job started the way the host starts it
' (create the job, give it the device address and admin password, Execute, read Result and Fault).
'   Host Sdk2Com samples [count]                          sample address-book entries and users for templates
'   Host Sdk2Com getaddress <address> [password]          read the address book and related settings
'   Host Sdk2Com getauth <address> [password]             read users, auth settings and tracks
'   Host Sdk2Com vlan <address> [password]                VLAN capability probe
'   Host Sdk2Com getdatetime <address> [password]         background date/time read
'   Host Sdk2Com maintain <address> <password> add|update|delete:<no>:<name>:<email> ...   address-book maintenance
'   Host Sdk2Com getrootcert <address> [password]         background root-certificate read
'   Host Sdk2Com writeconfig <address> <password> <file>  send a configuration file to the device
'   Host Sdk2Com writedatetime <address> <password> <yyyy-MM-ddTHH:mm> [+hh:mm]   set the device clock (and time zone)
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
                Console.WriteLine("usage: Host Sdk2Com samples [count] | getaddress|getauth|vlan|getdatetime <address> [password] | getrootcert <address> [password] | writeconfig <address> <password> <file> | maintain <address> <password> add|update|delete:<no>:<name>:<email> ... | writedatetime <address> <password> <yyyy-MM-ddTHH:mm> [+hh:mm]")
                Return 2
            End If
            Dim logFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sdk2com-log")
            IO.Directory.CreateDirectory(logFolder)
            If args(0) = "samples" Then
                Dim count As Integer = If(args.Length > 1, CInt(args(1)), 2)
                For i As Integer = 0 To count - 1
                    Dim a = CMakeSampleAbbr.GetAbbr(i)
                    Dim u = CMakeSampleAuthentication.GetUserInfo(i)
                    Console.WriteLine("abbr {0} {1} {2}; user {3} {4}", a.AbbrNo, a.Name, a.SendConfiguration.AddressInfo.EmailMode.ToInfo, u.AuthUserSetting.AuthNo, u.AuthUserSetting.UserName)
                Next
                Return 0
            End If
            If args.Length < 2 Then
                Console.WriteLine("a device address is needed")
                Return 2
            End If
            Dim job As CAbstractMfpAccess
            Select Case args(0)
                Case "getaddress"
                    job = New CGetAddress(logFolder, CDevice.VLANCase.None)
                Case "getauth"
                    job = New CGetAuthentication(logFolder, CDevice.VLANCase.None)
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
                Case "writeconfig"
                    ' The library stages the file in the program's data folder, which the installer makes.
                    IO.Directory.CreateDirectory(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DRADEVIO", "PSDA", "Systemdata", "data"))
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
            job.HostAddress = args(1)
            job.AdminPassword = If(args.Length > 2, args(2), "12345678")
            job.TargetDevice.HostAddress = args(1)
            job.Execute()
            Console.WriteLine("{0} on {1}: {2}", args(0), args(1), If(job.Result, "done", "failed at " & job.LastErrorApi))
            If job.Fault IsNot Nothing AndAlso job.Fault.detail IsNot Nothing Then
                Console.WriteLine("device answer: {0} {1}", job.Fault.detail.Result.ResultInfo, job.Fault.detail.Result.ErrorDetails)
            End If
            If args(0) = "getaddress" Then
                For Each a As Device.Address.CAbbr In job.TargetDevice.DeviceDataB02.Address.AbbrCollection
                    Console.WriteLine("abbr {0} {1} {2}", a.AbbrNo, a.Name, a.SendConfiguration.AddressInfo.EmailMode.ToInfo)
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
    End Module
End Namespace
