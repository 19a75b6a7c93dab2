' Stand-in for the device behind the maker's SDK DRADEVIO.bt.psa.v4.SdkLibV719: each device's V719
' data is kept per address in files under one folder (environment variable DRADEVIO_DEVICE_FOLDER,
' default a folder "devices" beside the running program), so that what one run writes a later run
' reads. A device never written starts from the data objects' defaults. Values are kept by member
' name (CDataObjectUtil.ToValues), so a device file stays readable when the data objects grow.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace DRADEVIO.bt.psa.v4.SdkLibV719

    Public NotInheritable Class CDeviceStore

        ''' <summary>Admin password a device has until one is stored for it.</summary>
        Public Const DefaultAdminPassword As String = "admin"

        Public Shared ReadOnly Property RootFolder As String
            Get
                Dim f As String = Environment.GetEnvironmentVariable("DRADEVIO_DEVICE_FOLDER")
                If String.IsNullOrEmpty(f) Then f = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "devices")
                Return f
            End Get
        End Property

        Public Shared Function DeviceFolder(ByVal hostAddress As String) As String
            Dim name As String = If(String.IsNullOrEmpty(hostAddress), "127.0.0.1", hostAddress.Trim())
            For Each c As Char In Path.GetInvalidFileNameChars()
                name = name.Replace(c, "_"c)
            Next
            Return Path.Combine(RootFolder, name.Replace(":", "_"))
        End Function

        Private Shared Function DataFile(ByVal hostAddress As String) As String
            Return Path.Combine(DeviceFolder(hostAddress), "device.bin")
        End Function

        Private Shared Function AdminFile(ByVal hostAddress As String) As String
            Return Path.Combine(DeviceFolder(hostAddress), "admin.txt")
        End Function

        Public Shared Function Exists(ByVal hostAddress As String) As Boolean
            Return File.Exists(DataFile(hostAddress))
        End Function

        ''' <summary>The device's stored data, or a new device of the data objects' defaults.</summary>
        Public Shared Function Load(ByVal hostAddress As String) As CDevice
            Dim f As String = DataFile(hostAddress)
            If Not File.Exists(f) Then Return NewDevice()
            Using fs As New FileStream(f, FileMode.Open, FileAccess.Read, FileShare.Read)
                Return CType(CDataObjectUtil.FromValues(New BinaryFormatter().Deserialize(fs), GetType(CDevice)), CDevice)
            End Using
        End Function

        ''' <summary>Number of raw (port 9100 style) print ports a device has, each a fixed slot.</summary>
        Private Const RawPortCount As Integer = 6

        ''' <summary>Number of application groups of the panel's application list, each a fixed slot.</summary>
        Private Const AppGroupCount As Integer = 6

        ''' <summary>Number of LDAP servers a device holds (servers 1 to 5), each a fixed slot.</summary>
        Private Const LdapServerCount As Integer = 5

        ''' <summary>Number of proxies of the DPWS extension (proxies 1 to 3), each a fixed slot.</summary>
        Private Const DpwsProxyCount As Integer = 3

        ''' <summary>
        ''' A device never written: the data objects' defaults, with the slots a device always has
        ''' in each data set: its raw print ports, LDAP servers, DPWS proxies and the panel's application groups
        ''' (numbered from 1), and its (one) registered application list.
        ''' </summary>
        Private Shared Function NewDevice() As CDevice
            Dim dev As New CDevice
            For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataB01, dev.DeviceDataB02, dev.DeviceDataVLAN, dev.DeviceDataB01VLAN, dev.DeviceDataB02VLAN}
                For i As Integer = 1 To RawPortCount
                    data.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(i.ToString())
                Next
                For i As Integer = 1 To LdapServerCount
                    data.DeviceAdminSetting.NetworkSetting.Ldap.ServerList.Add(New Device.AdminSetting.Network.Parameter.CLdapServer With {.Index = i.ToString()})
                Next
                For i As Integer = 1 To DpwsProxyCount
                    data.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Add(New Device.AdminSetting.Network.Parameter.CProxySetting With {.Index = i.ToString()})
                Next
                Dim apps As Device.AdminSetting.Permanent.COpenapiAppSetting = data.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting
                apps.OpenapiAppList.Add(New Device.AdminSetting.Permanent.COpenapiApp)
                For i As Integer = 1 To AppGroupCount
                    apps.OpenapiAppGroupList.Add(New Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup With {.Index = i.ToString()})
                Next
            Next
            Return dev
        End Function

        Public Shared Sub Save(ByVal hostAddress As String, ByVal device As CDevice)
            SetSimpleAuthMode(device)
            Directory.CreateDirectory(DeviceFolder(hostAddress))
            Dim f As String = DataFile(hostAddress)
            Using fs As New FileStream(f & ".tmp", FileMode.Create, FileAccess.Write)
                Call New BinaryFormatter().Serialize(fs, CDataObjectUtil.ToValues(device))
            End Using
            If File.Exists(f) Then File.Delete(f)
            File.Move(f & ".tmp", f)
        End Sub

        ''' <summary>
        ''' The simple authentication mode the device reports (SimpleAuthenticateMode_ZusBK), worked
        ''' out from what it holds: the authentication type and the local mode the template gave
        ''' (SimpleAuthenticateMode 0 none, 1 user, 2 user and track, 3 track, 4 track password).
        ''' </summary>
        Public Shared Sub SetSimpleAuthMode(ByVal dev As CDevice)
            For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataVLAN}
                If data Is Nothing Then Continue For
                Dim a As Device.UserAuth.CAuthSetting = data.Authentication.AuthSetting
                Dim local As Integer = a.SimpleAuthenticateMode
                Dim track As Boolean = local >= 2 AndAlso local <= 4
                Select Case a.AuthMode.AuthType
                    Case "Server"
                        a.SimpleAuthenticateMode_ZusBK = If(track, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.TrackAndServer, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.Server)
                    Case "DeviceAndServer"
                        a.SimpleAuthenticateMode_ZusBK = If(track, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndServer, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndServer)
                    Case "MiddleServer"
                        a.SimpleAuthenticateMode_ZusBK = Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.MiddleServer
                    Case "DeviceAndExtServer"
                        a.SimpleAuthenticateMode_ZusBK = If(track, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndTrackAndExtServer, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK.UserAuthAndExtServer)
                    Case Else
                        If local >= 0 AndAlso local <= 4 Then a.SimpleAuthenticateMode_ZusBK = CType(local, Device.UserAuth.CAuthSetting.EAuthModeSimple_ZusBK)
                End Select
            Next
        End Sub

        Public Shared Function AdminPassword(ByVal hostAddress As String) As String
            Dim f As String = AdminFile(hostAddress)
            If File.Exists(f) Then Return File.ReadAllText(f).TrimEnd(ControlChars.Cr, ControlChars.Lf)
            Return DefaultAdminPassword
        End Function

        Public Shared Sub SetAdminPassword(ByVal hostAddress As String, ByVal password As String)
            Directory.CreateDirectory(DeviceFolder(hostAddress))
            File.WriteAllText(AdminFile(hostAddress), password)
        End Sub

        ''' <summary>Records a restart of the device (the time of each restart, one a line).</summary>
        Public Shared Sub Restart(ByVal hostAddress As String)
            Directory.CreateDirectory(DeviceFolder(hostAddress))
            File.AppendAllText(Path.Combine(DeviceFolder(hostAddress), "restart.log"), DateTime.Now.ToString("o") & Environment.NewLine)
        End Sub

        ' ---- applying a write item by item by EditFlag ----

        Private Shared ReadOnly UnchangedFlags As String() = {"NORMAL", "OK", "NONE", "NONE_", "NOCHANGE", "NOEDIT", "NO_TYPE", "MATCHING", "READONLY", "NOTEDITED", "NOEDITED"}
        Private Shared ReadOnly DeletedFlags As String() = {"DELETE", "DEL", "EEDITFLAGDELETE", "COMMON_DELETE", "EXISTDATADELETED", "NEWENTRYDELETED", "NEWENTRYEDITDELETED", "EXISTDATAEDITDELETED", "DELETED", "REMOVE"}

        Private Shared Function FlagOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            Dim p As PropertyInfo = item.GetType().GetProperty("EditFlag")
            If p Is Nothing Then Return Nothing
            Return p.GetValue(item, Nothing).ToString().ToUpperInvariant()
        End Function

        Private Shared Sub ResetFlag(ByVal item As Object)
            If item Is Nothing Then Return
            Dim p As PropertyInfo = item.GetType().GetProperty("EditFlag")
            If p IsNot Nothing AndAlso p.CanWrite Then p.SetValue(item, [Enum].ToObject(p.PropertyType, 0), Nothing)
        End Sub

        ''' <summary>
        ''' The device's data after a write: an item (object or collection entry) with an EditFlag
        ''' is taken from the written data when its flag says it was added or changed, removed when
        ''' it says deleted, and kept as the device had it when it says unchanged; objects without an
        ''' EditFlag are walked member by member, their plain values taken from the written data.
        ''' Written items come back with their flag reset.
        ''' </summary>
        Public Shared Function Merge(ByVal stored As Object, ByVal written As Object) As Object
            If written Is Nothing Then Return stored
            If stored Is Nothing OrElse stored.GetType() IsNot written.GetType() Then
                ResetAll(written)
                Return written
            End If
            Dim flag As String = FlagOf(written)
            If flag IsNot Nothing Then
                If Array.IndexOf(UnchangedFlags, flag) >= 0 Then Return stored
                ResetAll(written)
                Return written
            End If
            If TypeOf written Is CDataCollection Then
                Return MergeCollection(CType(stored, CDataCollection), CType(written, CDataCollection))
            End If
            If Not (TypeOf written Is CDataObject) Then Return written
            For Each p As PropertyInfo In written.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If Not p.CanRead OrElse Not p.CanWrite OrElse p.GetIndexParameters().Length > 0 Then Continue For
                p.SetValue(stored, Merge(p.GetValue(stored, Nothing), p.GetValue(written, Nothing)), Nothing)
            Next
            Return stored
        End Function

        Private Shared Function MergeCollection(ByVal stored As CDataCollection, ByVal written As CDataCollection) As CDataCollection
            Dim result As IList = CType(stored, IList)
            Dim writtenList As IList = CType(written, IList)
            Dim storedItems As New List(Of Object)(result.Cast(Of Object)())
            Dim merged As New List(Of Object)
            For i As Integer = 0 To writtenList.Count - 1
                Dim w As Object = writtenList(i)
                Dim flag As String = FlagOf(w)
                Dim match As Object = FindMatch(storedItems, w, i)
                If flag Is Nothing Then
                    merged.Add(Merge(match, w))
                ElseIf Array.IndexOf(DeletedFlags, flag) >= 0 Then
                    ' deleted: the entry leaves the device
                ElseIf Array.IndexOf(UnchangedFlags, flag) >= 0 AndAlso match IsNot Nothing Then
                    merged.Add(match)
                Else
                    ResetAll(w)
                    merged.Add(w)
                End If
            Next
            result.Clear()
            For Each m As Object In merged
                result.Add(m)
            Next
            Return stored
        End Function

        Private Shared ReadOnly KeyNames As String() = {"Index", "No", "AbbrNo", "Number", "ID", "Id", "BoxID", "UserName", "Name"}

        Private Shared Function KeyOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            For Each k As String In KeyNames
                Dim p As PropertyInfo = item.GetType().GetProperty(k)
                If p Is Nothing OrElse p.GetIndexParameters().Length > 0 Then Continue For
                Dim v As Object = p.GetValue(item, Nothing)
                If v IsNot Nothing AndAlso v.ToString() <> "" Then Return k & "=" & v.ToString()
            Next
            Return Nothing
        End Function

        Private Shared Function FindMatch(ByVal storedItems As List(Of Object), ByVal w As Object, ByVal position As Integer) As Object
            Dim key As String = KeyOf(w)
            If key IsNot Nothing Then
                For Each s As Object In storedItems
                    If key = KeyOf(s) Then Return s
                Next
                Return Nothing
            End If
            If position < storedItems.Count Then Return storedItems(position)
            Return Nothing
        End Function

        Private Shared Sub ResetAll(ByVal item As Object)
            If item Is Nothing Then Return
            ResetFlag(item)
            If TypeOf item Is CDataCollection Then
                For Each x As Object In CType(item, IList)
                    ResetAll(x)
                Next
            ElseIf TypeOf item Is CDataObject Then
                For Each p As PropertyInfo In item.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                    If Not p.CanRead OrElse p.GetIndexParameters().Length > 0 Then Continue For
                    Dim v As Object = p.GetValue(item, Nothing)
                    If TypeOf v Is CDataObject OrElse TypeOf v Is CDataCollection Then ResetAll(v)
                Next
            End If
        End Sub
    End Class
End Namespace
