' Provides a modal Windows Forms dialog that edits a single program key against one device's data,
' with one docked panel per send mode. The caller sets EditProgramKey and OriginalProgramKey
' before the form loads. FSingleEdit_Load then copies the key into the controls through
' ObjectToGUI and shows only the panel matching mySendMode. The OK, scan-setting and
' communication-setting buttons all first write the controls back into myEditProgramKey through
' GUIToObject and run Utility.CProgramKey.Validator. The two setting buttons then open sub-dialogs
' on copies and adopt the result only on OK, while OK may also ask for the fax number a second
' time before closing. Shared state between these steps lives in mySendMode, myDevDate and
' myIsVLANCall.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.ProgramKey.Detail
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define

Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Address
Imports DRADEVIO.bt.psa.v4.DataObjectV719
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common

Namespace GUI.Setting.Address.ProgramKey
''' <summary>
''' The edited key is returned through the EditProgramKey property, and the outcome through the
''' form's DialogResult (OK only from btnOK_Click after validation passes, Cancel from the cancel
''' button or Alt+F4).
''' </summary>
Public Class FSingleEdit
    Inherits System.Windows.Forms.Form

#Region "定数"

#End Region

#Region "変数"
    ''' <summary>
    ''' Supplies the message box title, help folder, send-mode and target-model display names, and
    ''' whether prefix/suffix is supported for the device.
    ''' </summary>
    Private myParameterInfo As CParameterInfo
    ''' <summary>
    ''' Device whose DeviceData, DeviceDataB02 and, for VLAN calls, DeviceDataVLAN and
    ''' DeviceDataB02VLAN trees are read throughout the form.
    ''' </summary>
    Private myDeviceInfo As DataObjectV719.CDevice
    ''' <summary>
    ''' Key being edited. GUIToObject writes the controls into this object directly, and the scan
    ''' and communication dialogs replace it on OK, so after the form closes it holds whatever was
    ''' last written, whichever button ended the dialog.
    ''' </summary>
    Private myEditProgramKey As DataObjectV719.Device.Address.CProgramKey
    ''' <summary>
    ''' Given to the scan and communication dialogs through Copy and reset by InitData. It is not
    ''' compared against the edited key in this form.
    ''' </summary>
    Private myOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey

    Private myMessageBox As CMessageBox

    ''' <summary>
    ''' Label prefix for the scan-setting line. The on or off suffix below is appended to it in
    ''' ObjectToGUI_ScanSetting.
    ''' </summary>
    Private myScanSetting As String
    ''' <summary>
    ''' Label prefix for the communication-setting line, completed in
    ''' ObjectToGUI_CommunicationSetting.
    ''' </summary>
    Private myCommunicationSetting As String
    ''' <summary>
    ''' Suffix text appended to either prefix when the setting string converts to True.
    ''' </summary>
    Private myOnMessage As String
    ''' <summary>
    ''' Suffix text used when the setting string is empty or converts to False.
    ''' </summary>
    Private myOffMessage As String
    ''' <summary>
    ''' Current send mode string. ObjectToGUI reads it from the key, ChengePanelSetting overwrites
    ''' it whenever the visible panel changes, and GUIToObject_Header writes it back into the key.
    ''' </summary>
    Private mySendMode As String
    ''' <summary>
    ''' Date string passed to the validator. It is the device clock's date when the device reports a
    ''' year, otherwise the local current date and time.
    ''' </summary>
    Private myDevDate As String
    ''' <summary>
    ''' Selects the VLAN data trees and the 401-based key numbering in ObjectToGUI_AddressInfo,
    ''' FSingleEdit_Load and IsSmbFileSharingBoxCount.
    ''' </summary>
    Private myIsVLANCall As Boolean

    Private myIsSSLOn As Boolean
#End Region

#Region "ユーザー定義イベントの定義"

#End Region
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="_ParameterInfo">パラメータインフォメーション</param>
    ''' <param name="_DeviceInfo">デバイスインフォメーション</param>
    ''' <param name="_IsVLANCall">VLAN呼び出しフラグ</param>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice, Optional ByVal _IsVLANCall As Boolean = False)
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        myIsVLANCall = _IsVLANCall
        ' The VLAN flag is stored first because myInit leads through InitControl to
        ' IsSmbFileSharingBoxCount, which reads myIsVLANCall. myInit also needs the controls that
        ' InitializeComponent created.
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub

