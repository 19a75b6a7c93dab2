' Fills the shared Def* holders, one per setting area, from the rows of a tab-separated definition
' file. Each Init* method calls loadDefine, which registers that method as the area's loader,
' builds a new holder and sets every item whose row key begins with the area prefix, resolving the
' rest of the key by reflection in findItem. getRows reads the file once and caches the rows for
' every later load. Init points the file controller at a new folder, clears that cache and reruns
' every loader registered so far, so an area is reloaded only if its Init* method ran at least
' once before.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Utilitys
Imports V719 = DRADEVIO.bt.psa.v4.DataObjectV719

Namespace Define
    ''' <summary>
    ''' The plugin's validator. The Init* methods load the definition of one setting area (its
    ''' Def* holder: one CDefineItem per item, with type, required flag, lengths, range, pattern
    ''' and list of values) from the definition file; Execute/Executes check a device object of
    ''' that area with the area's check in Define/Valid and leave the outcome in ErrorLists,
    ''' ErrorStatus, ErrorArrayPoint and ErrorFormatPatternValue.
    ''' Definition file (SDKWSDLFileName.DefineItems in DefineFileController.WSDLFolderPath): one
    ''' item per line, tab separated: key, type, item check off ("1"), required ("1"), min length,
    ''' max length, min, max, pattern, values (comma separated). The key is the area (the Def*
    ''' name without "Def") and the item's property path, e.g. "DeviceInfoDetail_Ntp.PortNo"; an
    ''' area may carry a variant in brackets ("DevicePermanentSetting_Fax[Japan].Information.Tti"),
    ''' applied after the plain rows when the Init argument or the market area names it. Empty
    ''' lines and lines starting with "#" are skipped.
    ''' </summary>
    Partial Public Class Validater
        Inherits Valid.Check.CommonCheck

