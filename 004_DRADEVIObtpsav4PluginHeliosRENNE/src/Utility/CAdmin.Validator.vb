' Validates an administrator settings object against its target device, running only the checks
' for the selected function-tree node, or every check when the node is AdminAll. Each check passes
' one sub-setting to an overload of Define.Validater.Executes or to a cross-setting helper. When a
' check returns False, a clone of the shared Define.Validater.ErrorLists is appended to the
' caller's list as one error category. The caller's list therefore gets one snapshot per failing
' check, in the fixed order of the blocks below. The Boolean result depends only on whether that
' list ends up empty.
Option Strict Off
Option Explicit On


Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace Utility
Partial Public Class CAdmin

#Region "各項目毎のエラーチェック"

#Region "Admin機能 全項目エラーチェック"
    '******************************************************************************
    '機能      : 入力値チェック(システム)
    '
    '返り値    : 問題なし　True　問題あり False
    '機能説明  : 各設定項目独自の入力チェックを行う。
    '            エラーが発生した場合、引数に格納する
    '            (入力値チェックでの速度低下をおさえるため、引数はByRefとする)
    '
    '備考      :
    '
    '******************************************************************************
    Public Shared Function Validator(ByVal objDeviceAdminSetting As CDeviceAdminSetting, _
                                                 ByRef objErrorCategoryList As ArrayList, _
                                                 ByVal objFunctionTreeNodeType As CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType, _
                                                 ByVal objDeviceInfo As CDevice _
                                                ) As Boolean
        ' The flag stays False unless the Power block below runs, because only the Power validator
        ' takes it. The error list parameter is only appended to and never reassigned, so the
        ' caller's own ArrayList receives every snapshot.
        Dim IsHeliosRENNEVO_Chinese_Device As Boolean = False
        ' Nearly every block below follows the same pattern. A block runs for its own node type or
        ' for AdminAll, and on a False result the current contents of ErrorLists are cloned into
        ' the caller's list. Cloning right after the failing call keeps that snapshot separate
        ' from the shared list, which later checks go on using and appending to.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminBonjourType) _
                            OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Bonjour) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        '(2009/12/28) 対象者の設定項目にAdministrator, User Setting, Guest Settingの記載がない.
        Select Case objFunctionTreeNodeType
            ' One IPFiltering check serves the IP filter root, admission and rejection nodes.
            ' Selecting any of the three validates the whole IPFiltering setting, not only the
            ' chosen part.
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterMainRootType, _
                 CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterAdmissionType, _
                 CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpFilterRejectionType, _
                 CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll
                '(2009/12/28) 個別エラーチェック処理を追加
                If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.IPFiltering) = False Then   '2016/10/13 ZP-Fix ログと仕様書のタイトル比較対応

                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If
            ' This case matches the packet filtering node but runs nothing, so selecting that node
            ' adds no entry from this Select.
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPacketFilteringSetting
        End Select

        ' The FTP client, IPP and Bonjour checks each validate one NetworkSetting member. Each
        ' runs only for its own node type or for AdminAll, and takes no device information.
        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFtpType OrElse _
           objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.FtpClient) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIppType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            '2011/08/30 名称が変わった（Config設定）
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Ipp) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        Select Case objFunctionTreeNodeType
            ' The six LDAP nodes and AdminAll share one validator call that also receives the
            ' device info. Whichever LDAP node is picked, the whole Ldap setting is checked
            ' against this particular device.
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapRootType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapSearchInfoType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapAuthenticationType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapIntegratedServerType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapCertificationType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLdapLoginLoopBackCounterType, _
                CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll
                '2014/02/15 20R拡張項目のため引数変更(ヨーロッパ対応でサーバ数変更のため）
                If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Ldap, objDeviceInfo) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End Select

        ' Mail receive and mail send are separate blocks with separate node types. A failure in
        ' either adds its own entry, so under AdminAll the two can add two entries.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailPopType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.MailReceive) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEMailSmtpType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.MailSend) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        '2016/10/13 ZP-Fix ログと仕様書のタイトル比較対応 start
        Select Case objFunctionTreeNodeType
            ' The NTP node and the TCP/IP general node each run both the Ntp check and the
            ' TcpipGeneral check. The two checks are independent, so one selection can add two
            ' entries. AdminAll is not a case here; under AdminAll, TcpipGeneral is still checked
            ' by the DNS block further down.
            Case CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminNtpSettingType, _
            CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpipGeneralType
                If Not Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Ntp) Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)   '2016/10/13 ZP-Fix ログと仕様書のタイトル比較対応
                If Not Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.TcpipGeneral) Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End Select
        '2016/10/13 ZP-Fix ログと仕様書のタイトル比較対応 end

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            '2011/08/30 名称が変わった（Raw Print Port）
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.RawPort) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        ' The SNMP validator takes an extra Boolean derived from the permanent security setting of
        ' the edited settings, not from the device info.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            '2011/01/18 セキュリティー設定を追加
            Dim bSecurityFlg As Boolean = False
            ' String.Equals is case-sensitive, so only the exact text "High" sets the flag.
            ' "high", "HIGH" or any other level leaves it False, and SNMP is then validated
            ' without the high-security rule.
            If objDeviceAdminSetting.PermanentSetting.Security.SecurityLevel.Equals("High") Then
                bSecurityFlg = True
            End If

            '2011/07/16 UIクラス検証
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Snmp, bSecurityFlg) = False Then
                ' The duplicate check runs only after the SNMP setting itself passes. At most one
                ' SNMP entry is added per call: either the validator's failure or the duplicate
                ' failure, never both.
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            Else
                '全項目チェックの際に発生した不整合を検出する
                '理由：選択された項目にチェックを行っていないため
                If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSnmpType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
                    '検証によりエラーが発生した場合
                    If (disCombinationSnmpDup(objDeviceAdminSetting.NetworkSetting, objDeviceInfo) = False) Then
                        ' The inner node-type test repeats the outer one, so it always holds
                        ' inside this Else. disCombinationSnmpDup receives the whole
                        ' NetworkSetting and the device info. On False, the snapshot is whatever
                        ' ErrorLists holds at that moment.
                        objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                    End If
                End If   '2011/01/28　SNMPの場合にそれ以外の項目も見にいっている部分を修正,End

            End If
        End If

        '2011/01/23, Start
        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDeviceDetailType OrElse _
            objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDeviceStatusType OrElse _
          objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll Then
            ' The device detail node and the device status node both validate DeviceGeneralInfo.
            ' It is read from the edited settings' DeviceDetailInfo, not from objDeviceInfo.
            If Define.Validater.Executes(objDeviceAdminSetting.DeviceDetailInfo.DeviceGeneralInfo) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If
        '2011/01/23, End

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            '2011/08/30 TCPIP General Settingも検証する
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.TcpipGeneral) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        '2011/01/23, Start ０５番	TCP/IP IPv6 Address* OK
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpV6AddressSettingType) Then
            ' The IPv6 address part of TcpipGeneral is validated on its own, separately from the
            ' full TcpipGeneral checks, so it gets its own entry when it fails.
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipv6Address) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If
        '2011/01/23, End

        '2011/01/23, Start ０６番		TCP/IP IPsec(各基本Tree有りREAD）
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminIpSecSettingType) Then
            ' IPsec is checked by a separately named method, ExecutesIpSecEnable, rather than an
            ' Executes overload. Its False result is handled the same way as the others.
            If Define.Validater.ExecutesIpSecEnable(objDeviceAdminSetting.NetworkSetting.TcpipGeneral.Ipsec) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If
        '2011/01/23, End

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            '2011/08/30 名称が変わった（TCP Socket）
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.TcpSocket, objDeviceInfo) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmbType OrElse _
          objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll Then
            ' The SMB node maps to the WindowsNetwork setting. Like most blocks, it needs no
            ' device information.
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WindowsNetwork) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSmimeSettingType) Then
            ' S/MIME and the SMTP-based mail receive setting each have their own node type. Each
            ' adds a separate entry on failure.
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.Smime) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminEmailSmtpSettingType) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.MailReceiveSmtp) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavServerSettingType) Then
            ' The WebDAV server gets two independent checks, Executes and SecurityValidator, and
            ' both always run for this node. If both fail, two entries are added. The second
            ' snapshot is the shared list as earlier calls left it, plus the password item
            ' appended below.
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebDavSever) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            ' SecurityValidator gets the security setting from objDeviceInfo's stored
            ' DeviceAdminSetting, not from objDeviceAdminSetting. The edited WebDAV server
            ' settings are therefore compared with the security setting held in the device info.
            If (SecurityValidator(objDeviceAdminSetting.NetworkSetting.WebDavSever, objDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security) = False) Then
                ' On failure the error is built here rather than by a validator. The shared
                ' ErrorItem_WEBDAVSERVER field is set, then a new item is created with category
                ' WEBDAVSERVER, item CounterPassword and status PasswordAgreement.
                Define.Validater.ErrorItem_WEBDAVSERVER = Define.Constant.Fixed.WEBDAVSERVER.CounterPassword
                Dim objErrorListItem As New Define.ErrorListItem
                objErrorListItem.ErrorCatecory = Define.Constant.Fixed.CATEGORY.WEBDAVSERVER
                objErrorListItem.ErrorItem_WEBDAVSERVER = Define.Constant.Fixed.WEBDAVSERVER.CounterPassword
                objErrorListItem.ErrorStatus = Define.Constant.Fixed.ERR_STATUS.PasswordAgreement
                ' Appending to the shared list before the clone on the next line is what puts this
                ' item into the caller's snapshot. Swapping the two steps would leave the snapshot
                ' without it, while the item would stay in the shared list for later clones.
                Define.Validater.ErrorLists.Add(objErrorListItem)
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebDavSettingType) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebDav) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWebServiceSettingType) Then
            ' Each web service node maps to one member of NetworkSetting.WebService: WebService,
            ' PrintService, ScanService or DistributedScanSetting. Each member is checked only for
            ' its own node or for AdminAll.
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebService.WebService) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminPrintServiceSettingType) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebService.PrintService) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanServiceSettingType) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebService.ScanService) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll OrElse objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDistributedScanSettingType Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebService.DistributedScanSetting) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        ' Four DPWS nodes share one check of the whole DpwsExtensionSetting: extension, thread,
        ' response cache and IPv6 scope id. Editing any one of them validates all of it.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse _
           (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsExtensionSettingType) OrElse _
           (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsThreadSettingType) OrElse _
           (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsResponseCacheSettingType) OrElse _
           (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDpwsIpv6ScopeidSettingType) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.WebService.DpwsExtensionSetting) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        ' AndroidPanel is not an Admin-prefixed node type, but it is handled the same way and also
        ' runs under AdminAll.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AndroidPanel) Then
            If Define.Validater.Executes(objDeviceAdminSetting.NetworkSetting.AndroidPanel) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRootType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            ' The root admin node validates the Admin part of PermanentSetting, which is separate
            ' from the Security part read by the SNMP block.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Admin) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminFaxSettingType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLineParameterType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse _
          (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminToneLevelOfLineMonitorSpeakerSettingType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminLineMonitorSoundSettingType) Then
            ' Five node types share one fax check: fax, line parameter, monitor speaker tone
            ' level, line monitor sound and AdminAll. The validator also receives the device's fax
            ' market area from WhatIsMyFaxMarketArea, so identical settings can pass on one device
            ' and fail on another.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Fax, objDeviceInfo.WhatIsMyFaxMarketArea) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        '２．Powerの検証
        '2011/01/23, Start
        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSleepSettingType OrElse _
          objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll Then

            '2014/11/11 ML暗号化対応 中国機判定追加
            IsHeliosRENNEVO_Chinese_Device = objDeviceInfo.IsHeliosRENNEVO_Chinese_Device()
            ' Power validation uses two facts from objDeviceInfo, not from the edited settings:
            ' the manual staple flag in the stored support functions, and the Chinese-device flag
            ' computed just above.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Power, objDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsManualStapleFunction, IsHeliosRENNEVO_Chinese_Device) = False Then
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If
        End If

        '2011/01/20, Start
        If objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminScanType OrElse _
          objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll Then

            '2011/08/16 Group Chg
            'Adminのパラメータについて
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Scan) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If
        '2011/01/20, End

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminWeeklySettingType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            ' The weekly timer and the operating day setting are separate nodes and separate
            ' checks, so each adds its own entry on failure.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.WeeklyTimer) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminOperatingDaySettingType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.WorkingDaySetting) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminReferenceGroupSettingType) Then
            ' The reference group node validates ReferLicenceSetting under PermanentSetting.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.ReferLicenceSetting) = False Then objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
        End If

        ' The application key check takes two extra Booleans. IsApplicationKey_VoiceGuidance sees
        ' both the edited settings and the device, and IsApplicationKey_OpenApiAppli sees only the
        ' device. Both helpers are evaluated only when this block is entered.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAppKeySettingType) Then

            '2012/02/04 Add S Ver.NEXT start
            '2012/02/04 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.ApplicationKey, IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                IsApplicationKey_OpenApiAppli(objDeviceInfo)) = False Then
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If  '2011/01/23, End
        End If

        ' The soft key check mirrors the application key check with its own helpers. It also
        ' passes PanelSizeInDouble, read from the edited settings' DeviceDetailInfo rather than
        ' from objDeviceInfo as in the Power block.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminSoftKeySettingType) Then

            '2012/02/01 Add S Ver.NEXT start
            '2012/02/04 Add E Ver.NEXT start
            '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.SoftKeySetting, IsSoftKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                          IsSoftKey_OpenApiAppli(objDeviceInfo), _
                                          objDeviceAdminSetting.DeviceDetailInfo.SupportFunction.PanelSizeInDouble) = False Then
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If  ' Add E Ver.NEXT
        End If

        ' Group1 to Group6 map to fixed indexes 0 to 5 of OpenapiAppGroupList. The six blocks are
        ' otherwise the same and reuse the application key helpers. Under AdminAll, every group
        ' that exists is checked in index order.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group1) Then

            Dim i As Int32 = 0
            ' The Count guard skips groups the list doesn't hold instead of indexing past its end.
            ' With Count 2 under AdminAll, indexes 0 and 1 are validated and 2 to 5 are skipped.
            ' Selecting Group3 with Count 2 checks nothing and adds no entry.
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        ' Only errors whose ErrorItem_APPGROUP is GroupNameLength, GroupIcon or 0
                        ' get this group's index. The loop walks the whole shared ErrorLists, not
                        ' only the items from this call, and leaves other items' ErrorArrayPoint
                        ' unchanged.
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            ' The index is written before the clone below, so the snapshot is
                            ' taken after tagging. That order is what lets the caller's entry tell
                            ' which group failed.
                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group2) Then

            ' This is the same check for the second group, index 1. It runs only when the list
            ' holds at least two groups.
            Dim i As Int32 = 1
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group3) Then

            ' This is the same check for the third group, index 2. It runs only when the list
            ' holds at least three groups.
            Dim i As Int32 = 2
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group4) Then

            ' This is the same check for the fourth group, index 3. It runs only when the list
            ' holds at least four groups.
            Dim i As Int32 = 3
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group5) Then

            ' This is the same check for the fifth group, index 4. It runs only when the list
            ' holds at least five groups.
            Dim i As Int32 = 4
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.Group6) Then

            ' This is the same check for the sixth group, index 5. It runs only when the list
            ' holds at least six groups; indexes beyond 5 are never validated here.
            Dim i As Int32 = 5
            If (objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList.Count > i) Then

                '2012/02/01 Add S Ver.NEXT start
                '2012/02/04 Add E Ver.NEXT start
                '2012/02/01 モード連携対応(OpenAPIバージョンやユーザーコントロールごとの電源連動/OSC検証)
                If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel.OpenapiAppSetting.OpenapiAppGroupList(i), IsApplicationKey_VoiceGuidance(objDeviceAdminSetting, objDeviceInfo), _
                                            IsApplicationKey_OpenApiAppli(objDeviceInfo)
                                            ) = False Then
                    'エラー発生アイテムの位置を示すインデックス
                    '2011/07/19 エラーインデックスの値をErrorListItemに入れる
                    For Each Err As Define.ErrorListItem In Define.Validater.ErrorLists
                        If (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupNameLength) OrElse _
                        (Err.ErrorItem_APPGROUP = Define.Constant.Fixed.APPGROUP.GroupIcon) OrElse _
                        (Err.ErrorItem_APPGROUP = 0) Then

                            Err.ErrorArrayPoint = i
                        End If
                    Next
                    objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
                End If  'Add E Ver.NEXT
            End If
        End If


        ' The port duplicate check gets the whole NetworkSetting plus the device info rather than
        ' one sub-setting. It runs for the raw port node, the TCP socket node and AdminAll even if
        ' their own checks above already failed. One call can therefore add an entry from each.
        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminRawType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminTcpSocketType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            If disCombinationPortNoDup(objDeviceAdminSetting.NetworkSetting, objDeviceInfo) = False Then
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminDnsType) OrElse (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll) Then
            ' The DNS node and AdminAll also get this combination check over TcpipGeneral, on top
            ' of the plain TcpipGeneral check earlier. The DNS node can therefore add two entries.
            If disCombinationNetworkSetting(objDeviceAdminSetting.NetworkSetting.TcpipGeneral) = False Then

                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If
        End If

        If (objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AdminAll OrElse objFunctionTreeNodeType = CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.RegApp_List) Then
            ' The registered application list node validates the whole Panel object. Its
            ' ApplicationKey, SoftKeySetting and OpenAPI groups are also checked by the separate
            ' blocks above.
            If Define.Validater.Executes(objDeviceAdminSetting.PermanentSetting.Panel) = False Then
                objErrorCategoryList.Add(Define.Validater.ErrorLists.Clone)
            End If
        End If

        '全ての検証によりエラー発生しなかった
        If objErrorCategoryList Is Nothing OrElse objErrorCategoryList.Count = 0 Then
            ' Success depends on the caller's list alone: True when it is Nothing or empty.
            ' Entries already in the list when it was passed in make the result False even if
            ' every check here passed. A node type that no block matches returns True and leaves
            ' the list untouched.
            Return True
        Else
            Return False
        End If

    End Function
#End Region

#End Region

End Class
End Namespace