#Region "プロパティ"
    ''' <summary>
    ''' Must be set before the form loads, because FSingleEdit_Load dereferences it without a null
    ''' check. Read it back after the dialog closes to get the edited key.
    ''' </summary>
    Public Property EditProgramKey() As DataObjectV719.Device.Address.CProgramKey
        Get
            Return myEditProgramKey
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            myEditProgramKey = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before either setting button is used, since both call Copy on it.
    ''' </summary>
    Public WriteOnly Property OriginalProgramKey() As DataObjectV719.Device.Address.CProgramKey
        Set(ByVal Value As DataObjectV719.Device.Address.CProgramKey)
            myOriginalProgramKey = Value
        End Set
    End Property

    Public WriteOnly Property IsSSLOn() As Boolean
        Set(ByVal value As Boolean)
            myIsSSLOn = value
        End Set
    End Property
#End Region

#Region "メソッド"
    ''' <summary>
    ''' Order matters here: the device and parameter info are stored before anything else, because
    ''' the message box title, the form style's help folder and every panel's InitControl read them.
    ''' </summary>
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)

        ' All four label texts are fetched once here and reused every time a setting label is
        ' refreshed.
        myScanSetting = CResource.GetResource("ListColumn_ScanSetting", "", "")
        myCommunicationSetting = CResource.GetResource("ListColumn_CommunicationSetting", "", "")
        myOnMessage = CResource.GetResource("ListColumn_SettingOn", "", "")
        myOffMessage = CResource.GetResource("ListColumn_SettingOff", "", "")

        ' Applies the shared form layout with the fixed Size_600_490 size type, binding the OK and
        ' Cancel buttons, tooltip and help provider to the parameter info's help folder.
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_490, Me.btnOK, Me.btnCancel, Nothing, Me.ToolTip1, Me.HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)

        InitControl()
        InitPanel()
    End Sub

    ''' <summary>
    ''' Gives each send-mode panel its validation definition, the shared required-mark label and
    ''' tooltip, plus the device flags that panel needs. Key data is loaded into the panels later,
    ''' in ObjectToGUI_AddressInfo.
    ''' </summary>
    Private Sub InitControl()
        Me.txtName.InitControl(Validater.DefAddress_ProgramKey.Name, UserComponent.PsaInputText.ControlType.All, Me.lblName_Acs, Me.lblNecessary, Me.ToolTip1)

        ' Always passed as False to the fax panel from this form.
        Dim blnDefAuthentication As Boolean = False

        Me.ctlFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FaxMode, Me.lblNecessary, Me.ToolTip1, blnDefAuthentication, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo), myDeviceInfo)
        ' The SMB panel receives the device's PKI mode flag from its security settings.
        Me.ctlSmb.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SmbMode, Me.lblNecessary, Me.ToolTip1, myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)
        Me.ctlFtp.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode, Me.lblNecessary, Me.ToolTip1)
        ' The box panel receives the security settings, the device's SMB file-sharing flag and
        ' IsSmbFileSharingBoxCount's result, which is True only while fewer than 300 file-sharing
        ' destinations are counted.
        Me.ctlBox.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.BoxMode, _
                                ToolTip1, _
                                UserControl.FSelectList.DataType.SelectBoxFromProgram, _
                                myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, _
                                myDeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing, _
                                IsSmbFileSharingBoxCount())

        ' The email panel receives the message box title and whether the device reports an
        ' installed HDD.
        Me.ctlEmail.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.EmailMode, _
                                Me.lblNecessary, _
                                Me.ToolTip1, _
                                myParameterInfo.MessageBoxTitle, _
                                myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)

        Me.ctlIfax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IfaxMode, Me.lblNecessary, Me.ToolTip1)
        ' The abbreviated-number and group panels take no setup arguments; their data arrives
        ' through ObjectToGUI with the VLAN flag.
        Me.ctlAbbr.InitControl()
        Me.ctlGroup.InitControl()
        Me.ctlSipFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SipFaxMode, Me.lblNecessary, Me.ToolTip1)
        Me.ctlIpAddFax.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode, Me.lblNecessary, Me.ToolTip1)
        Me.ctlWebDav.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.WebDavMode, Me.lblNecessary, Me.ToolTip1)
        Me.ctlIPFaxT38.InitControl(Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPFaxT38, myDeviceInfo, Me.lblNecessary, Me.ToolTip1)
    End Sub

    ''' <summary>
    ''' Every panel is docked to fill the same area, so they overlap; ChengePanelSetting keeps
    ''' exactly one visible for a known send mode.
    ''' </summary>
    Private Sub InitPanel()
        SetPanelProperty(Me.ctlNoSetting)
        SetPanelProperty(Me.ctlFax)
        SetPanelProperty(Me.ctlSmb)
        SetPanelProperty(Me.ctlFtp)
        SetPanelProperty(Me.ctlBox)
        SetPanelProperty(Me.ctlEmail)
        SetPanelProperty(Me.ctlIfax)
        SetPanelProperty(Me.ctlAbbr)
        SetPanelProperty(Me.ctlGroup)
        SetPanelProperty(Me.ctlIpAddFax)
        SetPanelProperty(Me.ctlSipFax)
        SetPanelProperty(Me.ctlWebDav)
        SetPanelProperty(Me.ctlIPFaxT38)
        ' The Ifax panel additionally gets the device info through a property rather than through
        ' InitControl.
        Me.ctlIfax.DeviceInformation = Me.myDeviceInfo
    End Sub

    Private Sub SetPanelProperty(ByVal objControl As System.Windows.Forms.Control)
        objControl.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

    Private Sub SetPanelVisible(ByVal objControl As System.Windows.Forms.Control, ByVal blnVisible As Boolean)
        objControl.Visible = blnVisible
    End Sub

    ''' <summary>
    '''  ComboBoxにデータをセット
    ''' </summary>
    ''' <param name="target"></param>
    ''' <param name="itemList"></param>
    ''' <remarks></remarks>
    Private Sub SetComboBoxItem(ByVal target As ListControl, ByVal itemList As ArrayList)
        ' The bound items must expose properties named DisplayMember and ValueMember, because the
        ' control binds to them by these names.
        target.DataSource = itemList
        target.DisplayMember = "DisplayMember"
        target.ValueMember = "ValueMember"
    End Sub

    ''' <summary>
    ''' Loads the whole key into the form. It also changes the key itself in two places, an empty
    ''' SendGroup and the fax communication flag, and sets mySendMode and myDevDate, which later
    ''' steps depend on.
    ''' </summary>
    Private Sub ObjectToGUI()
        Me.txtKeyNo.Text = myEditProgramKey.DispKeyNo
        Me.txtName.Text = myEditProgramKey.Name

        ' An empty send group is written into the edited key as "Scan". GUIToObject later copies
        ' SendGroup from this key, so the default is saved even if the user changes nothing.
        If myEditProgramKey.SendConfiguration.SendGroup = "" Then
            myEditProgramKey.SendConfiguration.SendGroup = "Scan"
        End If

        ObjectToGUI_AddressInfo()

        ' For fax keys the communication setting is forced to the text "true" (lower-cased
        ' Convert.ToString(True)), so the label always shows on for fax.
        If myEditProgramKey.WhatIsMySendMode = CEnumDefine.SendModeType.Fax Then
            myEditProgramKey.EnableCommunicationSetting = Convert.ToString(True).ToLower()
        End If
        Me.ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
        Me.ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)

        ' Captured here so FSingleEdit_Load can pass it to ChangeSendMode right after this method
        ' returns.
        Me.mySendMode = myEditProgramKey.SendConfiguration.AddressInfo.SendMode

        ObjectToGUI_ReferLicence(myEditProgramKey)

        Select Case Convert.ToString(myEditProgramKey.SendConfiguration.AddressInfo.SendMode)
            Case "IPAddressFax", "SipFax"

            Case "None"
            Case Else
        End Select

        ' Builds myDevDate from the device clock's year, month and day, which must all parse as
        ' integers forming a valid date, or Convert.ToInt32 or the DateTime constructor throws.
        ' With no year, the local current date and time is used instead. Both results are
        ' formatted with the current culture's ToString.
        If String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse _
           myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
            myDevDate = DateTime.Now.ToString
        Else
            myDevDate = New System.DateTime(Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                                        Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                                        Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString
        End If

    End Sub

    ''' <summary>
    ''' Fills every panel from its own part of AddressInfo, not only the panel for the current send
    ''' mode, so hidden panels also hold the key's values.
    ''' </summary>
    Private Sub ObjectToGUI_AddressInfo()

        ' Same rule as myDevDate: the device clock's date when the device reports a year,
        ' otherwise the current local time. It is passed only to the email panel.
        Dim strBaseDate As String = ""

        If String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse _
            myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
            strBaseDate = DateTime.Now.ToString
        Else
            strBaseDate = New System.DateTime(Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                                              Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                                              Convert.ToInt32(myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day)).ToString
        End If

        ' The fax panel receives both the address part and FaxCommonMode from FaxConfiguration,
        ' because it edits both.
        Me.ctlFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.FaxMode, myEditProgramKey.FaxConfiguration.FaxCommonMode)
        Me.ctlSmb.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.SmbMode)
        Me.ctlFtp.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.FtpServerMode)
        Me.ctlBox.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.BoxMode, myParameterInfo, myDeviceInfo)

        ' S/MIME is shown as active only when the device has S/MIME enabled and the key's
        ' SmimeData is the string "Exist".
        Dim blnSmime As Boolean = False

        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime.IsEnable AndAlso Me.myEditProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
            blnSmime = True
        End If

        ' The device's stored S/MIME setting for the same key is looked up by position: KeyNo
        ' minus 401 in the VLAN collection, or minus 1 in the normal one. So VLAN key 401 and
        ' normal key 1 both map to index 0. KeyNo must parse as an integer inside the collection's
        ' range, or this throws.
        If myIsVLANCall Then
            Me.ctlEmail.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.EmailMode, blnSmime, True, myEditProgramKey.SendConfiguration.AddressInfo.SmimeSetting, myEditProgramKey.KeyNo, myDeviceInfo.DeviceDataB02VLAN.Address.ProgramKeyCollection(Convert.ToInt32(myEditProgramKey.KeyNo) - 401).SendConfiguration.AddressInfo.SmimeSetting, strBaseDate)
        Else
            Me.ctlEmail.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.EmailMode, blnSmime, True, myEditProgramKey.SendConfiguration.AddressInfo.SmimeSetting, myEditProgramKey.KeyNo, myDeviceInfo.DeviceDataB02.Address.ProgramKeyCollection(Convert.ToInt32(myEditProgramKey.KeyNo) - 1).SendConfiguration.AddressInfo.SmimeSetting, strBaseDate)
        End If
        Me.ctlIfax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IfaxMode, myEditProgramKey.FaxConfiguration.IfaxMode.Capability)

        ' Both list-based panels receive the whole AddressInfo, the key's send group and target
        ' model, and True or False matching the VLAN flag.
        If myIsVLANCall Then
            Me.ctlAbbr.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, True)
            Me.ctlGroup.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, True)
        Else
            Me.ctlAbbr.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, False)
            Me.ctlGroup.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo, myParameterInfo, myDeviceInfo, myEditProgramKey.WhatIsMySendGroup, myEditProgramKey.WhatIsMyTargetModel, False)
        End If

        Me.ctlSipFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.SipFaxMode)
        Me.ctlIpAddFax.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IPAddressFaxMode)
        Me.ctlWebDav.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.WebDavMode)
        Me.ctlIPFaxT38.ObjectToGUI(myEditProgramKey.SendConfiguration.AddressInfo.IPFaxT38)
    End Sub

    ''' <summary>
    ''' Shows prefix plus on or off. An empty string counts as off. Any other text goes through
    ''' Convert.ToBoolean, which accepts "True" or "False" in any case and throws on anything else.
    ''' </summary>
    Private Sub ObjectToGUI_ScanSetting(ByVal strSettingMode As String)
        Dim strMessage As String = Me.myScanSetting
        If strSettingMode = "" Then
            strMessage = strMessage & myOffMessage
        Else
            If Convert.ToBoolean(strSettingMode) Then
                strMessage = strMessage & myOnMessage
            Else
                strMessage = strMessage & myOffMessage
            End If
        End If
        lblScanSetting.Text = strMessage
    End Sub

    ''' <summary>
    ''' Same rule as the scan label: empty means off, otherwise Convert.ToBoolean decides, and text
    ''' that is not a Boolean throws.
    ''' </summary>
    Private Sub ObjectToGUI_CommunicationSetting(ByVal strSettingMode As String)
        Dim strMessage As String = Me.myCommunicationSetting
        If strSettingMode = "" Then
            strMessage = strMessage & myOffMessage
        Else
            If Convert.ToBoolean(strSettingMode) Then
                strMessage = strMessage & myOnMessage
            Else
                strMessage = strMessage & myOffMessage
            End If
        End If
        lblCommunicationSetting.Text = strMessage
    End Sub

    ''' <summary>
    ''' Writes the header first, then the address data of the active send mode, then the reference
    ''' licence. The header step sets SendMode on the key before GUIToObject_AddressInfo chooses a
    ''' panel by WhatIsMySendMode. When called with myEditProgramKey, the edited key is changed in
    ''' place.
    ''' </summary>
    Private Sub GUIToObject(ByRef objProgramKey As DataObjectV719.Device.Address.CProgramKey)
        GUIToObject_Header(objProgramKey, Me.txtName.Text, Convert.ToString(myEditProgramKey.SendConfiguration.SendGroup), Me.mySendMode)

        GUIToObject_AddressInfo(objProgramKey)
        GUIToObject_ReferLicence(objProgramKey)
    End Sub

    ''' <summary>
    ''' The send group is passed in by the caller. GUIToObject passes the edited key's own
    ''' SendGroup, while IsDataEdited passes its argument.
    ''' </summary>
    Private Sub GUIToObject_Header(ByRef objProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal strName As String, ByVal strSendGroup As String, ByVal strSendMode As String)
        objProgramKey.Name = strName
        objProgramKey.SendConfiguration.SendGroup = strSendGroup
        objProgramKey.SendConfiguration.AddressInfo.SendMode = strSendMode
    End Sub

    ''' <summary>
    ''' Only the panel for the key's send mode writes back; values left in hidden panels are not
    ''' copied. A send mode with no case here, such as None, writes no address data at all.
    ''' </summary>
    Private Sub GUIToObject_AddressInfo(ByRef objProgramKey As DataObjectV719.Device.Address.CProgramKey)
        Select Case objProgramKey.WhatIsMySendMode
            Case CEnumDefine.SendModeType.Fax
                Me.ctlFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.FaxMode, objProgramKey.FaxConfiguration.FaxCommonMode)
            Case CEnumDefine.SendModeType.Smb
                Me.ctlSmb.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.SmbMode)
            Case CEnumDefine.SendModeType.Ftp
                Me.ctlFtp.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.FtpServerMode)
            Case CEnumDefine.SendModeType.Box
                Me.ctlBox.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.BoxMode)
            Case CEnumDefine.SendModeType.Email
                ' After the email panel returns, the value held in blnSmime decides whether
                ' SmimeData is stored as "Exist" or "NoExist".
                Dim blnSmime As Boolean = False
                Me.ctlEmail.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.EmailMode, objProgramKey.SendConfiguration.AddressInfo.SmimeSetting, blnSmime)

                If blnSmime Then
                    objProgramKey.SendConfiguration.AddressInfo.SmimeData = "Exist"
                Else
                    objProgramKey.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                End If

            Case CEnumDefine.SendModeType.Ifax
                Me.ctlIfax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IfaxMode, objProgramKey.FaxConfiguration.IfaxMode.Capability)
            ' The group panel writes only GroupAbbrNo, whereas the abbreviated-number panel below
            ' receives the whole AddressInfo.
            Case CEnumDefine.SendModeType.Group
                Me.ctlGroup.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.GroupAbbrNo)
            Case CEnumDefine.SendModeType.Abbr
                Me.ctlAbbr.GUIToObject(objProgramKey.SendConfiguration.AddressInfo)
            Case CEnumDefine.SendModeType.SipFax
                Me.ctlSipFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.SipFaxMode)
            Case CEnumDefine.SendModeType.IPAddressFax
                Me.ctlIpAddFax.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IPAddressFaxMode)
            Case CEnumDefine.SendModeType.WebDav
                Me.ctlWebDav.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.WebDavMode)
            Case CEnumDefine.SendModeType.IPFaxT38
                Me.ctlIPFaxT38.GUIToObject(objProgramKey.SendConfiguration.AddressInfo.IPFaxT38)
        End Select
    End Sub

    ''' <summary>
    ''' Writes the controls into the edited key, validates with True as the fourth validator
    ''' argument (the setting buttons pass False), optionally confirms the fax number, and only then
    ''' closes with OK. The box panel's select-list radio state goes to the validator as the string
    ''' "True" or "False".
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strMessage As String = ""
        GUIToObject(myEditProgramKey)
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, Me.ctlBox.rdoSelectList_Acs.Checked.ToString, True, Me.myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            ' On failure the form stays open with focus on the faulty field, but myEditProgramKey
            ' already holds the values just written by GUIToObject.
            SetFocusErrorControl(strMessage)
            Exit Sub
        End If

        Dim blnInputTwice As Boolean = False

        ' A second entry of the number is required only when the device's fax function asks for
        ' double-entry registration and the send mode is exactly "SipFax" or "Fax".
        If myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration = True Then

            If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                blnInputTwice = True
            ElseIf myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "Fax" Then
                blnInputTwice = True
            End If

        End If

        If blnInputTwice = True Then

            Dim strAddress As String

            ' The number to confirm comes from SipFaxMode for "SipFax" and otherwise from FaxMode.
            If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" Then
                strAddress = myEditProgramKey.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
            Else
                strAddress = myEditProgramKey.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
            End If

            Dim frmFaxNoInputTwice As GUI.Setting.Address.UserControl.FFaxNoInputTwice = _
                   New GUI.Setting.Address.UserControl.FFaxNoInputTwice _
                   (strAddress, myParameterInfo, "/data/ABU2_addressEdit.html#Two ")

            Dim dlgInputTwiceResult As DialogResult
            ' Dispose runs in Finally so the confirmation form is released even if ShowDialog
            ' throws.
            Try
                dlgInputTwiceResult = frmFaxNoInputTwice.ShowDialog
            Finally
                frmFaxNoInputTwice.Dispose()
            End Try
            ' Only Cancel aborts. Any other result from the confirmation form lets the OK proceed.
            If dlgInputTwiceResult = DialogResult.Cancel Then
                Exit Sub
            End If
        End If

        ' Setting DialogResult closes the modal form and returns OK to the caller.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closes with Cancel. EditProgramKey may still hold values written by earlier GUIToObject
        ' calls or sub-dialogs, so a caller discarding changes on Cancel must not use it.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Same write-and-validate step as OK, but with False as the validator's fourth argument.
    ''' FScanSetting then works on copies, and the edited key and scan label are replaced only when
    ''' that dialog returns OK.
    ''' </summary>
    Private Sub btnScanSetting_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strMessage As String = ""
        GUIToObject(myEditProgramKey)
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, Me.ctlBox.rdoSelectList_Acs.Checked.ToString, False, Me.myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            SetFocusErrorControl(strMessage)
            Exit Sub
        End If

        ' The wait cursor covers only the construction of FScanSetting, not the time the dialog is
        ' open.
        Me.Cursor = Cursors.WaitCursor
        Dim dlg As New FScanSetting(Me, myParameterInfo, myDeviceInfo)
        Me.Cursor = Cursors.Default

        ' The dialog receives the results of Copy. myEditProgramKey is reassigned, again through
        ' Copy, only on an OK result, so a cancelled scan dialog leaves it as GUIToObject just
        ' wrote it.
        dlg.OriginalProgramKey = myOriginalProgramKey.Copy
        dlg.EditProgramKey = myEditProgramKey.Copy
        '「エントリー初期化」かつ、スキャン設定無効の場合に（デフォルト設定を入れる）
        DefaultSetting(dlg.EditProgramKey, dlg.OriginalProgramKey)

        If dlg.ShowDialog = DialogResult.OK Then
            myEditProgramKey = dlg.EditProgramKey.Copy
            Me.ObjectToGUI_ScanSetting(myEditProgramKey.EnableScanSetting)
        End If
        dlg.Dispose()
        dlg = Nothing
    End Sub
    ''' <summary>
    ''' 転送設定のデフォルト値設定
    ''' </summary>
    ''' <param name="objEditProgramKey">編集中の転送先</param>
    ''' <param name="objOriginalProgramKey">編集元の転送先</param>
    ''' <remarks>「エントリー初期化」かつ、スキャン設定無効の場合に（デフォルト設定を入れる）</remarks>
    Private Sub DefaultSetting(ByVal objEditProgramKey As DataObjectV719.Device.Address.CProgramKey, ByVal objOriginalProgramKey As DataObjectV719.Device.Address.CProgramKey)
        ' Keys with IsEntry set, or with the scan setting already enabled, are left untouched.
        ' Only the remaining keys get the fixed defaults below.
        If objEditProgramKey.IsEntry Then
            Exit Sub
        End If

        If objEditProgramKey.IsEnableScanSetting Then
            Exit Sub
        End If
        ' Fixed defaults: 200x200 resolution, TextPrintedPhoto, original size 30 x 30 and Pdf, or
        ' Tiff for an IP address fax or SIP fax key on a target model other than Cv.
        objEditProgramKey.ScanConfiguration.Resolution.Type = "Dpi200x200"
        objEditProgramKey.ScanConfiguration.OriginalImage.Type = "TextPrintedPhoto"
        objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.X = "30"
        objEditProgramKey.ScanConfiguration.OriginalSize.Dimension.Y = "30"

        Select Case objEditProgramKey.WhatIsMySendMode()
            Case CEnumDefine.SendModeType.IPAddressFax, CEnumDefine.SendModeType.SipFax
                If objEditProgramKey.WhatIsMyTargetModel() = CEnumDefine.TargetModelType.Cv Then
                    'マルチファンクションの場合
                    objEditProgramKey.ScanConfiguration.FileFormat = "Pdf"
                Else
                    ' Non-Cv IP address fax and SIP fax keys also get a fixed Black colour mode
                    ' with auto colour switched off, alongside the Tiff format.
                    objEditProgramKey.JobCommonConfiguration.ColorInfo.IsAutoInfo = False
                    objEditProgramKey.JobCommonConfiguration.ColorInfo.Mode = "Black"
                    objEditProgramKey.ScanConfiguration.FileFormat = "Tiff"
                End If
            Case Else
                objEditProgramKey.ScanConfiguration.FileFormat = "Pdf"
        End Select


    End Sub

    ''' <summary>
    ''' Same flow as the scan button, without DefaultSetting: write and validate, open
    ''' FCommunicationSetting on copies, and on OK adopt its key and refresh the communication
    ''' label.
    ''' </summary>
    Private Sub btnCommunicationSetting_AcsD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strMessage As String = ""
        GUIToObject(myEditProgramKey)
        If Not Utility.CProgramKey.Validator(myEditProgramKey, strMessage, Me.ctlBox.rdoSelectList_Acs.Checked.ToString, False, Me.myDevDate, myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            SetFocusErrorControl(strMessage)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim dlg As New FCommunicationSetting(Me, myParameterInfo, myDeviceInfo)
        Me.Cursor = Cursors.Default

        dlg.OriginalProgramKey = myOriginalProgramKey.Copy
        dlg.EditProgramKey = myEditProgramKey.Copy
        If dlg.ShowDialog = DialogResult.OK Then
            myEditProgramKey = dlg.EditProgramKey.Copy
            Me.ObjectToGUI_CommunicationSetting(myEditProgramKey.EnableCommunicationSetting)
        End If
        dlg.Dispose()
        dlg = Nothing
    End Sub

    ''' <summary>
    ''' エラーメッセージパラメーターからエラー項目を抽出し、該当コントロールにフォーカスをセット
    ''' </summary>
    ''' <param name="strErrorResource">エラーメッセージ</param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        Dim blnKeySetFlg As Boolean = False

        Select Case Validater.ErrorItem_ABBR

            Case Constant.Fixed.ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                Me.ctlFtp.txtPortNo.Focus()
                blnKeySetFlg = True


            ' For box name or ID errors, the browse button gets focus when the select-list radio
            ' is checked, otherwise the box text field.
            Case Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Name, Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                If Me.ctlBox.rdoSelectList_Acs.Checked Then
                    Me.ctlBox.btnBrowse_AcsD.Focus()
                Else
                    Me.ctlBox.txtBox.Focus()
                End If
                blnKeySetFlg = True

            Case Constant.Fixed.ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                Me.ctlBox.txtPassword.Focus()
                blnKeySetFlg = True

            ' A send-mode error has no field to focus, but setting the flag still makes this
            ' branch show the message with the ABBR pattern and return.
            Case Constant.Fixed.ABBR.SendConfiguration_AddressInfo_SendMode
                blnKeySetFlg = True
        End Select

        If blnKeySetFlg = True Then
            myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Validater.ErrorFormatPatternValue)

            Exit Sub
        End If


        ' Only the first listed error is handled. Later entries in ErrorLists neither move focus
        ' nor appear in the message.
        Select Case DirectCast(Validater.ErrorLists(0), ErrorListItem).ErrorItem_PROGRAM_KEY
            Case Constant.Fixed.PROGRAM_KEY.Name
                Me.txtName.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_EmailMode_ToInfo
                Me.ctlEmail.txtAddress.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_User
                Me.ctlFtp.txtUserID.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Password
                Me.ctlFtp.txtPassword.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Folder
                Me.ctlFtp.txtFilePath.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Address
                Me.ctlFtp.txtHost.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                Me.ctlFtp.txtPortNo.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Proxy
                Me.ctlFtp.chkProxy_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Anonymous
                Me.ctlFtp.chkAnonymous_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FtpServerMode_Passive
                Me.ctlFtp.chkPassive_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Host
                Me.ctlSmb.txtHost.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_User
                Me.ctlSmb.txtUserID.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Password
                Me.ctlSmb.txtPassword.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SmbMode_Folder
                Me.ctlSmb.txtFilePath.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Name, Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_BoxID
                If Me.ctlBox.rdoSelectList_Acs.Checked Then
                    Me.ctlBox.btnBrowse_AcsD.Focus()
                Else
                    Me.ctlBox.txtBox.Focus()
                End If
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_BoxMode_Password
                Me.ctlBox.txtPassword.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_FaxMode_PhoneNumber
                Me.ctlFax.txtNumber.Focus()
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_FaxCapability
                Me.ctlFax.chkG3_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_V34Modem
                Me.ctlFax.rdoV34_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Ecm
                Me.ctlFax.rdoECM_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Overseas
                Me.ctlFax.chkComm_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_Check
                Me.ctlFax.chkCheck_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IfaxMode_ToInfo
                Me.ctlIfax.txtAddress.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_AbbrNo
                Me.ctlAbbr.btnBrowse_AcsD.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_GroupAbbrNo
                Me.ctlGroup.btnBrowse_AcsD.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_Host
                Me.ctlIpAddFax.txtHost.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IpAdrfax_PortNo
                Me.ctlIpAddFax.txtPortNumber.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_Sipfax_TellNo
                Me.ctlSipFax.txtPhoneNumber.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Address
                Me.ctlWebDav.txtHost.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Folder
                Me.ctlWebDav.txtFilePath.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Password
                Me.ctlWebDav.txtPassword.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_PortNo
                Me.ctlWebDav.txtPortNo.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Proxy
                Me.ctlWebDav.chkProxy_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_Ssl
                Me.ctlWebDav.chkSsl_Acs.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_WebDavMode_User
                Me.ctlWebDav.txtUserID.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
                Me.ctlIPFaxT38.cmbConnectionMode.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
                Me.ctlIPFaxT38.txtIPAddressURI.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
                Me.ctlIPFaxT38.txtPortNumber.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_LineSetting
                Me.ctlIPFaxT38.cmbLineSetting.Focus()
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
                Me.ctlIPFaxT38.txtSipUserName.Focus()

            ' These items have no matching control, so focus stays where it was and only the
            ' message below is shown.
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_SendGroup
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_Notification
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_NotificationMode_EmailMode_ToInfo
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_SubjectNo
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_EmailInfo_ContentsNo
            Case Constant.Fixed.PROGRAM_KEY.SendConfiguration_AddressInfo_SendMode
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_AutoInfo
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_CommLine_Line
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Enable
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_InOutSide_Side
            Case Constant.Fixed.PROGRAM_KEY.FaxConfiguration_FaxCommonMode_NumberOfOriginal
        End Select

        ' The pattern for this message comes from the same first ErrorLists entry that chose the
        ' focus.
        myMessageBox.ShowErrorMsgBackDetail(strErrorResource, DirectCast(Validater.ErrorLists(0), ErrorListItem).ErrorFormatPatternValue)

    End Sub

    Private Sub cmbSendMode_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' ObjectToGUI must run before ChangeSendMode because it sets mySendMode from the key. The
    ''' title and page-name label are built afterwards from the loaded key.
    ''' </summary>
    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ObjectToGUI()
        ChangeSendMode(mySendMode)
        ' Display name of the send mode from the parameter info. For SipFax and IPAddressFax the
        ' target model name is appended after a slash.
        Dim strSendMode As String = myParameterInfo.GetSendModeNameProgramKey(myEditProgramKey.SendConfiguration.AddressInfo.SendMode, True)
        If myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "SipFax" OrElse myEditProgramKey.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
            strSendMode = strSendMode & "/" & myParameterInfo.GetTargetModelName(myEditProgramKey.WhatIsMyTargetModel.ToString)
        End If
        ' The mode text is appended to the existing title in parentheses, so each run of this
        ' method adds another suffix.
        Me.Text = Me.Text & "(" & strSendMode & ")"
        ' Cleared first so the label stays empty whenever any of the page checks below fails.
        lblPageName.Text = ""
        If myIsVLANCall Then


            If Not String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramKeyPerPage) Then
                ' IsNumeric here is this class's Double.TryParse version, so a value such as "1.5"
                ' passes this check and is then rejected by Integer.TryParse.
                If Not String.IsNullOrEmpty(myEditProgramKey.KeyNo) AndAlso IsNumeric(myEditProgramKey.KeyNo) Then
                    Dim intKeyNo As Integer = 0
                    Dim intProgramKeyPerPage As Integer = 0
                    Dim intPageNo As Integer = 0

                    If Integer.TryParse(myEditProgramKey.KeyNo, intKeyNo) AndAlso Integer.TryParse(myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramKeyPerPage, intProgramKeyPerPage) AndAlso intProgramKeyPerPage > 0 Then
                        ' VLAN key numbers start at 401, so 400 is taken off to make them 1-based,
                        ' and both branches come to (keyNo - 1) \ perPage, a 0-based page index.
                        ' With 10 keys per page, key 410 gives 0, key 411 gives 1 and key 421
                        ' gives 2. The index goes straight into ProgramPageNameList, so that list
                        ' needs an entry for the page.
                        intKeyNo = intKeyNo - 400
                        If intKeyNo Mod intProgramKeyPerPage = 0 Then
                            '割り切れる場合 マニュアルをリード
                            '例：10 / 10 ＝ 1 ページは1なので、(10 - 1) \ 10 ＝ 0 　＜-0ページ
                            intPageNo = ((intKeyNo - 1) \ intProgramKeyPerPage)
                        Else
                            '割り切れない場合 マニュアルをリード
                            '例：9 / 10 ＝ 0.9 ページは1なので、9 \ 10 ＝ 0 　＜-0ページ
                            intPageNo = intKeyNo \ intProgramKeyPerPage
                        End If
                        lblPageName.Text = myDeviceInfo.DeviceDataB02VLAN.Address.ProgramPageNameInf.ProgramPageNameList(intPageNo).Name
                    End If
                End If
            End If

        Else


            ' For normal keys the key number is used directly. With 10 keys per page, key 10 gives
            ' (10 - 1) \ 10 = 0, key 11 gives 11 \ 10 = 1 and key 20 gives (20 - 1) \ 10 = 1. The
            ' resulting index reads ProgramPageNameList without a range check.
            If Not String.IsNullOrEmpty(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage) Then
                If Not String.IsNullOrEmpty(myEditProgramKey.KeyNo) AndAlso IsNumeric(myEditProgramKey.KeyNo) Then
                    Dim intKeyNo As Integer = 0
                    Dim intProgramKeyPerPage As Integer = 0
                    Dim intPageNo As Integer = 0

                    If Integer.TryParse(myEditProgramKey.KeyNo, intKeyNo) AndAlso Integer.TryParse(myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramKeyPerPage, intProgramKeyPerPage) AndAlso intProgramKeyPerPage > 0 Then
                        If intKeyNo Mod intProgramKeyPerPage = 0 Then
                            '割り切れる場合 マニュアルをリード
                            '例：10 / 10 ＝ 1 ページは1なので、(10 - 1) \ 10 ＝ 0 　＜-0ページ
                            intPageNo = ((intKeyNo - 1) \ intProgramKeyPerPage)
                        Else
                            '割り切れない場合 マニュアルをリード
                            '例：9 / 10 ＝ 0.9 ページは1なので、9 \ 10 ＝ 0 　＜-0ページ
                            intPageNo = intKeyNo \ intProgramKeyPerPage
                        End If
                        lblPageName.Text = myDeviceInfo.DeviceDataB02.Address.ProgramPageNameInf.ProgramPageNameList(intPageNo).Name
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Compares the controls' state against a defaulted copy. One copy gets the header and active
    ''' panel's address data, the other is reset by SettingDefault for the device's A4 flag. The
    ''' first section found different, in the order checked, makes the result True. The result
    ''' depends on each section class's Equals, and Name is not among the compared parts.
    ''' </summary>
    Private Function IsDataEdited(ByVal strSendGroup As String, ByVal strSendMode As String) As Boolean
        Dim objProgramKey As DataObjectV719.Device.Address.CProgramKey = myEditProgramKey.Copy
        Dim objDefaultProgramKey As DataObjectV719.Device.Address.CProgramKey = myEditProgramKey.Copy

        GUIToObject_Header(objProgramKey, Me.txtName.Text, strSendGroup, strSendMode)

        GUIToObject_AddressInfo(objProgramKey)

        Utility.CProgramKey.SettingDefault(objDefaultProgramKey, myDeviceInfo.IsA4Device)
        ' The default copy takes over the chosen send group and send mode, so picking them alone
        ' does not count as an edit.
        objDefaultProgramKey.SendConfiguration.SendGroup = objProgramKey.SendConfiguration.SendGroup
        objDefaultProgramKey.SendConfiguration.AddressInfo.SendMode = objProgramKey.SendConfiguration.AddressInfo.SendMode

        Dim blnEdited As Boolean = False

        If Not objProgramKey.IsEnableScanSetting.Equals(objDefaultProgramKey.IsEnableScanSetting) Then
            blnEdited = True
        ElseIf Not objProgramKey.IsEnableCommunicationSetting.Equals(objDefaultProgramKey.IsEnableCommunicationSetting) Then
            blnEdited = True
        ElseIf Not objProgramKey.JobCommonConfiguration.Equals(objDefaultProgramKey.JobCommonConfiguration) Then
            blnEdited = True
        ElseIf Not objProgramKey.ScanConfiguration.Equals(objDefaultProgramKey.ScanConfiguration) Then
            blnEdited = True
        ElseIf Not objProgramKey.SendConfiguration.Equals(objDefaultProgramKey.SendConfiguration) Then
            blnEdited = True
        ElseIf Not objProgramKey.FaxConfiguration.Equals(objDefaultProgramKey.FaxConfiguration) Then
            blnEdited = True
        End If

        Return blnEdited
    End Function

    Private Sub ChangeSendMode(ByVal strSendMode As String)
        '#5225 内部からの宛先入力で送信モードと送信機能を選択した時に、送信画面で入力途中の宛先情報を想定し表示するパネルを切り替える
        ChengePanelSetting(strSendMode)
    End Sub

    ''' <summary>
    ''' Hides all thirteen panels, then shows the one for the mode. Both "None" and "" show
    ''' ctlNoSetting, and an unrecognised string leaves every panel hidden. The string is stored in
    ''' mySendMode in every case, and GUIToObject_Header later writes it into the key.
    ''' </summary>
    Private Sub ChengePanelSetting(ByVal strSendMode As String)
        SetPanelVisible(Me.ctlNoSetting, False)
        SetPanelVisible(Me.ctlFax, False)
        SetPanelVisible(Me.ctlSmb, False)
        SetPanelVisible(Me.ctlFtp, False)
        SetPanelVisible(Me.ctlBox, False)
        SetPanelVisible(Me.ctlEmail, False)
        SetPanelVisible(Me.ctlIfax, False)
        SetPanelVisible(Me.ctlGroup, False)
        SetPanelVisible(Me.ctlAbbr, False)
        SetPanelVisible(Me.ctlIpAddFax, False)
        SetPanelVisible(Me.ctlSipFax, False)
        SetPanelVisible(Me.ctlWebDav, False)
        SetPanelVisible(Me.ctlIPFaxT38, False)

        Select Case strSendMode
            Case "None"
                SetPanelVisible(Me.ctlNoSetting, True)
            Case "Email"
                SetPanelVisible(Me.ctlEmail, True)
            Case "Ifax"
                SetPanelVisible(Me.ctlIfax, True)
            Case "Ftp"
                SetPanelVisible(Me.ctlFtp, True)
            Case "Smb"
                SetPanelVisible(Me.ctlSmb, True)
            Case "Box"
                SetPanelVisible(Me.ctlBox, True)
            Case "Fax"
                SetPanelVisible(Me.ctlFax, True)
            Case "Abbr"
                SetPanelVisible(Me.ctlAbbr, True)
            Case "GroupAbbr"
                SetPanelVisible(Me.ctlGroup, True)
            Case ""
                SetPanelVisible(Me.ctlNoSetting, True)
            Case "SipFax"
                SetPanelVisible(Me.ctlSipFax, True)
            Case "IPAddressFax"
                SetPanelVisible(Me.ctlIpAddFax, True)
            Case "WebDav"
                SetPanelVisible(Me.ctlWebDav, True)
            Case "IPFaxT38"
                SetPanelVisible(Me.ctlIPFaxT38, True)

        End Select
        mySendMode = strSendMode
    End Sub

    ''' <summary>
    ''' Clears SendGroup on both the edited and the original key, resets both through
    ''' SettingDefault, and redraws panels and labels. It then shows the no-setting panel, which
    ''' also sets mySendMode to "None".
    ''' </summary>
    Private Sub ChangeSendGroup()
        Dim strSendGroup As String = ""
        Dim strName As String = myEditProgramKey.Name
        myEditProgramKey.SendConfiguration.SendGroup = strSendGroup
        myOriginalProgramKey.SendConfiguration.SendGroup = strSendGroup

        InitData()

        DispInitData()

        ChengePanelSetting("None")


    End Sub

    ''' <summary>
    ''' Both keys are reset the same way, using the device's A4 flag.
    ''' </summary>
    Private Sub InitData()
        Utility.CProgramKey.SettingDefault(myEditProgramKey, myDeviceInfo.IsA4Device)
        Utility.CProgramKey.SettingDefault(myOriginalProgramKey, myDeviceInfo.IsA4Device)
    End Sub

    Private Sub DispInitData()
        ' Reloads every panel and both setting labels from the reset key; the name, key number and
        ' reference licence controls are not refreshed here.
        Me.ObjectToGUI_AddressInfo()
        Me.ObjectToGUI_ScanSetting(Me.myEditProgramKey.EnableScanSetting)
        Me.ObjectToGUI_CommunicationSetting(Me.myEditProgramKey.EnableCommunicationSetting)
    End Sub

    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Alt+F4 is routed through the Cancel button's click, so closing this way follows the same
        ' path as pressing Cancel.
        If e.Alt AndAlso e.KeyCode = Keys.F4 Then btnCancel.PerformClick()
    End Sub

    Private Sub rdoSendGroupScan_Acs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CheckedChanged fires both when the radio is checked and when it is cleared, so either
        ' change resets the key through ChangeSendGroup.
        ChangeSendGroup()
    End Sub

    'ヘルプ
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub

    Private Sub btnReferenceSet_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The selection form starts from the key's current ReferLicence. On OK its ReferData
        ' replaces the licence and the label is redrawn. The form is disposed in Finally.
        Dim dlg As FSelectRefer = New FSelectRefer(myDeviceInfo, myEditProgramKey.ReferLicence, myParameterInfo, "/data/ABU2_addressPEdit.html#DetailAddressReffer")
        Try
            If dlg.ShowDialog() = DialogResult.OK Then
                myEditProgramKey.ReferLicence = dlg.ReferData
                dispReffer()
            End If
        Finally
            dlg.Dispose()
        End Try
    End Sub

    Private Sub dispReffer()
        Dim strString As String = ""
        ' For "Group", the resource text is formatted with the group number and the group name
        ' found at index ReferGroupNo - 1, so group "1" reads the first entry. Any other value
        ' formats the level text with ReferPossibleLevel.
        If Me.myEditProgramKey.ReferLicence.UseReferLicence = "Group" Then
            strString = CResource.GetResource("Referlicence_Name_Group_Address", "", "")
            strString = String.Format(strString, myEditProgramKey.ReferLicence.ReferGroupNo, Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(Convert.ToInt32(myEditProgramKey.ReferLicence.ReferGroupNo) - 1).ReferGroupName)
        Else
            strString = CResource.GetResource("Referlicence_Name_Level", "", "")
            strString = String.Format(strString, myEditProgramKey.ReferLicence.ReferPossibleLevel)
        End If
        Me.lblReferPermissionType.Text = strString
    End Sub

    Private Sub GUIToObject_ReferLicence(ByRef objProgramKey As DataObjectV719.Device.Address.CProgramKey)
        ' Copies the licence from myEditProgramKey. When the target is myEditProgramKey itself,
        ' the key is given the result of Copy on its own licence.
        objProgramKey.ReferLicence = Me.myEditProgramKey.ReferLicence.Copy
    End Sub

    Private Sub ObjectToGUI_ReferLicence(ByRef objProgramKey As DataObjectV719.Device.Address.CProgramKey)
        ' With no licence type set, the label keeps its current text.
        If objProgramKey.ReferLicence.UseReferLicence = "" Then Exit Sub

        dispReffer()

    End Sub

    ''' <summary>
    ''' Counts file-sharing destinations and reports whether the count is below 300. User boxes
    ''' flagged IsGenFormatAutoCnv are always taken from DeviceData. Abbreviated numbers and program
    ''' keys count only when added or updated, in Box mode and flagged IsGenFormatAutoCnv, taken
    ''' from the VLAN or normal tree by myIsVLANCall. For example, 298 boxes plus 2 keys gives 300
    ''' and returns False, while 299 in total returns True.
    ''' </summary>
    Private Function IsSmbFileSharingBoxCount() As Boolean

        Dim iFireSharingBoxCount As Integer = 0

        For Each objBox As DataObjectV719.Device.Box.CBoxInfo In myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            If objBox.IsGenFormatAutoCnv Then
                iFireSharingBoxCount = iFireSharingBoxCount + 1
            End If
        Next

        If myIsVLANCall Then
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In myDeviceInfo.DeviceDataVLAN.Address.AbbrCollection
                If (objAbbr.EditFlag = CEnumDefine.EEditFlag.Add Or objAbbr.EditFlag = CEnumDefine.EEditFlag.Update) AndAlso _
                   objAbbr.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso objAbbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then

                    iFireSharingBoxCount = iFireSharingBoxCount + 1

                End If
            Next

            For Each objProgramkey As DataObjectV719.Device.Address.CProgramKey In myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection
                If (objProgramkey.EditFlag = CEnumDefine.EEditFlag.Add Or objProgramkey.EditFlag = CEnumDefine.EEditFlag.Update) AndAlso _
                   objProgramkey.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso objProgramkey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then

                    iFireSharingBoxCount = iFireSharingBoxCount + 1

                End If
            Next
        Else
            For Each objAbbr As DataObjectV719.Device.Address.CAbbr In myDeviceInfo.DeviceData.Address.AbbrCollection
                If (objAbbr.EditFlag = CEnumDefine.EEditFlag.Add Or objAbbr.EditFlag = CEnumDefine.EEditFlag.Update) AndAlso _
                   objAbbr.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso objAbbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then

                    iFireSharingBoxCount = iFireSharingBoxCount + 1

                End If
            Next

            For Each objProgramkey As DataObjectV719.Device.Address.CProgramKey In myDeviceInfo.DeviceData.Address.ProgramKeyCollection
                If (objProgramkey.EditFlag = CEnumDefine.EEditFlag.Add Or objProgramkey.EditFlag = CEnumDefine.EEditFlag.Update) AndAlso _
                   objProgramkey.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso objProgramkey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv Then

                    iFireSharingBoxCount = iFireSharingBoxCount + 1

                End If
            Next
        End If

        ' The limit is inclusive: exactly 300 counted destinations already returns False.
        If iFireSharingBoxCount >= 300 Then
            Return False
        Else
            Return True
        End If


    End Function

    ''' <summary>
    ''' 渡された文字列が数値であるか0～9で判断する
    ''' </summary>
    ''' <param name="sCheck">任意の文字列</param>
    ''' <returns>True   : 数値である
    '''          False  : 数値ではない
    ''' </returns>
    ''' <remarks></remarks>
    Private Function IsNumeric(ByVal sCheck As String) As Boolean
        ' Within this class this replaces the Visual Basic IsNumeric function. Double.TryParse
        ' with the current culture accepts decimals, a sign, exponents, thousands separators and
        ' surrounding spaces, so "1.5", "-3" and "1e3" all return True despite the summary.
        Dim d As Double = 0.0
        Return Double.TryParse(sCheck, d)
    End Function
#End Region

End Class
End Namespace
