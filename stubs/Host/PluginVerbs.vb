' Stand-in for the host program's part that drives the device plugins (004 HeliosRENNE, 001 IT6Ph233):
' it loads a plugin assembly, finds its AbstractDevicePlugin subclass, gives it its folders, crypto
' key, app options, templates and the device management info of one device, and makes the host's
' calls on it.
'   Host plugin <004|001> open [options]                       open the device window
'   Host plugin <004|001> savelocalfile <loadFile|-> <loadKey> <saveFile> <saveKey>
'   Host plugin <004|001> convertv2 <file> <key>              ConvertToV2DataFormat
'   Host plugin <004|001> convertall <file> <key>             ConvertToAllDataFormat
'   Host plugin <004|001> confirmadmin <password>
'   Host plugin <004|001> marketarea                          SetMarketAreaDataSource
'   Host plugin <004|001> models                              GetTargetKeyCollection
'   Host plugin <004|001> canoperate <EFunction> [sysObjectId] CanOperateFunctionEx
'   Host plugin <004|001> bulkcopysource [logFileName]        GetBulkCopySourceDeviceLoadTask, run
'   Host plugin <004|001> colortype <sysObjectId>             IsMyDeviceColorType
'   Host plugin <004|001> colortable                          GetTargetDeviceColorEnable
'   Host plugin <004|001> notifylastaccess                    NotifyLastAccessDate
' Options (each also a setting in the environment): --host <address> (DRADEVIO_DEVICE_ADDRESS, default
' 127.0.0.1), --password <admin password> (DRADEVIO_ADMIN_PASSWORD, default "admin"), --key <crypto
' key> (DRADEVIO_CRYPTO_KEY), --local <file under the data folder> (DRADEVIO_LOCAL_FILE: local-file
' mode; --model <sysObjectId> (DRADEVIO_MODEL) names its model, default the plugin's first), --data <folder>
' (DRADEVIO_DATA_FOLDER, default the program's folder), --market <area>.
Imports System.IO
Imports System.Reflection
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement

