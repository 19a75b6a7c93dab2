' Checks a device's TCP/IP general settings (addresses, DNS, IPv6 and IPsec) against a definition
' object, one field at a time through CommonCheck.chkDefineItem, and records each failing field
' through setErrorItem in the shared ErrorLists. The main Valids walks the whole settings tree and
' hands each IPsec SA to the SA overload, which adds to the same list because it never clears it.
' The IPv6 and CIpsec overloads clear the list and check their own parts, and the PFS Valid stops
' at the first failure and reports through Validater instead. DNS server and PFS addresses also go
' through chkIPFormat, which accepts dotted IPv4 or expands a compressed IPv6 address to eight
' four-digit groups. For manual IPsec keys, getEspKeyLength and getAhKeyLength give the required
' key length, and zero means no length is required.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Namespace Define.Valid.DeviceInfoDetail
''' <summary>
''' TCP/IP General check class 
''' </summary>
''' <remarks></remarks>
Public Class TcpipGeneral
    Inherits Check.CommonCheck

#Region "Fields"

    ''' <summary>
    ''' Four zeros used in two ways: as the padding prefix for IPv6 groups shorter than four
    ''' characters, and as the whole filler group added for each group that "::" leaves out.
    ''' </summary>
    Private Const FORMAT_STRING As String = "0000"
    ''' <summary>
    ''' chkIPFormat replaces this compression marker with REPLACE_STRING, so a single-character
    ''' Split can cut the address into the parts before and after the left-out run.
    ''' </summary>
    Private Const IPV6_OMIT_STRING As String = "::"
    Private Const SPLIT_STRING As String = ":"
    Private Const REPLACE_STRING As String = "-"
    ''' <summary>
    ''' Width of a fully written IPv6 group. Padding keeps only the last this-many characters of the
    ''' zero-prefixed group.
    ''' </summary>
    Private Const ELEMENT_LENGTH As Integer = 4
    Private Const MINUS_NUM As Integer = 4

#End Region


