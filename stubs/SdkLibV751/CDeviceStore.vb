' Stand-in for the device behind the maker's SDK DRADEVIO.bt.psa.v4.SdkLibV751: each device's V751
' data is kept per address in files under one folder (environment variable DRADEVIO_DEVICE_FOLDER,
' default a folder "devices" beside the running program), so that what one run writes a later run
' reads. A device never written starts from the data objects' defaults and the slots a device has. The file holds the data's
' values by member name (CDataObjectUtil.ToValues), so it stays readable when the data objects change.
Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports DRADEVIO.bt.psa.v4.DataObjectV751
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common

Namespace DRADEVIO.bt.psa.v4.SdkLibV751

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
            Dim dev As CDevice = NewDevice()
            If File.Exists(f) Then
                Using fs As New FileStream(f, FileMode.Open, FileAccess.Read, FileShare.Read)
                    dev = CType(CDataObjectUtil.FromValues(New BinaryFormatter().Deserialize(fs), GetType(CDevice)), CDevice)
                End Using
            End If
            SetSpeedDialSlots(dev.DeviceData)
            Return dev
        End Function

        ''' <summary>Speed-dial slots a device always has (numbered from 1).</summary>
        Private Const SpeedDialCount As Integer = 20

        ''' <summary>
        ''' The speed dials as the device reports them: its slots in number order, each entry it holds
        ''' (IsExist) in the slot of its number, registered (flag Already); the other slots free
        ''' (AT_NONE, the flag the speed-dial screen and its number-change dialog read as free).
        ''' </summary>
        Public Shared Sub SetSpeedDialSlots(ByVal data As Device.CDeviceData)
            Dim held As New Dictionary(Of Integer, Device.Address.CAbbr)
            Dim n As Integer
            For Each a As Device.Address.CAbbr In data.Address.AbbrCollection
                If a.IsExist AndAlso Integer.TryParse(a.AbbrNo, n) AndAlso n > 0 Then held(n) = a
            Next
            data.Address.AbbrCollection.Clear()
            For n = 1 To Math.Max(SpeedDialCount, If(held.Count = 0, 0, held.Keys.Max()))
                Dim a As Device.Address.CAbbr = Nothing
                If Not held.TryGetValue(n, a) Then a = New Device.Address.CAbbr With {.AbbrNo = n.ToString()}
                a.EditFlag = If(a.IsExist, CEnumDefine.EEditFlag.Already, CEnumDefine.EEditFlag.AT_NONE)
                data.Address.AbbrCollection.Add(a)
            Next
        End Sub

        ''' <summary>Slots of the address-book lists a device always has (numbered from 1).</summary>
        Private Const GroupCount As Integer = 100
        Private Const ProgramKeyCount As Integer = 100
        Private Const ProgramPageCount As Integer = 10
        Private Const SubjectCount As Integer = 10
        Private Const ContentCount As Integer = 10
        Private Const PrefixSuffixCount As Integer = 8
        ''' <summary>Authentication server slots (free: NoEntry, no server type until one is chosen).</summary>
        Private Const AuthServerCount As Integer = 20
        ''' <summary>Server group slots (free: NOTHING, the server group screen's name).</summary>
        Private Const ServerGroupCount As Integer = 10
        Private Const VlanGroupBase As Integer = Device.Address.CGroupAbbr.VlanBase
        Private Const VlanKeyBase As Integer = 400

        ''' <summary>
        ''' A device never written: the data objects' defaults, with the address-book slots a device
        ''' always has (groups, program keys and their page names, also in the VLAN data; scan titles,
        ''' texts, prefixes and suffixes; authentication servers), each unregistered. A new local file
        ''' starts from it too.
        ''' </summary>
        Public Shared Function NewDevice() As CDevice
            Dim dev As New CDevice
            For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataVLAN}
                ' the VLAN address book is numbered from 101 (groups) and 401 (program keys)
                Dim groupBase As Integer = If(data Is dev.DeviceDataVLAN, VlanGroupBase, 0)
                Dim keyBase As Integer = If(data Is dev.DeviceDataVLAN, VlanKeyBase, 0)
                For i As Integer = groupBase + 1 To groupBase + GroupCount
                    data.Address.GroupAbbrCollection.Add(New Device.Address.CGroupAbbr With {.GroupAbbrNo = i.ToString(), .EditFlag = CEnumDefine.EEditFlag.Empty})
                Next
                For i As Integer = keyBase + 1 To keyBase + ProgramKeyCount
                    data.Address.ProgramKeyCollection.Add(EmptyProgramKey(i.ToString()))
                Next
                For i As Integer = 1 To ProgramPageCount
                    data.Address.ProgramPageNameInf.ProgramPageNameList.Add(New Device.Address.Parameter.CProgramPageName With {.Index = i.ToString()})
                Next
            Next
            dev.DeviceData.Address.ProgramPageNameInf.ProgramKeyPerPage = (ProgramKeyCount \ ProgramPageCount).ToString()
            dev.DeviceData.Address.ProgramKeyConfiguration.MaxValue = ProgramKeyCount.ToString()
            SetVlanSlotFlags(dev.DeviceDataVLAN)
            dev.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax = True
            For i As Integer = 1 To AuthServerCount
                dev.DeviceData.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList.Add(New Device.UserAuth.Parameter.CAuthenticationServerInfo With {.Index = i.ToString(), .EditFlag = CEnumDefine.EEditFlag.NoEntry})
            Next
            For i As Integer = 1 To ServerGroupCount
                dev.DeviceData.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList.Add(New Device.UserAuth.Parameter.CServerGroupInfo With {.Index = i.ToString(), .ServerSelect1 = "0", .ServerSelect2 = "0", .EditFlag = CEnumDefine.EEditFlag.NOTHING})
            Next
            dev.DeviceData.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = "1"
            ' the server groups and servers of the IC card and simple authentication, each in its free state
            With dev.DeviceData.Authentication.AuthSetting.ServerGroupSetting
                For i As Integer = 1 To ServerGroupCount
                    .IccServerGroupInfoList.Add(New Device.UserAuth.Parameter.CIccServerGroupInfo With {.Index = i.ToString(), .ServerSelect1 = "0", .ServerSelect2 = "0"})
                    .SimpleServerGroupInfoList.Add(New Device.UserAuth.Parameter.CSimpleServerGroupInfo With {.Index = i.ToString(), .ServerSelect1 = "0", .ServerSelect2 = "0"})
                Next
                For i As Integer = 1 To AuthServerCount
                    .IccServerGroupServerInfoList.Add(New Device.UserAuth.Parameter.CIccServerGroupServerInfo With {.Index = i.ToString()})
                    .SimpleServerGroupServerInfoList.Add(New Device.UserAuth.Parameter.CSimpleServerGroupServerInfo With {.Index = i.ToString()})
                Next
            End With
            SetServerGroupStates(dev.DeviceData)
            Dim scan As Device.AdminSetting.Permanent.CScan = dev.DeviceData.DeviceAdminSetting.PermanentSetting.Scan
            For i As Integer = 1 To SubjectCount
                scan.SubjectSettingList.Add(New Device.AdminSetting.Permanent.Parameter.CSubjectSetting With {.SubjectNo = i.ToString(), .EditFlag = CEnumDefine.EEditFlag.UnDo})
            Next
            For i As Integer = 1 To ContentCount
                scan.ContentSettingList.Add(New Device.AdminSetting.Permanent.Parameter.CContentSetting With {.ContentNo = i.ToString(), .EditFlag = CEnumDefine.EEditFlag.NoEntry})
            Next
            SetScanTextStates(dev.DeviceData)
            For i As Integer = 1 To PrefixSuffixCount
                scan.PrefixSettingList.Add(New Device.AdminSetting.Permanent.Parameter.CPrefixSetting With {.Index = i.ToString(), .EditFlag = CEnumDefine.EEditFlag.eNoEntry})
                scan.SuffixSettingList.Add(New Device.AdminSetting.Permanent.Parameter.CSuffixSetting With {.EditFlag = CEnumDefine.EEditFlag.eNoEntry})
            Next
            With dev.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.FaxSender
                .DefaultVal = "0" : .Default2 = "0" : .Default3 = "0" : .Default4 = "0"
            End With
            Return dev
        End Function

        ''' <summary>A free program key: number, no destination (send mode None).</summary>
        Private Shared Function EmptyProgramKey(ByVal keyNo As String) As Device.Address.CProgramKey
            Dim key As New Device.Address.CProgramKey With {.KeyNo = keyNo, .EditFlag = CEnumDefine.EEditFlag.Empty}
            key.SendConfiguration.AddressInfo.SendMode = "None"
            Return key
        End Function

        Public Shared Sub Save(ByVal hostAddress As String, ByVal device As CDevice)
            SetSimpleAuthMode(device)
            KeepShares(device)
            Directory.CreateDirectory(DeviceFolder(hostAddress))
            Dim f As String = DataFile(hostAddress)
            Using fs As New FileStream(f & ".tmp", FileMode.Create, FileAccess.Write)
                Call New BinaryFormatter().Serialize(fs, CDataObjectUtil.ToValues(device))
            End Using
            If File.Exists(f) Then File.Delete(f)
            File.Move(f & ".tmp", f)
        End Sub

        ''' <summary>
        ''' The simple authentication mode the device reports, as it follows from its settings: the
        ''' authentication type (server, device and server, middle server, device and extension
        ''' server) and the local mode (0 off, 1 users, 2 users and tracks, 3 tracks, 4 track
        ''' password), for the plain and the VLAN data.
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
                        If local >= 0 AndAlso local <= 4 Then a.SimpleAuthenticateMode_ZusBK = local
                End Select
            Next
        End Sub

        ''' <summary>
        ''' A device never holds more departments than their share: when the registered departments
        ''' don't fit in what the users' share leaves of the total, the users' share is lowered to make
        ''' room (as long as the registered users still fit).
        ''' </summary>
        Public Shared Sub KeepShares(ByVal dev As CDevice)
            For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataVLAN}
                If data Is Nothing Then Continue For
                Dim a As Device.CAuthentication = data.Authentication
                Dim tracks As Integer = a.TrackCollection.GetEntryCount()
                Dim users As Integer = a.GetUserMaxEntryCount()
                Dim total As Integer = users + a.GetTrackMaxEntryCount()
                If tracks > total - users AndAlso total - tracks >= Math.Max(a.UserCollection.GetEntryCount(), 1) Then
                    a.AuthSetting.AuthMode.AssignedAuthUser = (total - tracks).ToString()
                End If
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

        ' The V751 edit flags (names in upper case) that leave an item as the device has it, and those
        ' that remove it from the device.
        Private Shared ReadOnly UnchangedFlags As String() = {"NONE", "NOEDIT", "NO_EDIT", "NOCHANGE", "NOTHING", "NOENTRY", "ENONE", "ENOENTRY",
            "EQUALITY", "SAME", "SAME_VIEW", "SAME_NOTVIEW", "NOEDITDEFAULT", "EXIST", "EMPTY", "NEEDINITIALIZE", "NEEDMATCHING", "ENTRY", "UNDO", "AT_NONE", "AIM",
            "NOT_VIEW", "ALREADY", "NOEXIST", "REFERENCE", "NOADD"}
        Private Shared ReadOnly DeletedFlags As String() = {"DELETE", "DELETED", "DELETEFLAG", "EDELETE", "FLGDEL", "REMOVE", "EDITEDANDDELETED",
            "DELETEEDIT", "EDITDELETE", "DELETE_ENTRY", "DELETE_EXIST", "DELETE_EDIT_ENTRY", "DELETE_EDIT_EXIST", "EMPTY_DELETED",
            "NEEDDELETION", "SCHEDULEDELETE", "ADDDELETE", "DELETE_FDK"}

        Private Shared Function FlagOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            Dim p As MemberInfo = CDataObjectUtil.ValueMember(item.GetType(), "EditFlag")
            If p Is Nothing Then Return Nothing
            Return CDataObjectUtil.ValueOf(p, item).ToString().ToUpperInvariant()
        End Function

        Private Shared Sub ResetFlag(ByVal item As Object)
            If item Is Nothing Then Return
            Dim p As MemberInfo = CDataObjectUtil.ValueMembers(item.GetType()).FirstOrDefault(Function(m) m.Name = "EditFlag")
            If p IsNot Nothing Then CDataObjectUtil.SetValueOf(p, item, [Enum].ToObject(CDataObjectUtil.TypeOfValue(p), 0))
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
                ' an unchanged entry whose parts were edited (e.g. a server of the authentication settings), or
                ' whose values differ from the device's (an address book imported from a backup file), is merged part by part
                If Array.IndexOf(UnchangedFlags, flag) >= 0 AndAlso Not CDataObjectUtil.IsEditedBelow(written) AndAlso written.Equals(stored) Then Return stored
                If Array.IndexOf(UnchangedFlags, flag) < 0 Then
                    ResetAll(written)
                    Return written
                End If
            End If
            If TypeOf written Is CDataCollection Then
                Return MergeCollection(CType(stored, CDataCollection), CType(written, CDataCollection))
            End If
            If Not (TypeOf written Is CDataObject) Then Return written
            For Each p As MemberInfo In CDataObjectUtil.ValueMembers(written.GetType())
                CDataObjectUtil.SetValueOf(p, stored, Merge(CDataObjectUtil.ValueOf(p, stored), CDataObjectUtil.ValueOf(p, written)))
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
                ElseIf Array.IndexOf(DeletedFlags, flag) >= 0 AndAlso Not IsRegisteredSlot(w) Then
                    ' deleted: the entry leaves the device; a numbered address-book slot stays, empty
                    If SlotKey(w) IsNot Nothing OrElse IsIndexSlot(w) Then merged.Add(EmptySlot(If(match, w)))
                ElseIf Array.IndexOf(UnchangedFlags, flag) >= 0 AndAlso match IsNot Nothing Then
                    merged.Add(Merge(match, w))
                Else
                    ResetAll(w)
                    If SlotKey(w) IsNot Nothing Then SetExist(w, True)
                    SetServerFlag(w)
                    SetIndexSlotState(w)
                    merged.Add(w)
                End If
            Next
            result.Clear()
            For Each m As Object In merged
                result.Add(m)
            Next
            Return stored
        End Function

        ''' <summary>Keys of the numbered slots (speed dials, groups, program keys, scan titles and texts).</summary>
        Private Shared ReadOnly SlotKeyNames As String() = {"AbbrNo", "GroupAbbrNo", "KeyNo", "SubjectNo", "ContentNo"}

        Private Shared Function SlotKey(ByVal item As Object) As MemberInfo
            For Each k As String In SlotKeyNames
                Dim p As MemberInfo = CDataObjectUtil.ValueMember(item.GetType(), k)
                If p IsNot Nothing AndAlso CDataObjectUtil.TypeOfValue(p) Is GetType(String) Then Return p
            Next
            Return Nothing
        End Function

        ''' <summary>A slot as the device reports it: registered (IsExist, IsEntry; a program key's flag
        ''' Entry, which its screen calls NeedMatching; a key's and a group's IsEntry and IsExist follow their flag) or not.</summary>
        Private Shared Sub SetExist(ByVal item As Object, ByVal exist As Boolean)
            For Each n As String In {"IsExist", "IsEntry"}
                Dim p As MemberInfo = CDataObjectUtil.ValueMembers(item.GetType()).FirstOrDefault(Function(m) m.Name = n)
                If p IsNot Nothing Then CDataObjectUtil.SetValueOf(p, item, exist)
            Next
            If exist AndAlso TypeOf item Is Device.Address.CProgramKey Then CType(item, Device.Address.CProgramKey).EditFlag = CEnumDefine.EEditFlag.Entry
        End Sub

        ''' <summary>A slot whose screen names its registered state with a delete name (an authentication
        ''' server: Delete, see CDataObjectUtil.SlotStates) and that still holds its entry: unchanged, not deleted.</summary>
        Private Shared Function IsRegisteredSlot(ByVal item As Object) As Boolean
            Dim states As CEnumDefine.EEditFlag() = CDataObjectUtil.SlotStates(item.GetType())
            Return states IsNot Nothing AndAlso states(1).Equals(CDataObjectUtil.ValueOf(CDataObjectUtil.ValueMember(item.GetType(), "EditFlag"), item)) AndAlso Not CDataObjectUtil.IsDeletedSlot(item, states)
        End Function

        ''' <summary>An authentication server slot as the device reports it: a registered server Delete (the
        ''' server screen's registered state, its status "Registered"), a free slot NoEntry; a server group
        ''' NOCHANGE when registered, NOTHING when free (the server group screen's names).</summary>
        Private Shared Sub SetServerFlag(ByVal item As Object)
            Dim server As Device.UserAuth.Parameter.CAuthenticationServerInfo = TryCast(item, Device.UserAuth.Parameter.CAuthenticationServerInfo)
            If server IsNot Nothing Then server.EditFlag = If(server.IsEntryInfo, CEnumDefine.EEditFlag.Delete, CEnumDefine.EEditFlag.NoEntry)
            Dim group As Device.UserAuth.Parameter.CServerGroupInfo = TryCast(item, Device.UserAuth.Parameter.CServerGroupInfo)
            If group IsNot Nothing Then group.EditFlag = If(group.IsEntryInfo, CEnumDefine.EEditFlag.NOCHANGE, CEnumDefine.EEditFlag.NOTHING)
        End Sub

        ''' <summary>The VLAN address book's slot states as its screens name them: a program key NOCHANGE when
        ''' registered, NOADD when free; a group NoEdit (registered or not, as its name says).</summary>
        Public Shared Sub SetVlanSlotFlags(ByVal data As Device.CDeviceData)
            If data Is Nothing Then Return
            For Each key As Device.Address.CProgramKey In data.Address.ProgramKeyCollection
                key.EditFlag = If(key.IsExist, CEnumDefine.EEditFlag.NOCHANGE, CEnumDefine.EEditFlag.NOADD)
            Next
            For Each group As Device.Address.CGroupAbbr In data.Address.GroupAbbrCollection
                group.EditFlag = CEnumDefine.EEditFlag.NoEdit
            Next
        End Sub

        ''' <summary>The authentication servers (SetServerFlag), the IC card and simple server groups and their servers as the device reports them: registered
        ''' (IsEntryInfo) or free, each under the names its screen gives these states (CDataObjectUtil.SlotStates).</summary>
        Public Shared Sub SetServerGroupStates(ByVal data As Device.CDeviceData)
            If data Is Nothing Then Return
            With data.Authentication.AuthSetting.ServerGroupSetting
                For Each server As Object In .AuthenticationServerInfoList
                    SetServerFlag(server)
                Next
                For Each list As IList In New IList() {.IccServerGroupInfoList, .IccServerGroupServerInfoList, .SimpleServerGroupInfoList, .SimpleServerGroupServerInfoList}
                    For Each item As Object In list
                        item.EditFlag = CDataObjectUtil.SlotStates(item.GetType())(If(item.IsEntryInfo, 1, 0))
                    Next
                Next
            End With
        End Sub

        ''' <summary>The scan titles and texts as the device reports them: registered (IsEntry) or free, each under
        ''' the names its screen gives these states (CDataObjectUtil.SlotStates: a title Modify / UnDo, a text
        ''' Modified / NoEntry).</summary>
        Public Shared Sub SetScanTextStates(ByVal data As Device.CDeviceData)
            If data Is Nothing Then Return
            With data.DeviceAdminSetting.PermanentSetting.Scan
                For Each list As IList In New IList() {.SubjectSettingList, .ContentSettingList}
                    For Each item As Object In list
                        item.EditFlag = CDataObjectUtil.SlotStates(item.GetType())(If(item.IsEntry, 1, 0))
                    Next
                Next
            End With
        End Sub

        ''' <summary>A track or user whose counter clear is asked for (IsExecuteCounterClear) has its counters set
        ''' to 0 when the write is applied; the request is then done.</summary>
        Public Shared Sub ClearRequestedCounters(ByVal data As Device.CDeviceData)
            If data Is Nothing Then Return
            For Each track As Device.UserAuth.CTrackInfo In data.Authentication.TrackCollection
                If track.IsExecuteCounterClear Then ZeroCounters(track.TrackCounter) : track.IsExecuteCounterClear = False
            Next
            For Each user As Device.UserAuth.CUserInfo In data.Authentication.UserCollection
                If user.IsExecuteCounterClear Then ZeroCounters(user.AuthCounter) : user.IsExecuteCounterClear = False
            Next
        End Sub

        Private Shared Sub ZeroCounters(ByVal item As Object)
            If TypeOf item Is Device.UserAuth.Parameter.CTypeCounter Then
                CType(item, Device.UserAuth.Parameter.CTypeCounter).Count = "0"
            ElseIf TypeOf item Is CDataCollection Then
                For Each x As Object In CType(item, IList)
                    ZeroCounters(x)
                Next
            ElseIf TypeOf item Is CDataObject Then
                For Each p As MemberInfo In CDataObjectUtil.ValueMembers(item.GetType())
                    If GetType(CDataObject).IsAssignableFrom(CDataObjectUtil.TypeOfValue(p)) OrElse GetType(CDataCollection).IsAssignableFrom(CDataObjectUtil.TypeOfValue(p)) Then ZeroCounters(CDataObjectUtil.ValueOf(p, item))
                Next
            End If
        End Sub

        ''' <summary>Numbered by Index and kept in place (prefixes, suffixes, program page names, authentication
        ''' servers and server groups, also those of the IC card and simple authentication; the screens find a row's entry by its position).</summary>
        Private Shared Function IsIndexSlot(ByVal item As Object) As Boolean
            Return TypeOf item Is Device.AdminSetting.Permanent.Parameter.CPrefixSetting OrElse TypeOf item Is Device.AdminSetting.Permanent.Parameter.CSuffixSetting OrElse TypeOf item Is Device.Address.Parameter.CProgramPageName _
                OrElse TypeOf item Is Device.UserAuth.Parameter.CAuthenticationServerInfo OrElse TypeOf item Is Device.UserAuth.Parameter.CServerGroupInfo _
                OrElse CDataObjectUtil.SlotStates(item.GetType()) IsNot Nothing
        End Function

        ''' <summary>A written prefix/suffix is registered (eNone, the prefix/suffix screen's name); a page
        ''' name is registered when it has a name.</summary>
        Private Shared Sub SetIndexSlotState(ByVal item As Object)
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CPrefixSetting Then CType(item, Device.AdminSetting.Permanent.Parameter.CPrefixSetting).EditFlag = CEnumDefine.EEditFlag.eNone
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CSuffixSetting Then CType(item, Device.AdminSetting.Permanent.Parameter.CSuffixSetting).EditFlag = CEnumDefine.EEditFlag.eNone
            Dim page As Device.Address.Parameter.CProgramPageName = TryCast(item, Device.Address.Parameter.CProgramPageName)
            If page IsNot Nothing Then
                page.IsExist = page.Name <> ""
                page.IsEntry = page.IsExist
            End If
        End Sub

        ''' <summary>The empty slot a deleted entry leaves: a new entry of its kind with the stored entry's numbers.</summary>
        Private Shared Function EmptySlot(ByVal deleted As Object) As Object
            Dim slot As Object = If(TypeOf deleted Is Device.Address.CProgramKey, EmptyProgramKey(""), Activator.CreateInstance(deleted.GetType()))
            For Each n As String In {"AbbrNo", "DispAbbrNo", "GroupAbbrNo", "KeyNo", "SubjectNo", "ContentNo", "Index"}
                Dim p As MemberInfo = CDataObjectUtil.ValueMembers(deleted.GetType()).FirstOrDefault(Function(m) m.Name = n)
                If p IsNot Nothing Then CDataObjectUtil.SetValueOf(p, slot, CDataObjectUtil.ValueOf(p, deleted))
            Next
            Dim flag As CEnumDefine.EEditFlag = If(TypeOf slot Is Device.AdminSetting.Permanent.Parameter.CContentSetting, CEnumDefine.EEditFlag.NoEntry, If(IsScanText(slot), CEnumDefine.EEditFlag.UnDo, CEnumDefine.EEditFlag.Empty))
            If IsIndexSlot(slot) Then flag = If(TypeOf slot Is Device.Address.Parameter.CProgramPageName, CEnumDefine.EEditFlag.None, CEnumDefine.EEditFlag.eNoEntry)
            If TypeOf slot Is Device.UserAuth.Parameter.CAuthenticationServerInfo Then flag = CEnumDefine.EEditFlag.NoEntry
            If TypeOf slot Is Device.UserAuth.Parameter.CServerGroupInfo Then flag = CEnumDefine.EEditFlag.NOTHING
            CDataObjectUtil.SetValueOf(CDataObjectUtil.ValueMember(deleted.GetType(), "EditFlag"), slot, flag)
            Return slot
        End Function

        ''' <summary>Scan titles and texts: the title screen names a free slot UnDo, the text screen NoEntry.</summary>
        Private Shared Function IsScanText(ByVal item As Object) As Boolean
            Return TypeOf item Is Device.AdminSetting.Permanent.Parameter.CSubjectSetting OrElse TypeOf item Is Device.AdminSetting.Permanent.Parameter.CContentSetting
        End Function

        Private Shared ReadOnly KeyNames As String() = {"Index", "No", "AbbrNo", "GroupAbbrNo", "KeyNo", "ContentNo", "SubjectNo", "Number", "ID", "Id", "BoxID", "UserName", "Name"}

        Private Shared Function KeyOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            For Each k As String In KeyNames
                Dim p As MemberInfo = CDataObjectUtil.ValueMember(item.GetType(), k)
                If p Is Nothing Then Continue For
                Dim v As Object = CDataObjectUtil.ValueOf(p, item)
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
                For Each p As MemberInfo In CDataObjectUtil.ValueMembers(item.GetType())
                    Dim v As Object = CDataObjectUtil.ValueOf(p, item)
                    If TypeOf v Is CDataObject OrElse TypeOf v Is CDataCollection Then ResetAll(v)
                Next
            End If
        End Sub
    End Class
End Namespace
