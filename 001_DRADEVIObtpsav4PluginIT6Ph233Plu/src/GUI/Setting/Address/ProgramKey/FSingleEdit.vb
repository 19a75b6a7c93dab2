' Edits a single program key in a modal form; before showing it, the caller supplies the key to
' edit and an original copy through properties. The constructor uses the device model, market area
' and HDD flag to decide which send-mode panels get initialised and docked. On Load, ObjectToGUI
' fills every configured panel from the key, and ChengePanelSetting then shows only the panel for
' the key's send mode. OK, the scan button and the communication button each write the shown panel
' back into the same key object with GUIToObject and run the shared validator; on failure they
' move focus to the failing control. The scan and communication dialogs work on copies and replace
' the edited key only when they return OK, and the VLAN flag switches lookups to the VLAN data
' sets and to key numbers counted from 401.
Option Strict Off
Option Explicit On

Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.ProgramKey.Detail
Imports DRADEVIO.bt.psa.v4.DataObjectV751.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.IT6Ph233Plugin.GUI.Setting.Address.UserControl

Namespace GUI.Setting.Address.ProgramKey
''' <summary>
''' Keeps the edited key in myEditProgramKey; the panel controls are filled from it and written back
''' into it, and the caller reads it back through EditProgramKey once DialogResult is OK.
''' </summary>
Public Class FSingleEdit

#Region "Declare"

