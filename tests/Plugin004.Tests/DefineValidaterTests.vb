' Tests the plugin's shared Validater. An Init* method loads one area's definitions into a shared
' Def* property, and that call must come before the area is read or checked. chkDefineItem checks
' one value against one definition item and leaves the reason in ErrorStatus and, for pattern
' failures, the offending characters in ErrorFormatPatternValue. Execute reports one failing item
' through ErrorItem_* and ErrorStatus, while Executes gathers failing entries into ErrorLists with
' their category, item and reason. Tests that change shared definitions, or the data folder, put
' them back in Finally by loading again, so later tests see the shipped rules.
Imports Xunit
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant

' The validator keeps its definitions and its last result in shared state, which the screens'
' tests use as well, so the tests of this assembly do not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The rules the screens' checks rest on, through Validater as the screens call it: the
''' definitions loaded by the Init* methods from the shipped definition file, then
''' Validater.chkDefineItem on a value typed into a screen.
''' </summary>
Public Class DefineValidaterTests

    <Fact>
    Public Sub PortNumberMustBeANumberInItsRange()
        ' The NTP area must be loaded before DefDeviceInfoDetail_Ntp holds its port item.
        Validater.InitDevicePermanentSetting_Ntp()
        Dim objPortNo = Validater.DefDeviceInfoDetail_Ntp.PortNo

        Assert.True(Validater.chkDefineItem("123", objPortNo))
        ' 65535 is the highest value that passes; 65536 just above it fails with MaxValue, and 0
        ' falls under the minimum.
        Assert.True(Validater.chkDefineItem("65535", objPortNo))
        Assert.False(Validater.chkDefineItem("0", objPortNo))
        ' ErrorStatus holds the reason of the last failing call only, so each status is read
        ' straight after its call.
        Assert.Equal(Fixed.ERR_STATUS.MinValue, Validater.ErrorStatus)
        Assert.False(Validater.chkDefineItem("65536", objPortNo))
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, Validater.ErrorStatus)
        ' Letters give the Numeric reason before any range is applied.
        Assert.False(Validater.chkDefineItem("12a", objPortNo))
        Assert.Equal(Fixed.ERR_STATUS.Numeric, Validater.ErrorStatus)
        ' Not required: an empty port passes.
        Assert.True(Validater.chkDefineItem("", objPortNo))
    End Sub

    <Fact>
    Public Sub RequiredNameMustBeGivenAndFitItsWidth()
        Validater.InitAddress_Abbr(False)
        Dim objName = Validater.DefAddress_Abbr.Name

        Assert.False(Validater.chkDefineItem("", objName))
        Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)
        ' 32 half-width characters fill the name's width exactly, and 33 exceed it.
        Assert.True(Validater.chkDefineItem(New String("a"c, 32), objName))
        Assert.False(Validater.chkDefineItem(New String("a"c, 33), objName))
        Assert.Equal(Fixed.ERR_STATUS.MaxLength, Validater.ErrorStatus)
        ' A full-width character counts two: 16 fit in 32, 17 do not.
        Assert.True(Validater.chkDefineItem(New String(ChrW(&H3042), 16), objName))
        Assert.False(Validater.chkDefineItem(New String(ChrW(&H3042), 17), objName))
    End Sub

    <Fact>
    Public Sub AddressesMustMatchTheirFormat()
        Validater.InitDevicePermanentSetting_TcpipGeneral(Nothing)
        Dim objIpAddress = Validater.DefDeviceInfoDetail_TcpipGeneral.Address.IpAddress

        Assert.True(Validater.chkDefineItem("192.168.1.10", objIpAddress))
        ' An octet of 300 fails as a FormatPattern mismatch, not as a range reason, so the address
        ' is judged by its pattern.
        Assert.False(Validater.chkDefineItem("192.168.1.300", objIpAddress))
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, Validater.ErrorStatus)
        ' An address of only three parts fails the pattern as well.
        Assert.False(Validater.chkDefineItem("192.168.1", objIpAddress))

        ' A telephone number is judged as a whole: no characters are named.
        Validater.InitDevicePermanentSetting_Admin()
        ' Digits, "-", "*" and "#" are accepted, and letters are not.
        Assert.True(Validater.chkDefineItem("03-1234*5#", Validater.DefDevicePermanentSetting_Admin.InternalTelephone))
        Assert.False(Validater.chkDefineItem("03-12AB", Validater.DefDevicePermanentSetting_Admin.InternalTelephone))
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, Validater.ErrorStatus)
        Assert.Equal("", Validater.ErrorFormatPatternValue)

        ' A PIN of digits names each character it does not allow, once, and a space as <SPC>.
        Validater.InitAuth_AuthUserSetting()
        ' The disallowed characters are "a" at the third position, the space at the fifth and "a"
        ' again at the seventh. The repeated "a" is dropped and the rest are joined by one space,
        ' which gives "a <SPC>".
        Assert.False(Validater.chkDefineItem("12a4 5a", Validater.DefAuth_AuthUserSetting.PINCode))
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, Validater.ErrorStatus)
        Assert.Equal("a <SPC>", Validater.ErrorFormatPatternValue)
        ' A passing check clears the characters left by the failure before it.
        Assert.True(Validater.chkDefineItem("1245", Validater.DefAuth_AuthUserSetting.PINCode))
        Assert.Equal("", Validater.ErrorFormatPatternValue)
    End Sub

    <Fact>
    Public Sub InitTakesTheDefinitionsOfTheDataFolderAndItsVariants()
        ' A fresh folder under the temp path, so the test's definition file cannot clash with
        ' another run.
        Dim strDataFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), "DefineTest" & Guid.NewGuid().ToString("N"))
        Dim strWsdl As String = IO.Path.Combine(strDataFolder, "Define", "HeliosRENNEVOPh21MRPlugin", "WSDL")
        IO.Directory.CreateDirectory(strWsdl)
        Try
            ' The rows are tab-separated: a line starting with "#", a plain port row of type int
            ' with 1 and 1024, a row qualified by [Europe] that makes the port required, and an
            ' enumeration row with "On,Off".
            IO.File.WriteAllLines(IO.Path.Combine(strWsdl, Schema.Constant.Parameter.SDKWSDLFileName.DefineItems), New String() {
                "# test definitions",
                "DeviceInfoDetail_Ntp.PortNo" & vbTab & "int" & vbTab & vbTab & vbTab & vbTab & vbTab & "1" & vbTab & "1024" & vbTab & vbTab,
                "DeviceInfoDetail_Ntp[Europe].PortNo" & vbTab & vbTab & vbTab & "1" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab,
                "DeviceInfoDetail_Ntp.AutoTimeSetting" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "On,Off"})
            ' With the shipped definitions, 8080 is an allowed NTP port.
            Validater.InitDevicePermanentSetting_Ntp()
            Assert.True(Validater.chkDefineItem("8080", Validater.DefDeviceInfoDetail_Ntp.PortNo))

            ' Init names the data folder and loads the areas loaded so far again.
            Validater.Init(strDataFolder, "Japan", True, "127.0.0.1")
            ' After Init the port row written above applies, and 8080 is over its 1024.
            Assert.False(Validater.chkDefineItem("8080", Validater.DefDeviceInfoDetail_Ntp.PortNo))
            Assert.Equal(Fixed.ERR_STATUS.MaxValue, Validater.ErrorStatus)
            ' The Japan area has no row of its own, so the port stays optional.
            Assert.True(Validater.chkDefineItem("", Validater.DefDeviceInfoDetail_Ntp.PortNo))
            ' "off" matches the listed "Off", so the enumeration match ignores case.
            Assert.True(Validater.chkDefineItem("off", Validater.DefDeviceInfoDetail_Ntp.AutoTimeSetting))
            ' A value missing from the list fails with EnumValue.
            Assert.False(Validater.chkDefineItem("Auto", Validater.DefDeviceInfoDetail_Ntp.AutoTimeSetting))
            Assert.Equal(Fixed.ERR_STATUS.EnumValue, Validater.ErrorStatus)

            ' The market area's rows apply after the plain ones: in Europe the port is required.
            Validater.Init(strDataFolder, "Europe", True, "127.0.0.1")
            ' The empty port that passed under Japan now fails with Necessary.
            Assert.False(Validater.chkDefineItem("", Validater.DefDeviceInfoDetail_Ntp.PortNo))
            Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)
        Finally
            ' Back to the definitions shipped beside the plugin.
            Validater.Init(IO.Path.GetDirectoryName(New Uri(GetType(Validater).Assembly.CodeBase).LocalPath), "", True, "")
            IO.Directory.Delete(strDataFolder, True)
        End Try
        ' 8080 passes again, which shows the shipped port definition is back.
        Assert.True(Validater.chkDefineItem("8080", Validater.DefDeviceInfoDetail_Ntp.PortNo))
    End Sub

    <Fact>
    Public Sub ACopiedDefinitionTakesItsOwnRulesApartFromItsSource()
        Validater.InitAuth_AuthSetting()
        Validater.InitDevicePermanentSetting_Scan()
        Try
            ' The copy's IP range start address, department type and mail text get rules of their
            ' own; the source's rules stay as loaded and Equals tells the two apart.
            Dim objAuth = Validater.DefAuth_AuthSetting
            ' A fresh copy is equal to its source, so Equals compares the rules rather than
            ' identity.
            Dim objAuthCopy = objAuth.Copy()
            Assert.True(objAuthCopy.Equals(objAuth))
            Dim objRange = objAuthCopy.CommonMode.IPAddressRangeSettings.IPAddressRangeList.AddressRange
            ' The copy's StartAddress is given a copy of its own before its rule changes; the
            ' source's item still lets an empty value pass.
            objRange.StartAddress = objRange.StartAddress.Copy()
            objRange.StartAddress.Necessary = True
            Assert.False(Validater.chkDefineItem("", objRange.StartAddress))
            Assert.True(Validater.chkDefineItem("", objAuth.CommonMode.IPAddressRangeSettings.IPAddressRangeList.AddressRange.StartAddress))
            ' Once one rule differs, CommonMode of the copy and of the source are no longer equal.
            Assert.False(objAuthCopy.CommonMode.Equals(objAuth.CommonMode))

            ' The TrackType item of the copy is changed in place, yet the source's TrackType still
            ' accepts an empty value.
            objAuthCopy.TrackMode.TrackType.Necessary = True
            Assert.False(Validater.chkDefineItem("", objAuthCopy.TrackMode.TrackType))
            Assert.True(Validater.chkDefineItem("", objAuth.TrackMode.TrackType))
            Assert.False(objAuthCopy.TrackMode.Equals(objAuth.TrackMode))

            Dim objScan = Validater.DefDevicePermanentSetting_Scan
            Dim objScanCopy = objScan.Copy()
            ' MaxLength is held as text; "10" lets 10 characters pass, and 11 exceed it only in
            ' the copy.
            objScanCopy.ContentInfoList.ContentInfo.Content.MaxLength = "10"
            Assert.False(Validater.chkDefineItem(New String("a"c, 11), objScanCopy.ContentInfoList.ContentInfo.Content))
            Assert.True(Validater.chkDefineItem(New String("a"c, 11), objScan.ContentInfoList.ContentInfo.Content))
            Assert.False(objScanCopy.Equals(objScan))
        Finally
            ' Loading both areas again drops any change made above, so later tests read the
            ' shipped rules.
            Validater.InitAuth_AuthSetting()
            Validater.InitDevicePermanentSetting_Scan()
        End Try
    End Sub

End Class

''' <summary>
''' The area checks as the screens run them (Validater.Execute/Executes on the device object):
''' which entries reach the error list, with which area, item and reason.
''' </summary>
Public Class DefineExecuteTests

    <Fact>
    Public Sub NtpCheckListsEveryFailingItemOfItsArea()
        Validater.InitDevicePermanentSetting_Ntp()
        Dim objNtp As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CNtp
        ' A host name and port 123 that pass give True and an empty ErrorLists.
        objNtp.ServerAddress = "ntp.example.com"
        objNtp.PortNo = "123"
        Assert.True(Validater.Executes(objNtp))
        Assert.Equal(0, Validater.ErrorLists.Count)

        ' A host name may not end with "-"; the port is out of range: two entries.
        objNtp.ServerAddress = "ntp-"
        objNtp.PortNo = "70000"
        Assert.False(Validater.Executes(objNtp))
        Assert.Equal(2, Validater.ErrorLists.Count)
        ' The entries follow the order of the checks: the address first, then the port, each
        ' tagged with the NTP category.
        Dim objAddress = DirectCast(Validater.ErrorLists(0), ErrorListItem)
        Assert.Equal(Fixed.CATEGORY.NTP, objAddress.ErrorCatecory)
        Assert.Equal(Fixed.NTP.ServerAddress, objAddress.ErrorItem_NTP)
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, objAddress.ErrorStatus)
        Dim objPort = DirectCast(Validater.ErrorLists(1), ErrorListItem)
        Assert.Equal(Fixed.NTP.PortNo, objPort.ErrorItem_NTP)
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, objPort.ErrorStatus)
    End Sub

    <Fact>
    Public Sub ProxyHostNameIsCheckedForItsForm()
        Validater.InitDevicePermanentSetting_WebDav()
        Dim objWebDav As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWebDavSetting
        ' An underscore inside the host name is accepted.
        objWebDav.Proxy.ServerAddress = "proxy_1.example.com"
        Assert.True(Validater.Executes(objWebDav))

        ' A leading underscore, an empty label between two dots, and a space are each refused.
        For Each strAddress As String In New String() {"_proxy", "proxy..example", "pro xy"}
            objWebDav.Proxy.ServerAddress = strAddress
            Assert.False(Validater.Executes(objWebDav))
            ' Each pass reads the last entry and expects it to name the proxy address with
            ' FormatPattern.
            Dim objItem = DirectCast(Validater.ErrorLists(Validater.ErrorLists.Count - 1), ErrorListItem)
            Assert.Equal(Fixed.WEBDAV.Proxy_ServerAddress, objItem.ErrorItem_WEBDAV)
            Assert.Equal(Fixed.ERR_STATUS.FormatPattern, objItem.ErrorStatus)
        Next
        ' An IPv6 literal is accepted as the proxy address.
        objWebDav.Proxy.ServerAddress = "fe80::1"
        Assert.True(Validater.Executes(objWebDav))
    End Sub

    <Fact>
    Public Sub FilterRangeStopsAtTheFirstBadAddress()
        Validater.InitDevicePermanentSetting_Filtering()
        Dim objRange As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange
        objRange.Index = "1"
        objRange.AddressType = "IPv4"
        objRange.IPv4Address.StartAddress = "10.0.0.1"
        objRange.IPv4Address.EndAddress = "10.0.0.20"
        ' Index 1, type IPv4 and two valid addresses pass.
        Assert.True(Validater.Execute(objRange))

        objRange.IPv4Address.StartAddress = "10.0.0.256"
        objRange.IPv4Address.EndAddress = "10.0.0"
        ' Both addresses are bad, but only the start address is reported, because Execute stops at
        ' the first failure.
        Assert.False(Validater.Execute(objRange))
        Assert.Equal(Fixed.ADDRESSRANGE.AddressIpv4Start, Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING)
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, Validater.ErrorStatus)

        ' An address type the check does not know is refused as a whole.
        objRange.AddressType = "Fqdn"
        Assert.False(Validater.Execute(objRange))
        ' An unknown type is reported against the Address item rather than one of its parts.
        Assert.Equal(Fixed.ADDRESSRANGE.Address, Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING)

        objRange.AddressType = "IPv4"
        objRange.IPv4Address.StartAddress = "10.0.0.1"
        ' The end address still holds the three-part value set above, yet the index is reported,
        ' so the index is checked ahead of the addresses.
        objRange.Index = "0"
        Assert.False(Validater.Execute(objRange))
        Assert.Equal(Fixed.ADDRESSRANGE.Index, Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING)
        Assert.Equal(Fixed.ERR_STATUS.MinValue, Validater.ErrorStatus)
    End Sub

    <Fact>
    Public Sub FilterListAddressWithAnOverlongPartIsListed()
        Validater.InitDevicePermanentSetting_Filtering()
        Dim objFiltering As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CIPFiltering
        ' The last parts 2555555555 and 3000000000 are both larger than Integer.MaxValue,
        ' 2147483647.
        objFiltering.Admission.AddressRangeList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange With {.Index = "1", .StartAddress = "10.0.0.1", .EndAddress = "10.0.0.2555555555"})
        objFiltering.Rejection.AddressRangeList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange With {.Index = "1", .StartAddress = "10.0.0.1", .EndAddress = "10.0.0.3000000000"})
        ' A typed part too long for a number is an entry in the list, not an exception.
        Assert.False(Validater.Executes(objFiltering))
        ' The admission and the rejection lists each get an entry of their own for their end
        ' address.
        Assert.Contains(Validater.ErrorLists.Cast(Of ErrorListItem)(), Function(e) e.ErrorItem_FILTERING = Fixed.FILTERING.Admission_AddressRangeList_AddressRange_EndAddress)
        Assert.Contains(Validater.ErrorLists.Cast(Of ErrorListItem)(), Function(e) e.ErrorItem_FILTERING = Fixed.FILTERING.Rejection_AddressRangeList_AddressRange_EndAddress)
    End Sub

    <Fact>
    Public Sub BonjourNameLongerThanItsLimitIsListed()
        Validater.InitDevicePermanentSetting_Bonjour()
        Dim objBonjour As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.CBonjour
        objBonjour.IsEnable = True
        ' 64 characters is the longest name that passes.
        objBonjour.BonjourName = New String("b"c, 64)
        Assert.True(Validater.Executes(objBonjour))

        objBonjour.BonjourName = New String("b"c, 65)
        Assert.False(Validater.Executes(objBonjour))
        ' Assert.Single requires exactly one entry, so the failing name is the only one listed.
        Dim objItem = DirectCast(Assert.Single(Validater.ErrorLists), ErrorListItem)
        Assert.Equal(Fixed.CATEGORY.BONJOUR, objItem.ErrorCatecory)
        Assert.Equal(Fixed.BONJOUR.BonjourName, objItem.ErrorItem_BONJOUR)
        Assert.Equal(Fixed.ERR_STATUS.MaxLength, objItem.ErrorStatus)
    End Sub

    <Fact>
    Public Sub UserNeedsANameThatIsNotReserved()
        Validater.InitAuth_AuthUserSetting()
        Dim objUser As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthUserSetting
        objUser.AuthNo = "1"
        objUser.UserName = ""
        Assert.False(Validater.Execute(objUser))
        ' An empty user name fails as a missing value.
        Assert.Equal(Fixed.AUTH_USER_SETTING.UserName, Validater.ErrorItem_AUTH_USER_SETTING)
        Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)

        objUser.UserName = "admin"
        Assert.False(Validater.Execute(objUser))
        ' A reserved name such as "admin" has its own reason, USER_NAME_WORD, instead of a pattern
        ' reason.
        Assert.Equal(Fixed.ERR_STATUS.USER_NAME_WORD, Validater.ErrorStatus)

        ' The checks stop at the first failure: a bad PIN is reported once the name is fine.
        objUser.UserName = "Suzuki"
        objUser.PINCode = "12x4"
        Assert.False(Validater.Execute(objUser))
        Assert.Equal(Fixed.AUTH_USER_SETTING.PINCode, Validater.ErrorItem_AUTH_USER_SETTING)
        ' Only the one disallowed character of "12x4" is named.
        Assert.Equal("x", Validater.ErrorFormatPatternValue)
    End Sub

    <Fact>
    Public Sub AbbreviatedDialNeedsAName()
        Validater.InitAddress_Abbr(False)
        Dim objAbbr As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.CAbbr
        objAbbr.AbbrNo = "1"
        objAbbr.Name = ""
        ' An empty name with a valid number fails on the Name item.
        Assert.False(Validater.Execute(objAbbr, False))
        Assert.Equal(Fixed.ABBR.Name, Validater.ErrorItem_ABBR)
        Assert.Equal(Fixed.ERR_STATUS.Necessary, Validater.ErrorStatus)

        objAbbr.AbbrNo = "x"
        ' The name is still empty, yet the non-numeric number is reported, so the number is
        ' checked before the name.
        Assert.False(Validater.Execute(objAbbr, False))
        Assert.Equal(Fixed.ABBR.AbbrNo, Validater.ErrorItem_ABBR)
        Assert.Equal(Fixed.ERR_STATUS.Numeric, Validater.ErrorStatus)
    End Sub

    <Fact>
    Public Sub PrintEasyServerChecksSslPortOnlyWithSslAndTheLdapUser()
        Validater.InitAuth_PrintEasyAuthentication()
        Dim objPrintEasy As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CPrintEasyAuthentication
        objPrintEasy.ServerSetting.TimeOut = "30"
        objPrintEasy.ServerSetting.ServerAddress = "ldap.example.com"
        objPrintEasy.ServerSetting.PortNo = "389"
        ' With SSL off, the SSL port "0" is not checked and the whole server setting passes.
        objPrintEasy.ServerSetting.SslPortNo = "0"
        objPrintEasy.ServerSetting.IsSslOn = False
        Assert.True(Validater.Executes(objPrintEasy))

        ' The SSL port is checked once SSL is on.
        objPrintEasy.ServerSetting.IsSslOn = True
        Assert.False(Validater.Executes(objPrintEasy))
        ' The same "0" now fails, and the entry is reported under an AUTH_SETTING item.
        Assert.Equal(Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_SslPortNo, Validater.ErrorItem_AUTH_SETTING)

        ' A valid SSL port is set first, so only the 65-character LDAP domain name can fail.
        objPrintEasy.ServerSetting.SslPortNo = "636"
        objPrintEasy.ServerSetting.LdapUser.DomainName = New String("d"c, 65)
        Assert.False(Validater.Executes(objPrintEasy))
        Assert.Equal(Fixed.AUTH_SETTING.AuthMode_PrintEasyAuthenticationServerSetting_LdapUser_DomainName, Validater.ErrorItem_AUTH_SETTING)
    End Sub

    <Fact>
    Public Sub ActiveDirectoryServerChecksItsSiteAndHostNames()
        Validater.InitAuth_AuthSettingServerInfo()
        Dim objServer As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthenticationServerInfo
        objServer.Index = "1"
        objServer.ServerType = "ActiveDirectory"
        objServer.ActiveDirectoryInfo.ActiveDirectoryDomain = "example.local"
        objServer.ActiveDirectoryInfo.ActiveDirectoryTimeout = "30"
        objServer.ActiveDirectoryInfo.ActiveDirectorySiteName = New String("s"c, 64)
        objServer.ActiveDirectoryInfo.ActiveDirectoryDCHostName = New String("d"c, 64)
        ' 64 characters for both the site name and the DC host name pass.
        Assert.True(Validater.Execute(objServer))

        ' Site name and DC host name are held to their own 64-character limits.
        objServer.ActiveDirectoryInfo.ActiveDirectorySiteName = New String("s"c, 65)
        Assert.False(Validater.Execute(objServer))
        Assert.Equal(Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectorySiteName, Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO)
        Assert.Equal(Fixed.ERR_STATUS.MaxLength, Validater.ErrorStatus)

        ' The site name goes back to a short value, so only the DC host name's limit is exercised.
        objServer.ActiveDirectoryInfo.ActiveDirectorySiteName = "Tokyo"
        objServer.ActiveDirectoryInfo.ActiveDirectoryDCHostName = New String("d"c, 65)
        Assert.False(Validater.Execute(objServer))
        Assert.Equal(Fixed.AUTH_SETTING_AUTHENTICATION_SERVER_INFO.ActiveDirectoryInfo_ActiveDirectoryDCHostName, Validater.ErrorItem_AUTH_SETTING_AUTHENTICATION_SERVER_INFO)
    End Sub

    <Fact>
    Public Sub SizeCounterErrorsNameTheSizeCounterItems()
        Validater.InitAuth_AuthCounter()
        Validater.InitAuth_TrackCounter()
        Try
            ' A size counter entry needs a size code and a numeric count; a track holds two size entries at most.
            Dim objUserSize = Validater.DefAuth_AuthCounter.TotalSizeCounterList.SizeCounter
            ' The shared counter definitions are changed so that the size code is required and the
            ' count must be an int. Finally loads them again.
            objUserSize.SizeCode.Necessary = True
            objUserSize.Count.TypeName = "int"
            Dim objTrackSize = Validater.DefAuth_TrackCounter.TotalSizeCounterList.SizeCounter
            objTrackSize.SizeCode.Necessary = True
            objTrackSize.Count.TypeName = "int"
            ' A track may hold at most two size entries under this test's rule.
            Validater.DefAuth_TrackCounter.TotalSizeCounterList.ArraySize.Max = "2"

            Dim objUser As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthCounter With {.AuthNo = "1"}
            Dim objUserEntry As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter With {.SizeCode = "A4", .Count = "10"}
            objUser.TotalSizeCounterList.Add(objUserEntry)
            ' One entry with size "A4" and count "10" passes.
            Assert.True(Validater.Execute(objUser))
            objUserEntry.SizeCode = ""
            Assert.False(Validater.Execute(objUser))
            Assert.Equal(Fixed.AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode, Validater.ErrorItem_AUTH_COUNTER)
            objUserEntry.SizeCode = "A4"
            ' "ten" is not an int, so the count item is reported.
            objUserEntry.Count = "ten"
            Assert.False(Validater.Execute(objUser))
            Assert.Equal(Fixed.AUTH_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count, Validater.ErrorItem_AUTH_COUNTER)

            Dim objTrack As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTrackCounter
            Dim objTrackEntry As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter With {.SizeCode = "A4", .Count = "10"}
            objTrack.TotalSizeCounterList.Add(objTrackEntry)
            Assert.True(Validater.Execute(objTrack))
            objTrackEntry.SizeCode = ""
            Assert.False(Validater.Execute(objTrack))
            Assert.Equal(Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_SizeCode, Validater.ErrorItem_TRACK_COUNTER)
            objTrackEntry.SizeCode = "A4"
            objTrackEntry.Count = "ten"
            Assert.False(Validater.Execute(objTrack))
            Assert.Equal(Fixed.TRACK_COUNTER.TotalSizeCounterList_TotalSizeCounter_Count, Validater.ErrorItem_TRACK_COUNTER)
            ' The count is set back so that only the array size can fail.
            objTrackEntry.Count = "10"
            For i As Integer = 1 To 2
                objTrack.TotalSizeCounterList.Add(New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CTotalSizeCounter With {.SizeCode = "A3", .Count = "1"})
            Next
            ' The loop adds two entries to the one already there: three entries, one over the
            ' maximum of 2.
            Assert.False(Validater.Execute(objTrack))
            Assert.Equal(Fixed.TRACK_COUNTER.TotalSizeCounterList_ArraySize, Validater.ErrorItem_TRACK_COUNTER)
        Finally
            Validater.InitAuth_AuthCounter()
            Validater.InitAuth_TrackCounter()
        End Try
    End Sub

    <Fact>
    Public Sub AuthCacheExpiryOutOfItsRangeFails()
        Validater.InitAuth_AuthSetting()
        Dim objAuthMode As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter.CAuthMode
        objAuthMode.IsAuthenticationCash = True
        objAuthMode.CashExpirationDate = "30"
        objAuthMode.ServerReconnectSetting.IntervalTime = "60"
        ' A cache expiry of 30 with an interval of 60 passes.
        Assert.True(Validater.Executes(objAuthMode))

        ' The expiry runs from 1 to 999: the entry is listed and the check fails.
        objAuthMode.CashExpirationDate = "1000"
        Assert.False(Validater.Executes(objAuthMode))
        ' Only the expiry fails, so exactly one entry is listed, with MaxValue.
        Dim objItem = DirectCast(Assert.Single(Validater.ErrorLists), ErrorListItem)
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, objItem.ErrorStatus)
    End Sub

    <Fact>
    Public Sub PfsRowAloneInItsListIsChecked()
        Validater.InitDevicePermanentSetting_TcpipGeneral(Nothing)
        Dim objPfs As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo
        objPfs.Index = "1"
        objPfs.Address = "192.168.1.10"
        objPfs.PreSharedKey = "secret"
        objPfs.CapsuleMode = "Tunnel"
        Dim objPfsList As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfoList
        objPfsList.Add(objPfs)
        ' No other row holds the address, so there is nothing it could clash with.
        Dim strError As String = Nothing
        ' strError goes in as Nothing and comes back as an empty string when the row passes.
        Assert.True(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CAdmin.PfsInfoValidator(objPfs, objPfsList, strError, False))
        Assert.Equal("", strError)
    End Sub

    <Fact>
    Public Sub EmptyPasswordIsRefusedUnderThePasswordRules()
        ' No minimum length: an empty user or department password is refused, not an exception.
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CUser.PasswordAgreementOk("", "0"))
        ' The department check refuses an empty password as well.
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CTrack.PasswordAgreementOk("", ""))
        ' The four-letter password "aaaa" is also refused.
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CUser.PasswordAgreementOk("aaaa", "0"))
    End Sub

    <Fact>
    Public Sub FtpPortWithADecimalPointIsAnInputError()
        Validater.InitAddress_Abbr(False)
        Dim objAddressInfo As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter.CAddressInfo
        ' A decimal point makes the value fail the type check: the error key is
        ' "ValidateError_ErrorInput" and ErrorStatus is Type.
        objAddressInfo.FtpServerMode.PortNo = "21.5"
        Dim strError As String = ""
        Assert.False(DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility.CValidateError.CheckPortNumberFtp(objAddressInfo, strError, Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode.PortNo))
        Assert.Equal("ValidateError_ErrorInput", strError)
        Assert.Equal(Fixed.ERR_STATUS.Type, Validater.ErrorStatus)
    End Sub

    <Fact>
    Public Sub TcpipCheckTakesIpsecListsThatAreNotSetAsEmpty()
        Validater.InitDevicePermanentSetting_TcpipGeneral(Nothing)
        Dim objTcpip As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral
        ' The result and entry count of a new object, whatever they are, are the baseline.
        Dim blnEmpty As Boolean = Validater.Executes(objTcpip)
        Dim intEmpty As Integer = Validater.ErrorLists.Count

        ' IPsec SA and PFS lists that are not set give the result of empty ones.
        objTcpip.Ipsec.IpsecSa.IpsecSaInfoList = Nothing
        objTcpip.Ipsec.CorrespondencePartAddress.PfsInfoList = Nothing
        ' With both lists set to Nothing, the check neither throws nor changes its result or
        ' count.
        Assert.Equal(blnEmpty, Validater.Executes(objTcpip))
        Assert.Equal(intEmpty, Validater.ErrorLists.Count)
    End Sub

End Class

''' <summary>The IPv6 address screen's check: address formats and the prefix length range.</summary>
Public Class DefineIpv6Tests

    <Fact>
    Public Sub Ipv6AddressesAndPrefixAreChecked()
        Validater.InitDevicePermanentSetting_TcpipGeneral(Nothing)
        Dim objIpv6 As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address
        objIpv6.GlobalAddress = "2001:db8::1"
        objIpv6.PrefixLength = "64"
        objIpv6.GatewayAddress = "fe80::1"
        ' A global address, prefix 64 and a link-local gateway pass.
        Assert.True(Validater.Executes(objIpv6))

        ' The "g" is not a hexadecimal digit, and 129 is above the largest prefix length that
        ' passes.
        objIpv6.GlobalAddress = "2001:db8::g1"
        objIpv6.PrefixLength = "129"
        Assert.False(Validater.Executes(objIpv6))
        ' Both failures are listed, the address first and then the prefix, under the
        ' TCPIP_GENERAL_IPV6 category.
        Assert.Equal(2, Validater.ErrorLists.Count)
        Dim objAddress = DirectCast(Validater.ErrorLists(0), ErrorListItem)
        Assert.Equal(Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_GlobalAddress, objAddress.ErrorItem_TCPIP_GENERAL_IPV6)
        Assert.Equal(Fixed.ERR_STATUS.FormatPattern, objAddress.ErrorStatus)
        Dim objPrefix = DirectCast(Validater.ErrorLists(1), ErrorListItem)
        Assert.Equal(Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_PrefixLength, objPrefix.ErrorItem_TCPIP_GENERAL_IPV6)
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, objPrefix.ErrorStatus)
        Assert.Equal(Fixed.CATEGORY.TCPIP_GENERAL_IPV6, objPrefix.ErrorCatecory)
    End Sub