#Region "Definitions"
        ''' <summary>
        ''' Every holder starts as a plain New object, so a Def* field can be read before its Init*
        ''' runs, but none of its items have been set from the file yet. Each Init* replaces the
        ''' field with a new object, so a reference to an older holder kept elsewhere keeps the
        ''' older definitions.
        ''' </summary>
        Public Shared DefAddress_Abbr As New Objects.Address.CAbbr
        Public Shared DefAddress_GroupAbbr As New Objects.Address.CGroupAbbr
        Public Shared DefAddress_ProgramKey As New Objects.Address.CProgramKey
        Public Shared DefAddress_PageNameList As New Objects.Address.CProgramPageName
        Public Shared DefAuth_AuthSetting As New Objects.Auth.CAuthSetting
        Public Shared DefAuth_CashExpirationDate As New Objects.Auth.Parameter.AuthSetting.CAuthCashExpirationDate
        Public Shared DefAuth_AuthSettingServerInfo As New Objects.Auth.Parameter.AuthSetting.CAuthenticationServerInfo
        Public Shared DefAuth_ServerSetting As New Objects.Auth.Parameter.AuthSetting.CServerSetting
        Public Shared DefAuth_ServerSettingGroupInfo As New Objects.Auth.Parameter.AuthSetting.CServerGroupInfo
        Public Shared DefAuth_SimpleServerGroupInfo As New Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupInfo
        Public Shared DefAuth_SimpleServerGroupServerInfo As New Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupServerInfo
        Public Shared DefAuth_IccServerGroupInfo As New Objects.Auth.Parameter.AuthSetting.CIccServerGroupInfo
        Public Shared DefAuth_IccServerGroupServerInfo As New Objects.Auth.Parameter.AuthSetting.CIccServerGroupServerInfo
        Public Shared DefAuth_TrackSetting As New Objects.Auth.CTrackSetting
        Public Shared DefAuth_TrackCounter As New Objects.Auth.CTrackCounter
        Public Shared DefAuth_AuthUserSetting As New Objects.Auth.CAuthUserSetting
        Public Shared DefAuth_AuthCounter As New Objects.Auth.CAuthCounter
        Public Shared DefAuth_AuthDataSearch As New Objects.Auth.Parameter.AuthSetting.CAuthDataSearch
        Public Shared DefAuth_PrintEasyAuthentication As New Objects.Auth.Parameter.AuthSetting.CPrintEasyAuthentication
        Public Shared DefDeviceInfoDetail_System As New Objects.DeviceInfoDetail.CSystem
        Public Shared DefDeviceInfoDetail_Bonjour As New Objects.DeviceInfoDetail.CBonjour
        Public Shared DefDeviceInfoDetail_Filtering As New Objects.DeviceInfoDetail.CFiltering
        Public Shared DefDeviceInfoDetail_FtpClient As New Objects.DeviceInfoDetail.CFtpClient
        Public Shared DefDeviceInfoDetail_Ipp As New Objects.DeviceInfoDetail.CIpp
        Public Shared DefDeviceInfoDetail_Ldap As New Objects.DeviceInfoDetail.CLdap
        Public Shared DefDeviceInfoDetail_MailReceive As New Objects.DeviceInfoDetail.CMailReceive
        Public Shared DefDeviceInfoDetail_MailSend As New Objects.DeviceInfoDetail.CMailSend
        Public Shared DefDeviceInfoDetail_Ntp As New Objects.DeviceInfoDetail.CNtp
        Public Shared DefDeviceInfoDetail_RawPort As New Objects.DeviceInfoDetail.CRawPort
        Public Shared DefDeviceInfoDetail_Snmp As New Objects.DeviceInfoDetail.CSnmp
        Public Shared DefDeviceInfoDetail_TcpipGeneral As New Objects.DeviceInfoDetail.CTcpipGeneral
        Public Shared DefDeviceInfoDetail_TcpSocket As New Objects.DeviceInfoDetail.CTcpSocket
        Public Shared DefDeviceInfoDetail_WindowsNetwork As New Objects.DeviceInfoDetail.CWindowsNetwork
        Public Shared DefDeviceInfoDetail_SMime As New Objects.DeviceInfoDetail.CSMime
        Public Shared DefDeviceInfoDetail_MailReceiveSmtp As New Objects.DeviceInfoDetail.CMailReceiveSmtp
        Public Shared DefDeviceInfoDetail_WebDav As New Objects.DeviceInfoDetail.CWebDavSetting
        Public Shared DefDeviceInfoDetail_WebDavServer As New Objects.DeviceInfoDetail.CWebDavServerSetting
        Public Shared DefDeviceInfoDetail_WebService As New Objects.DeviceInfoDetail.CWebServiceSetting
        Public Shared DefDevicePermanentSetting_Scan As New Objects.DevicePermanentSetting.CScan
        Public Shared DefDevicePermanentSetting_Admin As New Objects.DevicePermanentSetting.CAdmin
        Public Shared DefDevicePermanentSetting_Box As New Objects.DevicePermanentSetting.CBox
        Public Shared DefDevicePermanentSetting_AppGroup As New Objects.DevicePermanentSetting.CAppGroup
        Public Shared DefDevicePermanentSetting_RegAppList As New Objects.DevicePermanentSetting.CRegAppList
        Public Shared DefDevicePermanentSetting_DateTime As New Objects.DevicePermanentSetting.CDateTime
        Public Shared DefDevicePermanentSetting_Fax As New Objects.DevicePermanentSetting.CFax
        Public Shared DefDevicePermanentSetting_FaxLineList As New Objects.DevicePermanentSetting.Parameter.Fax.CLineList
        Public Shared DefDevicePermanentSetting_Power As New Objects.DevicePermanentSetting.CPower
        Public Shared DefDevicePermanentSetting_WeeklyTimer As New Objects.DevicePermanentSetting.CWeeklyTimer
        Public Shared DefDevicePermanentSetting_WorkingDayInf As New Objects.DevicePermanentSetting.CWorkingDayInf
        Public Shared DefDevicePermanentSetting_NetworkFax As New Objects.DevicePermanentSetting.CNetworkFax
        Public Shared DefDevicePermanentSetting_ReferLicence As New Objects.DevicePermanentSetting.CReferLicence
        Public Shared DefDevicePermanentSetting_AndroidPanel As New Objects.DevicePermanentSetting.CAndroidPanel