#Region "Valids function"

    ''' <summary>
    ''' Valids function
    ''' </summary>
    ''' <param name="objCheckObject"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' throws an exception if any of the parameters are null
    ''' </remarks>
    Public Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.CTcpipGeneral, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

        ' ErrorLists is shared and is not reset anywhere else on this path, so it is cleared
        ' first. Every error recorded during this call, including those from the SA overload
        ' called further down, decides the result at the end.
        ErrorLists.Clear()

        ' Holds each list's element count in turn. It is turned into a string because
        ' chkDefineItem compares it as text against the definition's ArraySize.
        Dim nLen As Integer = 0

        ' Enable
        If CommonCheck.chkDefineItem(objCheckObject.Enable, objDefObject.Enable) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Enable)
        End If
        ' IPV6Enable
        If CommonCheck.chkDefineItem(objCheckObject.Ipv6Enable, objDefObject.Ipv6Enable) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Ipv6Enable)
        End If

        ' IpDefinitionMethod
        If CommonCheck.chkDefineItem(objCheckObject.Address.IpDefinitionMethod, objDefObject.Address.IpDefinitionMethod) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_IpDefinitionMethod)
        End If

        ' AutoConfigList
        If objCheckObject.Address.AutoConfigList Is Nothing Then
            If CommonCheck.chkDefineItem("0", objDefObject.Address.AutoConfigList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)
            End If
        Else
            nLen = objCheckObject.Address.AutoConfigList.Count

            If CommonCheck.chkDefineItem(nLen.ToString(), objDefObject.Address.AutoConfigList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)

            Else
                ' Both fields of every element are checked even when the first fails, so one
                ' element can add two errors. ErrorArrayPoint is assigned before each setErrorItem
                ' so the element index is in place when the error is recorded.
                For index As Integer = 0 To objCheckObject.Address.AutoConfigList.Count - 1
                    'convert data type
                    If CommonCheck.chkDefineItem(objCheckObject.Address.AutoConfigList(index).Index, objDefObject.Address.AutoConfigList.AutoConfig.Index) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Index)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.Address.AutoConfigList(index).Enable, objDefObject.Address.AutoConfigList.AutoConfig.Enable) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_AutoConfigList_AutoConfig_Enable)
                    End If
                Next
            End If


        End If

        ' IpAddress
        If CommonCheck.chkDefineItem(objCheckObject.Address.IpAddress, objDefObject.Address.IpAddress) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_IpAddress)
        End If
        ' Subnetmask
        If CommonCheck.chkDefineItem(objCheckObject.Address.Subnetmask, objDefObject.Address.Subnetmask) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_Subnetmask)
        End If
        ' Gateway
        If CommonCheck.chkDefineItem(objCheckObject.Address.Gateway, objDefObject.Address.Gateway) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Address_Gateway)
        End If
        'Dns_HostName
        If CommonCheck.chkDefineItem(objCheckObject.Dns.HostName, objDefObject.Dns.HostName) = False Then
            '2016-9-30 add start
            If ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern Then
                ' This runs only after the host name failed its definition check and the shared
                ' ErrorStatus reads FormatPattern. The pattern text in ErrorFormatPatternValue is
                ' reworded here before the host name error is recorded at the end of this block.
                If ErrorFormatPatternValue.Contains(REPLACE_STRING) OrElse ErrorFormatPatternValue.Contains(CommonStringLiteral.LOWBAR) Then


                    ' The pattern text is split on spaces and rebuilt without the tokens that are
                    ' exactly "-" or LOWBAR. For example, "x - y" gives tokens "x", "-" and "y",
                    ' which are rejoined as "x y".
                    Dim aryFormatPattern As String() = ErrorFormatPatternValue.Split(Convert.ToChar(CommonStringLiteral.SPACE))
                    Dim succFormatPattern As String = String.Empty
                    ' Only text with more than one token is rebuilt. Single-token text falls to
                    ' the ElseIf, which looks at the host name itself.
                    If aryFormatPattern.Length > 1 Then
                        For i As Integer = 0 To aryFormatPattern.Length - 1
                            If Not aryFormatPattern(i).Equals(REPLACE_STRING) AndAlso Not aryFormatPattern(i).Equals(CommonStringLiteral.LOWBAR) Then
                                If succFormatPattern.Equals(String.Empty) Then
                                    succFormatPattern = aryFormatPattern(i)
                                Else
                                    succFormatPattern = succFormatPattern + CommonStringLiteral.SPACE + aryFormatPattern(i)
                                End If
                            End If
                        Next
                        ' If every token was "-" or LOWBAR, nothing was kept and the pattern value
                        ' becomes String.Empty.
                        ErrorFormatPatternValue = succFormatPattern

                    ElseIf objCheckObject.Dns.HostName.StartsWith(REPLACE_STRING) OrElse objCheckObject.Dns.HostName.StartsWith(CommonStringLiteral.LOWBAR) OrElse objCheckObject.Dns.HostName.EndsWith(REPLACE_STRING) OrElse objCheckObject.Dns.HostName.EndsWith(CommonStringLiteral.LOWBAR) Then
                        ' The single-token pattern is blanked only when the host name starts or
                        ' ends with "-" or LOWBAR. Otherwise it is left as it was.
                        ErrorFormatPatternValue = String.Empty
                    End If
                End If
            End If
            '2016-9-30 add end
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_HostName)
        End If
        ' Dns_DomainName
        If CommonCheck.chkDefineItem(objCheckObject.Dns.DomainName, objDefObject.Dns.DomainName) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DomainName)
        End If
        ' Dns_DnsDomainAutoObtain
        If CommonCheck.chkDefineItem(objCheckObject.Dns.DnsDomainAutoObtain, objDefObject.Dns.DnsDomainAutoObtain) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsDomainAutoObtain)
        End If
        ' Dns_DnsServerAutoObtain
        If CommonCheck.chkDefineItem(objCheckObject.Dns.DnsServerAutoObtain, objDefObject.Dns.DnsServerAutoObtain) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsServerAutoObtain)
        End If
        ' Dns_DynamicDnsSetting
        If CommonCheck.chkDefineItem(objCheckObject.Dns.DynamicDnsSetting, objDefObject.Dns.DynamicDnsSetting) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DynamicDnsSetting)
        End If
        ' DnsSearchDomainList
        If objCheckObject.Dns.DnsSearchDomainList Is Nothing Then
            If CommonCheck.chkDefineItem("0", objDefObject.Dns.DnsSearchDomainList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)
            End If
        Else
            ' The DNS search domain list follows the same count-then-elements order, with one
            ' field per element.
            nLen = objCheckObject.Dns.DnsSearchDomainList.Count

            If CommonCheck.chkDefineItem(nLen.ToString(), objDefObject.Dns.DnsSearchDomainList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_ArraySize)

            Else
                For index As Integer = 0 To objCheckObject.Dns.DnsSearchDomainList.Count - 1
                    'convert data type
                    If CommonCheck.chkDefineItem(objCheckObject.Dns.DnsSearchDomainList.Item(index).DomainName, objDefObject.Dns.DnsSearchDomainList.DnsSearchDomain.DomainName) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_DnsSearchDomainList_DnsSearchDomain_DomainName)
                    End If
                Next
            End If
        End If
        'DNSServerList
        If objCheckObject.Dns.DNSServerList Is Nothing Then
            If CommonCheck.chkDefineItem("0", objDefObject.Dns.ServerList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_ArraySize)
            End If
        Else
            ' The DNS server list is checked against ServerList in the definition, with the same
            ' count-then-elements order.
            nLen = objCheckObject.Dns.DNSServerList.Count

            If CommonCheck.chkDefineItem(nLen.ToString(), objDefObject.Dns.ServerList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_ArraySize)

            Else
                ' Servers with a null or empty Index are skipped entirely, so neither their
                ' priority nor their address is checked.
                For index As Integer = 0 To objCheckObject.Dns.DNSServerList.Count - 1
                    'convert data type

                    If Not String.IsNullOrEmpty(objCheckObject.Dns.DNSServerList.Item(index).Index) Then


                        ' Priority and IpAddress are checked on their own, so either or both can
                        ' fail for the same server.
                        If CommonCheck.chkDefineItem(objCheckObject.Dns.DNSServerList.Item(index).Priority, objDefObject.Dns.ServerList.Server.Priority) = False Then
                            ErrorArrayPoint = index
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_Priority)
                        End If
                        ' chkIPFormat runs only when the definition check passed, so an address
                        ' already rejected by the definition does not also get a format error from
                        ' this pair.
                        If CommonCheck.chkDefineItem(objCheckObject.Dns.DNSServerList.Item(index).IpAddress, objDefObject.Dns.ServerList.Server.IpAddress) = False Then
                            ErrorArrayPoint = index
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                        Else
                            'IPアドレス型の特殊チェック
                            If Not chkIPFormat(objCheckObject.Dns.DNSServerList.Item(index).IpAddress) Then
                                ' ErrorStatus is set before setErrorItem, so the FormatPattern
                                ' status is already in place when the address error is recorded.
                                ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                                ErrorArrayPoint = index
                                setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                            End If
                        End If

                        ' ※2013-02-04 偶数行入力が必須のフォーマットパータンチェック追加 start
                        If Not chkPattern(objCheckObject.Dns.DNSServerList.Item(index).IpAddress, "[0-9.:a-zA-Z]+[0-9.:a-zA-Z]*") Then
                            ' This pattern check runs whatever the earlier checks returned, so one
                            ' bad address can record the IpAddress error more than once. The
                            ' pattern admits only digits, dots, colons and letters, one or more of
                            ' them, and chkPattern applies it to the whole value.
                            ErrorArrayPoint = index
                            ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL.Dns_ServerList_Server_IpAddress)
                        End If
                        ' ※2013-02-04 偶数行入力が必須のフォーマットパータンチェック追加 end
                    End If
                Next
            End If
        End If

        ' IPSeceEnableValids()関数でチェック

        ' IKE キープアライブ
        If CommonCheck.chkDefineItem(objCheckObject.Ipsec.Ike1.EffectiveTime, objDefObject.Ipsec.Ike1.EffectiveTime) = False Then
            ' The IKE effective times are the only IKE fields checked here, one for each of Ike1
            ' and Ike2.
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike1_EffectiveTime)
        End If
        ' IKE キーエクスチェンジ
        If CommonCheck.chkDefineItem(objCheckObject.Ipsec.Ike2.EffectiveTime, objDefObject.Ipsec.Ike2.EffectiveTime) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Ike2_EffectiveTime)
        End If

        'IPsec SA
        If objCheckObject.Ipsec.IpsecSa.IpsecSaInfoList IsNot Nothing Then
        ' Each SA goes to the CIpsecSaInfo overload, which checks only entries marked IsEntry.
        ' That overload does not clear ErrorLists, so its errors stay in this call's list, and its
        ' return value is not needed here.
        For Each objIpsecSaInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo In objCheckObject.Ipsec.IpsecSa.IpsecSaInfoList
            Valids(objIpsecSaInfo, objDefObject)
        Next
        End If
        'IPsecPfs
        If objCheckObject.Ipsec.CorrespondencePartAddress.PfsInfoList IsNot Nothing Then
        For Each objCheckPfsInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo In objCheckObject.Ipsec.CorrespondencePartAddress.PfsInfoList
            ' Only PFS entries marked IsEntry are checked. Entries that are not in use are skipped
            ' whatever they hold.
            If objCheckPfsInfo.IsEntry Then

                If CommonCheck.chkDefineItem(objCheckPfsInfo.Name, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Name) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_PfsInfo_Name)
                End If
                If CommonCheck.chkDefineItem(objCheckPfsInfo.IpAddress, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.IpAddress) = False Then

                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_PfsInfo_IpAddress)
                Else
                    ' IpAddress
                    nLen = objCheckPfsInfo.IpAddress.Length
                End If
                If CommonCheck.chkDefineItem(objCheckPfsInfo.IpAddressRange, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.IpAddressRange) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_PfsInfo_IpAddressRange)
                Else
                    '2013-01-17 文字列のフォーマットチェック追加 start（Limited by IPアドレス範囲）
                    nLen = objCheckPfsInfo.IpAddressRange.Length
                    '2013-01-17 文字列のフォーマットチェック追加 end
                End If

                If CommonCheck.chkDefineItem(objCheckPfsInfo.KeyId, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.KeyId) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_PfsInfo_KeyId)
                End If
                ' The pre-shared key is checked only when the entry enables it, so an entry with
                ' the key disabled passes whatever key it holds.
                If objCheckPfsInfo.IsPreSharedKeyEnable Then
                    If CommonCheck.chkDefineItem(objCheckPfsInfo.PreSharedKey, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_PfsInfo_PreSharedKey)
                    End If
                End If
            End If
        Next
        End If
        ' IpsecProtocolAssign
        For Each objCheckProtocolAssignInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CProtocolAssignInfo In objCheckObject.Ipsec.ProtocolAssign.ProtocolAssignList
            ' Only protocol entries marked IsEntry are checked, and every one of them has its name
            ' checked.
            If objCheckProtocolAssignInfo.IsEntry Then

                If CommonCheck.chkDefineItem(objCheckProtocolAssignInfo.Name, objDefObject.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.Name) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_Name)
                End If

                ' Port fields are checked only when the protocol is exactly "Tcp" or "Udp"
                ' (case-sensitive). Any other protocol gets only the name check. The "From" ports
                ' are always checked for these two protocols.
                If objCheckProtocolAssignInfo.ProtocolDiscrimination.Equals("Tcp") OrElse objCheckProtocolAssignInfo.ProtocolDiscrimination.Equals("Udp") Then
                    If CommonCheck.chkDefineItem(objCheckProtocolAssignInfo.SrcPortFrom, objDefObject.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.SrcPortFrom) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_SrcPortFrom)
                    End If
                    If CommonCheck.chkDefineItem(objCheckProtocolAssignInfo.DstPortFrom, objDefObject.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.DstPortFrom) = False Then
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_DstPortFrom)
                    End If
                    ' The "To" ports are checked only when PortAssign is "Range". A single-port
                    ' entry is judged on its "From" ports alone.
                    If objCheckProtocolAssignInfo.PortAssign.Equals("Range") Then
                        If CommonCheck.chkDefineItem(objCheckProtocolAssignInfo.SrcPortTo, objDefObject.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.SrcPortTo) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_SrcPortTo)
                        End If
                        If CommonCheck.chkDefineItem(objCheckProtocolAssignInfo.DstPortTo, objDefObject.Ipsec.ProtocolAssign.ProtocolAssignList.ProtocolAssignInfo.DstPortTo) = False Then
                            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_ProtocolAssignInfo_DstPortTo)
                        End If
                    End If
                End If
            End If

        Next
        ' IpsecPolicy
        For Each objCheckIpsecPolicyInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo In objCheckObject.Ipsec.IpsecPolicy.IpsecPolicyList
            ' Only IPsec policy entries marked IsEntry have their names checked.
            If objCheckIpsecPolicyInfo.IsEntry Then

                If CommonCheck.chkDefineItem(objCheckIpsecPolicyInfo.Name, objDefObject.Ipsec.IpsecPolicy.IpsecPolicyList.IpsecPolicyInfo.Name) = False Then
                    setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecPolicy_Name)
                End If
            End If
        Next

        ' The result reflects everything recorded since the Clear at the top, including errors
        ' from the SA checks.
        If 0 < ErrorLists.Count Then
            Return False
        End If

        Return True
    End Function
#End Region

#Region "IPSeceEnableValids"
    ''' <summary>
    ''' Requires at least one IPsec policy entry whenever IPsec is enabled. It does not clear
    ''' ErrorLists, so its error is added to whatever the caller has already collected.
    ''' </summary>
    Public Shared Function IPSeceEnableValids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec) As Boolean
        ' IPsecPolicy チェック (必須)
        Dim checkFlg As Boolean = False
        ' The flag is set by any policy marked IsEntry. An empty policy list leaves it False.
        For Each objCheckIpsecPolicyInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecPolicyInfo In objCheckObject.IpsecPolicy.IpsecPolicyList
            If objCheckIpsecPolicyInfo.IsEntry Then
                checkFlg = True
            End If
        Next
        ' Both operands of And are evaluated. False is returned only when IPsec is enabled and no
        ' policy entry exists, so disabled IPsec passes even with no policies.
        If checkFlg = False And objCheckObject.IsEnable Then
            setErrorItemIpSeceEnable(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Enable)
            Return False
        End If
        Return True
    End Function
#End Region

#Region "ipv6"

    ''' <summary>
    ''' Valids Ipv6Address
    ''' </summary>
    ''' <param name="objCheckObject"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpv6Address, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

        ' Starts a fresh error list, so this IPv6 check is separate from the main Valids and from
        ' any earlier run.
        ErrorLists.Clear()

        ' TcpipGeneral.AutoInfo
        If CommonCheck.chkDefineItem(objCheckObject.AutoInfo, objDefObject.Ipv6Address.AutoInfo) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_Auto)
        End If
        ' TcpipGeneral.GlobalAddress
        If CommonCheck.chkDefineItem(objCheckObject.GlobalAddress, objDefObject.Ipv6Address.GlobalAddress) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_GlobalAddress)
        End If
        ' TcpipGeneral.PrefixLength
        If CommonCheck.chkDefineItem(objCheckObject.PrefixLength, objDefObject.Ipv6Address.PrefixLength) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_PrefixLength)
        End If
        ' TcpipGeneral.LinkLocalAddress
        If CommonCheck.chkDefineItem(objCheckObject.LinkLocalAddress, objDefObject.Ipv6Address.LinkLocalAddress) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_LinkLocalAddress)
        End If
        ' TcpipGeneral.GatewayAddress
        If CommonCheck.chkDefineItem(objCheckObject.GatewayAddress, objDefObject.Ipv6Address.GatewayAddress) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPV6.TcpipIpv6Address_GatewayAddress)
        End If

        If 0 < ErrorLists.Count Then
            Return False
        End If

        Return True
    End Function

#End Region

#Region "ipsec"

    ''' <summary>
    ''' Valids CIpsec
    ''' </summary>
    ''' <param name="objCheckObject"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Valids(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsec, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean
        ' Starts a fresh error list and checks the IPsec block's own lists by count, then by
        ' element, without the IsEntry filter used in the main Valids.
        ErrorLists.Clear()

        ' Enable
        If CommonCheck.chkDefineItem(objCheckObject.Enable, objDefObject.Ipsec.Enable) = False Then
            setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Enable)
        End If

        ' IPsec Sa
        If objCheckObject.IpsecSa.IpsecSaInfoList Is Nothing Then
            If CommonCheck.chkDefineItem("0", objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize)
            End If

        Else
            ' The SA list Count is compared as text with ArraySize. Elements are checked only when
            ' it matches.
            If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList.Count.ToString, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_ArraySize)
            Else
                ' Every SA element has all six fields checked, and ErrorArrayPoint carries the
                ' element index for each error recorded.
                For index As Integer = 0 To objCheckObject.IpsecSa.IpsecSaInfoList.Count - 1
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).Index, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Index) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Index)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).Entry, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Entry) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_Entry)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).SecurityProtocol, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.SecurityProtocol) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_SecurityProtocol)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).EspEncryptionAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspEncryptionAlgorithm) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspEncryptionAlgorithm)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).EspAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.EspAuthAlgorithm) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_EspAuthAlgorithm)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.IpsecSa.IpsecSaInfoList(index).AhAuthAlgorithm, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.AhAuthAlgorithm) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_IpsecSa_IpsecSaInfoList_IpsecSaInfo_AhAuthAlgorithm)
                    End If
                Next
            End If

        End If


        'IpsecPfs
        If objCheckObject.CorrespondencePartAddress.PfsInfoList Is Nothing Then
            If CommonCheck.chkDefineItem("0", objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize)
            End If
        Else

            ' The PFS list is checked against its ArraySize in the same way, so a size mismatch
            ' hides all per-element errors for this list.
            If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList.Count.ToString, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.ArraySize) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_ArraySize)

            Else

                ' All PFS elements are checked here, whether or not they are in use. This differs
                ' from the main Valids, which checks only IsEntry entries.
                For index As Integer = 0 To objCheckObject.CorrespondencePartAddress.PfsInfoList.Count - 1

                    'entry is mandatory
                    If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList(index).Entry, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Entry) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry)
                    End If

                    'pfs is mandatory
                    If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList(index).PerfectForwardSecrecy, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PerfectForwardSecrecy) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy)
                    End If

                    If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList(index).Address, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Address) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address)
                    End If

                    If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList(index).PreSharedKey, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey)
                    End If
                    If CommonCheck.chkDefineItem(objCheckObject.CorrespondencePartAddress.PfsInfoList(index).CapsuleMode, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.CapsuleMode) = False Then
                        ErrorArrayPoint = index
                        setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode)
                    End If
                Next
            End If
        End If

        If 0 < ErrorLists.Count Then
            Return False
        End If

        Return True
    End Function

#End Region

#Region "Ike"

    ''' <summary>
    ''' Valid function 
    ''' </summary>
    ''' <param name="objCheckObject"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.Parameter.CIkeInfo, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

        '本メソッドは使用していない.
        Return True

    End Function

#End Region

#Region "IpsecSa"

    ''' <summary>
    ''' Valids CIpsecSaInfo
    ''' </summary>
    ''' <param name="objIpsecSaInfo"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Valids(ByVal objIpsecSaInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecSaInfo, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean

        ' An SA that is not in use adds no errors. Because ErrorLists is not cleared here, the
        ' return value also counts errors recorded earlier in the same pass, so it can be False
        ' even when this SA is fine.
        If objIpsecSaInfo.IsEntry Then
            ' Name
            If CommonCheck.chkDefineItem(objIpsecSaInfo.Name, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.Name) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_Name)
            End If
            ' ScrapTime
            If CommonCheck.chkDefineItem(objIpsecSaInfo.ScrapTime, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.ScrapTime) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ScrapTime)
            End If
            'Index
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.SaManualRcvSaIndex, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.SaManualRcvSaIndex) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_SaManualRcvSaIndex)
            End If
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.SaManualSendSaIndex, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.SaManualSendSaIndex) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_SaManualSendSaIndex)
            End If
            'Manual受信信号化KEY
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.ManualRcvEncKey, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.ManualRcvEncKey) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualRcvEncKey)
            End If
            ' nLength receives the required key length through ByRef. Each key-length check
            ' overwrites it before it is passed to setErrorItemKeyLength together with the SA
            ' Index.
            Dim nLength As Integer = 0
            ' Calling Equals on the literal means a Nothing KeyExchange gives False and skips the
            ' length check. For example, with Aes_Cbc and AesManualKey "192" the required length
            ' is 24, so a 16-character key records the error with 24.
            If "Manual".Equals(objIpsecSaInfo.KeyExchange) AndAlso Not chkIpsecManualEnctyptionKey(objIpsecSaInfo.IpsecManual.EncryptionAlgorithmInfo, objIpsecSaInfo.IpsecManual.ManualRcvEncKey, nLength) Then
                setErrorItemKeyLength(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualRcvEncKey, nLength, objIpsecSaInfo.Index)
            End If
            'Manual送信信号化KEY
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.ManualSendEncKey, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.ManualSendEncKey) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualSendEncKey)
            End If
            If "Manual".Equals(objIpsecSaInfo.KeyExchange) AndAlso Not chkIpsecManualEnctyptionKey(objIpsecSaInfo.IpsecManual.EncryptionAlgorithmInfo, objIpsecSaInfo.IpsecManual.ManualSendEncKey, nLength) Then
                setErrorItemKeyLength(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualSendEncKey, nLength, objIpsecSaInfo.Index)
            End If
            'Receive authentication key for Manual
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.ManualRcvAuthKey, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.ManualRcvAuthKey) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualRcvAuthKey)
            End If
            ' Authentication keys use the AH algorithm info instead. For example, Sha2 with
            ' Sha2ManualKey "384" requires 48 characters, so a 32-character key fails.
            If "Manual".Equals(objIpsecSaInfo.KeyExchange) AndAlso Not chkIpsecManualAuthKey(objIpsecSaInfo.IpsecManual.AhAuthAlgorithmInfo, objIpsecSaInfo.IpsecManual.ManualRcvAuthKey, nLength) Then
                setErrorItemKeyLength(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualRcvAuthKey, nLength, objIpsecSaInfo.Index)
            End If
            'Manual Send Certification key
            If CommonCheck.chkDefineItem(objIpsecSaInfo.IpsecManual.ManualSendAuthKey, objDefObject.Ipsec.IpsecSa.IpsecSaInfoList.IpsecSaInfo.IpsecManual.ManualSendAuthKey) = False Then
                setErrorItem(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualSendAuthKey)
            End If
            If "Manual".Equals(objIpsecSaInfo.KeyExchange) AndAlso Not chkIpsecManualAuthKey(objIpsecSaInfo.IpsecManual.AhAuthAlgorithmInfo, objIpsecSaInfo.IpsecManual.ManualSendAuthKey, nLength) Then
                setErrorItemKeyLength(Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_Sa_ManualSendAuthKey, nLength, objIpsecSaInfo.Index)
            End If
        End If

        ' The result covers every error in the shared list, not only the ones added by this SA.
        If 0 < ErrorLists.Count Then
            Return False
        End If

        Return True
    End Function

#End Region

#Region "IpsecPFS"

    ''' <summary>
    ''' Valids CIpsecPfsInfo
    ''' </summary>
    ''' <param name="objCheckObject"></param>
    ''' <param name="objDefObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Valid(ByVal objCheckObject As DataObjectV719.Device.AdminSetting.Network.Parameter.CPfsInfo, ByVal objDefObject As Objects.DeviceInfoDetail.CTcpipGeneral) As Boolean
        ' Stops at the first failing field and reports it through
        ' Validater.ErrorItem_TCPIP_GENERAL_IPSEC, not ErrorLists. The order of the checks
        ' therefore decides which single item is reported.
        If CommonCheck.chkDefineItem(objCheckObject.Entry, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Entry) = False Then
            Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Entry
            Return False
        End If
        ' PerfectForwardSecrecy
        If CommonCheck.chkDefineItem(objCheckObject.PerfectForwardSecrecy, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PerfectForwardSecrecy) = False Then
            Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PerfectForwardSecrecy
            Return False
        End If
        ' Address
        If CommonCheck.chkDefineItem(objCheckObject.Address, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.Address) = False Then
            Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
            Return False
        Else
            ' IpAddress
            If Not chkIPFormat(objCheckObject.Address) Then
                ' An address that passes the definition check must also be valid IPv4 or IPv6. The
                ' FormatPattern status is set on Validater together with the failing item.
                Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_Address
                Return False
            End If
        End If
        ' PreSharedKey
        If CommonCheck.chkDefineItem(objCheckObject.PreSharedKey, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.PreSharedKey) = False Then
            Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_PreSharedKey
            Return False
        End If
        ' CapsuleMode
        If CommonCheck.chkDefineItem(objCheckObject.CapsuleMode, objDefObject.Ipsec.CorrespondencePartAddress.PfsInfoList.PfsInfo.CapsuleMode) = False Then
            Validater.ErrorItem_TCPIP_GENERAL_IPSEC = Constant.Fixed.TCPIP_GENERAL_IPSEC.TcpipIpsec_CorrespondencePartAddress_PfsInfoList_PfsInfo_CapsuleMode
            Return False
        End If
        Return True
    End Function