#Region "Form Member"

    ''' <summary>
    ''' Supplies the message box title, the help folder, send-mode and target-model names, and
    ''' device capability checks; assigned in myInit.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV751.CDevice
    ''' <summary>
    ''' The key being edited; GUIToObject changes it in place, and it is replaced outright by copies
    ''' returned from the scan and communication dialogs.
    ''' </summary>
    Private myEditProgramKey As DataObjectV751.Device.Address.CProgramKey
    ''' <summary>
    ''' Reference key that is passed as a fresh Copy to the scan and communication dialogs, and is
    ''' reset to defaults together with the edited key by ChangeSendGroup.
    ''' </summary>
    Private myOriginalProgramKey As DataObjectV751.Device.Address.CProgramKey
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' Label prefixes and on/off suffixes loaded once from resources in myInit;
    ''' ObjectToGUI_ScanSetting and ObjectToGUI_CommunicationSetting each join one prefix with one
    ''' suffix.
    ''' </summary>
    Private myScanSetting As String
    Private myCommunicationSetting As String
    Private myOnMessage As String
    Private myOffMessage As String
    ''' <summary>
    ''' Send mode whose panel is currently shown; set by ObjectToGUI and ChengePanelSetting, and
    ''' written into the key as its SendMode by GUIToObject.
    ''' </summary>
    Private mySendMode As String
    ''' <summary>
    ''' Device date as text: taken from the device clock data when its year is present, otherwise
    ''' the PC's current time; passed to every validator call on this form.
    ''' </summary>
    Private myDevDate As String
    ''' <summary>
    ''' HDD flag from the parameter info. It gates the Box panel everywhere, and the Ifax panel in
    ''' InitControl, InitPanel and ObjectToGUI_AddressInfo. GUIToObject_AddressInfo and
    ''' ChengePanelSetting instead check the device's own Hdd.IsInstalled for Ifax.
    ''' </summary>
    Private myIsHddInstalled As Boolean

    '20130422 VLAN工事 ADD -STR-
    Private myIsVLANCall As Boolean
    '20130422 VLAN工事 ADD -END-

    Private myIsSSLOn As Boolean

#End Region

#End Region

#Region "Function"

#Region "Init"
    ''' <summary>
    ''' Order matters here. myIsHddInstalled and myIsVLANCall must be set before myInit, because
    ''' InitControl and InitPanel read the HDD flag, and IsSmbFileSharingBoxCount, called from
    ''' InitControl, reads the VLAN flag. myInit also touches designer controls, so it has to come
    ''' after InitializeComponent.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV751.CDevice, Optional ByVal _IsVLANCall As Boolean = False)

        myDeviceInfo = _DeviceInfo

        ' Computed once from the constructor argument, before the designer controls are built;
        ' nothing else in the form assigns it afterwards.
        myIsHddInstalled = _ParameterInfo.IsHddInstalled(_DeviceInfo)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        '20130422 VLAN工事 ADD -STR-
        myIsVLANCall = _IsVLANCall
        '20130422 VLAN工事 ADD -END-

        Call myInit(_ParameterInfo, _DeviceInfo)

    End Sub

    ''' <summary>
    ''' Must be assigned before the form loads, since the Load handler fills the controls from it
    ''' and dereferences it. The scan and communication dialogs replace the object held here, so a
    ''' caller has to read this property again after OK rather than rely on the reference it passed
    ''' in.
    ''' </summary>
    Public Property EditProgramKey() As DataObjectV751.Device.Address.CProgramKey
        Get
            Return myEditProgramKey
        End Get
        Set(ByVal value As DataObjectV751.Device.Address.CProgramKey)
            myEditProgramKey = value
        End Set
    End Property

    ''' <summary>
    ''' Read only when copying into the scan and communication dialogs and when ChangeSendGroup
    ''' resets it. If it was never set, those paths call Copy or SettingDefault on Nothing.
    ''' </summary>
    Public WriteOnly Property OriginalProgramKey() As DataObjectV751.Device.Address.CProgramKey
        Set(ByVal value As DataObjectV751.Device.Address.CProgramKey)
            myOriginalProgramKey = value
        End Set
    End Property

    Public WriteOnly Property IsSSLOn() As Boolean
        Set(ByVal value As Boolean)
            myIsSSLOn = value
        End Set
    End Property

    ''' <summary>
    ''' Stores the inputs, creates the message box with the parameter title, loads the label texts
    ''' and applies the form style with the OK and Cancel buttons. It then configures the send-mode
    ''' panels and docks them.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, _
                       ByVal _DeviceInfo As DataObjectV751.CDevice)

        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        ' Fetched here once, so the label refresh methods only concatenate the stored strings.
        myScanSetting = CResource.GetResource("ListColumn_ScanSetting", "", "")
        myCommunicationSetting = CResource.GetResource("ListColumn_CommunicationSetting", "", "")
        myOnMessage = CResource.GetResource("ListColumn_SettingOn", "", "")
        myOffMessage = CResource.GetResource("ListColumn_SettingOff", "", "")

        ''Form Style
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_490, _
                                  btnOK, btnCancel, Nothing, ToolTip1, _
                                  HelpProvider1, myParameterInfo.HelpFolderPath, _
                                  True, False, True)

        Call InitControl()
        Call InitPanel()

    End Sub

    ''' <summary>
    ''' Calls InitControl on each send-mode panel with its validator definition. It skips exactly
    ''' the panels that InitPanel leaves undocked, so a panel is configured only on devices where it
    ''' is also docked.
    ''' </summary>
    Private Sub InitControl()

        '名称
        Call txtName.InitControl(Validater.DefAddress_ProgramKey.Name, UserComponent.PsaInputText.ControlType.All, lblName_Acs, lblNecessary, ToolTip1)

        Dim bolIsFaxInstalled As Boolean = False
        If Not myDeviceInfo.IsDenebDevice() AndAlso Not myDeviceInfo.IsHeliosRENNEVO_Device() AndAlso Not myDeviceInfo.IsHeliosRENNEVO_Other_Device() AndAlso Not myDeviceInfo.IsHeliosRENNEVO_Chinese_Device() Then
            Dim blnLine2Device As Boolean = False
            ' And is not short-circuited, so the line setting string is compared even when that
            ' line is unsupported; a Nothing setting would raise here rather than be skipped.
            If Not myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd Then
                blnLine2Device = True
            Else
                blnLine2Device = False
            End If
            Dim blnLine3Device As Boolean = False
            If Not myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd Then
                blnLine3Device = True
            Else
                blnLine3Device = False
            End If
            Dim blnLine4Device As Boolean = False
            If Not myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") And myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th Then
                blnLine4Device = True
            Else
                blnLine4Device = False
            End If

            If Not blnLine2Device And Not blnLine3Device And Not blnLine4Device Then
                bolIsFaxInstalled = False
            Else
                bolIsFaxInstalled = True
            End If
        End If
        ' Faxモード
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device()) _
            OrElse (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device())) Then
            Call ctlFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FaxMode, lblNecessary, ToolTip1, bolIsFaxInstalled, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo), myDeviceInfo)
        End If

        ' SMBモード
        Call ctlSmb.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SmbMode, lblNecessary, ToolTip1, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)
        ' FTPモード
        Call ctlFtp.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode, lblNecessary, ToolTip1)

        '機能削減対応
        If myIsHddInstalled Then
            'BOXモード
            Call ctlBox.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.BoxMode, ToolTip1, FSelectList.DataType.SelectBoxFromProgram, _
                                    myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                    myDeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing, IsSmbFileSharingBoxCount())
        End If

        'Email
        Call ctlEmail.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.EmailMode, lblNecessary, ToolTip1, myParameterInfo.MessageBoxTitle, myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)

        '機能削減対応
        If myIsHddInstalled Then
            ' Ifax needs both the HDD flag from the parameter info and a device outside the
            ' excluded model and market-area combinations.
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device() OrElse myDeviceInfo.IsFalcon3Device())) _
                AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                'Ifax
                Call ctlIfax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IfaxMode, lblNecessary, ToolTip1)
            End If
        End If

        'アドレス帳
        Call ctlAbbr.InitControl()
        'グループアドレス帳
        Call ctlGroup.InitControl()
        'Sipfax
        Call ctlSipFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SipFaxMode, lblNecessary, ToolTip1)
        'IpAddrFax
        If Not (myDeviceInfo.IsSparrowDevice() OrElse myDeviceInfo.IsSparrowBKDevice()) Then
            ' IP-address fax is additionally withheld from Sparrow and SparrowBK devices by the
            ' enclosing If.
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                Call ctlIpAddFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode, lblNecessary, ToolTip1)
            End If
        End If

        'WebDav
        Call ctlWebDav.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.WebDavMode, lblNecessary, ToolTip1)

        'IpFax T-38
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then

            ' T38 is withheld from Sparrow_2_AIO, Deneb and the HeliosRENNEVO models flagged as
            ' lacking it, on top of the market-area exclusion.
            If Not (myDeviceInfo.IsSparrow_2_AIO_Device() OrElse myDeviceInfo.IsDenebDevice() OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()) Then
                Call ctlIPFaxT38.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPFaxT38, myDeviceInfo, lblNecessary, ToolTip1)
            End If

        End If

    End Sub

    '初期化処理
    Private Sub InitPanel()

        'なし
        SetPanelProperty(ctlNoSetting)
        'Fax
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
            ' Docking follows the same conditions as InitControl, so each configured panel fills
            ' the client area; which one is visible is decided later by ChengePanelSetting.
            SetPanelProperty(ctlFax)
        End If
        'Smb
        SetPanelProperty(ctlSmb)
        'Ftp
        SetPanelProperty(ctlFtp)

        '機能削減対応
        If myIsHddInstalled Then
            'Box
            SetPanelProperty(ctlBox)
        End If
        'Email
        SetPanelProperty(ctlEmail)
        '機能削減対応
        If myIsHddInstalled Then
            'Ifax
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                SetPanelProperty(ctlIfax)
            End If
        End If
        'アドレス帳
        SetPanelProperty(ctlAbbr)
        'グループアドレス帳
        SetPanelProperty(ctlGroup)
        'IpAddrFax
        If Not (myDeviceInfo.IsSparrowDevice() OrElse myDeviceInfo.IsSparrowBKDevice()) Then
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                 AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                SetPanelProperty(ctlIpAddFax)
            End If
        End If
        'Sipfax
        SetPanelProperty(ctlSipFax)
        'Webdav
        SetPanelProperty(ctlWebDav)

        'IpFaxT38
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then

            If Not (myDeviceInfo.IsSparrow_2_AIO_Device() OrElse myDeviceInfo.IsDenebDevice() OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()) Then
                SetPanelProperty(ctlIPFaxT38)
            End If
        End If

        ' Assigned even when the Ifax panel was neither configured nor docked, because this line
        ' sits outside the HDD and market-area checks.
        ctlIfax.DeviceInformation = myDeviceInfo

    End Sub

#End Region

#Region "Set"
    ''' <summary>
    ''' Fill docking stacks every panel in the same area, which relies on ChengePanelSetting leaving
    ''' at most one of them visible.
    ''' </summary>
    Private Sub SetPanelProperty(ByVal objControl As Control)

        objControl.Dock = DockStyle.Fill

    End Sub
    Private Sub SetPanelVisible(ByVal objControl As Control, ByVal blnVisible As Boolean)

        objControl.Visible = blnVisible

    End Sub
    Private Sub SetComboBoxItem(ByVal target As ListControl, ByVal itemList As ArrayList)

        target.DataSource = itemList
        target.DisplayMember = "DisplayMember"
        target.ValueMember = "ValueMember"

    End Sub
#End Region

#Region "Get Setting"


#Region "Obj→GUI"
    ''' <summary>
    ''' Loads the key into the controls and also normalises the key itself. An empty SendGroup
    ''' becomes Scan, and a Fax key gets EnableCommunicationSetting forced to true; both changes are
    ''' written into myEditProgramKey before the labels are built. Load must call it before
    ''' ChangeSendMode, since it is what sets mySendMode.
    ''' </summary>
    Private Sub ObjectToGUI()

        txtKeyNo.Text = myEditProgramKey.DispKeyNo          'キー番号
        txtName.Text = myEditProgramKey.Name             '名称
        If myEditProgramKey.SendConfiguration.SendGroup = "" Then
            myEditProgramKey.SendConfiguration.SendGroup = "Scan"
        End If

        'アドレス情報
        Call ObjectToGUI_AddressInfo()

        If myEditProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.Fax Then
            ' Convert.ToString(True) gives "True", which is lowered to "true";
            ' ObjectToGUI_CommunicationSetting reads that text back through Convert.ToBoolean as
            ' on.
            myEditProgramKey.EnableCommunicationSetting = Convert.ToString(True).ToLower
        End If

        '読込設定
        Call ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
        '通信設定
        Call ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)

        ' Load later passes this to ChangeSendMode, and GUIToObject writes it back into the key as
        ' SendMode.
        mySendMode = myEditProgramKey.SendConfiguration.AddressInfo.SendMode

        '● 参照許可
        Call ObjectToGUI_ReferLicence(myEditProgramKey)


        Select Case Convert.ToString(myEditProgramKey.SendConfiguration.AddressInfo.SendMode)
            Case "IPAddressFax"
            Case "SipFax"
            Case "None"
        End Select

        ' If the device clock year is empty, the PC's current time is used. Otherwise year, month
        ' and day must each parse as integers and form a valid date, or Convert.ToInt32 or the
        ' DateTime constructor raises. The date is built with a midnight time and formatted with
        ' the current culture.
        If String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse Not myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length > 0 Then
            myDevDate = DateTime.Now().ToString()
        Else
            Dim tmpYear As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year)
            Dim tmpMonth As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month)
            Dim tmpDay As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)
            myDevDate = New DateTime(tmpYear, tmpMonth, tmpDay).ToString()
        End If

    End Sub
    ''' <summary>
    ''' Fills every configured panel from the key, not only the one for its send mode, using the
    ''' same device exclusions as InitControl. It works out its own copy of the device date for the
    ''' email panel.
    ''' </summary>
    Private Sub ObjectToGUI_AddressInfo()
        Dim strDevDate As String = ""

        ' Same device-date rule as in ObjectToGUI, kept in a local for the email panel call below.
        If String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse Not myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length > 0 Then
            strDevDate = DateTime.Now().ToString()
        Else
            Dim tmpYear As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year)
            Dim tmpMonth As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month)
            Dim tmpDay As Integer = Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)
            strDevDate = New DateTime(tmpYear, tmpMonth, tmpDay).ToString()
        End If

        ' Faxモード
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
            Call ctlFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.FaxMode, myEditProgramKey.FaxConfiguration.FaxCommonMode)
        End If
        ' SMBモード
        Call ctlSmb.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.SmbMode)
        ' FTPモード
        Call ctlFtp.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.FtpServerMode)
        '機能削減対応
        If myIsHddInstalled Then
            ' Boxモード
            Call ctlBox.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.BoxMode, myParameterInfo, myDeviceInfo)

        End If

        ' S/MIME counts as present only when the device has S/MIME enabled and the key's SmimeData
        ' is the literal text Exist.
        Dim bolIsSmimeExist As Boolean = False
        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime.IsEnable AndAlso myEditProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
            bolIsSmimeExist = True
        End If


        ' Emailモード
        '20130422 VLAN工事 MOD -STR-
        If myIsVLANCall Then
            ' VLAN program keys are numbered from 401, so key 401 maps to index 0 of the VLAN
            ' collection. The email panel receives the edited key's S/MIME setting and also the
            ' one stored on the device for the same key. KeyNo must be numeric and in range, or
            ' the conversion or the Item lookup fails.
            Call ctlEmail.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.EmailMode, bolIsSmimeExist, True, myEditProgramKey.SendConfiguration.AddressInfo.SmimeSetting, myEditProgramKey.KeyNo, myDeviceInfo.DeviceDataB02VLAN.Address.ProgramKeyCollection.Item(Convert.ToInt32(myEditProgramKey.KeyNo) - 401).SendConfiguration.AddressInfo.SmimeSetting, strDevDate)
        Else
            ' Non-VLAN keys are 1-based: key 1 maps to index 0 of the device's program key
            ' collection.
            Call ctlEmail.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.EmailMode, bolIsSmimeExist, True, myEditProgramKey.SendConfiguration.AddressInfo.SmimeSetting, myEditProgramKey.KeyNo, myDeviceInfo.DeviceDataB02.Address.ProgramKeyCollection.Item(Convert.ToInt32(myEditProgramKey.KeyNo) - 1).SendConfiguration.AddressInfo.SmimeSetting, strDevDate)
        End If
        '20130422 VLAN工事 MOD -END-

        '機能削減対応
        If myIsHddInstalled Then
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                    AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                '   Ifaxモード
                Call ctlIfax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IfaxMode, myEditProgramKey.FaxConfiguration.IfaxMode.Capability)
            End If
        End If

        ' アドレス帳モード
        '20130422 VLAN工事 MOD -STR-
        If myIsVLANCall Then
            ' The last argument tells the address book panel whether to work on VLAN data; the
            ' group address book panel below receives the same flag.
            Call ctlAbbr.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, True)
        Else
            Call ctlAbbr.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, False)
        End If
        '20130422 VLAN工事 MOD -END-

        ' グループアドレス帳モード
        '20130422 VLAN工事 MOD -STR-
        If myIsVLANCall Then
            Call ctlGroup.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, True)
        Else
            Call ctlGroup.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, False)
        End If
        '20130422 VLAN工事 MOD -END-

        'Sipfax
        Call ctlSipFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.SipFaxMode)

        'IpAddrFax
        If Not (myDeviceInfo.IsSparrowDevice() OrElse myDeviceInfo.IsSparrowBKDevice()) Then
            If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                    AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                Call ctlIpAddFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IPAddressFaxMode)
            End If
        End If

        'WebDav
        Call ctlWebDav.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.WebDavMode)

        'IPFaxT38
        If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
        AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then

            If Not (myDeviceInfo.IsSparrow_2_AIO_Device OrElse myDeviceInfo.IsDenebDevice OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()) Then
                Call ctlIPFaxT38.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IPFaxT38)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Builds the label as prefix plus on/off text. Empty means off; otherwise Convert.ToBoolean
    ''' decides, accepting true or false in any letter case and raising FormatException on any other
    ''' text. Example: "true" gives the scan prefix followed by the on text.
    ''' </summary>
    Private Sub ObjectToGUI_ScanSetting(ByVal strSettingMode As String)

        Dim strString As String
        strString = myScanSetting
        If strSettingMode = "" Then
            strString &= myOffMessage
        Else
            If Convert.ToBoolean(strSettingMode) Then
                strString &= myOnMessage
            Else
                strString &= myOffMessage
            End If
        End If
        lblScanSetting.Text = strString

    End Sub
    ''' <summary>
    ''' Same rule as ObjectToGUI_ScanSetting, applied to the communication label; a Fax key shows on
    ''' at load because ObjectToGUI forces its flag to true.
    ''' </summary>
    Private Sub ObjectToGUI_CommunicationSetting(ByVal strSettingMode As String)

        Dim strString As String
        strString = myCommunicationSetting
        If strSettingMode = "" Then
            strString &= myOffMessage
        Else
            If Convert.ToBoolean(strSettingMode) Then
                strString &= myOnMessage
            Else
                strString &= myOffMessage
            End If
        End If
        lblCommunicationSetting.Text = strString

    End Sub
#End Region

#Region "GUI→Obj"
    ''' <summary>
    ''' Writes the name, the send group and the shown send mode into the key, then reads only the
    ''' panel matching that mode, then copies the reference permission. Every caller in this form
    ''' passes myEditProgramKey, so the edit key is changed even when the validation that follows
    ''' fails.
    ''' </summary>
    Private Sub GUIToObject(ByRef objProgramKey As DataObjectV751.Device.Address.CProgramKey)

        'ヘッダ部
        Call GUIToObject_Header(objProgramKey, txtName.Text, Convert.ToString(myEditProgramKey.SendConfiguration.SendGroup), mySendMode) '名称,送信元選択タイプ,送信モード

        'アドレス情報
        Call GUIToObject_AddressInfo(objProgramKey)

        '● 参照許可
        Call GUIToObject_ReferLicence(objProgramKey)

    End Sub
    ''' <summary>
    ''' Plain assignment of the three header values. GUIToObject supplies the send group from
    ''' myEditProgramKey and the mode from mySendMode rather than from any control.
    ''' </summary>
    Private Sub GUIToObject_Header(ByRef objProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal strName As String, _
                                   ByVal strSendGroup As String, ByVal strSendMode As String)

        objProgramKey.Name = strName '名称
        objProgramKey.SendConfiguration.SendGroup = strSendGroup '送信元選択タイプ
        objProgramKey.SendConfiguration.AddressInfo.SendMode = strSendMode  '送信モード

    End Sub
    ''' <summary>
    ''' Dispatches on the key's send mode, which GUIToObject_Header has just set, so only the shown
    ''' panel is read and data for the other modes in the key stays as it was. A mode whose panel is
    ''' excluded on this device writes nothing.
    ''' </summary>
    Private Sub GUIToObject_AddressInfo(ByRef objProgramKey As DataObjectV751.Device.Address.CProgramKey)   'アドレス情報

        Select Case objProgramKey.WhatIsMySendMode

            Case CEnumDefine.SendModeType.Fax
                ' Faxモード
                If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                    AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                    Call ctlFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.FaxMode, objProgramKey.FaxConfiguration.FaxCommonMode)
                End If
            Case CEnumDefine.SendModeType.Smb
                ' SMBモード
                Call ctlSmb.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.SmbMode)
            Case CEnumDefine.SendModeType.Ftp
                ' FTPモード
                Call ctlFtp.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.FtpServerMode)
            Case CEnumDefine.SendModeType.Box
                ' Boxモード
                '機能削減対応
                If myIsHddInstalled Then
                    Call ctlBox.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.BoxMode)

                End If
            Case CEnumDefine.SendModeType.Email
                ' The S/MIME flag starts False, and SmimeData is then written as Exist or NoExist
                ' from the flag's value after the email panel call.
                Dim bolIsSmimeExist As Boolean = False
                ' Emailモード
                Call ctlEmail.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.EmailMode, _
                                          objProgramKey.SendConfiguration.AddressInfo.SmimeSetting, bolIsSmimeExist)
                If bolIsSmimeExist Then
                    objProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist"
                Else
                    objProgramKey.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                End If

            Case CEnumDefine.SendModeType.Ifax
                '機能削減対応
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then

                    ' Ifax here is gated by the device's Hdd.IsInstalled rather than by
                    ' myIsHddInstalled, and by the usual market-area exclusion.
                    If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                        '   Ifaxモード
                        Call ctlIfax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IfaxMode, objProgramKey.FaxConfiguration.IfaxMode.Capability)
                    End If
                End If

            Case CEnumDefine.SendModeType.GroupAbbr
                ' グループアドレス帳モード
                Call ctlGroup.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo)
            Case CEnumDefine.SendModeType.Abbr
                ' アドレス帳モード
                Call ctlAbbr.GUIToObject(objProgramKey.SendConfiguration.AddressInfo)
            Case CEnumDefine.SendModeType.SipFax
                'Sipfax
                Call ctlSipFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.SipFaxMode)
            Case CEnumDefine.SendModeType.IPAddressFax
                'IpAddrFax
                If Not (myDeviceInfo.IsSparrowDevice() OrElse myDeviceInfo.IsSparrowBKDevice()) Then
                    If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                        AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                        Call ctlIpAddFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IPAddressFaxMode)
                    End If
                End If
            Case CEnumDefine.SendModeType.WebDav
                'WebDav
                Call ctlWebDav.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.WebDavMode)
            Case CEnumDefine.SendModeType.IPFaxT38
                'IPFaxT38
                If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                    AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                    If Not (myDeviceInfo.IsSparrow_2_AIO_Device OrElse myDeviceInfo.IsDenebDevice OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()) Then
                        Call ctlIPFaxT38.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IPFaxT38)
                    End If
                End If
        End Select

    End Sub

