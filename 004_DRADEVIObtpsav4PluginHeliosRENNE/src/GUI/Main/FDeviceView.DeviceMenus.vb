' Handles the device view's menu commands: a wizard that changes authentication counter areas,
' export of all settings to a file, import of address data from a file, and write/load menu items
' that forward to the matching buttons. Every handler works on the form's shared m_DeviceInfo,
' which holds parallel data sets (DeviceData, DeviceDataB01, DeviceDataB02 and their VLAN
' variants). After a change, the handlers push the same values into each set so the sets stay in
' step, then refresh the affected views or tree nodes. initDefines applies Validater defaults
' group by group, and CheckRestartRequired uses the old and new authentication modes to decide
' whether a restart is needed.
Imports System.ComponentModel
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine
Imports DRADEVIO.bt.psa.v2.Plugin.InterfaceDefine.DeviceManagement
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.FunctionTree.Node
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.MdiChild
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.MainControl
Imports DRADEVIO.bt.psc.DataContainer2
Imports DRADEVIO.bt.psda.Core.PluginAppInterface
Imports DRADEVIO.bt.psda.pluginAction.PluginImpl
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.UserAuth

Namespace GUI.Main
Partial Public Class FDeviceView
	Inherits System.Windows.Forms.Form

#Region "変更あり？"

    '********************************************************************************
    '　再起動要否の判定処理
    '　機能：認証方式の変更により再起動が必要かを返す
    '********************************************************************************
    Private Function CheckRestartRequired(ByVal bUbictusSetting As Boolean, ByVal enCurrentAuthMode As CAuthSetting.EAuthMode, ByVal enChangedAuthMode As CAuthSetting.EAuthMode) As Boolean

        '認証設定要求なしの場合再起動不要
        If bUbictusSetting = False Then
            ' With no authentication setting request, the mode pair is ignored and the result is
            ' always False.
            Return False
        End If

        ' Returns True only when the current mode is one of those listed below and the changed
        ' mode is LOCALDEVICE, NTLMAUTH or NOAUTH; every branch applies the same inner test.
        ' Example: LDAPAUTH to NOAUTH gives True, while LDAPAUTH to CARDAUTH matches no inner case
        ' and falls through to the final Return False.
        Select Case enCurrentAuthMode
            ' These two branches compare against the raw underlying values 1 and 3 converted to
            ' the enum, rather than against named members.
            Case CType(1, CAuthSetting.EAuthMode)
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select

            Case CType(3, CAuthSetting.EAuthMode)
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select

                'LDAP=4
            Case CAuthSetting.EAuthMode.LDAPAUTH
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select

                'COINVEND=2
            Case CAuthSetting.EAuthMode.COINVEND
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select

                'CARD5
            Case CAuthSetting.EAuthMode.CARDAUTH
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select

                ''IDPASSOld=6
            Case CAuthSetting.EAuthMode.IDPASSOLDAUTH
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select
                '紙幣・硬貨連動=10
            Case CAuthSetting.EAuthMode.COINBILLAUTH
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select
                'ICK Server連携=11
            Case CAuthSetting.EAuthMode.ICCSERVER
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select
                'MFP連認証=12
            Case CAuthSetting.EAuthMode.DCAUTHLINK
                Select Case enChangedAuthMode
                    Case CAuthSetting.EAuthMode.LOCALDEVICE, CAuthSetting.EAuthMode.NTLMAUTH, CAuthSetting.EAuthMode.NOAUTH
                        Return True
                End Select
        End Select
        ' Reached for any current mode not listed, and for a listed mode whose new mode is outside
        ' the three restart targets.
        Return False

    End Function
