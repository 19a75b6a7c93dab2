' Lets generic admin-setting code drive the ten DNS controls on a MfpDnsSetting panel through one
' set of Shared methods keyed by CConst.TypeAdminSetting. The ten are host name, domain
' auto-obtain, search domain auto-obtain, IPv6 server auto-obtain, server auto-obtain, three DNS
' server addresses, dynamic DNS and LLMNR. Each method narrows the parent control with
' GetControlType, then uses a Select Case to reach the one control named by the type; unmatched
' types give an empty string, Nothing or no action. GetDefaultData reads starting values from the
' device's original admin setting, while saving is handed to the panel's own GUIToObject.
' InitControl prepares every control at once, drawing define items from GetDefineItem, and it sets
' up the host name control with five define items to match the five values GetDefaultData packs
' for it.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Objects.Defines.Parameter
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild.AdminSetting.Network.NetworkUSBPort
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Validater
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device

Namespace GUI.MdiChild.AdminSetting.Common.Process.Network
    Public Class CDnsSetting

#Region "Const"


#End Region

#Region "           Private Method  -  GetControlType()"

        ''' <summary>
        ''' Narrows the parent to MfpDnsSetting by an implicit conversion. A control of another type
        ''' raises InvalidCastException here; a Nothing control passes through and only fails at the
        ''' first member access in the caller.
        ''' </summary>
        Private Shared Function GetControlType(ByVal objControl As Control) As MfpDnsSetting
            Return objControl
        End Function

#End Region 'Private Method  -  GetControlType()

#Region "           Public Method   -  GetDisplayData()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     GUI表示データの取得を行う
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <returns>GUI表示情報</returns>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Shared Function GetDisplayData(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Stays empty unless enmType names one of the ten controls below. Types that only
            ' GetDefineItem knows, such as ctlDnsDomainName or the search domain names, have no
            ' case here and so also give an empty string.
            Dim strDisplayData As String = ""
            Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
            ' Each case reads GetValue from its matching control. GetDisplayValue and GetControl
            ' carry the same ten cases, so a control added to one list must be added to the
            ' others.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    strDisplayData = objMfpSetting.ctlDnsHostName.GetValue()
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    strDisplayData = objMfpSetting.ctlDnsDomainAutoObtain.GetValue()
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    strDisplayData = objMfpSetting.ctlDnsSearchDomainAutoObtain.GetValue()
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    strDisplayData = objMfpSetting.ctlIpv6DnsServerAutoObtain.GetValue()
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    strDisplayData = objMfpSetting.ctlDnsServerAutoObtain.GetValue()
                ' The three server addresses are separate controls, each reached by its own type
                ' value rather than by an index.
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    strDisplayData = objMfpSetting.ctlDNSServerSetting1.GetValue()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    strDisplayData = objMfpSetting.ctlDNSServerSetting2.GetValue()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    strDisplayData = objMfpSetting.ctlDNSServerSetting3.GetValue()
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    strDisplayData = objMfpSetting.ctlDynamicDnsSetting.GetValue()
                Case CConst.TypeAdminSetting.ctlLlmnr
                    strDisplayData = objMfpSetting.ctlLlmnr.GetValue()
            End Select
            Return strDisplayData
        End Function

#End Region

#Region "           Public Method   -  GetDisplayValue()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     GUI表示情報の取得を行う
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <returns>GUI表示情報</returns>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Shared Function GetDisplayValue(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As String
            ' Mirrors GetDisplayData over the same ten types but returns each control's GetText
            ' instead of GetValue; any other type yields an empty string.
            Dim strDisplayValue As String = ""
            Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    strDisplayValue = objMfpSetting.ctlDnsHostName.GetText()
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    strDisplayValue = objMfpSetting.ctlDnsDomainAutoObtain.GetText()
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    strDisplayValue = objMfpSetting.ctlDnsSearchDomainAutoObtain.GetText()
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    strDisplayValue = objMfpSetting.ctlIpv6DnsServerAutoObtain.GetText()
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    strDisplayValue = objMfpSetting.ctlDnsServerAutoObtain.GetText()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    strDisplayValue = objMfpSetting.ctlDNSServerSetting1.GetText()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    strDisplayValue = objMfpSetting.ctlDNSServerSetting2.GetText()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    strDisplayValue = objMfpSetting.ctlDNSServerSetting3.GetText()
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    strDisplayValue = objMfpSetting.ctlDynamicDnsSetting.GetText()
                Case CConst.TypeAdminSetting.ctlLlmnr
                    strDisplayValue = objMfpSetting.ctlLlmnr.GetText()
            End Select
            Return strDisplayValue
        End Function

#End Region

#Region "           Public Method   -  GetControl()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     コントロールオブジェクト情報の取得を行う
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <returns>コントロールオブジェクト</returns>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Shared Function GetControl(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting) As Control
            ' Returns the control itself for callers that need to work on it directly; the case
            ' list matches GetDisplayData and GetDisplayValue.
            Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    Return objMfpSetting.ctlDnsHostName
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    Return objMfpSetting.ctlDnsDomainAutoObtain
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    Return objMfpSetting.ctlDnsSearchDomainAutoObtain
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    Return objMfpSetting.ctlIpv6DnsServerAutoObtain
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    Return objMfpSetting.ctlDnsServerAutoObtain
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    Return objMfpSetting.ctlDNSServerSetting1
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    Return objMfpSetting.ctlDNSServerSetting2
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    Return objMfpSetting.ctlDNSServerSetting3
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    Return objMfpSetting.ctlDynamicDnsSetting
                Case CConst.TypeAdminSetting.ctlLlmnr
                    Return objMfpSetting.ctlLlmnr
            End Select
            ' Reached for every type without a case above, so callers must be ready for Nothing.
            Return Nothing
        End Function

#End Region

#Region "           Public Method   -  GetDefaultData()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     初期表示データの取得を行う
        ''' </summary>
        ''' <param name="objOriginalDeviceAdminSetting">情報設定対象の管理者設定情報</param>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <param name="objControl">操作対象のコントロール</param>
        ''' <returns>初期表示情報</returns>
        ''' <remarks>DNSホスト名の表示用TEXTは、コントロールがない場合は取得できないのでここで作成する
        ''' </remarks>
        ''' -------------------------------------------------------------------------------
        Public Shared Function GetDefaultData(ByVal objOriginalDeviceAdminSetting As CDeviceAdminSetting, ByVal enmType As CConst.TypeAdminSetting, _
                                              ByVal objControl As Control) As String
            ' Reads from the original device admin setting rather than the screen. Only the host
            ' name case touches objControl; every other case ignores it.
            Dim strDefault As String = ""
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    ' This is the only case that needs the panel, because the combined host name
                    ' value is built by the host name control. For ctlDnsHostName, objControl must
                    ' be a MfpDnsSetting; for every other type, any control, even Nothing, works.
                    Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
                    ' Packs five fields into one value through CreateValueList, in this order:
                    ' host name, domain name, then the DomainName of search domain entries 0, 1
                    ' and 2. InitControl passes the define items in the same order. The search
                    ' domain list must hold at least three entries; with fewer, the index access
                    ' throws before CreateValueList runs.
                    strDefault = objMfpSetting.ctlDnsHostName.CreateValueList(
                        objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.HostName,
                        objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DomainName,
                        objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(0).DomainName,
                        objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(1).DomainName,
                        objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DnsSearchDomainList(2).DomainName)
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    ' Each flag is turned into text with ToString; for a Boolean this gives "True"
                    ' or "False", and the same holds for the other flag cases below.
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsDomainAutoObtain.ToString()
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsSearchDomainAutoObtain.ToString()
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsIpv6DnsServerAutoObtain.ToString()
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDnsServerAutoObtain.ToString()
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    ' Server settings 1, 2 and 3 read entries 0, 1 and 2 of DNSServerList, so the
                    ' list must hold at least three entries for all three cases to succeed.
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(0).IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(1).IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    ' Setting 3 reads index 2; with a list of exactly two entries, settings 1 and
                    ' 2 work and only this case throws.
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.DNSServerList(2).IpAddress
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsDynamicDnsSetting.ToString()
                Case CConst.TypeAdminSetting.ctlLlmnr
                    strDefault = objOriginalDeviceAdminSetting.NetworkSetting.TcpipGeneral.Dns.IsLlmnr.ToString()
            End Select
            Return strDefault
        End Function

#End Region

#Region "           Public Method   -  VisibleTargetPanel()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     コントロールをVisibleにする
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Overloads Shared Sub VisibleTargetPanel(ByVal objControl As Control, ByVal enmType As CConst.TypeAdminSetting)
            ' Only ever sets Visible to True for the one matched control; nothing in this class
            ' hides a control again, and an unmatched type does nothing.
            Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    objMfpSetting.ctlDnsHostName.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    objMfpSetting.ctlDnsDomainAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainAutoObtain
                    objMfpSetting.ctlDnsSearchDomainAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlIpv6DnsServerAutoObtain
                    objMfpSetting.ctlIpv6DnsServerAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    objMfpSetting.ctlDnsServerAutoObtain.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    objMfpSetting.ctlDNSServerSetting1.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    objMfpSetting.ctlDNSServerSetting2.Visible = True
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    objMfpSetting.ctlDNSServerSetting3.Visible = True
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    objMfpSetting.ctlDynamicDnsSetting.Visible = True
                Case CConst.TypeAdminSetting.ctlLlmnr
                    objMfpSetting.ctlLlmnr.Visible = True
            End Select
        End Sub

#End Region

#Region "           Public Method   -  GUIToObject()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     現在の画面の情報をオブジェクトに設定する
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="objDeviceAdminSetting">設定対象の管理者設定情報</param>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Overloads Shared Sub GUIToObject(ByVal objControl As Control, _
                                            ByRef objDeviceAdminSetting As CDeviceAdminSetting)
            ' All saving is left to MfpDnsSetting's own GUIToObject; this wrapper adds only the
            ' narrowing and forwards the setting by reference.
            GetControlType(objControl).GUIToObject(objDeviceAdminSetting)
        End Sub

#End Region

#Region "           Public Method   -  InitControl()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     コントロールの初期表示処理
        ''' </summary>
        ''' <param name="objControl">操作対象の親コントロール</param>
        ''' <param name="objParameterInfo">パラメータ情報</param>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Public Overloads Shared Sub InitControl(ByVal objControl As Control, _
                                                ByVal objParameterInfo As CParameterInfo)
            ' Initialises all ten controls in one call, whichever of them are later made visible.
            ' The host name control and the three server fields take define items from
            ' GetDefineItem, while the on/off controls take label texts from the parameter info.
            Dim objMfpSetting As MfpDnsSetting = GetControlType(objControl)
            ' The host name control gets five define items, in the same order as the five values
            ' GetDefaultData packs through CreateValueList: host name, domain name, then three
            ' search domain names. A change to one call must be made to the other as well. The
            ' three search domain items are the same object, because GetDefineItem maps all three
            ' types to one definition.
            objMfpSetting.ctlDnsHostName.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDnsHostName), _
                                                     GetDefineItem(CConst.TypeAdminSetting.ctlDnsDomainName), _
                                                     GetDefineItem(CConst.TypeAdminSetting.ctlDnsSearchDomainName1), _
                                                     GetDefineItem(CConst.TypeAdminSetting.ctlDnsSearchDomainName2), _
                                                     GetDefineItem(CConst.TypeAdminSetting.ctlDnsSearchDomainName3), _
                                                     objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Each on/off control in this class is labelled with ManageOnMessage and
            ' ManageOffMessage, whereas the enable controls in the distributed scan and DPWS
            ' extension classes use DoUseMessage and DoNotUseMessage.
            objMfpSetting.ctlDnsDomainAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlDnsSearchDomainAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                                        objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlDnsServerAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlIpv6DnsServerAutoObtain.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            ' Server address fields are set up as IpAddress inputs that are not read-only. All
            ' three share the single server IpAddress define item, so they carry the same rules.
            objMfpSetting.ctlDNSServerSetting1.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting1), _
                                                         PsaInputText.ControlType.IpAddress, _
                                                         objMfpSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlDNSServerSetting2.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting2), _
                                                         PsaInputText.ControlType.IpAddress, _
                                                         objMfpSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlDNSServerSetting3.InitControl(GetDefineItem(CConst.TypeAdminSetting.ctlDNSServerSetting3), _
                                                         PsaInputText.ControlType.IpAddress, _
                                                         objMfpSetting.ToolTip1, objParameterInfo, CConst.IsReadOnly.No, CConst.DoDispValueOnSpread.Yes)
            ' Dynamic DNS and LLMNR use the same on/off labels, shared ToolTip1 and spread display
            ' setting as the auto-obtain controls.
            objMfpSetting.ctlDynamicDnsSetting.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
            objMfpSetting.ctlLlmnr.InitControl(objParameterInfo.ManageOnMessage, _
                                                      objParameterInfo.ManageOffMessage, objMfpSetting.ToolTip1, objParameterInfo, CConst.DoDispValueOnSpread.Yes)
        End Sub