#End Region

#End Region

#End Region

    'OK
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs)
        Dim strErrorResource As String = ""

        '（GUI→Obj）
        Call GUIToObject(myEditProgramKey)
        ' Full check, passing True as the fourth argument where the scan and communication buttons
        ' pass False. The Box list-selection radio state is passed as the text True or False. On
        ' failure the form stays open with focus on the offending control.
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strErrorResource, ctlBox.rdoSelectList_Acs.Checked.ToString(), True, myDevDate, _
                                     myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            Call SetFocusErrorControl(strErrorResource)
            Exit Sub
        End If

        ' When the device requires fax numbers to be entered twice, Fax and SipFax keys must also
        ' pass a second-entry dialog. Cancelling that dialog returns without setting DialogResult,
        ' so this form stays open.
        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration Then

            Dim bolDoFaxNoInputTwice As Boolean = False

            If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                bolDoFaxNoInputTwice = True
            ElseIf myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "Fax" Then
                bolDoFaxNoInputTwice = True
            End If

            If bolDoFaxNoInputTwice Then
                Dim strNumber As String
                If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                    strNumber = myEditProgramKey.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
                Else
                    strNumber = myEditProgramKey.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
                End If
                ' The number comes from the SipFax or Fax mode data that GUIToObject has just
                ' written; Using disposes the dialog however it closes.
                Using f As New FFaxNoInputTwice(strNumber, myParameterInfo, "/data/ABU2_addressEdit.html#Two ")

                If f.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                End If
                End Using
            End If
        End If

        '   画面終了
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub
    'Cancel
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Setting DialogResult closes the modal form; FSingleEdit_KeyDown also routes Alt+F4 here
        ' through a button click.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    '読込設定_AcsD
    Private Sub btnScanSetting_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        'アドレス情報Bodyのアプデューを実施する
        Dim f As FScanSetting
        Dim strErrorresource As String = ""

        '（GUI→Obj）
        Call GUIToObject(myEditProgramKey)

        'Bodyのチェックを行う。
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strErrorresource, ctlBox.rdoSelectList_Acs.Checked.ToString(), False, myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            SetFocusErrorControl(strErrorresource)
            Exit Sub
        End If
        ' The panel values must pass validation before the scan dialog opens; the wait cursor
        ' covers only the construction of the dialog.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        f = New FScanSetting(Me, myParameterInfo, myDeviceInfo)

        Me.Cursor = System.Windows.Forms.Cursors.Default
        ' The dialog gets copies of both keys, so cancelling it leaves the form's keys untouched,
        ' and the defaults below are filled into the copy only.
        f.OriginalProgramKey = myOriginalProgramKey.Copy()
        f.EditProgramKey = myEditProgramKey.Copy()
        Call DefaultSetting(f.EditProgramKey, f.OriginalProgramKey)

        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' On OK, the edited key is replaced by a copy of the dialog's result, which also
            ' carries the panel values written by GUIToObject above; only the scan label is
            ' refreshed.
            myEditProgramKey = f.EditProgramKey.Copy()
            Call ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
        End If

        f.Dispose()
        f = Nothing

    End Sub
    ''' <summary>
    ''' Works on whatever object it is given. The scan button passes the dialog's copy, so the
    ''' form's own key receives these values only if that dialog returns OK.
    ''' </summary>
    Private Sub DefaultSetting(ByVal objEditProgramKey As DataObjectV751.Device.Address.CProgramKey, ByVal objOriginalProgramKey As DataObjectV751.Device.Address.CProgramKey)

        ' Scan defaults are filled only for a key that is not yet an entry and has no scan setting
        ' of its own. IP-address fax and SipFax keys get Pdf on a PS3 target. For those two modes, a target
        ' model other than PS3 gets Tiff and fixed black colour with auto colour turned off.
        If Not objEditProgramKey.IsEntry AndAlso Not objEditProgramKey.IsEnableScanSetting Then
            ' These defaults are written together: 200x200 resolution, a TextPrintedPhoto original
            ' and an original size of 30 by 30. File format and colour then depend on the mode and
            ' target model below.
            objEditProgramKey.ScanConfiguration.Resolution.Type = "Dpi200x200"
            objEditProgramKey.ScanConfiguration.OriginalImage.Type = "TextPrintedPhoto"
            objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "30"
            objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "30"
            'Pdf(Ver) PS3は、黒1色にする
            If objEditProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.IPAddressFax OrElse objEditProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.SipFax Then
                If objEditProgramKey.WhatIsMyTargetModel = CEnumDefine.TargetModelType.PS3 Then
                    objEditProgramKey.ScanConfiguration.FileFormat = "Pdf"
                Else
                    objEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                    objEditProgramKey.JobCommonConfiguration.ColorInfo.Mode = "Black"
                    objEditProgramKey.ScanConfiguration.FileFormat = "Tiff"
                End If
            Else
                objEditProgramKey.ScanConfiguration.FileFormat = "Pdf"
            End If
        End If

    End Sub

    '通信設定_AcsD
    Private Sub btnCommunicationSetting_AcsD_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim strErrorresource As String = ""

        '（GUI→Obj）
        Call GUIToObject(myEditProgramKey)

        'Bodyのチェックを行う。
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strErrorresource, ctlBox.rdoSelectList_Acs.Checked.ToString(), False, myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            SetFocusErrorControl(strErrorresource)
            Exit Sub
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ' Same sequence as the scan button but without DefaultSetting: validate, hand copies to
        ' the dialog, and on OK adopt a copy of its result and refresh the communication label.
        Dim f As New FCommunicationSetting(Me, myParameterInfo, myDeviceInfo)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        f.OriginalProgramKey = myOriginalProgramKey.Copy()
        f.EditProgramKey = myEditProgramKey.Copy()
        If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
            myEditProgramKey = f.EditProgramKey.Copy()
            ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)
        End If

        f.Dispose()
        f = Nothing

    End Sub

    ''' <summary>
    ''' Reads the details left by the last validator call from Validater: first its ErrorItem_ABBR,
    ''' then the first entry of ErrorLists. Only the ABBR branch uses
    ''' Validater.ErrorFormatPatternValue; otherwise the first list entry supplies both the field to
    ''' focus and the message's format pattern.
    ''' </summary>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)

        Dim isShowBlank As Boolean = False

        ' ABBR-side items cover the FTP port, the box name, ID and password, and the send mode. A
        ' match sets isShowBlank, so ErrorLists is never consulted.
        Select Case Validater.ErrorItem_ABBR
            Case Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                ctlFtp.txtPortNo.Focus()
                isShowBlank = True
            ' With list selection chosen, the box is picked through the browse button, so focus
            ' goes there instead of the box text field.
            Case Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Name, _
                 Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                If ctlBox.rdoSelectList_Acs.Checked Then
                    ctlBox.btnBrowse_AcsD.Focus()
                Else
                    ctlBox.txtBox.Focus()
                End If
                isShowBlank = True
            Case Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                ctlBox.txtPassword.Focus()
                isShowBlank = True
            Case Define.Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                ' There is no control to focus for the send mode, so only the message is shown.
                isShowBlank = True
        End Select

        If isShowBlank Then
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)
        Else
            ' ErrorLists must hold at least one entry at this point; with none, indexing item 0
            ' raises.
            Select Case CType(Validater.ErrorLists(0), Define.ErrorListItem).ErrorItem_PROGRAM_KEY
                Case Define.Constant.Fixed.PROGRAM_KEY.Name
                    txtName.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_EmailMode_ToInfo
                    ctlEmail.txtAddress.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_User
                    ctlFtp.txtUserID.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Password
                    ctlFtp.txtPassword.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Folder
                    ctlFtp.txtFilePath.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Address
                    ctlFtp.txtHost.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                    ctlFtp.txtPortNo.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Proxy
                    ctlFtp.chkProxy_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Anonymous
                    ctlFtp.chkAnonymous_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Passive
                    ctlFtp.chkPassive_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Host
                    ctlSmb.txtHost.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_User
                    ctlSmb.txtUserID.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Password
                    ctlSmb.txtPassword.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Folder
                    ctlSmb.txtFilePath.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Name, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_BoxID
                    If ctlBox.rdoSelectList_Acs.Checked Then
                        ctlBox.btnBrowse_AcsD.Focus()
                    Else
                        ctlBox.txtBox.Focus()
                    End If
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Password
                    ctlBox.txtPassword.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FaxMode_PhoneNumber
                    ctlFax.txtNumber.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_FaxCapability
                    ctlFax.chkG3_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_V34Modem
                    ctlFax.rdoV34_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Ecm
                    ctlFax.rdoECM_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Overseas
                    ctlFax.chkComm_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Check
                    ctlFax.chkCheck_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IfaxMode_ToInfo
                    ctlIfax.txtAddress.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_AbbrNo
                    ctlAbbr.btnBrowse_AcsD.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_GroupAbbrNo
                    ctlGroup.btnBrowse_AcsD.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_Host
                    ctlIpAddFax.txtHost.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_PortNo
                    ctlIpAddFax.txtPortNumber.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_Sipfax_TellNo
                    ctlSipFax.txtPhoneNumber.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Address
                    ctlWebDav.txtHost.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Folder
                    ctlWebDav.txtFilePath.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Password
                    ctlWebDav.txtPassword.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_PortNo
                    ctlWebDav.txtPortNo.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Proxy
                    ctlWebDav.chkProxy_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Ssl
                    ctlWebDav.chkSsl_Acs.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_User
                    ctlWebDav.txtUserID.Focus()

                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
                    ctlIPFaxT38.cmbConnectionMode.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
                    ctlIPFaxT38.txtIPAddressURI.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
                    ctlIPFaxT38.txtPortNumber.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_LineSetting
                    ctlIPFaxT38.cmbLineSetting.Focus()
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
                    ctlIPFaxT38.txtSipUserName.Focus()

                ' None of these items has a dedicated control on this form, so nothing receives
                ' focus and only the message appears.
                Case Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_SendGroup, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_Notification, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo, _
                     Define.Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SendMode, _
                     Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo, _
                     Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_Line, _
                     Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Enable, _
                     Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Side, _
                     Define.Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_NumberOfOriginal

            End Select
            ' The message uses the format pattern of the same first list entry whose item chose
            ' the focus.
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, CType(Validater.ErrorLists(0), Define.ErrorListItem).ErrorFormatPatternValue)
        End If
    End Sub

    '送信モード
    Private Sub cmbSendMode_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ObjectToGUI must run first: it normalises the key and sets mySendMode, which ChangeSendMode
    ''' then uses to show one panel.
    ''' </summary>
    Private Sub FSingleEdit_Load(sender As System.Object, e As System.EventArgs)

        Call ObjectToGUI()
        Call ChangeSendMode(mySendMode)

        ' The title gains the send-mode name in brackets; for SipFax and IPAddressFax, the target
        ' model name is appended after a slash.
        Dim SendModeName As String = myParameterInfo.GetSendModeNameProgramKey(myEditProgramKey.SendConfiguration.AddressInfo.SendMode, True)
        If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" OrElse myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
            SendModeName = SendModeName & "/" & myParameterInfo.GetTargetModelName(myEditProgramKey.WhatIsMyTargetModel.ToString())
        End If
        Me.Text += "(" + SendModeName + ")"

        ' The page name stays empty unless the per-page count and the key number are present,
        ' numeric and parse as integers, and the count is above zero, which also prevents a
        ' division by zero.
        lblPageName.Text = ""
        If myIsVLANCall Then
            If Not String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramKeyPerPage) Then
                If Not String.IsNullOrEmpty(myEditProgramKey.KeyNo) Then
                    ' This IsNumeric is the class's own Double.TryParse wrapper, so a key with a
                    ' fractional part can pass here yet fail Integer.TryParse, leaving the label
                    ' empty.
                    If IsNumeric(myEditProgramKey.KeyNo) Then

                        Dim intKeyNo As Integer = 0
                        Dim intProgramKeyPerPage As Integer = 0
                        Dim intPageNo As Integer = 0
                        If Integer.TryParse(myEditProgramKey.KeyNo, intKeyNo) AndAlso Integer.TryParse(myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramKeyPerPage, intProgramKeyPerPage) Then
                            If intProgramKeyPerPage > 0 Then
                                ' VLAN keys start at 401; taking off 400 makes them 1-based.
                                intKeyNo = intKeyNo - 400
                                ' Zero-based page index, equal to (key - 1) \ perPage for keys
                                ' from 1. With 10 keys per page, key 10 gives (10 - 1) \ 10 = 0
                                ' and key 11 gives 11 \ 10 = 1. VLAN key 410 becomes 10 and lands
                                ' on page 0.
                                If intKeyNo Mod intProgramKeyPerPage = 0 Then
                                    intPageNo = (intKeyNo - 1) \ intProgramKeyPerPage
                                Else
                                    intPageNo = intKeyNo \ intProgramKeyPerPage
                                End If

                                ' The page index must fall within ProgramPageNameList, or the
                                ' lookup fails.
                                lblPageName.Text = myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList(intPageNo).Name
                            End If

                        End If
                    End If
                End If
            End If
        Else
            If Not String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage) Then
                If Not String.IsNullOrEmpty(myEditProgramKey.KeyNo) Then
                    If IsNumeric(myEditProgramKey.KeyNo) Then

                        Dim intKeyNo As Integer = 0
                        Dim intProgramKeyPerPage As Integer = 0
                        Dim intPageNo As Integer = 0
                        If Integer.TryParse(myEditProgramKey.KeyNo, intKeyNo) AndAlso Integer.TryParse(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage, intProgramKeyPerPage) Then
                            If intProgramKeyPerPage > 0 Then
                                ' Same page arithmetic on the unshifted key number: key 20 with 10
                                ' per page gives (20 - 1) \ 10 = 1, the second page.
                                If intKeyNo Mod intProgramKeyPerPage = 0 Then
                                    intPageNo = (intKeyNo - 1) \ intProgramKeyPerPage
                                Else
                                    intPageNo = intKeyNo \ intProgramKeyPerPage
                                End If

                                lblPageName.Text = myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(intPageNo).Name
                            End If

                        End If
                    End If
                End If
            End If
        End If
    End Sub

    '登録データが編集されているか比較するメソッド
    Private Function IsDataEdited(ByVal strSendGroup As String, ByVal strSendMode As String) As Boolean
        Dim objResultProgramKey As DataObjectV751.Device.Address.CProgramKey = myEditProgramKey.Copy
        Dim objDefaultProgramKey As DataObjectV751.Device.Address.CProgramKey = myEditProgramKey.Copy

        '（GUI→Obj）
        Call GUIToObject_Header(objResultProgramKey, txtName.Text, strSendGroup, strSendMode) '名称,送信元選択タイプ,送信モード
        Call GUIToObject_AddressInfo(objResultProgramKey)

        '保管されている値比較用データをデフォルト値で作成
        Call Utility.CProgramKey.SettingDefault(objDefaultProgramKey, myDeviceInfo.IsA4Device, myDeviceInfo.IsSparrowDevice, myDeviceInfo.IsSparrowBKDevice)
        objDefaultProgramKey.SendConfiguration.SendGroup = objResultProgramKey.SendConfiguration.SendGroup
        objDefaultProgramKey.SendConfiguration.AddressInfo.SendMode = objResultProgramKey.SendConfiguration.AddressInfo.SendMode

        Dim blnResult As Boolean = False

        If Not objResultProgramKey.IsEnableScanSetting.Equals(objDefaultProgramKey.IsEnableScanSetting) Then
            blnResult = True
        ElseIf Not objResultProgramKey.IsEnableCommunicationSetting.Equals(objDefaultProgramKey.IsEnableCommunicationSetting) Then
            blnResult = True
        ElseIf Not objResultProgramKey.JobCommonConfiguration.Equals(objDefaultProgramKey.JobCommonConfiguration) Then
            blnResult = True
        ElseIf Not objResultProgramKey.ScanConfiguration.Equals(objDefaultProgramKey.ScanConfiguration) Then
            blnResult = True
        ElseIf Not objResultProgramKey.SendConfiguration.Equals(objDefaultProgramKey.SendConfiguration) Then
            blnResult = True
        ElseIf Not objResultProgramKey.FaxConfiguration.Equals(objDefaultProgramKey.FaxConfiguration) Then
            blnResult = True
        End If
        Return blnResult

    End Function

    Private Sub ChangeSendMode(ByVal strSendMode As String)
        ChengePanelSetting(strSendMode)
    End Sub


    ''' <summary>
    ''' Hides every panel, then shows the one for the given mode if this device supports it, and
    ''' records the mode in mySendMode. "None" and an empty string both show the no-setting panel;
    ''' any other unmatched text leaves all panels hidden but is still recorded.
    ''' </summary>
    Private Sub ChengePanelSetting(ByVal strSendMode As String)

        'なしモードの時見えるようにする。
        SetPanelVisible(ctlNoSetting, False)
        'Faxモードの時見えるようにする。
        SetPanelVisible(ctlFax, False)
        ' SMBモードの時見えるようにする。
        SetPanelVisible(ctlSmb, False)
        ' FTPモードの時見えるようにする。
        SetPanelVisible(ctlFtp, False)


        '機能削減対応
        If myIsHddInstalled Then
            'Boxモードの時見えるようにする。
            SetPanelVisible(ctlBox, False)
        End If
        'Emailモードの時見えるようにする。
        SetPanelVisible(ctlEmail, False)
        'Ifaxモードの時見えるようにする。
        SetPanelVisible(ctlIfax, False)
        'グループアドレス帳の時見えるようにする。
        SetPanelVisible(ctlGroup, False)
        'アドレス帳モードの時見えるようにする。
        SetPanelVisible(ctlAbbr, False)
        'IpAddrFaxモードの時見えるようにする。
        SetPanelVisible(ctlIpAddFax, False)
        ' Sipfaxモードの時見えるようにする。
        SetPanelVisible(ctlSipFax, False)
        ' WebDavモードの時見えるようにする。
        SetPanelVisible(ctlWebDav, False)
        'IPFaxT38モードの時見えるようにする。
        SetPanelVisible(ctlIPFaxT38, False)


        ' 登録された送信モードを表示するコントロールを能動化
        Select Case strSendMode
            Case "None"
                'なしモードの時見えるようにする。
                SetPanelVisible(ctlNoSetting, True)
            Case "Email"
                'Emailモードの時見えるようにする。
                SetPanelVisible(ctlEmail, True)
            ' Ifax visibility uses the device's Hdd.IsInstalled plus the market-area exclusion,
            ' matching GUIToObject_AddressInfo.
            Case "Ifax"
                '機能削減対応
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then

                    If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                            AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                        'Ifaxモードの時見えるようにする。
                        SetPanelVisible(ctlIfax, True)
                    End If
                End If

            Case "Ftp"
                ' FTPモードの時見えるようにする。
                SetPanelVisible(ctlFtp, True)
            Case "Smb"
                ' SMBモードの時見えるようにする。
                SetPanelVisible(ctlSmb, True)
            ' The Box panel is hidden and shown only when myIsHddInstalled is set; without it, the
            ' panel was never configured or docked.
            Case "Box"
                '機能削減対応
                If myIsHddInstalled Then
                    'Boxモードの時見えるようにする。
                    SetPanelVisible(ctlBox, True)
                End If
            Case "Fax"
                'Faxモードの時見えるようにする。
                If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                    AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                    SetPanelVisible(ctlFax, True)
                End If
            Case "Abbr"
                'アドレス帳モードの時見えるようにする。
                SetPanelVisible(ctlAbbr, True)
            Case "GroupAbbr"
                'グループアドレス帳の時見えるようにする。
                SetPanelVisible(ctlGroup, True)
            Case ""
                'なしモードの時見えるようにする。
                SetPanelVisible(ctlNoSetting, True)
            Case "SipFax"
                'Sipfaxモードの時見えるようにする。
                SetPanelVisible(ctlSipFax, True)
            Case "IPAddressFax"
                'IpAddrFaxモードの時見えるようにする。
                If Not (myDeviceInfo.IsSparrowDevice() OrElse myDeviceInfo.IsSparrowBKDevice()) Then
                    If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                        AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                        SetPanelVisible(ctlIpAddFax, True)
                    End If
                End If
            Case "WebDav"
                'WebDavモードの時見えるようにする。
                SetPanelVisible(ctlWebDav, True)
            Case "IPFaxT38"
                If Not (myDeviceInfo.IsOthersMarketArea2() AndAlso (myDeviceInfo.IsFalconBK3Device OrElse myDeviceInfo.IsFalcon3Device())) _
                        AndAlso Not (myDeviceInfo.IsOthersChinaMarketArea2() AndAlso myDeviceInfo.IsFalcon25And3Device()) Then
                    If Not (myDeviceInfo.IsSparrow_2_AIO_Device() OrElse myDeviceInfo.IsDenebDevice() OrElse myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device()) Then
                        SetPanelVisible(ctlIPFaxT38, True)
                    End If
                End If
        End Select
        ' Recorded even when the matching panel stayed hidden, so GUIToObject still writes this
        ' mode as the key's SendMode.
        mySendMode = strSendMode

    End Sub
    ''' <summary>
    ''' Resets the form: both keys get an empty SendGroup, InitData restores their defaults, and
    ''' DispInitData reloads panels and labels from the reset key.
    ''' </summary>
    Private Sub ChangeSendGroup()

        Dim strSendGroup As String = ""
        Dim strName As String = myEditProgramKey.Name

        myEditProgramKey.SendConfiguration.SendGroup = strSendGroup
        myOriginalProgramKey.SendConfiguration.SendGroup = strSendGroup

        InitData()
        DispInitData()
        ' Passing None also sets mySendMode, so a following GUIToObject writes None as the key's
        ' SendMode.
        ChengePanelSetting("None")

    End Sub
    ''' <summary>
    ''' Resets the edited and the original key with the same A4, Sparrow and SparrowBK device flags.
    ''' </summary>
    Private Sub InitData()

        '保管されている値をデフォルト値にする
        Call Utility.CProgramKey.SettingDefault(myEditProgramKey, myDeviceInfo.IsA4Device, myDeviceInfo.IsSparrowDevice, myDeviceInfo.IsSparrowBKDevice)
        Call Utility.CProgramKey.SettingDefault(myOriginalProgramKey, myDeviceInfo.IsA4Device, myDeviceInfo.IsSparrowDevice, myDeviceInfo.IsSparrowBKDevice)

    End Sub
    ''' <summary>
    ''' Unlike ObjectToGUI, it neither fills the key number and name fields nor normalises SendGroup
    ''' or the Fax communication flag, and it leaves the reference permission label alone.
    ''' </summary>
    Private Sub DispInitData()

        'アドレス情報
        Call ObjectToGUI_AddressInfo()
        '読込設定
        Call ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
        '通信設定
        Call ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)

    End Sub

    ''' <summary>
    ''' Alt+F4 is turned into a Cancel button click, so closing this way takes the same path as
    ''' Cancel.
    ''' </summary>
    Private Sub FSingleEdit_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

        If e.Alt AndAlso e.KeyCode = Keys.F4 Then
            btnCancel.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, and each time the key is reset to
    ''' defaults.
    ''' </summary>
    Private Sub rdoSendGroupScan_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Call ChangeSendGroup()
    End Sub

    'help
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Library.CFormUtility.DoShowHelp(Me, Me.HelpProvider1)
    End Sub

    '● 参照許可 -----------------------------------------------------------------------------------------------