Namespace Host
    Public Module PluginVerbs

        Private ReadOnly PluginAssemblies As New Dictionary(Of String, String) From {
            {"004", "DRADEVIObtpsav4PluginHeliosRENNE"},
            {"001", "DRADEVIObtpsav4PluginIT6Ph233Plu"}}

        Public Function Run(ByVal args As String()) As Integer
            If args.Length < 2 OrElse Not PluginAssemblies.ContainsKey(args(0)) Then
                Console.WriteLine("usage: Host plugin <004|001> <verb> [arguments] [--host a] [--password p] [--key k] [--local file] [--data folder]")
                Return 2
            End If
            Dim options As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim rest As New List(Of String)
            Dim i As Integer = 2
            While i < args.Length
                If args(i).StartsWith("--") AndAlso i + 1 < args.Length Then
                    options(args(i).Substring(2)) = args(i + 1)
                    i += 2
                Else
                    rest.Add(args(i))
                    i += 1
                End If
            End While
            ' The plugins read the local file as DataFolderPath & LocalFileName: a name under the data folder.
            If options.ContainsKey("local") AndAlso Path.IsPathRooted(options("local")) Then
                Console.Error.WriteLine("--local takes a file name under the data folder (--data, default the program's folder), not a full path")
                Return 2
            End If

            Dim plugin As AbstractDevicePlugin = CreatePlugin(args(0), options)
            Dim verb As String = args(1).ToLowerInvariant()
            Select Case verb
                Case "open"
                    Application.EnableVisualStyles()
                    Dim f As Form = plugin.GetDeviceInfoForm()
                    If f Is Nothing Then
                        Console.WriteLine("the plugin opened no window")
                        Return 1
                    End If
                    Console.WriteLine("window: " & f.Text)
                    StartAsAction(f, plugin)
                    Application.Run(f)
                    Return 0
                Case "savelocalfile"
                    Need(rest, 4)
                    ' A new local file ("-") is registered with its model (--model, else the plugin's first) and
                    ' that model's name, as the host's management info gives them.
                    If rest(0) = "-" AndAlso plugin.TargetDeviceManagementInfo.SysObjectId = "" Then SetModel(plugin, plugin.TargetDeviceManagementInfo, options)
                    Dim ok As Boolean = plugin.SaveLocalFile(If(rest(0) = "-", "", rest(0)), rest(1), rest(2), rest(3))
                    Console.WriteLine("SaveLocalFile: " & ok.ToString())
                    Return If(ok, 0, 1)
                Case "convertv2"
                    Need(rest, 2)
                    Dim v2 As Object = plugin.ConvertToV2DataFormat(rest(0), rest(1))
                    Console.WriteLine("ConvertToV2DataFormat: " & Describe(v2))
                    Return 0
                Case "convertall"
                    Need(rest, 2)
                    Dim all As Object() = plugin.ConvertToAllDataFormat(rest(0), rest(1))
                    Console.WriteLine("ConvertToAllDataFormat: " & all.Length & " objects")
                    For Each o As Object In all
                        Console.WriteLine("  " & Describe(o))
                    Next
                    Return 0
                Case "confirmadmin"
                    Need(rest, 1)
                    Dim ok As Boolean = plugin.ConfirmAdmin(rest(0), Nothing)
                    Console.WriteLine("ConfirmAdmin: " & ok.ToString())
                    Return If(ok, 0, 1)
                Case "marketarea"
                    Using combo As New ComboBox
                        Dim ret As ArrayList = plugin.SetMarketAreaDataSource(combo)
                        Console.WriteLine("SetMarketAreaDataSource returned " & If(ret Is Nothing, "Nothing", ret.Count & " items"))
                        For Each item As Object In CType(combo.DataSource, IEnumerable)
                            Console.WriteLine("  " & CStr(CallByName(item, combo.ValueMember, CallType.Get)) & " = " & CStr(CallByName(item, combo.DisplayMember, CallType.Get)))
                        Next
                    End Using
                    Return 0
                Case "models"
                    Dim keys As CDeviceKeyCollection = plugin.GetTargetKeyCollection()
                    If keys Is Nothing Then
                        Console.WriteLine("GetTargetKeyCollection: Nothing")
                        Return 1
                    End If
                    Console.WriteLine("GetTargetKeyCollection: " & keys.Count & " models")
                    For Each k As CDeviceKey In keys
                        Console.WriteLine("  " & k.SysObjectId & " | " & k.FirmwareVersion & " | " & k.DeviceDisplayName)
                    Next
                    Return 0
                Case "canoperate"
                    Need(rest, 1)
                    Dim func As CEnumDefine.EFunction = CType([Enum].Parse(GetType(CEnumDefine.EFunction), rest(0), True), CEnumDefine.EFunction)
                    Console.WriteLine("CanOperateFunctionEx(" & rest(0) & "): " & plugin.CanOperateFunctionEx(func, If(rest.Count > 1, rest(1), "")).ToString())
                    Return 0
                Case "bulkcopysource"
                    Dim task As IExecutableTask = plugin.GetBulkCopySourceDeviceLoadTask(If(rest.Count > 0, rest(0), "bulkcopy.log"))
                    If task Is Nothing Then
                        Console.WriteLine("GetBulkCopySourceDeviceLoadTask: Nothing")
                        Return 1
                    End If
                    AddHandler task.NextProgress, Sub(p As Double) Console.WriteLine("  progress " & p.ToString("0"))
                    task.Execute()
                    Console.WriteLine("task " & task.GetType().FullName & ": device " & Describe(task.Device))
                    If task.DeviceDataList IsNot Nothing Then
                        For Each o As Object In task.DeviceDataList
                            Console.WriteLine("  " & Describe(o))
                        Next
                    End If
                    Return If(task.Device Is Nothing, 1, 0)
                Case "colortype"
                    Need(rest, 1)
                    Console.WriteLine("IsMyDeviceColorType(" & rest(0) & "): " & CStr(CObj(plugin).IsMyDeviceColorType(rest(0))))
                    Return 0
                Case "colortable"
                    Dim table As Hashtable = CObj(plugin).GetTargetDeviceColorEnable()
                    If table Is Nothing Then
                        Console.WriteLine("GetTargetDeviceColorEnable: Nothing")
                        Return 1
                    End If
                    For Each de As DictionaryEntry In table
                        Console.WriteLine("  " & CStr(de.Key) & " = " & CStr(de.Value))
                    Next
                    Return 0
                Case "notifylastaccess"
                    Dim info As CDeviceManagementInfo = plugin.TargetDeviceManagementInfo
                    CObj(plugin).NotifyLastAccessDate(info)
                    For Each c As CLoadConfig In info.LoadConfigList
                        Console.WriteLine("  " & c.FunctionKind.ToString() & " DoLoad=" & c.DoLoad & " LastAccessDate=" & c.LastAccessDate.ToString("s"))
                    Next
                    Return 0
                Case Else
                    Console.WriteLine("unknown verb: " & verb)
                    Return 2
            End Select
        End Function

        Private Sub Need(ByVal rest As List(Of String), ByVal n As Integer)
            If rest.Count < n Then Throw New ArgumentException("this verb takes " & n & " arguments")
        End Sub

        Private Function Setting(ByVal options As Dictionary(Of String, String), ByVal name As String, ByVal env As String, ByVal defaultValue As String) As String
            If options.ContainsKey(name) Then Return options(name)
            Dim v As String = Environment.GetEnvironmentVariable(env)
            Return If(String.IsNullOrEmpty(v), defaultValue, v)
        End Function

        ''' <summary>
        ''' A window that is a host action (psda IAction, as 004's device window is) is driven the
        ''' way the host drives its action windows: it is given the device (key = the device's
        ''' address, its registration name) and its context (plugin, extension and action IDs),
        ''' and is run (Execute) once it is shown.
        ''' </summary>
        Private Sub StartAsAction(ByVal f As Form, ByVal plugin As AbstractDevicePlugin)
            Dim action As DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction = TryCast(f, DRADEVIO.bt.psda.Core.PluginAppInterface.pluginInterface.IAction)
            If action Is Nothing Then Return
            Dim info As CDeviceManagementInfo = plugin.TargetDeviceManagementInfo
            Dim device As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
            device.SetValue("Key", If(String.IsNullOrEmpty(info.HostAddress), info.MacAddress, info.HostAddress))
            device.SetValue("RegistrationName", info.RegisterName)
            action.SetTargetDevice(device)
            Dim context As New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean
            Dim pluginId As String = plugin.GetType().Name
            context.SetValue("pluginid", pluginId)
            context.SetValue("extensionid", pluginId)
            context.SetValue("actionid", "DeviceInfo")
            action.Init(context, New DRADEVIO.bt.psda.Core.DataContainer.BeanDefine.Bean)
            AddHandler f.Shown, Sub() action.Execute(f)
            ' The host shows an action window's menu among its own menus; this host has none, so the
            ' window's own (hidden) menu strip is shown in its place.
            For Each menu As MenuStrip In f.Controls.OfType(Of MenuStrip)()
                menu.Visible = True
            Next
        End Sub

        ''' <summary>Loads the plugin assembly, finds its plugin class and gives it what the host gives a plugin.</summary>
        Public Function CreatePlugin(ByVal part As String, ByVal options As Dictionary(Of String, String)) As AbstractDevicePlugin
            Dim asm As Assembly = Assembly.Load(PluginAssemblies(part))
            Dim pluginType As Type = asm.GetTypes().FirstOrDefault(Function(t) GetType(AbstractDevicePlugin).IsAssignableFrom(t) AndAlso Not t.IsAbstract)
            If pluginType Is Nothing Then Throw New InvalidOperationException(asm.GetName().Name & " holds no AbstractDevicePlugin class")
            Dim plugin As AbstractDevicePlugin = CType(Activator.CreateInstance(pluginType), AbstractDevicePlugin)

            Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
            Dim dataFolder As String = Setting(options, "data", "DRADEVIO_DATA_FOLDER", baseDir)
            If Not dataFolder.EndsWith(Path.DirectorySeparatorChar) Then dataFolder &= Path.DirectorySeparatorChar
            plugin.DataFolderPath = dataFolder
            plugin.LogFolderPath = Path.Combine(dataFolder, "log") & Path.DirectorySeparatorChar
            plugin.HelpFolderPath = Path.Combine(baseDir, "help") & Path.DirectorySeparatorChar
            Directory.CreateDirectory(plugin.LogFolderPath)
            plugin.CryptoKey = Setting(options, "key", "DRADEVIO_CRYPTO_KEY", "DRADEVIO-crypto-key")
            plugin.MessageBoxTitle = "Host"
            Dim appOptionFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DRADEVIO", "PSDA", "Systemdata", "AppOption.xml")
            plugin.AppOptionInfo = AppOption.CAppOption.CreateInstance(appOptionFile)
            plugin.Template = Template.CTemplate.Load(Path.Combine(dataFolder, "Template.bin"))

            Dim info As New CDeviceManagementInfo
            info.HostAddress = Setting(options, "host", "DRADEVIO_DEVICE_ADDRESS", "127.0.0.1")
            info.RegisterName = "MFP"
            info.GroupName = "Group"
            info.MarketArea = Setting(options, "market", "DRADEVIO_MARKET_AREA", "Japan")
            info.AdminInfo.Password = Setting(options, "password", "DRADEVIO_ADMIN_PASSWORD", "admin")
            Dim localFile As String = Setting(options, "local", "DRADEVIO_LOCAL_FILE", "")
            If localFile <> "" Then
                info.IsLocalFileManagement = True
                info.LocalFileName = localFile
                ' A host registers a local file with its model (--model, else the plugin's first model);
                ' a device's model comes from the device at its load.
                SetModel(plugin, info, options)
            End If
            ' The host keeps a device's super-restore state (a wizard's write that did not end)
            ' between runs, in SuperRestoreInfo_<address>.txt in the data folder: the backup file.
            Dim superRestoreFile As String = Path.Combine(dataFolder, "SuperRestoreInfo_" & info.HostAddress.Replace(":", "_") & ".txt")
            If File.Exists(superRestoreFile) Then
                info.SuperRestoreInfo.Enable = True
                info.SuperRestoreInfo.FileName = File.ReadAllText(superRestoreFile).Trim()
            End If
            plugin.TargetDeviceManagementInfo = info
            ' The host runs a plugin window's file imports with the file import library.
            plugin.FileImportHandler = Function(request As Object) As Object
                                           Dim controller As New DRADEVIO.bt.psa.v2.Library.FileImportLib.CFileImportController
                                           controller.Execute(CType(request, DRADEVIO.bt.psa.v2.Library.FileImportLib.Data.CRequest))
                                           Return controller.Result
                                       End Function
            AddHandler plugin.DeviceManagementChanged, Sub(s As Object, changed As CDeviceManagementInfo)
                                                           Console.WriteLine("host: device management info changed (" & changed.HostAddress & ")")
                                                           If changed.SuperRestoreInfo.Enable Then
                                                               File.WriteAllText(superRestoreFile, changed.SuperRestoreInfo.FileName)
                                                           ElseIf File.Exists(superRestoreFile) Then
                                                               File.Delete(superRestoreFile)
                                                           End If
                                                       End Sub
            Return plugin
        End Function

        ''' <summary>The management info's model (--model, else the plugin's first) and its name (its display name in the plugin's model list).</summary>
        Private Sub SetModel(ByVal plugin As AbstractDevicePlugin, ByVal info As CDeviceManagementInfo, ByVal options As Dictionary(Of String, String))
            Dim keys As CDeviceKeyCollection = plugin.GetTargetKeyCollection()
            info.SysObjectId = Setting(options, "model", "DRADEVIO_MODEL", If(keys IsNot Nothing AndAlso keys.Count > 0, keys(0).SysObjectId, ""))
            If keys Is Nothing OrElse info.ModelName <> "" Then Return
            For Each k As CDeviceKey In keys
                If k.SysObjectId = info.SysObjectId Then info.ModelName = k.DeviceDisplayName
            Next
        End Sub

        ''' <summary>The object's type and its plain top-level values (public fields, then properties).</summary>
        Private Function Describe(ByVal o As Object) As String
            If o Is Nothing Then Return "Nothing"
            Dim parts As New List(Of String)
            For Each f As FieldInfo In o.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                Dim t As Type = f.FieldType
                If t.IsPrimitive OrElse t Is GetType(String) OrElse t.IsEnum Then parts.Add(f.Name & "=" & Convert.ToString(f.GetValue(o)))
            Next
            For Each p As PropertyInfo In o.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If p.GetIndexParameters().Length > 0 OrElse Not p.CanRead Then Continue For
                Dim t As Type = p.PropertyType
                If t.IsPrimitive OrElse t Is GetType(String) OrElse t.IsEnum Then parts.Add(p.Name & "=" & Convert.ToString(p.GetValue(o, Nothing)))
            Next
            Return o.GetType().FullName & If(parts.Count > 0, " {" & String.Join(", ", parts) & "}", "")
        End Function
    End Module
End Namespace