#End Region

#Region "           Private Method   -  GetDefineItem()"
        ''' -------------------------------------------------------------------------------
        ''' <summary>
        ''' [機能]
        '''     パラメータからDefineの値を取得する
        ''' </summary>
        ''' <param name="enmType">処理を行うコントロールの種類</param>
        ''' <returns>Defineのパラメータ</returns>
        ''' <remarks></remarks>
        ''' -------------------------------------------------------------------------------
        Private Shared Function GetDefineItem(ByVal enmType As CConst.TypeAdminSetting) As CDefineItem
            ' Maps a control type to its define item. Numbered entries of a list map to one shared
            ' definition of the list element, so search domains 1 to 3 give the same item, as do
            ' DNS servers 1 to 3.
            Select Case enmType
                Case CConst.TypeAdminSetting.ctlDnsHostName
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.HostName
                Case CConst.TypeAdminSetting.ctlDnsDomainAutoObtain
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DnsDomainAutoObtain
                Case CConst.TypeAdminSetting.ctlDnsDomainName
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DomainName
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainName1
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DnsSearchDomainList.DnsSearchDomain.DomainName
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainName2
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DnsSearchDomainList.DnsSearchDomain.DomainName
                Case CConst.TypeAdminSetting.ctlDnsSearchDomainName3
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DnsSearchDomainList.DnsSearchDomain.DomainName
                Case CConst.TypeAdminSetting.ctlDnsServerAutoObtain
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DnsServerAutoObtain
                Case CConst.TypeAdminSetting.ctlDNSServerSetting1
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting2
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDNSServerSetting3
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.ServerList.Server.IpAddress
                Case CConst.TypeAdminSetting.ctlDynamicDnsSetting
                    Return DefDeviceInfoDetail_TcpipGeneral.Dns.DynamicDnsSetting
                ' Types with no entry here, including ctlDnsSearchDomainAutoObtain,
                ' ctlIpv6DnsServerAutoObtain and ctlLlmnr, give Nothing.
                Case Else
                    Return Nothing
            End Select
        End Function
#End Region

    End Class
End Namespace