#Region "参照許可"

    '参照許可[設定]押下
    Private Sub btnReferenceSet_Click(sender As System.Object, e As System.EventArgs)

        '参照許可結果を受け取る領域
        Dim f As New FSelectRefer(myDeviceInfo, myEditProgramKey.ReferLicence, myParameterInfo, "/data/ABU2_addressPEdit.html#DetailAddressReffer")
        ' Finally disposes the dialog even if showing it or redisplaying the result raises; on OK,
        ' the key takes the dialog's ReferData and the label is rebuilt.
        Try
            If f.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                myEditProgramKey.ReferLicence = f.ReferData
                dispReffer()

            End If

        Finally
            f.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Group permission formats its resource with the group number and that group's name, looked up
    ''' 1-based: group 3 reads ReferLicenceGroupList index 2. Any other value formats the level
    ''' resource with ReferPossibleLevel.
    ''' </summary>
    Private Sub dispReffer()


        Dim strRefName As String = ""
        If myEditProgramKey.ReferLicence.UseReferLicence = "Group" Then
            'グループ参照の場合
            strRefName = CResource.GetResource("Referlicence_Name_Group_Address", "", "")
            ' ReferGroupNo must be numeric and within the device's group list, or the conversion
            ' or the index fails.
            strRefName = String.Format(strRefName, myEditProgramKey.ReferLicence.ReferGroupNo, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(Convert.ToInt32(myEditProgramKey.ReferLicence.ReferGroupNo) - 1).ReferGroupName)
        Else
            'ユーザーレベル参照の場合
            strRefName = CResource.GetResource("Referlicence_Name_Level", "", "")
            strRefName = String.Format(strRefName, myEditProgramKey.ReferLicence.ReferPossibleLevel)
        End If

        lblReferPermissionType.Text = strRefName

    End Sub

    ''' <summary>
    ''' Copies the form's own licence into the target; when the target is myEditProgramKey itself,
    ''' this swaps in a fresh copy of the same data.
    ''' </summary>
    Private Sub GUIToObject_ReferLicence(ByRef objProgramKey As DataObjectV751.Device.Address.CProgramKey)   '● 参照許可
        objProgramKey.ReferLicence = myEditProgramKey.ReferLicence.Copy
    End Sub

    ''' <summary>
    ''' An empty UseReferLicence leaves the label with whatever text it already has.
    ''' </summary>
    Private Sub ObjectToGUI_ReferLicence(ByRef objProgramKey As DataObjectV751.Device.Address.CProgramKey)

        'Nothing対策
        If objProgramKey.ReferLicence.UseReferLicence = "" Then
            Exit Sub
        End If

        dispReffer()

    End Sub
