' Stand-in for the maker's data object library DRADEVIO.bt.psa.v4.DataObjectV719: the members of its
' data objects that compute an answer from the values they hold (model and market questions, lookups
' in fixed-slot lists, counters). The plain values are in Generated/.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common.CEnumDefine

Namespace DRADEVIO.bt.psa.v4.DataObjectV719

    Partial Public Class CDevice
        Implements DRADEVIO.bt.psa.v2.DataObject.IDevice

        ''' <summary>The key a device of this data version is known by: its version name (conversion, file import, clipboard).</summary>
        Public Function Key() As Object Implements DRADEVIO.bt.psa.v2.DataObject.IDevice.Key
            Return "DataObjectV719"
        End Function

        Private ReadOnly Property MarketAreaText As String
            Get
                Return DeviceData.DeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo.MarketArea
            End Get
        End Property

        Public Function GetMyModelType() As DeviceModelType
            Dim name As String = If(ModelName, "")
            If name.IndexOf("Mosel08", StringComparison.OrdinalIgnoreCase) >= 0 Then Return DeviceModelType.DeviceType_Mosel08
            If name.IndexOf("Mosel17", StringComparison.OrdinalIgnoreCase) >= 0 Then Return DeviceModelType.DeviceType_Mosel17
            Return DeviceModelType.DeviceType_Mosel20
        End Function

        Public Function WhatIsMyMarketArea() As MarketAreaType
            Select Case If(MarketAreaText, "").ToLowerInvariant()
                Case "japan", "jp", "" : Return MarketAreaType.Japan
                Case "china" : Return MarketAreaType.China
                Case Else : Return MarketAreaType.Abroad
            End Select
        End Function

        Public Function WhatIsMyMarketArea2() As MarketAreaType2
            Return If(WhatIsMyMarketArea() = MarketAreaType.Japan, MarketAreaType2.Japan, MarketAreaType2.Abroad)
        End Function

        ''' <summary>The fax market: the market area text when it names one, else the area's usual one.</summary>
        Public Function WhatIsMyFaxMarketArea() As FaxMarketAreaType
            Dim ret As FaxMarketAreaType
            If [Enum].TryParse(If(MarketAreaText, ""), True, ret) Then Return ret
            Select Case If(MarketAreaText, "").ToLowerInvariant()
                Case "northamerica" : Return FaxMarketAreaType.USA
                Case "europe" : Return FaxMarketAreaType.OTHER_EUROPE
                Case Else : Return FaxMarketAreaType.Japan
            End Select
        End Function

        Public Function WhatIsMyFoolsCap() As FoolsCapType
            Dim ret As FoolsCapType
            If [Enum].TryParse(If(FoolsCap, ""), True, ret) Then Return ret
            Return FoolsCapType.Other
        End Function

        Public Function IsDenebDevice() As Boolean
            Return If(ModelName, "").IndexOf("Deneb", StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Public Function IsSparrow_2_AIO_Device() As Boolean
            Return If(ModelName, "").IndexOf("Sparrow", StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Public Function IsHeliosRENNEVO_Chinese_Device() As Boolean
            Return WhatIsMyMarketArea() = MarketAreaType.China
        End Function

        Private Function ModelNameHas(ByVal part As String) As Boolean
            Return If(ModelName, "").IndexOf(part, StringComparison.OrdinalIgnoreCase) >= 0
        End Function

        Public Function IsSparrowHDevice() As Boolean
            Return ModelNameHas("SparrowH")
        End Function

        Public Function IsSparrow_1_2_SFP_Device() As Boolean
            Return ModelNameHas("Sparrow") AndAlso ModelNameHas("SFP")
        End Function

        Public Function IsSparrow_MFP_Device() As Boolean
            Return ModelNameHas("Sparrow") AndAlso ModelNameHas("MFP")
        End Function

        Public Function IsFalcon3Device() As Boolean
            Return ModelNameHas("Falcon3")
        End Function

        Public Function IsFalconBK3Device() As Boolean
            Return ModelNameHas("FalconBK3")
        End Function

        Public Function IsFalcon25And3Device() As Boolean
            Return ModelNameHas("Falcon25") OrElse IsFalcon3Device()
        End Function

        Public Function IsSparrowDevice() As Boolean
            Return ModelNameHas("Sparrow") AndAlso Not IsSparrowBKDevice()
        End Function

        Public Function IsSparrowBKDevice() As Boolean
            Return ModelNameHas("SparrowBK")
        End Function

        ''' <summary>Outside Japan (the two-way market split), China included.</summary>
        Public Function IsOthersMarketArea2() As Boolean
            Return WhatIsMyMarketArea2() = MarketAreaType2.Abroad
        End Function

        Public Function IsOthersChinaMarketArea2() As Boolean
            Return WhatIsMyMarketArea() = MarketAreaType.China
        End Function

        Public Function IsHeliosRENNEVO_Device() As Boolean
            Return WhatIsMyMarketArea() = MarketAreaType.Japan
        End Function

        Public Function IsHeliosRENNEVO_Other_Device() As Boolean
            Return WhatIsMyMarketArea() = MarketAreaType.Abroad
        End Function

        ''' <summary>Models whose name marks them as without IP fax (T.38).</summary>
        Public Function IsHeliosRENNEVO_IPFaxT38_Unsupported_Device() As Boolean
            Return ModelNameHas("NoT38")
        End Function

        Public Function IsGeneric() As Boolean
            Return If(ModelName, "").IndexOf("Generic", StringComparison.OrdinalIgnoreCase) >= 0
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
    Friend Module CSendModeText
        ''' <summary>The send mode a destination's SendMode text names.</summary>
        Function Parse(ByVal text As String) As SendModeType
            Dim ret As SendModeType
            If [Enum].TryParse(If(text, ""), True, ret) Then Return ret
            Select Case If(text, "").ToLowerInvariant()
                Case "box" : Return SendModeType.BoxFolder
                Case "email", "mail" : Return SendModeType.EMAIL
                Case "smb" : Return SendModeType.Samba
                Case "ftp" : Return SendModeType.File
                Case "groupabbr" : Return SendModeType.Group ' a program key to a group (the key editor reads it as Group)
                Case Else : Return SendModeType.FAX
            End Select
        End Function

        Function GroupOf(ByVal mode As SendModeType) As SendGroupType
            Select Case mode
                Case SendModeType.FAX, SendModeType.TYPE_FAX, SendModeType.SENDMODE_TYP_FAX, SendModeType.SendMode_Fax, SendModeType.eSendModeFax, SendModeType.NetworkFax
                    Return SendGroupType.FAX
                Case Else
                    Return SendGroupType.Scan
            End Select
        End Function
    End Module

    Partial Public Class CAbbr
        Public Function WhatIsMySendMode() As SendModeType
            Return CSendModeText.Parse(SendConfiguration.AddressInfo.SendMode)
        End Function

        ''' <summary>The model kind (colour or monochrome) the entry was made for; colour when it names none.</summary>
        Public Function WhatIsMyTargetModel() As TargetModelType
            Dim ret As TargetModelType
            If [Enum].TryParse(If(TargetModel, ""), True, ret) Then Return ret
            Return TargetModelType.ModelType_Color
        End Function
    End Class

    Partial Public Class CProgramKey
        Public Function WhatIsMySendMode() As SendModeType
            Return CSendModeText.Parse(SendConfiguration.AddressInfo.SendMode)
        End Function

        Public Function WhatIsMySendGroup() As SendGroupType
            Return CSendModeText.GroupOf(WhatIsMySendMode())
        End Function

        Public Function WhatIsMyTargetModel() As TargetModelType
            Dim ret As TargetModelType
            If [Enum].TryParse(If(TargetModel, ""), True, ret) Then Return ret
            Return TargetModelType.ModelType_Color
        End Function

        Public Function DispKeyNo() As String
            Return KeyNo
        End Function
    End Class

    Partial Public Class CGroupAbbr
        Public Function WhatIsMySendGroup() As SendGroupType
            Dim ret As SendGroupType
            If [Enum].TryParse(If(SendGroup, ""), True, ret) Then Return ret
            Return SendGroupType.FAX
        End Function
    End Class

    Partial Public Class COriginalSize
        Public Sub SetDefaultForA4()
            SizeCode = "A4"
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent
    Partial Public Class CReferLicenceGroupList
        Public Function GetItemByIndex(ByVal index As Object) As CReferLicenceGroup
            Return CType(FindOrAdd(GetType(CReferLicenceGroup), "Index", index), CReferLicenceGroup)
        End Function
    End Class

    Partial Public Class CLearningTimerList
        Public Function GetItemByWeek(ByVal week As String) As Device.Common.CLearningTimer
            Return CType(FindOrAdd(GetType(Device.Common.CLearningTimer), "Week", week), Device.Common.CLearningTimer)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
    Partial Public Class CWeeklyTimerSettingCollection
        Public Function GetItemByWeek(ByVal week As String) As CWeeklyTimerSetting
            Return CType(FindOrAdd(GetType(CWeeklyTimerSetting), "Week", week), CWeeklyTimerSetting)
        End Function
    End Class

    Partial Public Class CContentSetting
        ''' <summary>This is the default entry: its number is the default's number.</summary>
        Public Overloads Function IsDefault(ByVal defaultNo As String) As Boolean
            Return String.Equals(ContentNo, defaultNo)
        End Function
    End Class

    Partial Public Class CSubjectSetting
        ''' <summary>This is the default entry: its number is the default's number.</summary>
        Public Overloads Function IsDefault(ByVal defaultNo As String) As Boolean
            Return String.Equals(SubjectNo, defaultNo)
        End Function
    End Class

    Partial Public Class CFaxSenderInfo
        ''' <summary>This is the default sender: its index is the default's index.</summary>
        Public Overloads Function IsDefault(ByVal defaultNo As String) As Boolean
            Return String.Equals(Index, defaultNo)
        End Function
    End Class

    Partial Public Class CLowPower
        ''' <summary>The low-power transition time as shown on screen: the stored minutes.</summary>
        Public ReadOnly Property DispValue As String
            Get
                Return If(Value, "")
            End Get
        End Property
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network
    Partial Public Class CRawPort
        Public Function GetItemByIndex(ByVal index As Object) As CPortSetting
            Return PortSettingList.GetItemByIndex(index)
        End Function
    End Class

    Partial Public Class CPortSettingList
        Public Function GetItemByIndex(ByVal index As Object) As CPortSetting
            Return CType(FindOrAdd(GetType(CPortSetting), "Index", index), CPortSetting)
        End Function
    End Class

    Partial Public Class CRejection
        ''' <summary>The IPv4 range of that number; one the device holds no setting for reads 0.0.0.0 - 0.0.0.0 (unset).</summary>
        Public Function GetItemByIndex(ByVal index As Object) As Parameter.CAddressRange
            Dim item As Parameter.CAddressRange = AddressRangeList.GetItemByIndex(index)
            If item.StartAddress = "" AndAlso item.EndAddress = "" Then
                item.StartAddress = "0.0.0.0"
                item.EndAddress = "0.0.0.0"
            End If
            Return item
        End Function
    End Class

    Partial Public Class CAdmission
        ''' <summary>The IPv4 range of that number; one the device holds no setting for reads 0.0.0.0 - 0.0.0.0 (unset).</summary>
        Public Function GetItemByIndex(ByVal index As Object) As Parameter.CAddressRange
            Dim item As Parameter.CAddressRange = AddressRangeList.GetItemByIndex(index)
            If item.StartAddress = "" AndAlso item.EndAddress = "" Then
                item.StartAddress = "0.0.0.0"
                item.EndAddress = "0.0.0.0"
            End If
            Return item
        End Function
    End Class

    Partial Public Class CIPv6Rejection
        ''' <summary>The IPv6 range of that number; one the device holds no setting for reads :: - :: (unset).</summary>
        Public Function GetItemByIndex(ByVal index As Object) As Parameter.CAddressRange
            Dim item As Parameter.CAddressRange = AddressRangeList.GetItemByIndex(index)
            If item.StartAddress = "" AndAlso item.EndAddress = "" Then
                item.StartAddress = "::"
                item.EndAddress = "::"
            End If
            Return item
        End Function
    End Class

    Partial Public Class CIPv6Admission
        ''' <summary>The IPv6 range of that number; one the device holds no setting for reads :: - :: (unset).</summary>
        Public Function GetItemByIndex(ByVal index As Object) As Parameter.CAddressRange
            Dim item As Parameter.CAddressRange = AddressRangeList.GetItemByIndex(index)
            If item.StartAddress = "" AndAlso item.EndAddress = "" Then
                item.StartAddress = "::"
                item.EndAddress = "::"
            End If
            Return item
        End Function
    End Class

    Partial Public Class CPrinterUriList
        Public Function GetItemByIndex(ByVal index As Object) As CPrinterUri
            Return CType(FindOrAdd(GetType(CPrinterUri), "Index", index), CPrinterUri)
        End Function
    End Class

    Partial Public Class COperationList
        Public Function GetItemByType(ByVal type As Object) As COperation
            Return CType(FindOrAdd(GetType(COperation), "Type", type), COperation)
        End Function
    End Class

    Partial Public Class CWinsServerList
        Public Function GetItemByPriority(ByVal priority As String) As CWinsServer
            Return CType(FindOrAdd(GetType(CWinsServer), "Priority", priority), CWinsServer)
        End Function
    End Class

    Partial Public Class CUserList
        ''' <summary>The SNMP user of that access type, Nothing when there is none.</summary>
        Public Function GetItemByAccessType(ByVal accessType As String) As Parameter.CSnmpUser
            Return CType(FindBy("AccessType", accessType), Parameter.CSnmpUser)
        End Function

        Public Function GetIndexByAccessTypeIndex(ByVal accessType As String) As Integer
            Return List.IndexOf(FindBy("AccessType", accessType))
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter
    Partial Public Class CWebServiceSetting
        ''' <summary>The device publishes its web services (the web service setting's own flag).</summary>
        Public ReadOnly Property IsPublicationService As Boolean
            Get
                Return WebService.IsPublicationService
            End Get
        End Property
    End Class

    Partial Public Class CAddressRange
        ''' <summary>The packet filter entry holds no address of its AddressType (IPv4 start, IPv6 or MAC address).</summary>
        Public Function IsEmptyPacketFilterData() As Boolean
            Select Case AddressType
                Case "IPv4"
                    Return String.IsNullOrEmpty(IPv4Address.StartAddress)
                Case "IPv6"
                    Return String.IsNullOrEmpty(IPv6Address)
                Case "Mac"
                    Return String.IsNullOrEmpty(MacAddress)
            End Select
            Return True
        End Function
    End Class

    Partial Public Class CCommunityList
        Public Function GetItemByAccessRight(ByVal accessRight As String) As CCommunity
            Return CType(FindBy("AccessRight", accessRight), CCommunity)
        End Function
    End Class

    Partial Public Class CIPv4Address
        ''' <summary>The address, or "start-end" for a range.</summary>
        Public Function GetAddresss() As String
            If String.IsNullOrEmpty(EndAddress) OrElse EndAddress = StartAddress Then Return StartAddress
            Return StartAddress & "-" & EndAddress
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
    Partial Public Class CAddressRangeCollection
        Public Function GetItemByIndex(ByVal index As Object) As Device.AdminSetting.Network.Parameter.CAddressRange
            Return CType(FindOrAdd(GetType(Device.AdminSetting.Network.Parameter.CAddressRange), "Index", index), Device.AdminSetting.Network.Parameter.CAddressRange)
        End Function
    End Class

    Partial Public Class CEnumDefine
        ''' <summary>The values a function-limit setting holds (compared and stored as text).</summary>
        Public NotInheritable Class Status
            Public Const All As String = "All"
            Public Const BlackOnly As String = "BlackOnly"
            Public Const Off As String = "Off"
            Public Const [On] As String = "On"
        End Class
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Box
    Partial Public Class CUserBoxList
        ''' <summary>The boxes owned by that user.</summary>
        Public Function ItemByOwner(ByVal userName As String) As CUserBoxList
            Dim ret As New CUserBoxList
            For Each b As CBoxInfo In List
                If b.CreateInf.UserName = userName Then ret.Add(b)
            Next
            Return ret
        End Function

        ''' <summary>The boxes of that department (track).</summary>
        Public Function ItemByTrackID(ByVal trackID As String) As CUserBoxList
            Dim ret As New CUserBoxList
            For Each b As CBoxInfo In List
                If b.TrackID = trackID Then ret.Add(b)
            Next
            Return ret
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth
    Partial Public Class CUserInfoCollection
        Public Function ItemByAuthNo(ByVal authNo As Integer) As CUserInfo
            For Each u As CUserInfo In List
                If u.AuthUserSetting.AuthNo = CStr(authNo) Then Return u
            Next
            Return Nothing
        End Function
    End Class

    Partial Public Class CAuthSetting
        Public Function IsServerEdited() As Boolean
            Return CDataObjectUtil.HasFlag(Me, CDataObjectUtil.EditedFlags) OrElse CDataObjectUtil.IsNamed(ServerEditFlag, CDataObjectUtil.EditedFlags)
        End Function

        Public Function IsServerError() As Boolean
            Return CDataObjectUtil.IsNamed(ServerEditFlag, CDataObjectUtil.ErrorFlags)
        End Function

        Public Function IsServerDetailEdited() As Boolean
            Return CDataObjectUtil.IsNamed(ServerDetailEditFlag, CDataObjectUtil.EditedFlags)
        End Function

        Public Function IsServerDetailError() As Boolean
            Return CDataObjectUtil.IsNamed(ServerDetailEditFlag, CDataObjectUtil.ErrorFlags)
        End Function

        Public Function IsServerDownEdited() As Boolean
            Return CDataObjectUtil.IsNamed(ServerDownEditFlag, CDataObjectUtil.EditedFlags)
        End Function

        Public Function IsServerDownError() As Boolean
            Return CDataObjectUtil.IsNamed(ServerDownEditFlag, CDataObjectUtil.ErrorFlags)
        End Function

        Public Function IsJobExecutionEdited() As Boolean
            Return CDataObjectUtil.IsNamed(JobExecutionEditFlag, CDataObjectUtil.EditedFlags)
        End Function

        Public Function IsJobExecutionError() As Boolean
            Return CDataObjectUtil.IsNamed(JobExecutionEditFlag, CDataObjectUtil.ErrorFlags)
        End Function

        Public Function IsExtensionServerEdited() As Boolean
            Return CDataObjectUtil.AnyFlag(StrengthenAuthSetting, CDataObjectUtil.EditedFlags)
        End Function

        Public Function IsExtensionServerError() As Boolean
            Return CDataObjectUtil.AnyFlag(StrengthenAuthSetting, CDataObjectUtil.ErrorFlags)
        End Function

        ''' <summary>True when the authentication server settings of both are the same.</summary>
        Public Function IsSameServerSetting(ByVal other As CAuthSetting) As Boolean
            Return other IsNot Nothing AndAlso CDataObjectUtil.ValueEquals(ServerGroupSetting, other.ServerGroupSetting) AndAlso CDataObjectUtil.ValueEquals(AuthMode, other.AuthMode)
        End Function

        ''' <summary>True when the job execution setting (what a job may do without balance) of both is the same.</summary>
        Public Function IsSameJobExecutionSetting(ByVal other As CAuthSetting) As Boolean
            Return other IsNot Nothing AndAlso CDataObjectUtil.ValueEquals(AuthMode.NoBalanceJobExecution, other.AuthMode.NoBalanceJobExecution)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    Partial Public Class CAuthDataSearch
        ''' <summary>The LDAP server screen (MfpAuthLdapServerSetting) marks a valid change UpdateEnable and one in error UpdateDisable Or ReadEnable.</summary>
        Public Overrides Function IsEdited() As Boolean
            Return EditFlag = EEditFlag.UpdateEnable OrElse MyBase.IsEdited()
        End Function

        Public Overrides Function IsError() As Boolean
            Return EditFlag = (EEditFlag.UpdateDisable Or EEditFlag.ReadEnable) OrElse MyBase.IsError()
        End Function
    End Class

    Partial Public Class CServerGroupInfo
        ''' <summary>This is the default server group: its index is the default's index.</summary>
        Public Overloads Function IsDefault(ByVal defaultNo As String) As Boolean
            Return String.Equals(Index, defaultNo)
        End Function
    End Class

    Partial Public Class CAuthUserSetting
        ''' <summary>The values a user's on/off function limit holds (compared and stored as text).</summary>
        Public NotInheritable Class Status
            Public Const [On] As String = "On"
            Public Const Off As String = "Off"
            Public Const FaxOnly As String = "FaxOnly"
        End Class
    End Class

    Partial Public Class CAuthenticationServerInfo
        ''' <summary>The kind of authentication server the entry's ServerType text names.</summary>
        Public Function WhatIsMyServerType() As Device.Common.CEnumDefine.AuthServerType
            Dim ret As Device.Common.CEnumDefine.AuthServerType
            ' the NTLM v1 server's editor stores the type as "Ntlm"
            If String.Equals(ServerType, "Ntlm", StringComparison.OrdinalIgnoreCase) Then Return Device.Common.CEnumDefine.AuthServerType.NTLMv1
            If [Enum].TryParse(If(ServerType, "").Replace("_", ""), True, ret) Then Return ret
            Return Device.Common.CEnumDefine.AuthServerType.Ldap
        End Function
    End Class

    Friend Module CCounterText
        ''' <summary>The count of the counter of that type in a counter list, "0" when it has none.</summary>
        Function ValueOf(ByVal list As IList, ByVal counterType As String) As String
            For Each c As Object In list
                If CDataObjectUtil.TextOf(c, "CounterType").Equals(counterType, StringComparison.OrdinalIgnoreCase) Then
                    Dim v As String = CDataObjectUtil.TextOf(c, "Count")
                    Return If(v = "", "0", v)
                End If
            Next
            Return "0"
        End Function
    End Module

    Partial Public Class CTotalCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class CCopyCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class CPrintCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class CScanFaxCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class COtherCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class COtherTrackCounterList
        Public Function GetCounterValue(ByVal counterType As String) As String
            Return CCounterText.ValueOf(List, counterType)
        End Function
    End Class

    Partial Public Class CAuthCounter
        ''' <summary>Black-and-white total of the user (the counter area the setting names is the one kept).</summary>
        Public Function BwCounter(ByVal userAndTrack As Object) As String
            Return TotalCounterList.GetCounterValue("Bw")
        End Function

        Public Function ColorCounter(ByVal userAndTrack As Object) As String
            Return TotalCounterList.GetCounterValue("Color")
        End Function

        Public Function TotalCounter(ByVal userAndTrack As Object) As String
            Return CStr(CLng(TotalCounterList.GetCounterValue("Bw")) + CLng(TotalCounterList.GetCounterValue("Color")))
        End Function
    End Class

    Partial Public Class CTrackCounter
        Public Function BwCounter(ByVal userAndTrack As Object) As String
            Return TotalCounterList.GetCounterValue("Bw")
        End Function

        Public Function ColorCounter(ByVal userAndTrack As Object) As String
            Return TotalCounterList.GetCounterValue("Color")
        End Function

        Public Function TotalCounter(ByVal userAndTrack As Object) As String
            Return CStr(CLng(TotalCounterList.GetCounterValue("Bw")) + CLng(TotalCounterList.GetCounterValue("Color")))
        End Function
    End Class

    Partial Public Class CIPAddressRange
        Public Function IsInit() As Boolean
            Return String.IsNullOrEmpty(StartAddress) AndAlso String.IsNullOrEmpty(EndAddress)
        End Function

        Public Sub ClearRange()
            StartAddress = ""
            EndAddress = ""
        End Sub
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminInfo.Counter
    Friend Module CCounterInfoText
        ''' <summary>The count of the entry of that counter type, 0 when the list has none.</summary>
        Function CountOf(ByVal list As IList, ByVal counterType As Object) As Long
            For Each c As Object In list
                If CDataObjectUtil.TextOf(c, "CounterType").Equals(counterType.ToString(), StringComparison.OrdinalIgnoreCase) Then
                    Dim v As Long
                    If Long.TryParse(CDataObjectUtil.TextOf(c, "Count"), v) Then Return v
                End If
            Next
            Return 0
        End Function
    End Module

    Partial Public Class CTotalCounterInfoList
        Public Function GetByType(ByVal counterType As ETotalCounterType2) As Long
            Return CCounterInfoText.CountOf(List, counterType)
        End Function
    End Class

    Partial Public Class CPaperSheetInfoList
        Public Function GetByType(ByVal counterType As EPaperSheetType) As Long
            Return CCounterInfoText.CountOf(List, counterType)
        End Function

        Public Function GetByTypeA4(ByVal counterType As EPaperSheetTypeA4) As Long
            Return CCounterInfoText.CountOf(List, "A4" & counterType.ToString())
        End Function
    End Class

    Partial Public Class CPrintCounterInfoList
        Public Function GetByType(ByVal counterType As ETotalPrintCounterType) As Long
            Return CCounterInfoText.CountOf(List, counterType)
        End Function

        Public Function GetByTypeA4(ByVal counterType As ETotalPrintCounterTypeA4) As Long
            Return CCounterInfoText.CountOf(List, "A4" & counterType.ToString())
        End Function
    End Class

    Partial Public Class CScanFaxCounterInfoList
        Public Function GetByType(ByVal counterType As ETotalScanFaxCounterType) As Long
            Return CCounterInfoText.CountOf(List, counterType)
        End Function
    End Class

    Partial Public Class CCopyCounterInfoList
        Public Function GetByType(ByVal counterType As ETotalCopyCounterType) As Long
            Return CCounterInfoText.CountOf(List, counterType)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device
    ' The counter area: the device's entries (AuthCapability.MaxEntry) are split between users and
    ' departments. The users get AssignedAuthUser (when it is 1 .. the total, else all but one
    ' entry), the departments get the rest.
    Partial Public Class CAuthentication
        Public Function GetUserMaxEntryCount() As Integer
            Dim total As Integer = GetMaxEntryTotal()
            Dim assigned As Integer
            If Integer.TryParse(AuthSetting.AuthMode.AssignedAuthUser, assigned) AndAlso assigned >= 1 AndAlso assigned <= total Then
                Return assigned
            End If
            Return Math.Max(total - 1, 0)
        End Function

        Public Function GetTrackMaxEntryCount() As Integer
            Return GetMaxEntryTotal() - GetUserMaxEntryCount()
        End Function

        Private Function GetMaxEntryTotal() As Integer
            Dim total As Integer
            If Integer.TryParse(AuthCapability.MaxEntry, total) AndAlso total > 0 Then Return total
            Return 0
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address.Parameter
    ''' <summary>The page-name screen (MfpPageNameSetting) names a free slot DELETE and a registered one DELETE_DOWNLOAD.</summary>
    Partial Public Class CProgramPageNameList
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.DELETE, EEditFlag.DELETE_DOWNLOAD)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Permanent.Parameter
    ''' <summary>The title screen (MfpTitleSetting) names a free slot ErrorDelete and a registered one Modified.</summary>
    Partial Public Class CSubjectSettingCollection
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.ErrorDelete, EEditFlag.Modified)
        End Function
    End Class

    ''' <summary>The text screen (MfpTextSetting) names a free slot NoEntry and a registered one Overwrite.</summary>
    Partial Public Class CContentSettingCollection
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.NoEntry, EEditFlag.Overwrite)
        End Function
    End Class

    ''' <summary>The prefix/suffix screen (MfpPrefixSuffixSetting) names a free slot ENTRY and a registered one HASDATA.</summary>
    Partial Public Class CPrefixSettingCollection
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.ENTRY, EEditFlag.HASDATA)
        End Function
    End Class

    Partial Public Class CSuffixSettingCollection
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.ENTRY, EEditFlag.HASDATA)
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
    ''' <summary>A VLAN group (numbered past CGroupAbbr.VlanBase) is edited when flagged other than free (NeedDeleted) or registered (Deleted), as MfpGroupSettingVLAN names them; a group of the first book by the shared names.</summary>
    Partial Public Class CGroupAbbrCollection
        Public Overrides Function IsEdited() As Boolean
            For Each g As CGroupAbbr In List
                If CDataObjectUtil.NumberOf(g.GroupAbbrNo) > CGroupAbbr.VlanBase Then
                    If g.EditFlag <> EEditFlag.NeedDeleted AndAlso g.EditFlag <> EEditFlag.Deleted Then Return True
                ElseIf CDataObjectUtil.AnyFlag(g, CDataObjectUtil.EditedFlags) Then
                    Return True
                End If
            Next
            Return False
        End Function
    End Class

    ''' <summary>A VLAN program key (numbered past CProgramKey.VlanBase) is edited when flagged other than free (Add) or registered (Change), as MfpProgramKeySettingVLAN names them; a key of the first book by the shared names, or when flagged eEditFlagNew (OK), the key screen's new key.</summary>
    Partial Public Class CProgramKeyCollection
        Public Overrides Function IsEdited() As Boolean
            For Each k As CProgramKey In List
                If CDataObjectUtil.NumberOf(k.KeyNo) > CProgramKey.VlanBase Then
                    If k.EditFlag <> EEditFlag.Add AndAlso k.EditFlag <> EEditFlag.Change Then Return True
                ElseIf k.EditFlag = EEditFlag.eEditFlagNew OrElse CDataObjectUtil.AnyFlag(k, CDataObjectUtil.EditedFlags) Then
                    Return True
                End If
            Next
            Return False
        End Function
    End Class
