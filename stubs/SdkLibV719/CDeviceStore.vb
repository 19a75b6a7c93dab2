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
                Dim dev As CDevice = CType(CDataObjectUtil.FromValues(New BinaryFormatter().Deserialize(fs), GetType(CDevice)), CDevice)
                For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataB01, dev.DeviceDataB02, dev.DeviceDataVLAN, dev.DeviceDataB01VLAN, dev.DeviceDataB02VLAN}
                    FillSlots(data)
                Next
                NumberVlanSlots(dev)
                Return dev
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

        ''' <summary>Slots of the address book: entries, groups and program keys (numbered from 1).</summary>
        ''' (kept small: every slot is copied and walked on each load and write)
        Public Const AbbrCount As Integer = 20
        Public Const GroupAbbrCount As Integer = 5
        Public Const ProgramKeyCount As Integer = 5

        ''' <summary>Slots of the authentication servers and of the server groups (numbered from 1).</summary>
        Private Const AuthServerCount As Integer = 5
        Private Const ServerGroupCount As Integer = 5

        ''' <summary>Slots of the ICC server groups and their servers, and of the simple server groups and their servers (numbered from 1).</summary>
        Private Const IccServerGroupCount As Integer = 5
        Private Const IccServerCount As Integer = 5
        Private Const SimpleServerGroupCount As Integer = 5
        Private Const SimpleServerCount As Integer = 5

        ''' <summary>Slots of the scan titles, texts, prefix/suffix pairs and program page names (numbered from 1).</summary>
        Private Const SubjectCount As Integer = 10
        Private Const ContentCount As Integer = 10
        Private Const PrefixSuffixCount As Integer = 8
        Private Const ProgramPageCount As Integer = 5

        ''' <summary>Soft keys of the operation panel, DNS servers and DNS search domains: fixed slots.</summary>
        Private Const SoftKeyCount As Integer = 6
        Private Const DnsServerCount As Integer = 3
        Private Const DnsSearchDomainCount As Integer = 3

        ''' <summary>Slots of each IPsec list: SAs, peers (PFS), protocol assignments and policies (numbered from 1).</summary>
        Private Const IpsecSlotCount As Integer = 10

        ''' <summary>Months of the working-day calendar a device keeps, from the current one.</summary>
        Private Const CalendarMonths As Integer = 13

        ''' <summary>The IPP operations a device offers, each on until set otherwise.</summary>
        Private Shared ReadOnly IppOperations As String() = {"PrintJob", "ValidateJob", "CancelJob", "GetJobAttributes", "GetJobs", "GetPrinterAttributes"}

        ''' <summary>
        ''' A device never written: the data objects' defaults, with the slots a device always has
        ''' in each data set (numbered from 1): its raw print ports, LDAP servers (each with its one
        ''' authentication user; anonymous), DPWS proxies, the panel's application groups and soft keys (not
        ''' used), DNS servers (address 0.0.0.0: unset) and search domains, its SMB printer, its primary and
        ''' secondary WINS servers (0.0.0.0: unset), its empty IPsec SA, peer, protocol and policy slots, the SNMP communities (read-only,
        ''' read-write) and users (discovery, read-only, read-write), the IPP operations, the address
        ''' book's empty entry, group and program key slots, empty authentication server and server group
        ''' slots, empty ICC and simple server group and server slots, its (one) registered application list ("Application"; groups "Group1".."Group6")
        ''' and its working-day calendar (every day of this month and the next 12, each a working day).
        ''' </summary>
        Public Shared Function NewDevice() As CDevice
            Dim dev As New CDevice
            Dim data As New Device.CDeviceData
            For i As Integer = 1 To RawPortCount
                data.DeviceAdminSetting.NetworkSetting.RawPort.GetItemByIndex(i.ToString())
            Next
            For i As Integer = 1 To LdapServerCount
                Dim server As New Device.AdminSetting.Network.Parameter.CLdapServer With {.Index = i.ToString(), .AuthenticationMethod = "Anonymous"}
                server.AuthenticationUserList.Add(New Device.AdminSetting.Network.CAuthenticationUser With {.Index = "1"})
                data.DeviceAdminSetting.NetworkSetting.Ldap.ServerList.Add(server)
            Next
            For i As Integer = 1 To DpwsProxyCount
                data.DeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting.ProxySettingList.Add(New Device.AdminSetting.Network.Parameter.CProxySetting With {.Index = i.ToString()})
            Next
            Dim apps As Device.AdminSetting.Permanent.COpenapiAppSetting = data.DeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting
            apps.OpenapiAppList.Add(New Device.AdminSetting.Permanent.COpenapiApp With {.AppListName = "Application"})
            For i As Integer = 1 To AppGroupCount
                apps.OpenapiAppGroupList.Add(New Device.AdminSetting.Permanent.Parameter.COpenapiAppGroup With {.Index = i.ToString(), .GroupName = "Group" & i.ToString()})
            Next
            For i As Integer = 1 To SoftKeyCount
                data.DeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting.SoftkeyList.Add(New Device.AdminSetting.Permanent.Parameter.CSoftkey With {.Index = i.ToString(), .Key = "DoNotUse"})
            Next
            With data.DeviceAdminSetting.NetworkSetting
                For i As Integer = 1 To DnsServerCount
                    .TcpipGeneral.Dns.DNSServerList.Add(New Device.AdminSetting.Network.CDNSServer With {.Index = i.ToString(), .Priority = i.ToString(), .IpAddress = "0.0.0.0"})
                Next
                For i As Integer = 1 To DnsSearchDomainCount
                    .TcpipGeneral.Dns.DnsSearchDomainList.Add(New Device.AdminSetting.Network.CDnsSearchDomain)
                Next
                .WindowsNetwork.PrintFunction.SmbPrinterList.Add(New Device.AdminSetting.Network.CSmbPrinter With {.Index = "1"})
                .WindowsNetwork.Wins.WinsServerList.Add(New Device.AdminSetting.Network.CWinsServer With {.Index = "1", .Priority = "Primary", .IpAddress = "0.0.0.0"})
                .WindowsNetwork.Wins.WinsServerList.Add(New Device.AdminSetting.Network.CWinsServer With {.Index = "2", .Priority = "Secondary", .IpAddress = "0.0.0.0"})
                Dim n As Integer = 1
                For Each right As String In {"ReadOnly", "ReadWrite"}
                    .Snmp.CommunityList.Add(New Device.AdminSetting.Network.Parameter.CCommunity With {.Index = n.ToString(), .AccessRight = right})
                    n += 1
                Next
                n = 1
                For Each access As String In {"Discovery", "ReadOnly", "ReadWrite"}
                    .Snmp.UserList.Add(New Device.AdminSetting.Network.Parameter.CSnmpUser With {.Index = n.ToString(), .AccessType = access})
                    n += 1
                Next
                n = 1
                For Each op As String In IppOperations
                    .Ipp.OperationList.Add(New Device.AdminSetting.Network.COperation With {.Index = n.ToString(), .Type = op, .Enable = Boolean.TrueString, .IsEnable = True})
                    n += 1
                Next
                ' IPsec is off; its policy passes by default and ICMP (v4, v6), no cookie, dead peer detection 15 s
                With .TcpipGeneral.Ipsec.IpsecPolicy
                    .DefaultAction = "On" : .Cookie = "Off" : .IpsecSettingPassedIcmp = "On" : .IpsecSettingPassedIcmpV6 = "On" : .DeadPeerDetection = "15"
                End With
                For i As Integer = 1 To IpsecSlotCount
                    .TcpipGeneral.Ipsec.IpsecSa.IpsecSaInfoList.Add(New Device.AdminSetting.Network.Parameter.CIpsecSaInfo With {.Index = i.ToString()})
                    .TcpipGeneral.Ipsec.CorrespondencePartAddress.PfsInfoList.Add(New Device.AdminSetting.Network.Parameter.CPfsInfo With {.Index = i.ToString()})
                    .TcpipGeneral.Ipsec.ProtocolAssign.ProtocolAssignList.Add(New Device.AdminSetting.Network.Parameter.CProtocolAssignInfo With {.Index = i.ToString()})
                    .TcpipGeneral.Ipsec.IpsecPolicy.IpsecPolicyList.Add(New Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo With {.Index = i.ToString()})
                Next
            End With
            data.DeviceAdminSetting.PermanentSetting.WeeklyTimer.LearningSetting.AutoAdjustmentLevel = "3"
            data.DeviceAdminSetting.PermanentSetting.Scan.ScanFileNameSetting.AddString = "DeviceName"
            Dim day As New DateTime(DateTime.Today.Year, DateTime.Today.Month, 1)
            Dim calendarEnd As DateTime = day.AddMonths(CalendarMonths)
            While day < calendarEnd
                data.DeviceAdminSetting.PermanentSetting.WorkingDaySetting.WorkingDaySettingList.Add(New Device.AdminSetting.Permanent.CWorkingDaySetting With {.Year = day.Year.ToString(), .Month = day.Month.ToString(), .Day = day.Day.ToString(), .Enable = Boolean.TrueString, .IsEnable = True})
                day = day.AddDays(1)
            End While
            FillSlots(data)
            FillSlots(data.Authentication.AuthSetting.ServerGroupSetting.AuthenticationServerInfoList, New Dictionary(Of String, Object))
            FillSlots(data.Authentication.AuthSetting.ServerGroupSetting.ServerGroupInfoList, New Dictionary(Of String, Object))
            ' no default server group yet ("0")
            data.Authentication.AuthSetting.ServerGroupSetting.DefaultServerGroup = "0"
            data.Address.ProgramPageNameInf.ProgramKeyPerPage = (ProgramKeyCount \ ProgramPageCount).ToString()
            data.Address.ProgramKeyConfiguration.MaxValue = ProgramKeyCount.ToString()
            dev.DeviceData = data
            dev.DeviceDataB01 = data.Copy()
            dev.DeviceDataB02 = data.Copy()
            dev.DeviceDataVLAN = data.Copy()
            dev.DeviceDataB01VLAN = data.Copy()
            dev.DeviceDataB02VLAN = data.Copy()
            NumberVlanSlots(dev)
            Return dev
        End Function

        ' ---- the fixed slots of the address book and of the authentication servers ----

        ''' <summary>
        ''' The flag an empty slot carries and the one a slot holding an entry carries, per list (and
        ''' per book: number is the slot's number, which tells the VLAN book's groups and program keys).
        ''' </summary>
        Private Shared Function EmptyFlagOf(ByVal list As Object, Optional ByVal number As Integer = 0) As CEnumDefine.EEditFlag
            If VlanFlagsOf(list, number) IsNot Nothing Then Return VlanFlagsOf(list, number)(0)
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupInfoList Then Return CEnumDefine.EEditFlag.DELETE
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.Adddeleted
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupInfoList Then Return CEnumDefine.EEditFlag.ExistDataEditDeleted
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.Delete
            If TypeOf list Is Device.Address.CAbbrCollection Then Return CEnumDefine.EEditFlag.EF_Empty
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return CEnumDefine.EEditFlag.None
            If TypeOf list Is Device.UserAuth.Parameter.CAuthenticationServerInfoList Then Return CEnumDefine.EEditFlag.X
            If TypeOf list Is Device.UserAuth.Parameter.CServerGroupInfoList Then Return CEnumDefine.EEditFlag.AddDelete
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection Then Return CEnumDefine.EEditFlag.ErrorDelete
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CContentSettingCollection Then Return CEnumDefine.EEditFlag.NoEntry
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection OrElse TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection Then Return CEnumDefine.EEditFlag.ENTRY
            If TypeOf list Is Device.Address.Parameter.CProgramPageNameList Then Return CEnumDefine.EEditFlag.DELETE
            Return CEnumDefine.EEditFlag.eEditFlagUnregistered
        End Function

        Private Shared Function RegisteredFlagOf(ByVal list As Object, Optional ByVal number As Integer = 0) As CEnumDefine.EEditFlag
            If VlanFlagsOf(list, number) IsNot Nothing Then Return VlanFlagsOf(list, number)(1)
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupInfoList Then Return CEnumDefine.EEditFlag.CHANGE
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.NoEdited
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupInfoList Then Return CEnumDefine.EEditFlag.EntryInfoComplate
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.Deleted
            If TypeOf list Is Device.Address.CAbbrCollection Then Return CEnumDefine.EEditFlag.EF_NoChanged
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return CEnumDefine.EEditFlag.Exist
            If TypeOf list Is Device.UserAuth.Parameter.CAuthenticationServerInfoList Then Return CEnumDefine.EEditFlag.C
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection Then Return CEnumDefine.EEditFlag.Modified
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CContentSettingCollection Then Return CEnumDefine.EEditFlag.Overwrite
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection OrElse TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection Then Return CEnumDefine.EEditFlag.HASDATA
            If TypeOf list Is Device.Address.Parameter.CProgramPageNameList Then Return CEnumDefine.EEditFlag.DELETE_DOWNLOAD
            Return CEnumDefine.EEditFlag.eEditFlagOther
        End Function

        ''' <summary>
        ''' The deleted flag of the lists whose screens give the states names of their own (MfpTitleSetting,
        ''' MfpTextSetting, MfpPrefixSuffixSetting, MfpPageNameSetting: the page-name screen's deleted is ADD,
        ''' a title's or text's edited None; the ICC and simple server group and server screens; the VLAN
        ''' group and program key screens); -1 for the lists that use the shared names. The simple server
        ''' screen names a deleted server as it names a registered one, Deleted (MergeSlots tells them apart
        ''' by the entry the slot still holds).
        ''' </summary>
        Private Shared Function DeletedFlagOf(ByVal list As Object, Optional ByVal number As Integer = 0) As Integer
            If VlanFlagsOf(list, number) IsNot Nothing Then Return VlanFlagsOf(list, number)(2)
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupInfoList Then Return CEnumDefine.EEditFlag.ADD
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.Deleted
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupInfoList Then Return CEnumDefine.EEditFlag.ExistDataDeleted
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList Then Return CEnumDefine.EEditFlag.Deleted
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection OrElse TypeOf list Is Device.AdminSetting.Permanent.Parameter.CContentSettingCollection Then Return CEnumDefine.EEditFlag.Delete
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection OrElse TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection Then Return CEnumDefine.EEditFlag.REMOVE
            If TypeOf list Is Device.Address.Parameter.CProgramPageNameList Then Return CEnumDefine.EEditFlag.ADD
            Return -1
        End Function

        Private Shared Function SlotCountOf(ByVal list As Object) As Integer
            If TypeOf list Is Device.Address.CAbbrCollection Then Return AbbrCount
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return GroupAbbrCount
            If TypeOf list Is Device.UserAuth.Parameter.CAuthenticationServerInfoList Then Return AuthServerCount
            If TypeOf list Is Device.UserAuth.Parameter.CServerGroupInfoList Then Return ServerGroupCount
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupInfoList Then Return IccServerGroupCount
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupServerInfoList Then Return IccServerCount
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupInfoList Then Return SimpleServerGroupCount
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList Then Return SimpleServerCount
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection Then Return SubjectCount
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CContentSettingCollection Then Return ContentCount
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection OrElse TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection Then Return PrefixSuffixCount
            If TypeOf list Is Device.Address.Parameter.CProgramPageNameList Then Return ProgramPageCount
            Return ProgramKeyCount
        End Function

        Private Shared Function IsSlotList(ByVal list As Object) As Boolean
            Return TypeOf list Is Device.Address.CAbbrCollection OrElse TypeOf list Is Device.Address.CGroupAbbrCollection OrElse TypeOf list Is Device.Address.CProgramKeyCollection _
                OrElse TypeOf list Is Device.UserAuth.Parameter.CAuthenticationServerInfoList OrElse TypeOf list Is Device.UserAuth.Parameter.CServerGroupInfoList OrElse DeletedFlagOf(list) >= 0
        End Function

        Private Shared Function NumberOf(ByVal item As Object) As String
            If TypeOf item Is Device.Address.CAbbr Then Return CType(item, Device.Address.CAbbr).AbbrNo
            If TypeOf item Is Device.Address.CGroupAbbr Then Return CType(item, Device.Address.CGroupAbbr).GroupAbbrNo
            If TypeOf item Is Device.UserAuth.Parameter.CAuthenticationServerInfo Then Return CType(item, Device.UserAuth.Parameter.CAuthenticationServerInfo).Index
            If TypeOf item Is Device.UserAuth.Parameter.CServerGroupInfo Then Return CType(item, Device.UserAuth.Parameter.CServerGroupInfo).Index
            If TypeOf item Is Device.UserAuth.Parameter.CIccServerGroupInfo Then Return CType(item, Device.UserAuth.Parameter.CIccServerGroupInfo).Index
            If TypeOf item Is Device.UserAuth.Parameter.CIccServerGroupServerInfo Then Return CType(item, Device.UserAuth.Parameter.CIccServerGroupServerInfo).Index
            If TypeOf item Is Device.UserAuth.Parameter.CSimpleServerGroupInfo Then Return CType(item, Device.UserAuth.Parameter.CSimpleServerGroupInfo).Index
            If TypeOf item Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfo Then Return CType(item, Device.UserAuth.Parameter.CSimpleServerGroupServerInfo).Index
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CSubjectSetting Then Return CType(item, Device.AdminSetting.Permanent.Parameter.CSubjectSetting).SubjectNo
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CContentSetting Then Return CType(item, Device.AdminSetting.Permanent.Parameter.CContentSetting).ContentNo
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CPrefixSetting Then Return CType(item, Device.AdminSetting.Permanent.Parameter.CPrefixSetting).Index
            If TypeOf item Is Device.AdminSetting.Permanent.Parameter.CSuffixSetting Then Return CType(item, Device.AdminSetting.Permanent.Parameter.CSuffixSetting).Index
            If TypeOf item Is Device.Address.Parameter.CProgramPageName Then Return CType(item, Device.Address.Parameter.CProgramPageName).Index
            Return CType(item, Device.Address.CProgramKey).KeyNo
        End Function

        ''' <summary>An empty slot of that list with that number (an empty address book entry or program key sends by no mode, "None").</summary>
        Private Shared Function EmptySlot(ByVal list As Object, ByVal number As Integer) As Object
            Dim no As String = number.ToString()
            If TypeOf list Is Device.Address.CAbbrCollection Then
                Dim abbr As New Device.Address.CAbbr With {.AbbrNo = no, .EditFlag = EmptyFlagOf(list)}
                abbr.SendConfiguration.AddressInfo.SendMode = "None"
                Return abbr
            End If
            If TypeOf list Is Device.Address.CGroupAbbrCollection Then Return New Device.Address.CGroupAbbr With {.GroupAbbrNo = no, .DispGroupAbbrNo = no, .EditFlag = EmptyFlagOf(list, number)}
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupInfoList Then Return New Device.UserAuth.Parameter.CIccServerGroupInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.UserAuth.Parameter.CIccServerGroupServerInfoList Then Return New Device.UserAuth.Parameter.CIccServerGroupServerInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupInfoList Then Return New Device.UserAuth.Parameter.CSimpleServerGroupInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.UserAuth.Parameter.CSimpleServerGroupServerInfoList Then Return New Device.UserAuth.Parameter.CSimpleServerGroupServerInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.UserAuth.Parameter.CAuthenticationServerInfoList Then Return New Device.UserAuth.Parameter.CAuthenticationServerInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.UserAuth.Parameter.CServerGroupInfoList Then Return New Device.UserAuth.Parameter.CServerGroupInfo With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSubjectSettingCollection Then Return New Device.AdminSetting.Permanent.Parameter.CSubjectSetting With {.SubjectNo = no, .EditFlag = EmptyFlagOf(list)}
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CContentSettingCollection Then Return New Device.AdminSetting.Permanent.Parameter.CContentSetting With {.ContentNo = no, .EditFlag = EmptyFlagOf(list)}
            ' a prefix's and a suffix's flag is the flag's number as text
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CPrefixSettingCollection Then Return New Device.AdminSetting.Permanent.Parameter.CPrefixSetting With {.Index = no, .EditFlag = CInt(EmptyFlagOf(list)).ToString()}
            If TypeOf list Is Device.AdminSetting.Permanent.Parameter.CSuffixSettingCollection Then Return New Device.AdminSetting.Permanent.Parameter.CSuffixSetting With {.Index = no, .EditFlag = CInt(EmptyFlagOf(list)).ToString()}
            If TypeOf list Is Device.Address.Parameter.CProgramPageNameList Then Return New Device.Address.Parameter.CProgramPageName With {.Index = no, .EditFlag = EmptyFlagOf(list)}
            Dim key As New Device.Address.CProgramKey With {.KeyNo = no, .EditFlag = EmptyFlagOf(list, number)}
            key.SendConfiguration.AddressInfo.SendMode = "None"
            Return key
        End Function

        ''' <summary>Puts the slots of a list in number order, 1 to the list's slot count (or the highest number held); a number none holds gets an empty slot.</summary>
        Private Shared Sub FillSlots(ByVal list As CDataCollection, ByVal byNumber As Dictionary(Of String, Object))
            Dim items As IList = CType(list, IList)
            items.Clear()
            Dim first As Integer = FirstSlotOf(list, byNumber)
            Dim count As Integer = first + SlotCountOf(list)
            For Each no As String In byNumber.Keys
                Dim n As Integer
                If Integer.TryParse(no, n) AndAlso n > count Then count = n
            Next
            For n As Integer = first + 1 To count
                Dim item As Object = Nothing
                If Not byNumber.TryGetValue(n.ToString(), item) Then item = EmptySlot(list, n)
                items.Add(item)
            Next
        End Sub

        ''' <summary>Gives a data set's address book, scan names and ICC / simple server groups all their slots (a device file from before they were kept).</summary>
        Private Shared Sub FillSlots(ByVal data As Device.CDeviceData)
            If data Is Nothing Then Return
            Dim scan As Device.AdminSetting.Permanent.CScan = data.DeviceAdminSetting.PermanentSetting.Scan
            Dim groups As Device.UserAuth.Parameter.CServerGroupSetting = data.Authentication.AuthSetting.ServerGroupSetting
            For Each list As CDataCollection In New CDataCollection() {data.Address.AbbrCollection, data.Address.GroupAbbrCollection, data.Address.ProgramKeyCollection,
                                                                       scan.SubjectSettingList, scan.ContentSettingList, scan.PrefixSettingList, scan.SuffixSettingList, data.Address.ProgramPageNameInf.ProgramPageNameList,
                                                                       groups.IccServerGroupInfoList, groups.IccServerGroupServerInfoList, groups.SimpleServerGroupInfoList, groups.SimpleServerGroupServerInfoList}
                Dim byNumber As New Dictionary(Of String, Object)
                For Each item As Object In CType(list, IList)
                    byNumber(NumberOf(item)) = item
                Next
                FillSlots(list, byNumber)
            Next
        End Sub

        ''' <summary>Flags of a slot the write leaves empty (besides those of a deleted item).</summary>
        Private Shared ReadOnly EmptiedFlags As String() = {"EMPTY", "NONE", "CANCEL", "DEL_CNCL", "D", "X", "ADDDELETE"}
        ''' <summary>Flags of a slot the write leaves as the device holds it.</summary>
        Private Shared ReadOnly KeptSlotFlags As String() = {"REGISTERED", "EXIST", "NORMAL", "NOCHANGE"}

        ''' <summary>
        ''' A write to the address book's slots: a slot flagged deleted or emptied, or a page name without a
        ''' name, becomes an empty slot, one flagged unchanged keeps what the device holds (unless a file import prepared it,
        ''' s_Imported), any other takes the written entry, which the device then holds as registered.
        ''' </summary>
        Private Shared Function MergeSlots(ByVal stored As CDataCollection, ByVal written As CDataCollection) As CDataCollection
            Dim byNumber As New Dictionary(Of String, Object)
            For Each s As Object In CType(stored, IList)
                byNumber(NumberOf(s)) = s
            Next
            For Each w As Object In CType(written, IList)
                Dim no As String = NumberOf(w)
                Dim n As Integer
                If Not Integer.TryParse(no, n) Then Continue For
                ' the list's own empty and registered flags first (a registered server, C, has the name None too)
                Dim flag As Integer = CInt(CDataObjectUtil.ValueOf(CDataObjectUtil.ValueMember(w.GetType(), "EditFlag"), w))
                Dim registered As Boolean = (flag = CInt(RegisteredFlagOf(stored, n)))
                ' a list with names of its own (titles, texts, prefixes/suffixes, page names, server groups, VLAN groups and keys) by its own flags only
                Dim own As Boolean = DeletedFlagOf(stored, n) >= 0
                ' a registered slot that holds no entry any more was deleted (the simple server screen's Deleted)
                Dim deleted As Boolean = flag = DeletedFlagOf(stored, n) AndAlso Not (registered AndAlso CDataObjectUtil.TextOf(w, "IsEntry") = Boolean.TrueString)
                ' an address book entry that holds nothing (cleared) leaves its slot empty, and so does a page name
                ' without a name (a page name is registered only with a name; File Import From File All hands free ones on flagged NORMAL)
                If deleted OrElse flag = CInt(EmptyFlagOf(stored, n)) OrElse (TypeOf w Is Device.Address.CAbbr AndAlso Not CType(w, Device.Address.CAbbr).IsExist) OrElse (TypeOf w Is Device.Address.Parameter.CProgramPageName AndAlso CType(w, Device.Address.Parameter.CProgramPageName).Name = "") OrElse (Not own AndAlso (CDataObjectUtil.HasFlag(w, CDataObjectUtil.DeletedFlags) OrElse (CDataObjectUtil.HasFlag(w, EmptiedFlags) AndAlso Not registered))) Then
                    byNumber(no) = EmptySlot(stored, n)
                ElseIf (registered OrElse (Not own AndAlso CDataObjectUtil.HasFlag(w, KeptSlotFlags))) AndAlso byNumber.ContainsKey(no) AndAlso Not (s_Imported IsNot Nothing AndAlso s_Imported.Exists(Function(x) x Is w)) Then
                    ' unchanged: the device's entry stays
                Else
                    ResetAll(w)
                    Dim flagMember As MemberInfo = CDataObjectUtil.ValueMember(w.GetType(), "EditFlag")
                    CDataObjectUtil.SetValueOf(flagMember, w, If(CDataObjectUtil.TypeOfValue(flagMember) Is GetType(String), CObj(CInt(RegisteredFlagOf(stored, n)).ToString()), RegisteredFlagOf(stored, n)))
                    ' a registered title, text, page name or server group is an entry the screens show and may delete
                    For Each entry As String In {"IsEntry", "IsExist"}
                        Dim p As MemberInfo = CDataObjectUtil.ValueMembers(w.GetType()).FirstOrDefault(Function(m) m.Name = entry)
                        If p IsNot Nothing AndAlso own Then CDataObjectUtil.SetValueOf(p, w, True)
                    Next
                    ' the device shows each slot by its number
                    If TypeOf w Is Device.Address.CGroupAbbr AndAlso CType(w, Device.Address.CGroupAbbr).DispGroupAbbrNo = "" Then CType(w, Device.Address.CGroupAbbr).DispGroupAbbrNo = no
                    byNumber(no) = w
                End If
            Next
            FillSlots(stored, byNumber)
            Return stored
        End Function

        ''' <summary>
        ''' Leaves the address book's empty slots out of what a device file keeps (Load puts them back
        ''' by number): a file of every empty slot is large and slow to read.
        ''' </summary>
        Private Shared Sub DropEmptySlots(ByVal values As Object)
            Dim device As Hashtable = TryCast(values, Hashtable)
            If device Is Nothing Then Return
            For Each setName As String In {"DeviceData", "DeviceDataB01", "DeviceDataB02", "DeviceDataVLAN", "DeviceDataB01VLAN", "DeviceDataB02VLAN"}
                Dim data As Hashtable = TryCast(device(setName), Hashtable)
                Dim address As Hashtable = If(data Is Nothing, Nothing, TryCast(data("Address"), Hashtable))
                If address Is Nothing Then Continue For
                For Each list As CDataCollection In New CDataCollection() {New Device.Address.CAbbrCollection, New Device.Address.CGroupAbbrCollection, New Device.Address.CProgramKeyCollection}
                    Dim items As ArrayList = TryCast(address(list.GetType().Name), ArrayList)
                    If items Is Nothing Then Continue For
                    For i As Integer = items.Count - 1 To 0 Step -1
                        Dim item As Hashtable = TryCast(items(i), Hashtable)
                        If item Is Nothing OrElse item("EditFlag") Is Nothing Then Continue For
                        Dim number As Integer = CDataObjectUtil.NumberOf(Convert.ToString(If(item("KeyNo"), If(item("GroupAbbrNo"), item("AbbrNo")))))
                        Dim flag As CEnumDefine.EEditFlag
                        If [Enum].TryParse(item("EditFlag").ToString(), True, flag) AndAlso flag = EmptyFlagOf(list, number) Then items.RemoveAt(i)
                    Next
                Next
            Next
        End Sub

        Public Shared Sub Save(ByVal hostAddress As String, ByVal device As CDevice)
            SetSimpleAuthMode(device)
            Directory.CreateDirectory(DeviceFolder(hostAddress))
            Dim f As String = DataFile(hostAddress)
            Dim values As Object = CDataObjectUtil.ToValues(device)
            DropEmptySlots(values)
            Using fs As New FileStream(f & ".tmp", FileMode.Create, FileAccess.Write)
                Call New BinaryFormatter().Serialize(fs, values)
            End Using
            If File.Exists(f) Then File.Delete(f)
            File.Move(f & ".tmp", f)
        End Sub

        ''' <summary>
        ''' The authentication modes the device reports (SimpleAuthenticateMode_ZusBK and
        ''' AuthenticateMode), worked out from what it holds: the authentication type and the local
        ''' mode the template gave (SimpleAuthenticateMode 0 none, 1 user, 2 user and track or user
        ''' barcode, 3 track, 4 track password). AuthenticateMode: Server is UserAuth with a track mode,
        ''' else UserAuthOnly; DeviceAndServer and DeviceAndExtServer are DeviceAuth (DeviceAuth_UserBarcode
        ''' with the user-barcode mode); MiddleServer is ICCSERVER; Device is LOCALDEVICE; no type NOAUTH.
        ''' </summary>
        Public Shared Sub SetSimpleAuthMode(ByVal dev As CDevice)
            For Each data As Device.CDeviceData In {dev.DeviceData, dev.DeviceDataVLAN}
                If data Is Nothing Then Continue For
                Dim a As Device.UserAuth.CAuthSetting = data.Authentication.AuthSetting
                Dim local As Integer = a.SimpleAuthenticateMode
                Dim track As Boolean = local >= 2 AndAlso local <= 4
                Dim barcode As Boolean = local = Device.UserAuth.CAuthSetting.EAuthModeSimple.UserBarcodeAuth
                a.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.NOAUTH
                Select Case a.AuthMode.AuthType
                    Case "Server"
                        a.AuthenticateMode = If(track, Device.UserAuth.CAuthSetting.EAuthMode.UserAuth, Device.UserAuth.CAuthSetting.EAuthMode.UserAuthOnly)
                    Case "DeviceAndServer", "DeviceAndExtServer"
                        a.AuthenticateMode = If(barcode, Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth_UserBarcode, Device.UserAuth.CAuthSetting.EAuthMode.DeviceAuth)
                    Case "MiddleServer"
                        a.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.ICCSERVER
                    Case "Device"
                        a.AuthenticateMode = Device.UserAuth.CAuthSetting.EAuthMode.LOCALDEVICE
                End Select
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

        Private Shared ReadOnly UnchangedFlags As String() = {"NORMAL", "OK", "NONE", "NONE_", "NOCHANGE", "NOEDIT", "NO_TYPE", "MATCHING", "READONLY", "NOEDITED", "UNDEFINED"}

        Private Shared Function FlagOf(ByVal item As Object) As String
            If item Is Nothing Then Return Nothing
            Dim p As MemberInfo = CDataObjectUtil.ValueMember(item.GetType(), "EditFlag")
            If p Is Nothing Then Return Nothing
            Return CDataObjectUtil.ValueOf(p, item).ToString().ToUpperInvariant()
        End Function

        ''' <summary>
        ''' Resets an item's EditFlag and its other edit flags (an authentication setting's
        ''' ServerEditFlag ...); with onlyEdited, only those of its other flags that say edited.
        ''' </summary>
        Private Shared Sub ResetFlag(ByVal item As Object, Optional ByVal onlyEdited As Boolean = False)
            If item Is Nothing Then Return
            For Each p As MemberInfo In CDataObjectUtil.ValueMembers(item.GetType())
                If Not p.Name.EndsWith("EditFlag") OrElse Not CDataObjectUtil.TypeOfValue(p).IsEnum Then Continue For
                If onlyEdited AndAlso (p.Name = "EditFlag" OrElse Not CDataObjectUtil.IsNamed(CType(CDataObjectUtil.ValueOf(p, item), [Enum]), CDataObjectUtil.EditedFlags)) Then Continue For
                CDataObjectUtil.SetValueOf(p, item, [Enum].ToObject(CDataObjectUtil.TypeOfValue(p), 0))
            Next
        End Sub

        ''' <summary>
        ''' The written address book entries (speed dials, groups, program keys, page names) whose slot a
        ''' file import prepared for writing: the plugin's File Import From File All leaves the slot of
        ''' the before-image (DeviceDataB02, B02VLAN) a blank placeholder flagged ADD. Set while one
        ''' write is merged.
        ''' </summary>
        <ThreadStatic()> Private Shared s_Imported As List(Of Object)

        ''' <summary>Merge of a written data set whose before-image is before (see s_Imported).</summary>
        Public Shared Function Merge(ByVal stored As Device.CDeviceData, ByVal written As Device.CDeviceData, ByVal before As Device.CDeviceData) As Device.CDeviceData
            s_Imported = New List(Of Object)
            If before IsNot Nothing Then
                Dim writtenLists As CDataCollection() = {written.Address.AbbrCollection, written.Address.GroupAbbrCollection, written.Address.ProgramKeyCollection, written.Address.ProgramPageNameInf.ProgramPageNameList}
                Dim beforeLists As CDataCollection() = {before.Address.AbbrCollection, before.Address.GroupAbbrCollection, before.Address.ProgramKeyCollection, before.Address.ProgramPageNameInf.ProgramPageNameList}
                For i As Integer = 0 To writtenLists.Length - 1
                    Dim w As IList = CType(writtenLists(i), IList)
                    Dim b As IList = CType(beforeLists(i), IList)
                    For n As Integer = 0 To Math.Min(w.Count, b.Count) - 1
                        Dim flag As Integer = Convert.ToInt32(CDataObjectUtil.ValueOf(CDataObjectUtil.ValueMember(b(n).GetType(), "EditFlag"), b(n)))
                        If flag = CEnumDefine.EEditFlag.ADD AndAlso b(n).Equals(Activator.CreateInstance(b(n).GetType())) Then s_Imported.Add(w(n))
                    Next
                Next
            End If
            Try
                Return CType(Merge(CObj(stored), CObj(written)), Device.CDeviceData)
            Finally
                s_Imported = Nothing
            End Try
        End Function

        ''' <summary>
        ''' The device's data after a write: an item (object or collection entry) with an EditFlag
        ''' is taken from the written data when its flag says it was added or changed, removed when
        ''' it says deleted; objects without an EditFlag or with an unchanged one (004 edits some settings
        ''' in place, or flags only a part or another *EditFlag of them) are walked member by member, their
        ''' plain values taken from the written data. Written items come back with their flags reset.
        ''' </summary>
        Public Shared Function Merge(ByVal stored As Object, ByVal written As Object) As Object
            If written Is Nothing Then Return stored
            If stored Is Nothing OrElse stored.GetType() IsNot written.GetType() Then
                ResetAll(written)
                Return written
            End If
            Dim flag As String = FlagOf(written)
            If flag IsNot Nothing AndAlso Not CDataObjectUtil.HasFlag(written, UnchangedFlags) Then
                ResetAll(written)
                Return written
            End If
            If IsSlotList(written) Then Return MergeSlots(CType(stored, CDataCollection), CType(written, CDataCollection))
            If TypeOf written Is CDataCollection Then
                Return MergeCollection(CType(stored, CDataCollection), CType(written, CDataCollection))
            End If
            If Not (TypeOf written Is CDataObject) Then Return written
            For Each p As MemberInfo In CDataObjectUtil.ValueMembers(written.GetType())
                CDataObjectUtil.SetValueOf(p, stored, Merge(CDataObjectUtil.ValueOf(p, stored), CDataObjectUtil.ValueOf(p, written)))
            Next
            ResetFlag(stored, True)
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
                ElseIf CDataObjectUtil.HasFlag(w, CDataObjectUtil.DeletedFlags) Then
                    ' deleted: the entry leaves the device
                ElseIf CDataObjectUtil.HasFlag(w, UnchangedFlags) AndAlso match IsNot Nothing Then
                    merged.Add(Merge(match, w))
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
            If IsSlotList(item) Then
                ' a slot list taken whole: each slot empty or registered, as a write of it leaves it
                Dim slots As IList = MergeSlots(CType(Activator.CreateInstance(item.GetType()), CDataCollection), CType(item, CDataCollection))
                CType(item, IList).Clear()
                For Each x As Object In slots
                    CType(item, IList).Add(x)
                Next
            ElseIf TypeOf item Is CDataCollection Then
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