#End Region
    '------------------------------------------------------------------------------------------------------------

    Private Function IsSmbFileSharingBoxCount() As Boolean

        ' Counts entries with IsGenFormatAutoCnv set: every user box on the device, plus address
        ' book entries and program keys whose EditFlag is Add or None and whose send mode is Box.
        ' Returns True only while the total stays below 300; InitControl hands the result to the
        ' Box panel. Example: 150 boxes, 100 entries and 50 keys make 300, giving False.
        Dim Count As Integer = 0
        ' User boxes are read from DeviceData even for a VLAN call; only the address book and
        ' program key collections switch to DeviceDataVLAN.
        For Each Box As DataObjectV751.Device.Box.CBoxInfo In myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            If Box.IsGenFormatAutoCnv Then
                Count = Count + 1
            End If
        Next

        '20130422 VLAN工事 ADD -STR-
        If myIsVLANCall Then
            For Each Abbr As DataObjectV751.Device.Address.CAbbr In myDeviceInfo.DeviceDataVLAN.Address.AbbrCollection
                ' Entries carrying any other EditFlag value are left out of the count.
                If Abbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Or Abbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None Then
                    If Abbr.SendConfiguration.AddressInfo.SendMode.Equals("Box") Then
                        If Abbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then
                            Count = Count + 1
                        End If
                    End If
                End If
            Next

            For Each Pkey As DataObjectV751.Device.Address.CProgramKey In myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection
                If Pkey.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Or Pkey.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None Then
                    If Pkey.SendConfiguration.AddressInfo.SendMode.Equals("Box") Then
                        If Pkey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then
                            Count = Count + 1
                        End If
                    End If
                End If
            Next
        Else
            For Each Abbr As DataObjectV751.Device.Address.CAbbr In myDeviceInfo.DeviceData.Address.AbbrCollection
                If Abbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Or Abbr.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None Then
                    If Abbr.SendConfiguration.AddressInfo.SendMode.Equals("Box") Then
                        If Abbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then
                            Count = Count + 1
                        End If
                    End If
                End If
            Next

            For Each Pkey As DataObjectV751.Device.Address.CProgramKey In myDeviceInfo.DeviceData.Address.ProgramKeyCollection
                If Pkey.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.Add Or Pkey.EditFlag = DataObjectV751.Device.Common.CEnumDefine.EEditFlag.None Then
                    If Pkey.SendConfiguration.AddressInfo.SendMode.Equals("Box") Then
                        If Pkey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then
                            Count = Count + 1
                        End If
                    End If
                End If
            Next
        End If
        '20130422 VLAN工事 ADD -END-

        If Count >= 300 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Hides Visual Basic's own IsNumeric inside this class; Double.TryParse uses the current
    ''' culture and returns False for Nothing or empty text.
    ''' </summary>
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        Dim IsNum As Double = 0
        Return Double.TryParse(sCheck, IsNum)

    End Function

End Class
End Namespace