#End Region

#Region "subroutine"
    ''' <summary>
    ''' IPアドレスの特殊なチェック
    ''' </summary>
    ''' <param name="strIpadress"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function chkIPFormat(ByVal strIpadress As String) As Boolean

        ' Every rejection inside the Try, whether thrown directly, raised by a helper or caused by
        ' a Nothing argument on .Length, ends in the Catch and returns False.
        Dim retBool As Boolean = False

        Try
            '1文字に満たない場合、チェックOK
            If strIpadress.Length < 1 Then
                ' An empty string counts as valid here, so whether the address is required is left
                ' to the definition check.
                retBool = True
                Return retBool
            End If

            ' A single character can be neither form: the shortest dotted IPv4 is seven characters
            ' and the shortest IPv6 ("::") is two.
            If strIpadress.Length = 1 Then
                retBool = False
                Return retBool
            End If

            'IPV4チェック
            If checkIPv4(strIpadress) = True Then
                ' Dotted IPv4 is tried first. Only strings that are not IPv4 go on to the IPv6
                ' steps.
                retBool = True
                Return retBool
            End If

            '"-"が含まれる場合、NG
            If strIpadress.IndexOf(REPLACE_STRING) > -1 Then
                ' A literal "-" must be rejected before "::" is replaced with "-", or it would be
                ' mistaken for the compression marker.
                Throw New Exception("Is NOT IPv6 Address!!!")

            End If

            ' A literal "-" was already rejected, so any "-" here can only come from replacing
            ' ":::". A run of three colons found anywhere rejects the address.
            If strIpadress.Replace(":::", REPLACE_STRING).IndexOf(REPLACE_STRING) > -1 Then
                Throw New Exception("Is NOT IPv6 Address!!!")
            End If
            ' Every "::" becomes "-" here. For example, "fe80::1" becomes "fe80-1".
            strIpadress = strIpadress.Replace(IPV6_OMIT_STRING, REPLACE_STRING)

            ' A lone leading or trailing colon, such as ":1::2" becoming ":1-2", is rejected. A
            ' leading or trailing "::" has already become "-" and passes this test.
            If strIpadress.Substring(0, 1) = ":" OrElse strIpadress.Substring(strIpadress.Length - 1, 1) = ":" Then
                Throw New Exception("Is NOT IPv6 Address!!!")
            End If
            ' One part means nothing was left out, two parts mean one "::", and more parts mean
            ' "::" appeared more than once.
            Dim arrIpadress As String() = strIpadress.Split(Convert.ToChar(REPLACE_STRING))

            Dim num As Integer = arrIpadress.Length
            Dim nLen As Integer
            Dim IP6Str As String = ""
            ' With no "::", all eight groups must be written out. For example, seven groups give
            ' nLen 7 and are rejected.
            If num = 1 Then
                IP6Str = ""
                nLen = SetNotOmittingIpV6AddressEx(strIpadress, IP6Str)
                If nLen <> 8 Then
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If
            ElseIf num = 2 Then
                Dim IP6Str1 As String = ""
                Dim IP6Str2 As String = ""
                ' Each side is expanded on its own. The returned counts are the groups written
                ' before and after the "::".
                Dim nLen1 As Integer = SetNotOmittingIpV6AddressEx(arrIpadress(0), IP6Str1)
                Dim nLen2 As Integer = SetNotOmittingIpV6AddressEx(arrIpadress(1), IP6Str2)

                ' nTemp is the number of groups the "::" stands for, and it must be at least one.
                ' For example, eight written groups plus "::" give 8 - 8 = 0 and are rejected.
                Dim nTemp As Integer = 8 - (nLen1 + nLen2)

                If nTemp < 1 Then
                    Throw New Exception("Is NOT IPv6 Address!!!")
                End If

                ' The full form is the left part, then nTemp filler groups of "0000", then the
                ' right part. For example, "fe80-1" gives "fe80", then six "0000" groups, then
                ' "0001", which is eight groups.
                IP6Str = IP6Str1

                nLen = 0
                While nLen <= nTemp - 1
                    ' When the left part is empty, as for "::1", the first filler is written
                    ' without a leading colon. "::1" gives seven "0000" groups, then ":0001".
                    If IP6Str <> "" Then
                        IP6Str = IP6Str + ":" + FORMAT_STRING
                    Else
                        IP6Str = FORMAT_STRING
                    End If
                    nLen = nLen + 1
                End While
                ' When the right part is empty, as for "1::", nothing is appended. The result is
                ' "0001" followed by seven "0000" groups.
                If IP6Str2 <> "" Then
                    IP6Str = IP6Str + ":" + IP6Str2
                End If

            Else
                Throw New Exception("Is NOT IPv6 Address!!!")

            End If

            ' The rebuilt string must have exactly eight four-hex-digit groups. Groups longer than
            ' four characters, or with non-hex characters, survive expansion unchanged and fail
            ' here.
            If checkIpv6AddressElemnts(IP6Str) = True Then
                retBool = True
                Return retBool
            End If
            Throw New Exception("Is NOT IPv6 Address!!!")
        Catch
            retBool = False
        End Try

        Return retBool
    End Function

    ''' <summary>
    ''' Ipアドレスの長さレクアリティをチェックする。
    ''' </summary>
    ''' <param name="strIpAdress"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function checkIpv6AddressElemnts(ByVal strIpAdress As String) As Boolean
        Dim chkResult As Boolean = True
        Try
            ' Matches only the fully expanded form built by chkIPFormat: eight groups of exactly
            ' four hex digits, either case, separated by colons.
            If System.Text.RegularExpressions.Regex.IsMatch(strIpAdress, "^[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}\:[A-Fa-f0-9]{4}$") = False Then
                chkResult = False
            End If

        Catch
            chkResult = False
            ' Any regex exception is turned into a plain exception, which chkIPFormat's Catch
            ' turns into False.
            Throw New Exception("Is NOT IPv6 Address!!!")
        End Try
        Return chkResult
    End Function

    ''' <summary>
    ''' Ipアドレスの省略を表現した場合、それを正しく省略型を戻ける
    ''' </summary>
    ''' <param name="strIpAdress"></param>
    ''' <param name="strEdit"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function SetNotOmittingIpV6AddressEx(ByVal strIpAdress As String, ByRef strEdit As String) As Integer
        ' Returns how many non-empty colon-separated groups the text has. It also writes those
        ' groups into strEdit, padded to four characters and joined with ":". Empty input gives 0
        ' and an empty strEdit.
        Dim IP6Count As Integer = 0
        Try
            strEdit = ""
            If strIpAdress = "" Then
                Return IP6Count
            End If
            Dim arrIP6Add As String() = strIpAdress.Split(Convert.ToChar(SPLIT_STRING))
            Dim nStart As Integer
            For i As Integer = 0 To arrIP6Add.Length - 1 Step 1
                ' Empty segments are skipped and not counted, so they add neither a group nor a
                ' colon.
                If arrIP6Add(i) <> "" Then
                    IP6Count = IP6Count + 1
                    If arrIP6Add(i).Length < 4 Then
                        ' Short groups are zero-padded by adding "0000" and keeping the last four
                        ' characters. For example, "1" becomes "00001", and taking from index 5 -
                        ' 4 = 1 gives "0001"; "abc" becomes "0abc".
                        arrIP6Add(i) = FORMAT_STRING + arrIP6Add(i)
                        nStart = arrIP6Add(i).Length - ELEMENT_LENGTH
                        arrIP6Add(i) = arrIP6Add(i).Substring(nStart, 4)
                    End If
                    If strEdit <> "" Then
                        strEdit = strEdit + ":" + arrIP6Add(i)
                    Else
                        strEdit = arrIP6Add(i)
                    End If
                End If
            Next i
        Catch
            IP6Count = 0
            ' Any failure while splitting is raised as a plain exception for chkIPFormat to catch.
            Throw New Exception("Is NOT IPv6 Address!!!")
        End Try
        Return IP6Count
    End Function

    ''' <summary>
    ''' IpV4ア客官してチェック。peripheralsのクラスを再利用してください。
    ''' </summary>
    ''' <param name="strIpadress"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function checkIPv4(ByVal strIpadress As String) As Boolean
        Dim chkResult As Boolean = True
        Try
            ' Accepts four dot-separated decimal octets from 0 to 255. An octet may be one, two or
            ' three digits, so "010" passes while "256" and "1000" fail.
            If System.Text.RegularExpressions.Regex.IsMatch(strIpadress, "^([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])\.([0-9]|[01]?[0-9][0-9]|2[0-4][0-9]|25[0-5])$") = False Then
                chkResult = False
            End If

        Catch
            chkResult = False
            Throw New Exception("Is NOT IPv4 Address!!!")
        End Try
        Return chkResult

    End Function

    ''' <summary>
    ''' 正規表現式によってフォーマットチェック実行する
    ''' </summary>
    ''' <param name="tgtVal">チェック値</param>
    ''' <param name="tgtPattern">フォーマットパータン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean
        ' The pattern is wrapped with CommonStringLiteral.CARET and DOLLAR so it is applied to the
        ' whole value, not to a part of it.
        Return System.Text.RegularExpressions.Regex.Match(tgtVal, CommonStringLiteral.CARET + tgtPattern + CommonStringLiteral.DOLLAR).Success
    End Function