#End Region

	'**********************************************************************
	' 機能 : ChangeCounterAreaボタンクリック時に呼び出される処理.
	' 
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub mnuAuthCounterDivisionChange_Click( _
	 ByVal sender As System.Object _
	, ByVal e As System.EventArgs _
	)
		' The wizard receives the current device and management info plus the plugin's folders,
		' crypto key and message title. Its results are read afterwards from ResultDevice and
		' ResultManagementInfo.
		Dim frmChangeCounterArea As ChangeCounterArea.CWizardControl = _
		 New ChangeCounterArea.CWizardControl( _
		  m_DeviceManagementInfo _
		, m_DeviceInfo _
		, Me _
		, m_LogFolderPath _
		, m_HeliosRENNEVOPh21MRPlugin.DataFolderPath _
		, m_HeliosRENNEVOPh21MRPlugin.CryptoKey _
		, m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle _
		, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath)

		' A False return leaves m_DeviceInfo, the management info and the views untouched.
		If frmChangeCounterArea.Execute = False Then
			Return
		End If

		' 変更結果を装置情報に反映する
		m_DeviceInfo.DeviceData.Authentication = _
		 frmChangeCounterArea.ResultDevice.DeviceData.Authentication.Copy
		' AdminDeviceInfo is replaced as a whole, unlike the per-section copies into the data
		' sets.
		m_DeviceInfo.AdminDeviceInfo = _
		 frmChangeCounterArea.ResultDevice.AdminDeviceInfo.Copy

		' B01 and B02 are copied from the already updated DeviceData rather than from the wizard
		' result, so all three sets end up equal, each through its own Copy call.
		m_DeviceInfo.DeviceDataB01.Authentication = _
		 m_DeviceInfo.DeviceData.Authentication.Copy
		m_DeviceInfo.DeviceDataB02.Authentication = _
		 m_DeviceInfo.DeviceData.Authentication.Copy
		' Address and admin settings are taken over only when the wizard's result management info
		' reports the matching function as loaded; otherwise the existing values in all three sets
		' stay as they were.
		If frmChangeCounterArea.ResultManagementInfo.IsLoadFunction( _
		 CEnumDefine.EFunction.EDIT_ADDRESS) = True Then
			m_DeviceInfo.DeviceData.Address = _
			 frmChangeCounterArea.ResultDevice.DeviceData.Address.Copy
			m_DeviceInfo.DeviceDataB01.Address = _
			 m_DeviceInfo.DeviceData.Address.Copy
			m_DeviceInfo.DeviceDataB02.Address = _
			 m_DeviceInfo.DeviceData.Address.Copy
		End If
		If frmChangeCounterArea.ResultManagementInfo.IsLoadFunction( _
		 CEnumDefine.EFunction.EDIT_ADMIN) = True Then
			m_DeviceInfo.DeviceData.DeviceAdminSetting = _
			 frmChangeCounterArea.ResultDevice.DeviceData.DeviceAdminSetting.Copy
			m_DeviceInfo.DeviceDataB01.DeviceAdminSetting = _
			 m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
			m_DeviceInfo.DeviceDataB02.DeviceAdminSetting = _
			 m_DeviceInfo.DeviceData.DeviceAdminSetting.Copy
		End If
		' Replaced only after the IsLoadFunction checks, which read the wizard's result; the new
		' info is then reported to the plugin as the last access.
		m_DeviceManagementInfo = frmChangeCounterArea.ResultManagementInfo.Copy
		m_HeliosRENNEVOPh21MRPlugin.NotifyLastAccessDate( _
		 m_DeviceManagementInfo _
		 )

		' CreateListColumn rebuilds the column definitions from the updated device info. The track
		' and user list columns are saved first and restored afterwards, so those two keep the
		' columns in effect before the rebuild.
		Dim trackListColumn As CListView.CListColumnCollection = _
		 m_ParameterInfo.TrackListColumn
		Dim userListColumn As CListView.CListColumnCollection = _
		 m_ParameterInfo.UserListColumn
		m_ParameterInfo.CreateListColumn(m_DeviceInfo)
		m_ParameterInfo.TrackListColumn = trackListColumn
		m_ParameterInfo.UserListColumn = userListColumn

		' 書き込みボタンを無効にしておく.
		m_ParameterInfo.SetEnabledWriteButton(False)

		' Both the authentication root and the device info root are refreshed, because the wizard
		' result changes authentication data as well as AdminDeviceInfo.
		FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AuthRootType)
		FormRefrash(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.DeviceInfoRootType)
	End Sub
	'**********************************************************************
	' 機能 : FileExportAllボタンクリック時に呼び出される処理.
	' 
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub mnuFileExportAll_Click( _
	 ByVal sender As System.Object _
	, ByVal e As System.EventArgs _
	)
		Dim frmFileExportAll As FileIO.CFileExportAll = _
		 New FileIO.CFileExportAll(Me)
		' Export takes the whole device and management info; the returned Boolean and UserCancel
		' together decide which message follows.
		Dim result As Boolean = _
		 frmFileExportAll.Execute( _
		  m_DeviceInfo _
		, m_DeviceManagementInfo _
		, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath _
		, m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle _
		)
		Dim messageBox As CMessageBox = _
		 New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)
		' Three outcomes: success shows the completion confirmation, failure shows the export
		' error, and failure with UserCancel set shows nothing.
		If result = True Then
			messageBox.ShowConfirmMsg("CompleteExport", _
			 MessageBoxButtons.OK, "")
		Else
			If frmFileExportAll.UserCancel = False Then
				messageBox.ShowErrorMsg("Error_FailedExport", "")
			End If
		End If
	End Sub
	'**********************************************************************
	' 機能 : FileImportFromFileAllボタンクリック時に呼び出される処理.
	' 
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub mnuFileImportFromFileAll_Click( _
	 ByVal sender As System.Object _
	, ByVal e As System.EventArgs _
	)
		Dim frmFileImport As FileIO.CFileImport = _
		 New FileIO.CFileImport(Me)
		' Starts as Nothing. The success branch reads its data sets, so it depends on
		' ExecuteImportAddress having filled it whenever the call returns True.
		Dim loadDevice As CDevice = Nothing
		Dim ComDateTimeNow As String = String.Empty
		' The date passed to the import comes from B02's stored ComDateTime, and an empty or
		' missing Year falls back to the current local time. Month and Day are not checked:
		' non-numeric text makes Convert.ToInt32 throw FormatException, and an impossible day,
		' such as 31 in a 30-day month, makes the DateTime constructor throw
		' ArgumentOutOfRangeException. Both branches format with the current culture through
		' ToString.
		If m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year Is Nothing OrElse m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
			ComDateTimeNow = DateTime.Now.ToString
		Else
			ComDateTimeNow = New DateTime(Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), Convert.ToInt32(m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString
		End If

        ' Passes the date string and the PKI run flag along with the management info and help
        ' folder; m_DeviceInfo itself is not handed to the import call.
        Dim result As Boolean = frmFileImport.ExecuteImportAddress(loadDevice _
																, m_DeviceManagementInfo _
																, m_HeliosRENNEVOPh21MRPlugin.HelpFolderPath _
																, ComDateTimeNow _
																, m_PKIModeRuning _
																)

		' Runs whether or not the import succeeded, before any data is merged or any message is
		' shown.
		SelectedFunction()

		Dim messageBox As CMessageBox = _
		 New CMessageBox(m_HeliosRENNEVOPh21MRPlugin.MessageBoxTitle)

		If result = True Then
			' Each address set, the VLAN ones included, is taken from the same-named set of the
			' imported device.
			m_DeviceInfo.DeviceDataB02.Address = loadDevice.DeviceDataB02.Address
			m_DeviceInfo.DeviceData.Address = loadDevice.DeviceData.Address
			m_DeviceInfo.DeviceDataB01.Address = loadDevice.DeviceDataB01.Address

			m_DeviceInfo.DeviceDataB02VLAN.Address = loadDevice.DeviceDataB02VLAN.Address
			m_DeviceInfo.DeviceDataVLAN.Address = loadDevice.DeviceDataVLAN.Address
			m_DeviceInfo.DeviceDataB01VLAN.Address = loadDevice.DeviceDataB01VLAN.Address

			' Scan subject, content, suffix and prefix lists are handled differently. All three
			' non-VLAN sets get copies of the imported DeviceData lists, and the VLAN sets are not
			' touched.
			m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy
			m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy
			m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SubjectSettingList.Copy
			m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy
			m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy
			m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.ContentSettingList.Copy
			m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy
			m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy
			m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.SuffixSettingList.Copy
			m_DeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy
			m_DeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy
			m_DeviceInfo.DeviceDataB01.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList = loadDevice.DeviceData.DeviceAdminSetting.PermanentSetting.Scan.PrefixSettingList.Copy


			' Each address view is refreshed only when GetTargetView returns one; a Nothing result
			' skips that view.
			Dim pathView As AbstractMfpView = Nothing
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewAbbr(pathView, False)
			End If

			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewGroupAbbr(pathView)
			End If
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewProgramKey(pathView)
			End If
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPageName)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewProgramPageName(pathView)
			End If
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewTextSetting(pathView)
			End If
			' The same node type is looked up again so that the title-setting refresh runs after
			' the text-setting one.
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressTextType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewTitleSetting(pathView)
			End If
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressPrefixSuffixType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewPrefixSuffix(pathView)
			End If

			' The root address view is refreshed after the list views, followed by the VLAN root
			' and its speed dial, group and program lists.
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootType)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.DataViewAddress(pathView)
			End If

			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressRootTypeVLAN)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.DataViewAddressVLAN(pathView)
			End If

			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressSpeedDialTypeVLAN)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewAbbrVLAN(pathView, False)
			End If

			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressGroupTypeVLAN)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewGroupAbbrVLAN(pathView)
			End If
			pathView = GetTargetView(CHeliosRENNEVOPh21MRPluginTypes.FunctionTreeNodeType.AddressProgramTypeVLAN)
			If (Not (pathView Is Nothing)) Then
				AbstractMfpView.ListViewProgramKeyVLAN(pathView)
			End If
			' The tree update runs only after every available view has been refreshed, with all
			' three flags False.
			m_ParameterInfo.UpdateTree(m_DeviceInfo, False, False,False)
		Else
			' As with export, a cancelled import is silent; a successful import shows no message
			' either.
			If frmFileImport.UserCancel = False Then
				messageBox.ShowErrorMsg("Error_FailedImport", "")
			End If
		End If
	End Sub
	'**********************************************************************
	' 機能 : initDefinesメソッド
	' 　　　　入力Xmlファイルを読み込んだときに設定する初期値.
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub initDefines()

		' Defaults are applied group by group, each gated by its own check, so a group whose check
		' fails gets no Validater defaults here.
		If DoAuthSetting() = True Then

			' タグ読み込み時の初期値設定
			Validater.InitAuth_AuthSetting()

			Validater.InitAuth_AuthSettingServerInfo()

			Validater.InitAuth_IccServerGroupInfo()
			Validater.InitAuth_IccServerGroupServerInfo()

			Validater.InitAuth_SimpleServerGroupInfo()
			Validater.InitAuth_SimpleServerGroupServerInfo()

			Validater.InitAuth_ServerGroupInfo()

			'' 過去のタグ読み込み時の初期値設定
			Validater.InitAuth_TrackSetting()
			' Track and counter defaults run after the server-group defaults, keeping the order of
			' the authentication block.
			Validater.InitAuth_TrackCounter()

			Validater.InitAuth_AuthUserSetting()
			Validater.InitAuth_AuthCounter()
			Validater.InitAuth_AuthDataSearch()

			Validater.InitAuth_PrintEasyAuthentication()

		End If

		' Abbr and program-key defaults take the device's IsPrefixSuffix flag, so the same file
		' can yield different defaults on different devices.
		If DoAbbrSetting() = True Then
			''タグ読み込み時の初期値設定
			Validater.InitAddress_Abbr(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
			Validater.InitAddress_GroupAbbr()
			Validater.InitAddress_ProgramKey(m_DeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SystemConnection.IsPrefixSuffix)
			Validater.InitAddress_PageNameList()

		End If

		' Scan and System defaults apply when either group is active. Or evaluates both
		' DoAbbrSetting and DoAdminSetting, so each check runs again here in addition to its own
		' block.
		If DoAbbrSetting() = True Or DoAdminSetting() = True Then
			' スキャン→ファイル宛先（短縮・グループ・接頭辞・接尾辞）情報の有無がtrue
			Validater.InitDevicePermanentSetting_Scan()
			Validater.InitDevicePermanentSetting_System()
		End If

		If DoAdminSetting() = True Then
			Validater.InitDevicePermanentSetting_Admin()                 'ADMIN
			Validater.InitDevicePermanentSetting_Bonjour()               'BONJOUR
			Validater.InitDevicePermanentSetting_DateTime()              'DATETIME
			' Fax defaults vary with the device's fax market area.
			Validater.InitDevicePermanentSetting_Fax(m_DeviceInfo.WhatIsMyFaxMarketArea)                 'Fax
			Validater.InitDevicePermanentSetting_Filtering()             'FILTERING
			Validater.InitDevicePermanentSetting_FtpClient()             'FTPCLIENT
			Validater.InitDevicePermanentSetting_Ipp()                   'IPP
			' LDAP defaults receive the whole device info rather than a single flag.
			Validater.InitDevicePermanentSetting_Ldap(m_DeviceInfo)                  'LDAP
			Validater.InitDevicePermanentSetting_MailReceive()           'MAILRECEIVE
			Validater.InitDevicePermanentSetting_MailSend()              'MAILSEND
			Validater.InitDevicePermanentSetting_Ntp()                   'NTP
			' Power defaults depend on whether the SysObjectId in the management info passes
			' IsMinervaDevice, together with the device info.
			Validater.InitDevicePermanentSetting_Power(CParameterInfo.IsMinervaDevice(m_DeviceManagementInfo.SysObjectId), m_DeviceInfo)                 'POWER
			Validater.InitDevicePermanentSetting_RawPort()               'RawPrint
			Validater.InitDevicePermanentSetting_Snmp()                  'SNMP
			Validater.InitDevicePermanentSetting_TcpipGeneral(m_DeviceInfo)          'TCP/IP
			Validater.InitDevicePermanentSetting_TcpSocket()             'TCPSOCKET
			Validater.InitDevicePermanentSetting_WeeklyTimer()           'WEEKLYTIMER
			Validater.InitDevicePermanentSetting_WindowsNetwork()
			Validater.InitDevicePermanentSetting_WorkingDayInf()         'WORKINGDAYINF
			Validater.InitDevicePermanentSetting_NetworkFax()
			Validater.InitDevicePermanentSetting_SMime()
			Validater.InitDevicePermanentSetting_ReferLicence()
			Validater.InitDevicePermanentSetting_MailReceiveSmtp()
			Validater.InitDevicePermanentSetting_WebDav()
			Validater.InitDevicePermanentSetting_WebDavServerSetting()
			Validater.InitDevicePermanentSetting_WebService()
			Validater.InitDevicePermanentSetting_AndroidPanel()
		End If

	End Sub
	''' <summary>
	''' Plain pass-through to m_KeyIndex with no range check.
	''' </summary>
	Public Property KeyIndex() As Integer
		Get
			Return m_KeyIndex
		End Get
		Set(ByVal value As Integer)
			m_KeyIndex = value
		End Set
	End Property

	''' <summary>
	''' Has no setter, so callers outside the class can only read m_CloseCancel.
	''' </summary>
	Public ReadOnly Property CloseCancel() As Boolean
		Get
			Return m_CloseCancel
		End Get
	End Property

	'**********************************************************************
	' 機能 : WriteToDeviceボタンクリック時に呼び出される処理.
	' 
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub mnuWriteToDevice_Click( _
	 ByVal sender As System.Object _
	, ByVal e As System.EventArgs _
	)
		' Routes the menu item through the write button's Click handler. Button.PerformClick
		' raises Click only when the button can be selected, so a disabled or hidden button also
		' makes this menu item do nothing.
		Me.btnWrite_AcsD.PerformClick()

	End Sub

	'**********************************************************************
	' 機能 : LoadFromDeviceボタンクリック時に呼び出される処理.
	' 
	'
	' 返り値 : なし
	'**********************************************************************
	Private Sub mnuLoadFromDevice_Click( _
	 ByVal sender As System.Object _
	, ByVal e As System.EventArgs _
	)
		' Forwards loading the same way, with the same enabled and visible condition on
		' btnLoad_AcsD.
		Me.btnLoad_AcsD.PerformClick()

	End Sub
End Class
End Namespace