End Class

''' <summary>
''' The power check (sleep screen): an entry of the error list names the definition item whose rule
''' the value broke, by which the admin screens find the editor to mark; an entry of a check made
''' without a definition item names none.
''' </summary>
Public Class DefinePowerTests

    <Fact>
    Public Sub ErrorEntriesNameTheBrokenDefinitionItem()
        Validater.InitDevicePermanentSetting_Power(False, Nothing)
        Dim objPower As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.CPower
        objPower.LowPower.Value = "30"
        objPower.SleepMode.Value = "30"
        ' Two values of 30 pass the power check.
        Assert.True(Validater.Executes(objPower, False, False))

        objPower.LowPower.Value = "241"
        ' 241 is over the low power maximum, so the entry is MaxValue.
        Assert.False(Validater.Executes(objPower, False, False))
        Dim objEntry = DirectCast(Validater.ErrorLists(0), ErrorListItem)
        Assert.Equal(Fixed.ERR_STATUS.MaxValue, objEntry.ErrorStatus)
        ' Assert.Same requires the entry to hold the very definition item loaded into
        ' DefDevicePermanentSetting_Power, not an equal copy.
        Assert.Same(Validater.DefDevicePermanentSetting_Power.LowPower.Value, objEntry.DefineItem)

        Validater.InitDevicePermanentSetting_WebService()
        Dim objWebService As New DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CWebService
        ' An empty friendly name fails a check that is tied to no definition item, so its entry's
        ' DefineItem is Nothing.
        objWebService.FriendlyName = ""
        Assert.False(Validater.Executes(objWebService))
        Assert.Null(DirectCast(Validater.ErrorLists(0), ErrorListItem).DefineItem)
    End Sub

End Class