#End Region

#Region "Definition file"
        ''' <summary>The rows of the definition file, read once per folder.</summary>
        Private Shared m_Rows As List(Of String()) = Nothing
        ''' <summary>Market area given by Init; its rows' variant applies to every area.</summary>
        Private Shared m_MarketArea As String = ""
        ''' <summary>The loaders run so far, run again when Init names the data folder.</summary>
        Private Shared m_Loaders As New Dictionary(Of String, Action)

        ''' <summary>
        ''' Takes the device's management info: the definitions under DataFolderPath (for the
        ''' device at HostAddress, unless the data is a local file) and the market area, and loads
        ''' again every area loaded so far.
        ''' </summary>
        Public Shared Sub Init(ByVal DataFolderPath As String, ByVal MarketArea As Object, ByVal IsLocalFileManagement As Boolean, ByVal HostAddress As String)
            ' The folder must be set before the loaders below run, because getRows builds the file
            ' path from it.
            DefineFileController.SetDataFolder(DataFolderPath)
            If IsLocalFileManagement Then
                ' Local file management passes an empty name instead of the host address.
                DefineFileController.SetWSDLFile("")
            Else
                DefineFileController.SetWSDLFile(HostAddress)
            End If
            ' Convert.ToString turns Nothing into "", and loadDefine then skips the market area
            ' prefix, so no market rows apply.
            m_MarketArea = Convert.ToString(MarketArea)
            ' Clearing the cache makes the first loader below read the file again from the new
            ' folder; without this, the rows of the previous folder would be reused.
            m_Rows = Nothing
            ' Distinct removes repeated loaders where one Init* registers the same delegate under
            ' several areas, so InitDevicePermanentSetting_Admin runs once, not four times. ToList
            ' takes a copy first, because each loader writes m_Loaders again through loadDefine,
            ' and changing a Dictionary while it is being enumerated throws.
            For Each objLoader As Action In m_Loaders.Values.Distinct().ToList()
                objLoader.Invoke()
            Next
        End Sub

        ''' <summary>
        ''' Reads the definition file on the first call and caches its rows. Every later call
        ''' returns the same list until Init sets m_Rows back to Nothing.
        ''' </summary>
        Private Shared Function getRows() As List(Of String())
            If m_Rows Is Nothing Then
                Dim aryRows As New List(Of String())
                ' The path depends on the folder and file that Init last set through
                ' DefineFileController.
                Dim strPath As String = DefineFileController.GetDefineFilePath(Schema.Constant.Parameter.SDKWSDLFileName.DefineItems)
                ' A missing file leaves an empty list, and that empty list is cached too. Every
                ' area then gets holders with no items set until Init runs again.
                If IO.File.Exists(strPath) Then
                    For Each strLine As String In IO.File.ReadAllLines(strPath, System.Text.Encoding.UTF8)
                        ' Only a "#" in the very first column marks a comment. A line such as "  #
                        ' x" is not trimmed first, so it is kept and split like data.
                        If strLine.Trim() = "" OrElse strLine.StartsWith("#") Then Continue For
                        Dim aryItems As String() = strLine.Split(ControlChars.Tab)
                        ' Pads short rows to at least 10 columns so SetItems can read every field
                        ' by index. For example, "Area.Item\tString" gets columns 2 to 9 added as
                        ' Nothing, and the loop below turns them into "". Longer rows keep their
                        ' extra columns.
                        If aryItems.Length < 10 Then ReDim Preserve aryItems(9)
                        For i As Integer = 0 To aryItems.Length - 1
                            If aryItems(i) Is Nothing Then aryItems(i) = ""
                            ' Trimming each field means stray spaces around a tab do not become
                            ' part of a key or a value.
                            aryItems(i) = aryItems(i).Trim()
                        Next
                        aryRows.Add(aryItems)
                    Next
                End If
                ' Caches the list even when it is empty.
                m_Rows = aryRows
            End If
            Return m_Rows
        End Function

        ''' <summary>
        ''' Sets the items of a new definition holder from the rows of its area: the plain rows
        ''' first, then those of the given variant and of the market area.
        ''' </summary>
        Private Shared Function loadDefine(Of T As New)(ByVal strArea As String, ByVal objLoader As Action, Optional ByVal strVariant As String = "") As T
            ' Registers or replaces the loader for this area, so a later Init reruns the most
            ' recent call, including the arguments that call captured.
            m_Loaders(strArea) = objLoader
            ' A new holder for each load means rows from an earlier folder, variant or market area
            ' cannot stay behind in the new definitions.
            Dim objHolder As New T
            ' The order sets precedence: plain rows first, then the variant, then the market area,
            ' so when two rows name the same item, SetItems runs last for the later one. Each
            ' prefix ends with ".", so "DevicePermanentSetting_Fax." does not match keys of the
            ' "DevicePermanentSetting_FaxLineList" area.
            For Each strPrefix As String In New String() {strArea & ".", strArea & "[" & strVariant & "].", strArea & "[" & m_MarketArea & "]."}
                ' An empty variant or market area gives a prefix such as "Area[].", which is
                ' skipped, so rows keyed with empty brackets never apply. When the variant equals
                ' the market area, its rows are applied twice.
                If strPrefix.EndsWith("[].") Then Continue For
                For Each aryItems As String() In getRows()
                    ' The ordinal comparison is case-sensitive: "devicepermanentsetting_fax.X"
                    ' does not match the area "DevicePermanentSetting_Fax".
                    If aryItems(0).StartsWith(strPrefix, StringComparison.Ordinal) Then
                        ' What follows the prefix is the property path. For example, the key
                        ' "DeviceInfoDetail_Ntp.PortNo" with prefix "DeviceInfoDetail_Ntp." gives
                        ' "PortNo".
                        Dim objItem As CDefineItem = findItem(objHolder, aryItems(0).Substring(strPrefix.Length))
                        ' A row whose path does not resolve to a CDefineItem on this holder is
                        ' ignored without an error.
                        If objItem IsNot Nothing Then objItem.SetItems(aryItems)
                    End If
                Next
            Next
            ' The caller stores this new holder in its Def* field.
            Return objHolder
        End Function

        ''' <summary>Follows a property path ("Server.PortNo") down to its definition item.</summary>
        Private Shared Function findItem(ByVal objHolder As Object, ByVal strPath As String) As CDefineItem
            Dim objCurrent As Object = objHolder
            ' Walks one property per dot-separated part. For "Server.PortNo", it reads
            ' holder.Server and then Server.PortNo.
            For Each strName As String In strPath.Split("."c)
                ' A Nothing partway down the path ends the walk with Nothing instead of throwing.
                If objCurrent Is Nothing Then Return Nothing
                ' GetProperty matches the name exactly, with case, among public properties, so a
                ' misspelled key part returns Nothing at the next line.
                Dim objProperty As System.Reflection.PropertyInfo = objCurrent.GetType().GetProperty(strName)
                If objProperty Is Nothing Then Return Nothing
                objCurrent = objProperty.GetValue(objCurrent, Nothing)
            Next
            ' If the last property is not a CDefineItem, the result is Nothing and the row is
            ' ignored.
            Return TryCast(objCurrent, CDefineItem)
        End Function
#End Region

#Region "Init"
        Public Shared Sub InitAuth_AuthSetting()
            ' Both areas register the same loader, so a reload by Init refreshes the pair together
            ' through one call.
            DefAuth_AuthSetting = loadDefine(Of Objects.Auth.CAuthSetting)("Auth_AuthSetting", AddressOf InitAuth_AuthSetting)
            DefAuth_CashExpirationDate = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CAuthCashExpirationDate)("Auth_CashExpirationDate", AddressOf InitAuth_AuthSetting)
        End Sub
        Public Shared Sub InitAuth_AuthSettingServerInfo()
            ' Auth_ServerSetting below is registered with this same loader and reloads with it.
            DefAuth_AuthSettingServerInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CAuthenticationServerInfo)("Auth_AuthSettingServerInfo", AddressOf InitAuth_AuthSettingServerInfo)
            DefAuth_ServerSetting = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CServerSetting)("Auth_ServerSetting", AddressOf InitAuth_AuthSettingServerInfo)
        End Sub
        Public Shared Sub InitAuth_IccServerGroupInfo()
            DefAuth_IccServerGroupInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CIccServerGroupInfo)("Auth_IccServerGroupInfo", AddressOf InitAuth_IccServerGroupInfo)
        End Sub
        Public Shared Sub InitAuth_IccServerGroupServerInfo()
            DefAuth_IccServerGroupServerInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CIccServerGroupServerInfo)("Auth_IccServerGroupServerInfo", AddressOf InitAuth_IccServerGroupServerInfo)
        End Sub
        Public Shared Sub InitAuth_SimpleServerGroupInfo()
            DefAuth_SimpleServerGroupInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupInfo)("Auth_SimpleServerGroupInfo", AddressOf InitAuth_SimpleServerGroupInfo)
        End Sub
        Public Shared Sub InitAuth_SimpleServerGroupServerInfo()
            DefAuth_SimpleServerGroupServerInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CSimpleServerGroupServerInfo)("Auth_SimpleServerGroupServerInfo", AddressOf InitAuth_SimpleServerGroupServerInfo)
        End Sub
        Public Shared Sub InitAuth_ServerGroupInfo()
            ' The rows must use the area key "Auth_ServerSettingGroupInfo", which follows the
            ' field name, not the method name.
            DefAuth_ServerSettingGroupInfo = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CServerGroupInfo)("Auth_ServerSettingGroupInfo", AddressOf InitAuth_ServerGroupInfo)
        End Sub
        Public Shared Sub InitAuth_TrackSetting()
            DefAuth_TrackSetting = loadDefine(Of Objects.Auth.CTrackSetting)("Auth_TrackSetting", AddressOf InitAuth_TrackSetting)
        End Sub
        Public Shared Sub InitAuth_TrackCounter()
            DefAuth_TrackCounter = loadDefine(Of Objects.Auth.CTrackCounter)("Auth_TrackCounter", AddressOf InitAuth_TrackCounter)
        End Sub
        Public Shared Sub InitAuth_AuthUserSetting()
            DefAuth_AuthUserSetting = loadDefine(Of Objects.Auth.CAuthUserSetting)("Auth_AuthUserSetting", AddressOf InitAuth_AuthUserSetting)
        End Sub
        Public Shared Sub InitAuth_AuthCounter()
            DefAuth_AuthCounter = loadDefine(Of Objects.Auth.CAuthCounter)("Auth_AuthCounter", AddressOf InitAuth_AuthCounter)
        End Sub
        Public Shared Sub InitAuth_AuthDataSearch()
            DefAuth_AuthDataSearch = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CAuthDataSearch)("Auth_AuthDataSearch", AddressOf InitAuth_AuthDataSearch)
        End Sub
        Public Shared Sub InitAuth_PrintEasyAuthentication()
            DefAuth_PrintEasyAuthentication = loadDefine(Of Objects.Auth.Parameter.AuthSetting.CPrintEasyAuthentication)("Auth_PrintEasyAuthentication", AddressOf InitAuth_PrintEasyAuthentication)
        End Sub

        ''' <summary>With prefix/suffix on, the "PrefixSuffix" rows apply as well.</summary>
        Public Shared Sub InitAddress_Abbr(ByVal IsPrefixSuffix As Boolean)
            ' The lambda captures IsPrefixSuffix, so a reload by Init keeps the same flag. With
            ' False, the variant is "" and only plain and market rows apply.
            DefAddress_Abbr = loadDefine(Of Objects.Address.CAbbr)("Address_Abbr", Sub() InitAddress_Abbr(IsPrefixSuffix), If(IsPrefixSuffix, "PrefixSuffix", ""))
        End Sub
        Public Shared Sub InitAddress_GroupAbbr()
            DefAddress_GroupAbbr = loadDefine(Of Objects.Address.CGroupAbbr)("Address_GroupAbbr", AddressOf InitAddress_GroupAbbr)
        End Sub
        Public Shared Sub InitAddress_ProgramKey(ByVal IsPrefixSuffix As Boolean)
            ' Same prefix/suffix handling as InitAddress_Abbr, using the "PrefixSuffix" variant
            ' rows.
            DefAddress_ProgramKey = loadDefine(Of Objects.Address.CProgramKey)("Address_ProgramKey", Sub() InitAddress_ProgramKey(IsPrefixSuffix), If(IsPrefixSuffix, "PrefixSuffix", ""))
        End Sub
        Public Shared Sub InitAddress_PageNameList()
            DefAddress_PageNameList = loadDefine(Of Objects.Address.CProgramPageName)("Address_PageNameList", AddressOf InitAddress_PageNameList)
        End Sub

        Public Shared Sub InitDevicePermanentSetting_Scan()
            DefDevicePermanentSetting_Scan = loadDefine(Of Objects.DevicePermanentSetting.CScan)("DevicePermanentSetting_Scan", AddressOf InitDevicePermanentSetting_Scan)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_System()
            ' The rows for this method carry the area key "DeviceInfoDetail_System".
            DefDeviceInfoDetail_System = loadDefine(Of Objects.DeviceInfoDetail.CSystem)("DeviceInfoDetail_System", AddressOf InitDevicePermanentSetting_System)
        End Sub
        ''' <summary>Administrator, box, application group and registered application definitions.</summary>
        Public Shared Sub InitDevicePermanentSetting_Admin()
            ' All four areas register the same static method, so Init reloads them with one call
            ' after Distinct.
            DefDevicePermanentSetting_Admin = loadDefine(Of Objects.DevicePermanentSetting.CAdmin)("DevicePermanentSetting_Admin", AddressOf InitDevicePermanentSetting_Admin)
            DefDevicePermanentSetting_Box = loadDefine(Of Objects.DevicePermanentSetting.CBox)("DevicePermanentSetting_Box", AddressOf InitDevicePermanentSetting_Admin)
            DefDevicePermanentSetting_AppGroup = loadDefine(Of Objects.DevicePermanentSetting.CAppGroup)("DevicePermanentSetting_AppGroup", AddressOf InitDevicePermanentSetting_Admin)
            DefDevicePermanentSetting_RegAppList = loadDefine(Of Objects.DevicePermanentSetting.CRegAppList)("DevicePermanentSetting_RegAppList", AddressOf InitDevicePermanentSetting_Admin)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_Bonjour()
            DefDeviceInfoDetail_Bonjour = loadDefine(Of Objects.DeviceInfoDetail.CBonjour)("DeviceInfoDetail_Bonjour", AddressOf InitDevicePermanentSetting_Bonjour)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_DateTime()
            DefDevicePermanentSetting_DateTime = loadDefine(Of Objects.DevicePermanentSetting.CDateTime)("DevicePermanentSetting_DateTime", AddressOf InitDevicePermanentSetting_DateTime)
        End Sub
        ''' <summary>The fax rows of the device's fax market area apply as well.</summary>
        Public Shared Sub InitDevicePermanentSetting_Fax(ByVal FaxMarketArea As Object)
            ' A Nothing fax market area becomes "", so only plain and market area rows apply to
            ' both fax areas.
            Dim strVariant As String = Convert.ToString(FaxMarketArea)
            ' One delegate instance is shared by both fax areas, so Init reruns it once. It also
            ' passes the original FaxMarketArea object again, so the variant is converted afresh
            ' on reload.
            Dim objLoader As Action = Sub() InitDevicePermanentSetting_Fax(FaxMarketArea)
            m_FaxMarketArea = strVariant
            DefDevicePermanentSetting_Fax = loadDefine(Of Objects.DevicePermanentSetting.CFax)("DevicePermanentSetting_Fax", objLoader, strVariant)
            ' The line list takes the same fax variant as the fax area, through its own
            ' "DevicePermanentSetting_FaxLineList" key.
            DefDevicePermanentSetting_FaxLineList = loadDefine(Of Objects.DevicePermanentSetting.Parameter.Fax.CLineList)("DevicePermanentSetting_FaxLineList", objLoader, strVariant)
        End Sub
        Private Shared m_FaxMarketArea As String = Nothing
        Public Shared Sub InitDevicePermanentSetting_Filtering()
            DefDeviceInfoDetail_Filtering = loadDefine(Of Objects.DeviceInfoDetail.CFiltering)("DeviceInfoDetail_Filtering", AddressOf InitDevicePermanentSetting_Filtering)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_FtpClient()
            DefDeviceInfoDetail_FtpClient = loadDefine(Of Objects.DeviceInfoDetail.CFtpClient)("DeviceInfoDetail_FtpClient", AddressOf InitDevicePermanentSetting_FtpClient)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_Ipp()
            DefDeviceInfoDetail_Ipp = loadDefine(Of Objects.DeviceInfoDetail.CIpp)("DeviceInfoDetail_Ipp", AddressOf InitDevicePermanentSetting_Ipp)
        End Sub
        ''' <summary>The rows of the device's model (its SysObjectId) apply as well.</summary>
        Public Shared Sub InitDevicePermanentSetting_Ldap(ByVal objDevice As V719.CDevice)
            m_LdapModel = getModel(objDevice)
            ' The variant is the device's SysObjectId. Because the lambda calls this method again,
            ' a reload reads SysObjectId from the same device object at that time.
            DefDeviceInfoDetail_Ldap = loadDefine(Of Objects.DeviceInfoDetail.CLdap)("DeviceInfoDetail_Ldap", Sub() InitDevicePermanentSetting_Ldap(objDevice), getModel(objDevice))
        End Sub
        Private Shared m_LdapModel As String = Nothing
        Public Shared Sub InitDevicePermanentSetting_MailReceive()
            DefDeviceInfoDetail_MailReceive = loadDefine(Of Objects.DeviceInfoDetail.CMailReceive)("DeviceInfoDetail_MailReceive", AddressOf InitDevicePermanentSetting_MailReceive)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_MailSend()
            DefDeviceInfoDetail_MailSend = loadDefine(Of Objects.DeviceInfoDetail.CMailSend)("DeviceInfoDetail_MailSend", AddressOf InitDevicePermanentSetting_MailSend)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_Ntp()
            DefDeviceInfoDetail_Ntp = loadDefine(Of Objects.DeviceInfoDetail.CNtp)("DeviceInfoDetail_Ntp", AddressOf InitDevicePermanentSetting_Ntp)
        End Sub
        ''' <summary>A Minerva device takes the "Minerva" rows as well.</summary>
        Public Shared Sub InitDevicePermanentSetting_Power(ByVal IsMinervaDevice As Boolean, ByVal objDevice As V719.CDevice)
            ' The Minerva flag takes precedence over the model. A Minerva device gets
            ' "DevicePermanentSetting_Power[Minerva]." rows and no model rows, while any other
            ' device gets rows for its SysObjectId.
            DefDevicePermanentSetting_Power = loadDefine(Of Objects.DevicePermanentSetting.CPower)("DevicePermanentSetting_Power", Sub() InitDevicePermanentSetting_Power(IsMinervaDevice, objDevice), If(IsMinervaDevice, "Minerva", getModel(objDevice)))
        End Sub
        Public Shared Sub InitDevicePermanentSetting_RawPort()
            DefDeviceInfoDetail_RawPort = loadDefine(Of Objects.DeviceInfoDetail.CRawPort)("DeviceInfoDetail_RawPort", AddressOf InitDevicePermanentSetting_RawPort)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_Snmp()
            DefDeviceInfoDetail_Snmp = loadDefine(Of Objects.DeviceInfoDetail.CSnmp)("DeviceInfoDetail_Snmp", AddressOf InitDevicePermanentSetting_Snmp)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_TcpipGeneral(ByVal objDevice As V719.CDevice)
            ' Model rows for TCP/IP general use the SysObjectId variant, as in the LDAP area. A
            ' Nothing device gives no variant.
            DefDeviceInfoDetail_TcpipGeneral = loadDefine(Of Objects.DeviceInfoDetail.CTcpipGeneral)("DeviceInfoDetail_TcpipGeneral", Sub() InitDevicePermanentSetting_TcpipGeneral(objDevice), getModel(objDevice))
        End Sub
        Public Shared Sub InitDevicePermanentSetting_TcpSocket()
            DefDeviceInfoDetail_TcpSocket = loadDefine(Of Objects.DeviceInfoDetail.CTcpSocket)("DeviceInfoDetail_TcpSocket", AddressOf InitDevicePermanentSetting_TcpSocket)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WeeklyTimer()
            DefDevicePermanentSetting_WeeklyTimer = loadDefine(Of Objects.DevicePermanentSetting.CWeeklyTimer)("DevicePermanentSetting_WeeklyTimer", AddressOf InitDevicePermanentSetting_WeeklyTimer)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WindowsNetwork()
            DefDeviceInfoDetail_WindowsNetwork = loadDefine(Of Objects.DeviceInfoDetail.CWindowsNetwork)("DeviceInfoDetail_WindowsNetwork", AddressOf InitDevicePermanentSetting_WindowsNetwork)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WorkingDayInf()
            DefDevicePermanentSetting_WorkingDayInf = loadDefine(Of Objects.DevicePermanentSetting.CWorkingDayInf)("DevicePermanentSetting_WorkingDayInf", AddressOf InitDevicePermanentSetting_WorkingDayInf)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_NetworkFax()
            DefDevicePermanentSetting_NetworkFax = loadDefine(Of Objects.DevicePermanentSetting.CNetworkFax)("DevicePermanentSetting_NetworkFax", AddressOf InitDevicePermanentSetting_NetworkFax)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_SMime()
            DefDeviceInfoDetail_SMime = loadDefine(Of Objects.DeviceInfoDetail.CSMime)("DeviceInfoDetail_SMime", AddressOf InitDevicePermanentSetting_SMime)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_ReferLicence()
            DefDevicePermanentSetting_ReferLicence = loadDefine(Of Objects.DevicePermanentSetting.CReferLicence)("DevicePermanentSetting_ReferLicence", AddressOf InitDevicePermanentSetting_ReferLicence)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_MailReceiveSmtp()
            DefDeviceInfoDetail_MailReceiveSmtp = loadDefine(Of Objects.DeviceInfoDetail.CMailReceiveSmtp)("DeviceInfoDetail_MailReceiveSmtp", AddressOf InitDevicePermanentSetting_MailReceiveSmtp)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WebDav()
            DefDeviceInfoDetail_WebDav = loadDefine(Of Objects.DeviceInfoDetail.CWebDavSetting)("DeviceInfoDetail_WebDav", AddressOf InitDevicePermanentSetting_WebDav)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WebDavServerSetting()
            DefDeviceInfoDetail_WebDavServer = loadDefine(Of Objects.DeviceInfoDetail.CWebDavServerSetting)("DeviceInfoDetail_WebDavServer", AddressOf InitDevicePermanentSetting_WebDavServerSetting)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_WebService()
            DefDeviceInfoDetail_WebService = loadDefine(Of Objects.DeviceInfoDetail.CWebServiceSetting)("DeviceInfoDetail_WebService", AddressOf InitDevicePermanentSetting_WebService)
        End Sub
        Public Shared Sub InitDevicePermanentSetting_AndroidPanel()
            DefDevicePermanentSetting_AndroidPanel = loadDefine(Of Objects.DevicePermanentSetting.CAndroidPanel)("DevicePermanentSetting_AndroidPanel", AddressOf InitDevicePermanentSetting_AndroidPanel)
        End Sub

        ''' <summary>The device's SysObjectId, naming the rows of its model.</summary>
        Private Shared Function getModel(ByVal objDevice As V719.CDevice) As String
            ' With no device there is no model variant, because loadDefine skips the "[]." prefix.
            If objDevice Is Nothing Then Return ""
            ' Convert.ToString gives "" for a Nothing SysObjectId, which also means no model rows
            ' apply.
            Return Convert.ToString(objDevice.SysObjectId)
        End Function
#End Region

    End Class
End Namespace