#End Region

#Region "chkIpsecManualEnctyptionKey"
    Public Shared Function chkIpsecManualEnctyptionKey(ByVal _EncryptionAlgorithmInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo, ByVal key As String, ByRef nLen As Integer) As Boolean


        ' 暗号化信号Keyの長さを算出
        nLen = getEspKeyLength(_EncryptionAlgorithmInfo)
        ' A required length of zero means there is no requirement, so the key passes. This covers
        ' "Null" and any algorithm or key size missing from getEspKeyLength.
        If nLen > 0 Then

            ' 比較値の信号化Keyがnullの時は誤り
            If key Is Nothing Then
                Return False
            End If
            ' 比較値の信号化Key長が一致しない時は誤り
            If key.Length <> nLen Then
                ' A key of any other length fails. The caller receives the required length through
                ' nLen to report it.
                Return False
            End If
        End If

        Return True

    End Function
#End Region

#Region "chkIpsecManualAuthKey"

    Public Shared Function chkIpsecManualAuthKey(ByVal _AhAuthAlgorithmInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo, ByVal key As String, ByRef nLen As Integer) As Boolean
        ' 比較値の認証Key長を算出
        nLen = getAhKeyLength(_AhAuthAlgorithmInfo)
        ' The same rule applies to authentication keys: zero from getAhKeyLength means any key
        ' passes, and otherwise the key must exist and have exactly that length.
        If nLen > 0 Then
            ' 比較値の認証Keyがnullの時は誤り
            If key Is Nothing Then
                Return False
            End If
            ' 比較値の認証Key長が一致しない時は誤り
            If key.Length <> nLen Then
                Return False
            End If
        End If

        Return True


    End Function

