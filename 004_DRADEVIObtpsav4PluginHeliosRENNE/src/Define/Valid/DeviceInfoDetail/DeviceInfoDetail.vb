' Validates device network settings against a definition object and records which items fail, so
' callers can report them. WindowsNetwork.Valids walks every Windows network field in a fixed
' order and checks each against its definition with the inherited chkDefineItem. On each failure
' it hands the matching WINDOWS_NETWORK constant to setErrorItem, and it returns False if
' Validater.ErrorLists holds any entries at the end. AddressRange.Valids checks one
' packet-filtering address range instead, and stops at the first failing field. It stores that
' field's ADDRESSRANGE constant in a dedicated Validater property. Both methods share the static
' Validater state and clear its ErrorLists on entry, so the results of an earlier call are lost
' once either runs.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Valid.Check

Namespace Define.Valid.DeviceInfoDetail

    ''' <summary>
    ''' Checks a CWindowsNetwork setting field by field against the plugin's CWindowsNetwork
    ''' definition. Unlike AddressRange, it keeps going after a failure, so one call can record
    ''' several failing items.
    ''' </summary>
    Public Class WindowsNetwork
        Inherits CommonCheck

        ''' <summary>
        ''' プロパティチェック メソッド：
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns>成否（True：成功、False：失敗）</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.CWindowsNetwork, _
                                        objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CWindowsNetwork) As Boolean
            ' Clears the error list first, because the final True/False rests only on whether this
            ' list has entries once all checks have run.
            Validater.ErrorLists.Clear()

            ' WindowsNetwork WorkGroup
            If Not (chkDefineItem(objCheckObject.WorkGroup, objDefObject.WorkGroup)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.WorkGroup)
            End If

            ' WindowsNetwork Host
            If Not (chkDefineItem(objCheckObject.Host, objDefObject.Host)) Then

                ' Tidies the host's format-pattern error text, but only when chkDefineItem has
                ' left ErrorStatus at FormatPattern, before setErrorItem records the Host item.
                If (Validater.ErrorStatus = ERR_STATUS.FormatPattern) Then

                    ' Only pattern text that mentions "-" or "_" is rewritten; any other text is
                    ' passed on unchanged.
                    If (Validater.ErrorFormatPatternValue.Contains("-") OrElse Validater.ErrorFormatPatternValue.Contains("_")) Then

                        ' Splits on single spaces, so two spaces in a row give an empty token.
                        ' That empty token is not dropped by the filter below.
                        Dim valueArr() As String = Validater.ErrorFormatPatternValue.Split(Convert.ToChar(" "))

                        Dim resultValue As String = String.Empty
                        ' With several tokens, every token that is exactly "-" or "_" is dropped
                        ' and the rest are joined again with single spaces. For example, "a - b _"
                        ' becomes ["a","-","b","_"] and then "a b".
                        If (valueArr.Length > 1) Then
                            For i As Int32 = 0 To valueArr.Length - 1
                                ' A token is dropped only when it is a lone "-" or "_"; a token
                                ' such as "a-b" that merely contains one is kept.
                                If (valueArr(i).Equals("-") OrElse valueArr(i).Equals("_")) Then
                                    ' Nothing
                                Else
                                    If (resultValue.Equals(String.Empty)) Then
                                        resultValue = valueArr(i)
                                    Else
                                        resultValue = resultValue + " " + valueArr(i)
                                    End If
                                End If
                            Next
                            ' Overwrites the shared pattern text, so setErrorItem below sees the
                            ' filtered text rather than the text chkDefineItem left there.
                            Validater.ErrorFormatPatternValue = resultValue
                        Else
                            ' With a single token, the pattern text is cleared only when the host
                            ' itself starts or ends with "-" or "_". For example, host "-pc"
                            ' clears it, while "p-c" leaves it as it was.
                            If (objCheckObject.Host.StartsWith("-") OrElse _
                                objCheckObject.Host.StartsWith("_") OrElse _
                                objCheckObject.Host.EndsWith("-") OrElse _
                                objCheckObject.Host.EndsWith("_")) Then
                                Validater.ErrorFormatPatternValue = String.Empty
                            End If
                        End If
                    End If

                End If
                ' Runs for every Host failure, whether or not the pattern text was rewritten
                ' above.
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Host)

            End If

            ' WindowsNetwork Comment
            If Not (chkDefineItem(objCheckObject.Comment, objDefObject.Comment)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Comment)
            End If

            ' WindowsNetwork ScanFunction Enable
            If Not (chkDefineItem(objCheckObject.ScanFunction.Enable, objDefObject.ScanFunction.Enable)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_Enable)
            End If

            ' WindowsNetwork ScanFunction NtlmSetting
            If Not (chkDefineItem(objCheckObject.ScanFunction.NtlmSetting, objDefObject.ScanFunction.NtlmSetting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_NtlmSetting)
            End If

            ' WindowsNetwork ScanFunction DfsSetting
            If Not (chkDefineItem(objCheckObject.ScanFunction.DfsSetting, objDefObject.ScanFunction.DfsSetting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_DfsSetting)
            End If

            ' WindowsNetwork ScanFunction DefaultDomainName
            If Not (chkDefineItem(objCheckObject.ScanFunction.DefaultDomainName, objDefObject.ScanFunction.DefaultDomainName)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_DefaultDomainName)
            End If

            ' WindowsNetwork ScanFunction AuthInfoQuotation
            If Not (chkDefineItem(objCheckObject.ScanFunction.AuthInfoQuotation, objDefObject.ScanFunction.AuthInfoQuotation)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_AuthInfoQuotation)
            End If

            ' WindowsNetwork ScanFunction AuthInfoRegister
            If (objCheckObject.ScanFunction.IsAuthInfoQuotation) Then
                ' Reached only when IsAuthInfoQuotation is true; otherwise AuthInfoRegister is
                ' never checked and cannot add an error.
                If Not (chkDefineItem(objCheckObject.ScanFunction.AuthInfoRegister, objDefObject.ScanFunction.AuthInfoRegister)) Then
                    setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_AuthInfoRegister)
                End If
            End If

            ' WindowsNetwork ScanFunction SmbMsgSigningSetting
            If Not (chkDefineItem(objCheckObject.ScanFunction.SmbMsgSigningSetting, objDefObject.ScanFunction.SmbMsgSigningSetting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.ScanFunction_SmbMsgSigningSetting)
            End If

            ' WindowsNetwork SmbServerCommon SmbMsgSigningSetting
            If Not (chkDefineItem(objCheckObject.SmbServerSetting.ServerCommon.SmbMsgSigningSetting, objDefObject.SmbServerCommon.SmbMsgSigningSetting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.SmbServerCommon_SmbMsgSigningSetting)
            End If

            ' WindowsNetwork PrintFunction Enable
            If Not (chkDefineItem(objCheckObject.PrintFunction.Enable, objDefObject.PrintFunction.Enable)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.PrintFunction_Enable)
            End If

            ' WindowsNetwork PrintFunction SmbPrinterList ArraySize
            If (objCheckObject.PrintFunction.SmbPrinterList Is Nothing) Then
                ' A missing printer list is treated as a count of "0", so it passes only when the
                ' definition's ArraySize accepts zero.
                If Not (chkDefineItem("0", objDefObject.PrintFunction.SmbPrinterList.ArraySize)) Then
                    setErrorItem(Constant.Fixed.WINDOWS_NETWORK.PrintFunction_SmbPrinterList_ArraySize)
                End If
            Else
                ' The list count, as a string, is checked against ArraySize first. The per-printer
                ' checks run only when the count passes, so a count failure records a single error
                ' and the elements are skipped.
                If Not (chkDefineItem(objCheckObject.PrintFunction.SmbPrinterList.Count.ToString(), objDefObject.PrintFunction.SmbPrinterList.ArraySize)) Then
                    setErrorItem(Constant.Fixed.WINDOWS_NETWORK.PrintFunction_SmbPrinterList_ArraySize)
                Else

                    ' WindowsNetwork PrintFunction SmbPrinterList
                    For i As Integer = 0 To objCheckObject.PrintFunction.SmbPrinterList.Count - 1

                        '' WindowsNetwork PrintFunction SmbPrinterList Index
                        If Not (chkDefineItem(objCheckObject.PrintFunction.SmbPrinterList(i).Index, objDefObject.PrintFunction.SmbPrinterList.SmbPrinter.Index)) Then
                            ' ErrorArrayPoint is set before setErrorItem so the recorded error can
                            ' point at printer i. The same single SmbPrinter definition is used
                            ' for every element.
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Index)
                        End If

                        '' WindowsNetwork PrintFunction SmbPrinterList Name
                        If Not (chkDefineItem(objCheckObject.PrintFunction.SmbPrinterList(i).Name, objDefObject.PrintFunction.SmbPrinterList.SmbPrinter.Name)) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.PrintFunction_SmbPrinterList_SmbPrinter_Name)
                        End If
                    Next

                End If
            End If

            ' WindowsNetwork Wins Enable
            If Not (chkDefineItem(objCheckObject.Wins.Enable, objDefObject.Wins.Enable)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_Enable)
            End If

            ' WindowsNetwork Wins AutoObtainSetting
            If Not (chkDefineItem(objCheckObject.Wins.AutoObtainSetting, objDefObject.Wins.AutoObtainSetting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_AutoObtainSetting)
            End If

            ' WindowsNetwork Wins ArraySize
            If (objCheckObject.Wins.WinsServerList Is Nothing) Then
                ' As with the printer list, a missing WINS server list is checked as count "0"
                ' against the definition's ArraySize.
                If Not (chkDefineItem("0", objDefObject.Wins.ServerList.ArraySize)) Then
                    setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_ArraySize)
                End If
            Else

                ' The per-server checks below run only when the list count passes the ArraySize
                ' check.
                If Not (chkDefineItem(objCheckObject.Wins.WinsServerList.Count.ToString(), objDefObject.Wins.ServerList.ArraySize)) Then
                    setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_ArraySize)
                Else
                    ' WindowsNetwork Wins ServerList
                    For i As Integer = 0 To objCheckObject.Wins.WinsServerList.Count - 1
                        ' WindowsNetwork Wins ServerList Index
                        If Not (chkDefineItem(objCheckObject.Wins.WinsServerList(i).Index, objDefObject.Wins.ServerList.Server.Index)) Then
                            ' Each server field failure first sets ErrorArrayPoint to the server's
                            ' position in the list, then records the item. Every server is checked
                            ' against the one Server definition.
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_Server_Index)
                        End If

                        ' WindowsNetwork Wins ServerList Priority
                        If Not (chkDefineItem(objCheckObject.Wins.WinsServerList(i).Priority, objDefObject.Wins.ServerList.Server.Priority)) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_Server_Priority)
                        End If

                        ' WindowsNetwork Wins ServerList IpAddress
                        If Not (chkDefineItem(objCheckObject.Wins.WinsServerList(i).IpAddress, objDefObject.Wins.ServerList.Server.IpAddress)) Then
                            Validater.ErrorArrayPoint = i
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_Server_IpAddress)
                        End If

                        'WindowsNetwork Wins Check format ipAddress
                        If Not chkPattern(objCheckObject.Wins.WinsServerList.Item(i).IpAddress, "[0-9.]+[0-9.]*") Then
                            Validater.ErrorArrayPoint = i
                            Validater.ErrorStatus = Constant.Fixed.ERR_STATUS.FormatPattern
                            setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_ServerList_Server_IpAddress)
                        End If
                    Next
                End If

            End If

            '' WindowsNetwork DirectHosting
            If Not (chkDefineItem(objCheckObject.DirectHosting, objDefObject.DirectHosting)) Then
                setErrorItem(Constant.Fixed.WINDOWS_NETWORK.Wins_DirectHosting)
            End If

            ' The result is False exactly when the error list is non-empty after all checks above.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Wraps the pattern in "^" and "$" so the whole value must match rather than just part of
        ''' it, and builds a new Regex on every call. A Nothing value makes Regex.Match throw
        ''' ArgumentNullException instead of returning False.
        ''' </summary>
        Private Shared Function chkPattern(ByVal tgtVal As String, ByVal tgtPattern As String) As Boolean
            '正規表現として使用できる文字列に変換
            tgtPattern = "^" & tgtPattern & "$"
            '正規表現のオブジェクトを作成
            Dim r As System.Text.RegularExpressions.Regex = _
                New System.Text.RegularExpressions.Regex(tgtPattern)
            '検証対象と合致するかどうか調べる
            Return r.Match(tgtVal).Success
        End Function

    End Class

    ''' <summary>
    ''' Checks one packet-filtering address range against the AddressRange entry of a CFiltering
    ''' definition. It returns False on the first failing field and leaves later fields unchecked,
    ''' so at most one failing item is reported per call.
    ''' </summary>
    Public Class AddressRange
        Inherits Check.CommonCheck

        ''' <summary>
        ''' プロパティチェック メソッド：
        ''' </summary>
        ''' <param name="objCheckObject"></param>
        ''' <param name="objDefObject"></param>
        ''' <returns>成否（True：成功、False：失敗）</returns>
        ''' <remarks></remarks>
        Public Shared Function Valids(objCheckObject As DRADEVIO.bt.psa.v4.DataObjectV719.Device.AdminSetting.Network.Parameter.CAddressRange, _
                                        objDefObject As DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.DeviceInfoDetail.CFiltering) As Boolean
            ' Cleared on entry even though this method reports failures through
            ' ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING, because the closing check
            ' still reads this list.
            Validater.ErrorLists.Clear()

            ' Index
            If Not (chkDefineItem(objCheckObject.Index, objDefObject.PacketFiltering.AddressRangeList.AddressRange.Index)) Then
                ' Each failure stores its ADDRESSRANGE constant in the shared property and returns
                ' at once, so the fields keep a fixed priority: Index, then EnableDisable, Bound,
                ' Permission, AddressType, then the address itself.
                Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.Index
                Return False
            End If

            ' EnableDisable
            If Not (chkDefineItem(objCheckObject.Enable, objDefObject.PacketFiltering.AddressRangeList.AddressRange.EnableDisable)) Then
                Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.EnableDisable
                Return False
            End If

            ' Bound
            If Not (chkDefineItem(objCheckObject.AddressInOut, objDefObject.PacketFiltering.AddressRangeList.AddressRange.Bound)) Then
                Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.Bound
                Return False
            End If

            ' Permission
            If Not (chkDefineItem(objCheckObject.AddressPolicy, objDefObject.PacketFiltering.AddressRangeList.AddressRange.Permission)) Then
                Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.Permission
                Return False
            End If

            ' AddressType
            If Not (chkDefineItem(objCheckObject.AddressType, objDefObject.PacketFiltering.AddressRangeList.AddressRange.AddressType)) Then
                Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.AddressType
                Return False
            End If

            ' IPv4
            Select Case objCheckObject.AddressType
                ' AddressType has already passed its define check, and this exact string picks
                ' which address fields apply. IPv4 checks both the start and end address, IPv6
                ' checks a single address, and Mac checks the MAC address.
                Case "IPv4"
                    ' IPv4 StartAddress
                    If Not (chkDefineItem(objCheckObject.IPv4Address.StartAddress, objDefObject.PacketFiltering.AddressRangeList.AddressRange.IPv4Address.StartAddress)) Then
                        Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.AddressIpv4Start
                        Return False
                    End If

                    ' IPV4 EndAddress
                    If Not (chkDefineItem(objCheckObject.IPv4Address.EndAddress, objDefObject.PacketFiltering.AddressRangeList.AddressRange.IPv4Address.EndAddress)) Then
                        Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.AddressIpv4End
                        Return False
                    End If

                    ' IPv6
                Case "IPv6"
                    ' IPv6 IpAddress
                    If Not (chkDefineItem(objCheckObject.IPv6Address, objDefObject.PacketFiltering.AddressRangeList.AddressRange.IPv6Address)) Then
                        Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.AddressIpv6
                        Return False
                    End If

                    ' MacAddress
                Case "Mac"
                    ' Mac MacAddress
                    If Not (chkDefineItem(objCheckObject.MacAddress, objDefObject.PacketFiltering.AddressRangeList.AddressRange.MacAddress)) Then
                        Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.AddressMac
                        Return False
                    End If

                ' Any other AddressType string has no address fields to check, so it is reported
                ' as the general Address item and fails.
                Case Else
                    Validater.ErrorItem_ADMIN_NETWORK_IPFILTERING_ADDRESSRANGE_SETTING = Constant.Fixed.ADDRESSRANGE.Address
                    Return False
            End Select

            ' Reached only when every early-return check passed, so the result here depends solely
            ' on what the error list holds at this point.
            If Validater.ErrorLists.Count > 0 Then
                Return False
            Else
                Return True
            End If

        End Function

    End Class

End Namespace