End Namespace

Namespace DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth.Parameter
    ''' <summary>The ICC server group screen (MfpICCServerGroupInfo) names a free slot 4 (DELETE) and a registered one 3 (CHANGE).</summary>
    Partial Public Class CIccServerGroupInfoList
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.DELETE, EEditFlag.CHANGE)
        End Function
    End Class

    ''' <summary>The ICC server-group server screen (MfpICCServerGroupServerInfo) names a free slot Adddeleted and a registered one NoEdited.</summary>
    Partial Public Class CIccServerGroupServerInfoList
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.Adddeleted, EEditFlag.NoEdited)
        End Function
    End Class

    ''' <summary>The simple server group screen (MfpSimpleServerGroupInfo) names a free slot ExistDataEditDeleted and a registered one EntryInfoComplate.</summary>
    Partial Public Class CSimpleServerGroupInfoList
        Public Overrides Function IsEdited() As Boolean
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.ExistDataEditDeleted, EEditFlag.EntryInfoComplate)
        End Function
    End Class

    ''' <summary>
    ''' The simple server screen (MfpSimpleServerGroupServerInfo) names a free slot Delete and a registered
    ''' one Deleted; a registered server it deletes keeps Deleted and no longer holds an entry.
    ''' </summary>
    Partial Public Class CSimpleServerGroupServerInfoList
        Public Overrides Function IsEdited() As Boolean
            For Each s As CSimpleServerGroupServerInfo In List
                If s.EditFlag = EEditFlag.Deleted AndAlso Not s.IsEntry Then Return True
            Next
            Return CDataObjectUtil.AnySlotEdited(Me, EEditFlag.Delete, EEditFlag.Deleted)
        End Function
    End Class
End Namespace