#End Region

#Region "getEspKeyLength"
    Public Shared Function getEspKeyLength(ByVal _EncryptionAlgorithmInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualEncryptionAlgorithmInfo) As Integer

        ' The returned length is compared with key.Length, one character for each byte of key. DES
        ' needs 8 and 3DES needs 24, while AES turns its bit size into bytes, for example 256 / 8
        ' = 32.
        Select Case _EncryptionAlgorithmInfo.EspEncryptionAlgorithm
            Case "Null"
                Return 0
            Case "Des_Cbc"
                Return 8
            Case "3Des_Cbc"
                Return 24
            Case "Aes_Cbc"
                ' An AesManualKey other than "128", "192" or "256" leaves this inner Select
                ' without a return and falls through to 0, so no length is required.
                Select Case _EncryptionAlgorithmInfo.AesManualKey
                    Case "128"
                        Return 16
                    Case "192"
                        Return 24
                    Case "256"
                        Return 32
                End Select
        End Select
        Return 0
    End Function

#End Region

#Region "getAhKeyLength"

    Public Shared Function getAhKeyLength(ByVal _AhAuthAlgorithmInfo As DataObjectV719.Device.AdminSetting.Network.Parameter.CIpsecManualAhAuthAlgorithmInfo) As Integer

        ' MD5 and AES-XCBC need 16 characters and SHA-1 needs 20, while SHA-2 needs its bit size
        ' in bytes, for example 512 / 8 = 64.
        Select Case _AhAuthAlgorithmInfo.AhAuthAlgorithm
            Case "Md5"
                Return 16
            Case "Sha1"
                Return 20
            Case "Sha2"
                Select Case _AhAuthAlgorithmInfo.Sha2ManualKey
                    Case "256"
                        Return 32
                    Case "384"
                        Return 48
                    Case "512"
                        Return 64
                End Select
            Case "AesXcbc"
                Return 16

        End Select
        ' Any algorithm not listed, or an SHA-2 size not listed, gives 0, which
        ' chkIpsecManualAuthKey treats as no length requirement.
        Return 0
    End Function
#End Region

End Class
End Namespace
