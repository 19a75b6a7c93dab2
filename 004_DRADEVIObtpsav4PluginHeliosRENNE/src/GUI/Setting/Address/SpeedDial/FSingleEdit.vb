' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Define.Constant.Fixed
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.Setting.Address.UserControl
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Library
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.Utility

Namespace GUI.Setting.Address.SpeedDial
Public Class FSingleEdit
    Inherits System.Windows.Forms.Form

#Region "Private Members"
    Private myParameterInfo As CParameterInfo
    Private myDeviceInfo As DataObjectV719.CDevice
    Private myEditAbbr As DataObjectV719.Device.Address.CAbbr
    Private myOriginalAbbr As DataObjectV719.Device.Address.CAbbr
    Private mySendModeList() As String
    Private myMessageBox As CMessageBox
    ''' <summary>
    ''' This is the mode whose panel is shown. ObjectToGUI and ChangePanel write it, and GUIToObject
    ''' copies it into the entry.
    ''' </summary>
    Private mySendMode As String
    Private myIsVLANCall As Boolean
    ''' <summary>
    ''' This is the working copy of the refer setting. It is Nothing until Load copies it from the
    ''' entry.
    ''' </summary>
    Private myReferLicence As DataObjectV719.Device.Address.CReferLicence
    Private myIsHddInstalled As Boolean
    Private myIsSSLOn As Boolean
#End Region

#Region "Public Constructer"
    ''' <summary>
    ''' InitializeComponent reads myDeviceInfo and myIsHddInstalled to decide which panels go into
    ''' pnlMain, so both must be assigned before it runs. Moving them below it makes the device
    ''' checks dereference Nothing and throw.
    ''' </summary>
    Public Sub New(ByVal _ParameterInfo As CParameterInfo, _
                   ByVal _DeviceInfo As DataObjectV719.CDevice, _
                   Optional ByVal _IsVLANCall As Boolean = False)
        myDeviceInfo = _DeviceInfo
        myIsHddInstalled = _ParameterInfo.IsHddInstalled(_DeviceInfo)
        InitializeComponent()
        ' This must be set before myInit runs. InitControl calls IsSmbFileSharingBoxCount, which
        ' reads myIsVLANCall to choose between the VLAN and the normal address collections.
        myIsVLANCall = _IsVLANCall
        myInit(_ParameterInfo, _DeviceInfo)
    End Sub
#End Region

#Region "Public Property"
    ''' <summary>
    ''' The caller must set this before the form loads, because Load reads it. OK writes the form
    ''' values into this same object.
    ''' </summary>
    Public Property EditAbbr() As DataObjectV719.Device.Address.CAbbr
        Get
            Return myEditAbbr
        End Get
        Set(ByVal Value As DataObjectV719.Device.Address.CAbbr)
            myEditAbbr = Value
        End Set
    End Property

    ''' <summary>
    ''' On OK the link warning runs only when the edited entry differs from this one.
    ''' </summary>
    Public WriteOnly Property OriginalAbbr() As DataObjectV719.Device.Address.CAbbr
        Set(ByVal Value As DataObjectV719.Device.Address.CAbbr)
            myOriginalAbbr = Value
        End Set
    End Property

    Public WriteOnly Property IsSSLOn() As Boolean
        Set(ByVal Value As Boolean)
            myIsSSLOn = Value
        End Set
    End Property

#End Region

#Region "My Initializer"
    Private Sub myInit(ByVal _ParameterInfo As CParameterInfo, ByVal _DeviceInfo As DataObjectV719.CDevice)
        myParameterInfo = _ParameterInfo
        myDeviceInfo = _DeviceInfo
        myMessageBox = New CMessageBox(myParameterInfo.MessageBoxTitle)
        CFormUtility.SetFormStyle(Me, CFormUtility.FormSizeType.Size_600_490, btnOK, btnCancel, Nothing, ToolTip1, HelpProvider1, myParameterInfo.HelpFolderPath, True, False, True)
        InitControl()
        CAbbr.CreateSendModeList(mySendModeList, myParameterInfo, myDeviceInfo)
        InitPanel()
        CreateCombo()
    End Sub

#Region "Init Control"
    Private Sub InitControl()
        'INSERT_START localize
        Me.txtName.InitControl(Define.Validater.DefAddress_Abbr.Name, GUI.UserComponent.PsaInputText.ControlType.All, Me.lblName_Acs, Me.lblNecessary, Me.ToolTip1)
        'INSERT_END
        'INSERT_START localize
        Me.txtFurigana.InitControl(Define.Validater.DefAddress_Abbr.Furigana, GUI.UserComponent.PsaInputText.ControlType.All, Me.lblFurigana_Acs, Me.lblNecessary, Me.ToolTip1)
        'INSERT_END
        GUI.UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.Language, Me.cmbLanguage, Me.lblLanguage_Acs, Me.ToolTip1)
        GUI.UserComponent.CComboBox.InitControl(Define.Validater.DefAddress_Abbr.SearchKey, Me.cmbSearchKey, Me.lblSearchKey_Acs, Me.ToolTip1)
        GUI.UserComponent.CCheckBox.InitControl(Me.chkWellUse_Acs, Me.ToolTip1)
        'INSERT_START 2020.03.26
        Dim fFaxUse As Boolean = False
        'INSERT_START for HELiOS/DENEB
        'INSERT_START for HELiOS RENNEVO
        If Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_Device AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_Other_Device AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_Chinese_Device Then
            'INSERT_END   for HELiOS RENNEVO
            'INSERT_END   for HELiOS/DENEB

            Dim bMultiLine2 As Boolean
            ' A line counts for sending only if the device supports it and it is not set to
            ' "ReceiveOnly". And evaluates both operands.
            If (Not Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line2Setting.Equals("ReceiveOnly") And
                Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax2nd) Then
                bMultiLine2 = True
            Else
                bMultiLine2 = False
            End If
            Dim bMultiLine3 As Boolean
            If (Not Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line3Setting.Equals("ReceiveOnly") And
                Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax3rd) Then
                bMultiLine3 = True
            Else
                bMultiLine3 = False
            End If
            Dim bMultiLine4 As Boolean
            If (Not Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.MultiLinesSetting.LineSetting.Line4Setting.Equals("ReceiveOnly") And
                Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.SupportFunction.IsSupportFax4th) Then
                bMultiLine4 = True
            Else
                bMultiLine4 = False
            End If

            If (bMultiLine2 = False And
                bMultiLine3 = False And
                bMultiLine4 = False) Then
                fFaxUse = False
            Else
                fFaxUse = True
            End If

            'INSERT_START for HELiOS/DENEB
        End If
        'INSERT_END   for HELiOS/DENEB
        'INSERT_END 2020.03.26

        'INSERT_START 2020.09.15 China market adaptation
        'INSERT_START for 790mk2 / 522mk2
        'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
            ' This pair of market and model tests guards every use of ctlFax, ctlIfax,
            ' ctlIpAddrFax and ctlIPFaxT38 in this class. A control skipped here is never
            ' initialised, so a change to these tests must be repeated at each guarded site.
            If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                'INSERT_END 2020.09.15 China market adaptation
                Me.ctlFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FaxMode, _
                lblNecessary, Me.ToolTip1, fFaxUse, Me.myParameterInfo.IsSupportPrefixSuffix(Me.myDeviceInfo), Me.myDeviceInfo)
                'INSERT_START 2020.09.15 China market adaptation
            End If
        End If
        'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        'INSERT_END 2020.09.15 China market adaptation
        'INSERT_END for 790mk2 / 522mk2
        Me.ctlSmb.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SmbMode, _
        lblNecessary, Me.ToolTip1, Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security.IsPkiMode)

        'INSERT_START for HDD model dependency parameter
        Me.ctlFtp.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.FtpServerMode, _
        lblNecessary, Me.ToolTip1)

        ' ctlBox is initialised, docked and added to pnlMain only when an HDD is installed. Every
        ' later ctlBox use is guarded by the same flag, except the radio button read during
        ' validation.
        If myIsHddInstalled Then
            'INSERT_END
            Me.ctlBox.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.BoxMode, _
                                  Me.ToolTip1, Setting.Address.UserControl.FSelectList.DataType.SelectBoxFromDial, _
                                  myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Security, myDeviceInfo.DeviceData.DeviceAdminSetting.NetworkSetting.WindowsNetwork.SmbServerSetting.FileSharingSetting.IsSmbFileSharing, IsSmbFileSharingBoxCount())
            'INSERT_START for HDD model dependency parameter
        End If
        'INSERT_END
        Me.ctlEmail.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.EmailMode, _
        lblNecessary, Me.ToolTip1, Me.myParameterInfo.MessageBoxTitle,
                                Me.myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled)
        'INSERT_START for HDD model dependency parameter
        If myIsHddInstalled Then
            'INSERT_START 2020.09.15 China market adaptation
            'INSERT_START for 790mk2 / 522mk2
            'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                    'INSERT_END 2020.09.15 China market adaptation
                    Me.ctlIfax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IfaxMode, _
                    lblNecessary, Me.ToolTip1)
                    'INSERT_START 2020.09.15 China market adaptation
                End If
            End If
            'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            'INSERT_END 2020.09.15 China market adaptation
            'INSERT_END for 790mk2 / 522mk2
        End If
        'INSERT_END
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        'REMOVE_START for SPARROW All
        Me.ctlSipFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.SipFaxMode, _
        lblNecessary, Me.ToolTip1)

        'REMOVE_START for HELiOS
        'REMOVE_START for DENEB
        'REMOVE_START for HELiOS RENNEVO
        If Not Me.myDeviceInfo.IsSparrowDevice AndAlso Not Me.myDeviceInfo.IsSparrowBKDevice Then
            'REMOVE_END for HELiOS RENNEVO
            'REMOVE_END for DENEB
            'INSERT_START 2020.09.15 China market adaptation
            'INSERT_START for 790mk2 / 522mk2
            'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                    'INSERT_END 2020.09.15 China market adaptation
                    Me.ctlIpAddrFax.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPAddressFaxMode, _
                    lblNecessary, Me.ToolTip1)
                    'INSERT_START 2020.09.15 China market adaptation
                End If
            End If
            'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            'INSERT_START for HELiOS
            'INSERT_START for DENEB
            'INSERT_START for HELiOS RENNEVO
        End If
        'INSERT_END for HELiOS RENNEVO
        'INSERT_END for DENEB
        'INSERT_END 2020.09.15 China market adaptation
        'INSERT_END for HELiOS / DENEB
        'REMOVE_END for SPARROW All
        'REMOVE_END for MERCURY-F YSG-SP

        'REMOVE_START for YSG
        'REMOVE_START for MERCURY-F
        Me.lblAbbrNo.Text = Me.lblAbbrNo.Text & ":"
        Me.ctlWebDav.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.WebDavMode, _
        Me.lblNecessary, Me.ToolTip1)
        'INSERT_START 2020.09.15 China market adaptation
        'INSERT_START for 790mk2 / 522mk2
        'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
            If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                'INSERT_END 2020.09.15 China market adaptation
                If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                    ' This device test must match the one in InitializeComponent that adds
                    ' ctlIPFaxT38 to pnlMain. Otherwise the control is initialised but not on the
                    ' panel, or on the panel but not initialised.
                    Me.ctlIPFaxT38.InitControl(Define.Validater.DefAddress_Abbr.SendConfiguration.AddressInfo.IPFaxT38, Me.myDeviceInfo, Me.lblNecessary, Me.ToolTip1)
                End If
                'INSERT_START 2020.09.15 China market adaptation
            End If
        End If
        'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        'INSERT_END 2020.09.15 China market adaptation

        'INSERT_END for 790mk2 / 522mk2
        'REMOVE_END for YSG
        'REMOVE_END for MERCURY-F

        'Icon用項目は非表示とする
        Me.lblIcon.Visible = False
        Me.pctIcon.Visible = False
        Me.btnIconSet_AcsD.Visible = False
    End Sub
#End Region

#Region "Init Panel"
    Private Sub InitPanel()
        ' Docking overrides the designer locations. The panels overlap, and ChangePanel's
        ' visibility settings decide which one shows.
        Me.SetPanelProperty(Me.ctlNoSetting)
        'INSERT_START 2020.09.15 China market adaptation
        'INSERT_START for 790mk2 / 522mk2
        'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
            If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                'INSERT_END 2020.09.15 China market adaptation
                Me.SetPanelProperty(Me.ctlFax)
                'INSERT_START 2020.09.15 China market adaptation
            End If
        End If
        'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        'INSERT_END 2020.09.15 China market adaptation
        'INSERT_END for 790mk2 / 522mk2
        Me.SetPanelProperty(Me.ctlSmb)

        'INSERT_START for HDD model dependency parameter
        Me.SetPanelProperty(Me.ctlFtp)
        If myIsHddInstalled Then
            'INSERT_END
            Me.SetPanelProperty(Me.ctlBox)
            'INSERT_START for HDD model dependency parameter
        End If
        'INSERT_END

        Me.SetPanelProperty(Me.ctlEmail)

        'INSERT_START for HDD model dependency parameter
        If myIsHddInstalled Then
            'INSERT_END
            'INSERT_START 2020.09.15 China market adaptation
            'INSERT_START for 790mk2 / 522mk2
            'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                    'INSERT_END 2020.09.15 China market adaptation
                    Me.SetPanelProperty(Me.ctlIfax)
                    'INSERT_START 2020.09.15 China market adaptation
                End If
            End If
            'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            'INSERT_END 2020.09.15 China market adaptation
            'INSERT_END for 790mk2 / 522mk2
        End If
        'INSERT_END
        'REMOVE_START for YSG-SP
        'REMOVE_START for MERCURY-F
        'REMOVE_START for SPARROW All
        Me.SetPanelProperty(Me.ctlSipFax)

        'REMOVE_START for HELiOS
        'REMOVE_START for DENEB
        'REMOVE_START for HELiOS RENNEVO
        If Not Me.myDeviceInfo.IsSparrowDevice AndAlso Not Me.myDeviceInfo.IsSparrowBKDevice Then
            'REMOVE_END for HELiOS RENNEVO
            'REMOVE_END for DENEB
            'INSERT_START 2020.09.15 China market adaptation
            'INSERT_START for 790mk2 / 522mk2
            'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                    'INSERT_END 2020.09.15 China market adaptation
                    Me.SetPanelProperty(Me.ctlIpAddrFax)
                    'INSERT_START 2020.09.15 China market adaptation
                End If
            End If
            'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
            'INSERT_START for HELiOS
            'INSERT_START for DENEB
            'INSERT_START for HELiOS RENNEVO
        End If
        'INSERT_END for HELiOS RENNEVO
        'INSERT_END for DENEB
        'INSERT_END 2020.09.15 China market adaptation
        'INSERT_END for HELiOS
        'REMOVE_END for SPARROW All
        'REMOVE_END for MERCURY-F YSG-SP

        'REMOVE_START for YSG
        'REMOVE_START for MERCURY-F
        Me.SetPanelProperty(Me.ctlWebDav)
        'INSERT_START 2020.09.15 China market adaptation
        'INSERT_START for 790mk2 / 522mk2
        'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
            If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                'INSERT_END 2020.09.15 China market adaptation
                If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                    Me.SetPanelProperty(Me.ctlIPFaxT38)
                End If
                'INSERT_START 2020.09.15 China market adaptation
            End If
        End If
        'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
        'INSERT_END 2020.09.15 China market adaptation
        'INSERT_END for 790mk2 / 522mk2
        'REMOVE_END for YSG
        'REMOVE_END for MERCURY-F

        Me.ctlIfax.DeviceInformation = Me.myDeviceInfo
    End Sub
#End Region

    Private Sub SetPanelProperty(ByVal objControl As System.Windows.Forms.Control)
        objControl.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

    Private Sub SetPanelVisible(ByVal objControl As System.Windows.Forms.Control, ByVal blnVisible As Boolean)
        objControl.Visible = blnVisible
    End Sub
#End Region

    Private Sub ObjectToGUI()
        Me.txtAbbrNo.Text = Me.myEditAbbr.DispAbbrNo
        Me.txtName.Text = Me.myEditAbbr.Name
        Me.txtFurigana.Text = Me.myEditAbbr.Furigana
        Me.cmbLanguage.SelectedValue = Me.myEditAbbr.Language
        ' WellUse is a string. Convert.ToBoolean accepts "true" or "false" in any case, gives
        ' False for Nothing, and throws FormatException for anything else.
        Me.chkWellUse_Acs.Checked = Convert.ToBoolean(Me.myEditAbbr.WellUse)
        ' An empty search key selects "Other". GUIToObject then saves whatever value is selected,
        ' so an empty key does not survive an OK.
        If (Me.myEditAbbr.SearchKey = "") Then
            Me.cmbSearchKey.SelectedValue = "Other"
        Else
            Me.cmbSearchKey.SelectedValue = Me.myEditAbbr.SearchKey
        End If
        Me.mySendMode = Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode
        Me.ObjectToGUI_AddressInfo()
    End Sub

    Private Sub ObjectToGUI_AddressInfo()
        Dim strDate As String = ""
        Dim bSMIMEUse As Boolean
        Dim dtmNow As Date
        ' The device clock is used when it reports a year, and the local clock otherwise.
        ' IsNullOrEmpty already covers an empty Year.
        If String.IsNullOrEmpty(Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year) OrElse _
            Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year.Length = 0 Then
            dtmNow = DateTime.Now
            strDate = dtmNow.ToString
        Else
            ' Year, Month and Day must be numeric strings forming a valid date, or Convert.ToInt32
            ' or the DateTime constructor throws. The time part is always 00:00:00, and the string
            ' uses the current culture.
            dtmNow = New DateTime( _
                Convert.ToInt32(Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Year), _
                Convert.ToInt32(Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Month), _
                Convert.ToInt32(Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime.Day))
            strDate = dtmNow.ToString
        End If

        bSMIMEUse = False
        ' S/MIME counts as used only when the device has S/MIME enabled and the entry's SmimeData
        ' is "Exist". GUIToObject_AddressInfo writes "Exist" or "NoExist" back.
        If Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.NetworkSetting.Smime.IsEnable Then
            If Me.myEditAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist" Then
                bSMIMEUse = True
            End If
        End If

        Select Case Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode
            Case "Fax"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        Me.ctlFax.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.FaxMode, _
                                              Me.myEditAbbr.FaxConfiguration.FaxCommonMode)
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
            Case "IPAddressFax"
                'REMOVE_START for YSG-SP
                'REMOVE_START for MERCURY-F
                'REMOVE_START for SPARROW All
                'REMOVE_START for HELiOS
                'REMOVE_START for DENEB
                'REMOVE_START for HELiOS RENNEVO
                If Not Me.myDeviceInfo.IsSparrowDevice AndAlso Not Me.myDeviceInfo.IsSparrowBKDevice Then
                    'REMOVE_END for HELiOS RENNEVO
                    'REMOVE_END for DENEB
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.ctlIpAddrFax.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_START for HELiOS
                    'INSERT_START for DENEB
                    'INSERT_START for HELiOS RENNEVO
                End If
                'INSERT_END for HELiOS RENNEVO
                'INSERT_END for DENEB
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for HELiOS
                'REMOVE_END for SPARROW All
                'REMOVE_END for MERCURY-F YSG-SP
            Case "Ifax"
                'INSERT_START for HDD model dependency parameter
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    'INSERT_END
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.ctlIfax.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.IfaxMode, _
                                                       myEditAbbr.FaxConfiguration.IfaxMode.Capability)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_END 2020.09.15 China market adaptation
                    'INSERT_END for 790mk2 / 522mk2
                End If
                'INSERT_END
            Case "IPFaxT38"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                            Me.ctlIPFaxT38.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.IPFaxT38)
                        End If
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
            Case "Email"
                'VLANコールのときはVLAN用オブジェクトを取得する
                If Me.myIsVLANCall = True Then
                    Me.ctlEmail.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.EmailMode, _
                                            bSMIMEUse, False, _
                                            Me.myEditAbbr.SendConfiguration.AddressInfo.SmimeSetting, _
                                            Me.myEditAbbr.AbbrNo, _
                                            Me.myDeviceInfo.DeviceDataB02VLAN.Address.AbbrCollection(Convert.ToInt32(Me.myEditAbbr.AbbrNo) - 2001).SendConfiguration.AddressInfo.SmimeSetting, _
                                            strDate)
                Else
                    Me.ctlEmail.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.EmailMode, _
                                            bSMIMEUse, False, _
                                            Me.myEditAbbr.SendConfiguration.AddressInfo.SmimeSetting, _
                                            Me.myEditAbbr.AbbrNo, _
                                            Me.myDeviceInfo.DeviceDataB02.Address.AbbrCollection(Convert.ToInt32(Me.myEditAbbr.AbbrNo) - 1).SendConfiguration.AddressInfo.SmimeSetting, _
                                            strDate)
                End If
                Exit Select
            Case "Box"
                'INSERT_START for HDD model dependency parameter
                If myIsHddInstalled Then
                    'INSERT_END
                    Me.ctlBox.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.BoxMode, myParameterInfo, myDeviceInfo)
                    'INSERT_START for HDD model dependency parameter
                End If
                'INSERT_END
                Exit Select
            Case "Smb"
                'REMOVE_START for YSG
                'REMOVE_START for MERCURY-F
                Me.ctlSmb.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.SmbMode)
                'REMOVE_END for MERCURY-F YSG
                Exit Select
            ' VB cases never fall through, so an Exit Select at the end of a Case makes no
            ' difference.
            Case "Ftp"
                Me.ctlFtp.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.FtpServerMode)
                Exit Select
                'REMOVE_START for YSG
                'REMOVE_START for MERCURY-F
            Case "WebDav"
                Me.ctlWebDav.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.WebDavMode)
                Exit Select
                'REMOVE_END for MERCURY-F YSG
            'REMOVE_START for YSG-SP
            'REMOVE_START for MERCURY-F
            'REMOVE_START for SPARROW All
            Case "SipFax"
                Me.ctlSipFax.ObjectToGUI(Me.myEditAbbr.SendConfiguration.AddressInfo.SipFaxMode)
                Exit Select
            'REMOVE_END for MERCURY-F YSG-SP
            'REMOVE_END for SPARROW All
        End Select
    End Sub

    ''' <summary>
    ''' This needs myReferLicence, which is set only in the Load handler. Calling it earlier throws.
    ''' </summary>
    Private Sub GUIToObject(ByVal objEditAbbr As DataObjectV719.Device.Address.CAbbr)
        objEditAbbr.Name = Me.txtName.Text
        objEditAbbr.Furigana = Me.txtFurigana.Text
        objEditAbbr.Language = Convert.ToString(Me.cmbLanguage.SelectedValue)
        ' This is stored in lower case ("true" or "false"), the form ObjectToGUI reads back.
        objEditAbbr.WellUse = Me.chkWellUse_Acs.Checked.ToString.ToLower
        objEditAbbr.SearchKey = Convert.ToString(Me.cmbSearchKey.SelectedValue)
        objEditAbbr.SendConfiguration.AddressInfo.SendMode = Me.mySendMode
        Me.GUIToObject_AddressInfo(objEditAbbr)

        'INSERT_START
        Me.myEditAbbr.ReferLicence = Me.myReferLicence.Copy()
        'INSERT_END
    End Sub

    Private Sub GUIToObject_AddressInfo(ByVal objEditAbbr As DataObjectV719.Device.Address.CAbbr)
        Select Case Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode
            Case "Fax"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        Me.ctlFax.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.FaxMode, _
                                              objEditAbbr.FaxConfiguration.FaxCommonMode)
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
            Case "IPAddressFax"
                'REMOVE_START for YSG-SP
                'REMOVE_START for MERCURY-F
                'REMOVE_START for SPARROW All
                'REMOVE_START for HELiOS
                'REMOVE_START for DENEB
                'REMOVE_START for HELiOS RENNEVO
                If Not Me.myDeviceInfo.IsSparrowDevice AndAlso Not Me.myDeviceInfo.IsSparrowBKDevice Then
                    'REMOVE_END for HELiOS RENNEVO
                    'REMOVE_END for DENEB
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.ctlIpAddrFax.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.IPAddressFaxMode)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_START for HELiOS
                    'INSERT_START for DENEB
                    'INSERT_START for HELiOS RENNEVO
                End If
                'INSERT_END for HELiOS RENNEVO
                'INSERT_END for DENEB
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for HELiOS 
                'REMOVE_END for SPARROW All
                'REMOVE_END for MERCURY-F YSG-SP
            Case "Ifax"
                'INSERT_START for HDD model dependency parameter
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    'INSERT_END
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.ctlIfax.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.IfaxMode, _
                                                       objEditAbbr.FaxConfiguration.IfaxMode.Capability)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_END 2020.09.15 China market adaptation
                    'INSERT_END for 790mk2 / 522mk2
                    'INSERT_START for HDD model dependency parameter
                End If
                'INSERT_END
            Case "IPFaxT38"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                            Me.ctlIPFaxT38.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.IPFaxT38)
                        End If
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
            Case "Email"
                Dim bSmime As Boolean = False
                Me.ctlEmail.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.EmailMode, _
                                        objEditAbbr.SendConfiguration.AddressInfo.SmimeSetting, bSmime)
                ' Only these two literals are written. ObjectToGUI_AddressInfo tests for "Exist".
                If bSmime = True Then
                    objEditAbbr.SendConfiguration.AddressInfo.SmimeData = "Exist"
                Else
                    objEditAbbr.SendConfiguration.AddressInfo.SmimeData = "NoExist"
                End If
            Case "Box"
                'INSERT_START for HDD model dependency parameter
                If myIsHddInstalled Then
                    'INSERT_END
                    Me.ctlBox.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.BoxMode)
                    'INSERT_START for HDD model dependency parameter
                End If
                'INSERT_END
            Case "Smb"
                'REMOVE_START for YSG
                'REMOVE_START for MERCURY-F
                Me.ctlSmb.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.SmbMode)
                'REMOVE_END for MERCURY-F YSG
            Case "Ftp"
                Me.ctlFtp.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.FtpServerMode)
                'REMOVE_START for YSG
                'REMOVE_START for MERCURY-F
            Case "WebDav"
                Me.ctlWebDav.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.WebDavMode)
                'REMOVE_END for MERCURY-F YSG
            'REMOVE_START for YSG-SP
            'REMOVE_START for MERCURY-F
            'REMOVE_START for SPARROW All
            Case "SipFax"
                Me.ctlSipFax.GUIToObject(objEditAbbr.SendConfiguration.AddressInfo.SipFaxMode)
                'REMOVE_END for MERCURY-F YSG-SP
            'REMOVE_END for SPARROW All
        End Select
    End Sub

    Private Sub ChangePanel(ByVal strSendMode As String)
        If Me.mySendMode <> strSendMode Then
            ' This runs before mySendMode is updated, so GUIToObject reads the panel of the
            ' current mode, not the one being switched to. If the user answers No, the method
            ' returns with the old mode and panels unchanged.
            If Me.IsDataEdited() Then
                If Me.myMessageBox.ShowYesNoMsg("Message_ChangeComMode") = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
                ' After a confirmed switch, address info and fax common settings go back to
                ' defaults before the new mode is loaded. Unedited data is not reset.
                Me.myEditAbbr.SendConfiguration.AddressInfo.SetDefault()
                Me.myEditAbbr.FaxConfiguration.FaxCommonMode.SetDefault()
                Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = strSendMode
                Me.ObjectToGUI_AddressInfo()
            End If
        End If
        ' Every panel is docked Fill in the same area, so all of them are hidden before exactly
        ' one is shown. ctlBox is skipped without an HDD because it was never added or
        ' initialised.
        Me.SetPanelVisible(Me.ctlNoSetting, False)
        Me.SetPanelVisible(Me.ctlFax, False)
        Me.SetPanelVisible(Me.ctlSmb, False)
        Me.SetPanelVisible(Me.ctlFtp, False)
        'INSERT_START for HDD model dependency parameter
        If myIsHddInstalled Then
            'INSERT_END
            Me.SetPanelVisible(Me.ctlBox, False)
            'INSERT_START for HDD model dependency parameter
        End If
        'INSERT_END
        Me.SetPanelVisible(Me.ctlEmail, False)
        Me.SetPanelVisible(Me.ctlIfax, False)
        Me.SetPanelVisible(Me.ctlSipFax, False)
        Me.SetPanelVisible(Me.ctlIpAddrFax, False)
        Me.SetPanelVisible(Me.ctlWebDav, False)
        Me.SetPanelVisible(Me.ctlIPFaxT38, False)
        Select Case strSendMode
            ' "None" and an empty mode both show the no-setting panel.
            Case "None"
                Me.SetPanelVisible(Me.ctlNoSetting, True)
                Exit Select
            Case "Email"
                Me.SetPanelVisible(Me.ctlEmail, True)
                Exit Select
            ' Ifax data and visibility check LoadingOption.Hdd.IsInstalled directly, while
            ' initialisation and docking of ctlIfax use myIsHddInstalled from CParameterInfo.
            Case "Ifax"
                'INSERT_START for HDD model dependency parameter
                If myDeviceInfo.DeviceData.DeviceAdminSetting.DeviceDetailInfo.LoadingOption.Hdd.IsInstalled Then
                    'INSERT_END
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.SetPanelVisible(Me.ctlIfax, True)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_END 2020.09.15 China market adaptation
                    'INSERT_END for 790mk2 / 522mk2
                End If
                'INSERT_END
            Case "Ftp"
                Me.SetPanelVisible(Me.ctlFtp, True)
                Exit Select
            Case "Smb"
                Me.SetPanelVisible(Me.ctlSmb, True)
                Exit Select
            Case "Box"
                'INSERT_START for HDD model dependency parameter
                If myIsHddInstalled Then
                    'INSERT_END
                    Me.SetPanelVisible(Me.ctlBox, True)
                    'INSERT_START for HDD model dependency parameter
                End If
                'INSERT_END
            Case "Fax"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    ' On models excluded here, no panel is visible for this mode.
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        Me.SetPanelVisible(Me.ctlFax, True)
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
            Case ""
                Me.SetPanelVisible(Me.ctlNoSetting, True)
                Exit Select
            Case "SipFax"
                Me.SetPanelVisible(Me.ctlSipFax, True)
                Exit Select
            Case "IPAddressFax"
                'REMOVE_START for YSG-SP
                'REMOVE_START for MERCURY-F
                'REMOVE_START for SPARROW All
                If Not Me.myDeviceInfo.IsSparrowDevice AndAlso Not Me.myDeviceInfo.IsSparrowBKDevice Then
                    'REMOVE_END for YSG-SP
                    'REMOVE_END for MERCURY-F YSG-SP
                    'REMOVE_END for SPARROW All
                    'INSERT_START 2020.09.15 China market adaptation
                    'INSERT_START for 790mk2 / 522mk2
                    'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                        If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                            'INSERT_END 2020.09.15 China market adaptation
                            Me.SetPanelVisible(Me.ctlIpAddrFax, True)
                            'INSERT_START 2020.09.15 China market adaptation
                        End If
                    End If
                    'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                    'INSERT_END 2020.09.15 China market adaptation
                    'INSERT_END for 790mk2 / 522mk2
                    'REMOVE_START for YSG-SP
                    'REMOVE_START for MERCURY-F
                End If
                'REMOVE_END for YSG-SP
                'REMOVE_END for MERCURY-F YSG-SP
                Exit Select
            Case "WebDav"
                Me.SetPanelVisible(Me.ctlWebDav, True)
                Exit Select
            Case "IPFaxT38"
                'INSERT_START 2020.09.15 China market adaptation
                'INSERT_START for 790mk2 / 522mk2
                'REMOVE_START for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                If Not (Me.myDeviceInfo.IsOthersMarketArea2 AndAlso (Me.myDeviceInfo.IsFalconBK3Device OrElse Me.myDeviceInfo.IsFalcon3Device)) Then
                    If Not (Me.myDeviceInfo.IsOthersChinaMarketArea2 AndAlso Me.myDeviceInfo.IsFalcon25And3Device) Then
                        'INSERT_END 2020.09.15 China market adaptation
                        If Not Me.myDeviceInfo.IsSparrow_2_AIO_Device AndAlso Not Me.myDeviceInfo.IsDenebDevice AndAlso Not Me.myDeviceInfo.IsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                            Me.SetPanelVisible(Me.ctlIPFaxT38, True)
                        End If
                        'INSERT_START 2020.09.15 China market adaptation
                    End If
                End If
                'REMOVE_END for Falcon2.5 & Falcon3 & YSG-SP & MERCURY-F & ALTAIR
                'INSERT_END 2020.09.15 China market adaptation
                'INSERT_END for 790mk2 / 522mk2
        End Select
        ' This is written last, so GUIToObject and later ChangePanel calls use the mode whose
        ' panel is now shown.
        Me.mySendMode = strSendMode
    End Sub

    ''' <summary>
    ''' This is True when the shown address data differs from the defaults for the same send mode.
    ''' Example: a fax entry whose fields all hold default values counts as unedited, so switching
    ''' modes asks nothing. Name, reading and fax common settings are not compared.
    ''' </summary>
    Private Function IsDataEdited() As Boolean
        'INSERT_START 2010.06.14(V8 1/4R2T141)
        Dim objBaseAbbr As DataObjectV719.Device.Address.CAbbr = Me.myEditAbbr.Copy()
        ' Both objects are copies, so the comparison does not reset or overwrite the address info
        ' of myEditAbbr.
        Dim objEditAbbr As DataObjectV719.Device.Address.CAbbr = Me.myEditAbbr.Copy()
        'INSERT_END 2010.06.14(V8 1/4R2T141)
        Me.GUIToObject(objBaseAbbr)
        objEditAbbr.SendConfiguration.AddressInfo.SetDefault()
        ' The default copy takes the send mode from the GUI copy, so a difference in SendMode
        ' alone never counts as an edit.
        objEditAbbr.SendConfiguration.AddressInfo.SendMode = objBaseAbbr.SendConfiguration.AddressInfo.SendMode
        Return (Not objBaseAbbr.SendConfiguration.AddressInfo.Equals(objEditAbbr.SendConfiguration.AddressInfo))
    End Function

    Private Sub CreateCombo()
        CFormUtility.SetComboBoxItem(Me.cmbSearchKey, CDeviceInfo.GetSearchKeyItemList(Me.myDeviceInfo, False))
        'INSERT_START 2012.02.06
        CFormUtility.SetComboBoxItem(Me.cmbLanguage, CDeviceInfo.GetLanguageItemList(Me.myDeviceInfo))
        'INSERT_END 2012.02.06
    End Sub

    Private Sub FSingleEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ObjectToGUI sets mySendMode from the entry, so the ChangePanel call below sees no mode
        ' change. It then skips IsDataEdited, which would call GUIToObject before myReferLicence
        ' exists.
        Me.ObjectToGUI()
        ' This must stay after ObjectToGUI and before myReferLicence is copied. Reordering these
        ' lines can trigger the edit check while myReferLicence is still Nothing.
        Me.ChangePanel(Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode)

        'INSERT_START
        Me.myReferLicence = Me.myEditAbbr.ReferLicence.Copy()
        ' With no refer setting, lblReferName stays blank.
        If String.IsNullOrEmpty(Me.myReferLicence.UseReferLicence) = False Then
            If Me.myReferLicence.UseReferLicence.Length > 0 Then
                Me.dispReffer()
            End If
        End If

        ' The title gets the mode name appended in brackets. For SipFax and IPAddressFax it also
        ' gets "/" and the target model name.
        Dim strTemp As String = Me.myParameterInfo.GetSendModeNameSpeedDial(Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode)
        If Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax" _
        OrElse Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = "IPAddressFax" Then
            strTemp &= "/" & Me.myParameterInfo.GetTargetModelName(Me.myEditAbbr.WhatIsMyTargetModel.ToString)
        End If
        Me.Text = Me.Text & "(" & strTemp & ")"
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim strErrorResource As String = ""
        ' Form values are written into myEditAbbr before validation. A failed check or a No answer
        ' below leaves them there, and the dialog stays open.
        Me.GUIToObject(Me.myEditAbbr)
        Dim strIsoDate As String = ""
        Dim comdateTime = Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.DateTimeSetting.ComDateTime
        ' This repeats the date logic of ObjectToGUI_AddressInfo: the device date at midnight, or
        ' the local clock when the device year is empty.
        If String.IsNullOrEmpty(comdateTime.Year) OrElse _
            comdateTime.Year.Length = 0 Then
            strIsoDate = DateTime.Now.ToString
        Else
            strIsoDate = New DateTime(Convert.ToInt32(comdateTime.Year), _
                                Convert.ToInt32(comdateTime.Month), _
                                Convert.ToInt32(comdateTime.Day)).ToString
        End If
        ' ctlBox is always created in InitializeComponent, so its radio button can be read even
        ' when no HDD is installed. The value is passed as the string "True" or "False".
        If Not CAbbr.Validator(Me.myEditAbbr, strErrorResource, Me.ctlBox.rdoSelectList_Acs.Checked.ToString, strIsoDate, Me.myParameterInfo.IsSupportPrefixSuffix(myDeviceInfo)) Then
            Me.SetFocusErrorControl(strErrorResource)
            Exit Sub
        End If

        'INSERT_START
        If Me.myEditAbbr.Equals(Me.myOriginalAbbr) = False Then
            Dim groupAbbrLink As Boolean = False
            Dim programKeyLink As Boolean = False
            Dim tsiLink As Boolean = False
            Dim forwardingLink As Boolean = False

            ' Only the group and program key checks switch to VLAN data. The TSI and forwarding
            ' checks below always read DeviceData.
            If Me.myIsVLANCall Then
                groupAbbrLink = CGroupAbbr.IsFoundLinkAbbrData(Me.myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection, Me.myEditAbbr.AbbrNo)
                programKeyLink = CProgramKey.IsFoundLinkAbbrData(Me.myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection, Me.myEditAbbr.AbbrNo, Me.myDeviceInfo.DeviceDataVLAN.Address.GroupAbbrCollection)
            Else
                groupAbbrLink = CGroupAbbr.IsFoundLinkAbbrData(Me.myDeviceInfo.DeviceData.Address.GroupAbbrCollection, Me.myEditAbbr.AbbrNo)
                programKeyLink = CProgramKey.IsFoundLinkAbbrData(Me.myDeviceInfo.DeviceData.Address.ProgramKeyCollection, Me.myEditAbbr.AbbrNo, Me.myDeviceInfo.DeviceData.Address.GroupAbbrCollection)
            End If

            ' The first TSI list is active when Enable equals "TRUE" in any case. The second list
            ' below tests for "ON", not "TRUE".
            If Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.Enable.ToUpper.Equals("TRUE") Then
                ' Tsi設定がON.
                For Each work In Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiList
                    ' Box entries are matched by BoxID and all other entries by AbbrNo. Both are
                    ' plain string compares, so "01" and "1" do not match.
                    If Me.myEditAbbr.IsSendModeTypeBox Then
                        If work.IsDestinationBox AndAlso work.BoxNo.Equals(Me.myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            tsiLink = True
                            Exit For
                        End If
                    Else
                        If work.IsDestinationAbbr AndAlso work.AbbrNo.Equals(Me.myEditAbbr.AbbrNo) Then
                            tsiLink = True
                            Exit For
                        End If
                    End If
                Next work
            End If

            ' The second list is searched only if the first found no link.
            If tsiLink = False AndAlso Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.Enable.ToUpper.Equals("ON") Then
                ' Tsi2設定がON.
                For Each work In Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Tsi.TsiConfiguration2.TsiList
                    If Me.myEditAbbr.IsSendModeTypeBox Then
                        If work.IsDestinationBox AndAlso work.BoxNo.Equals(Me.myEditAbbr.SendConfiguration.AddressInfo.BoxMode.BoxID) Then
                            tsiLink = True
                            Exit For
                        End If
                    Else
                        If work.IsDestinationAbbr AndAlso work.AbbrNo.Equals(Me.myEditAbbr.AbbrNo) Then
                            tsiLink = True
                            Exit For
                        End If
                    End If
                Next work
            End If

            ' A forwarding link counts only when a condition other than "None" is set, Kind is
            ' "Abbr", and TargetNo equals AbbrNo as a string.
            If Not String.IsNullOrEmpty(Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition) AndAlso _
                Not Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Condition.Equals("None") Then
                ' 転送ON.
                If Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.Kind.Equals("Abbr") AndAlso _
                    Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.Fax.Forwarding.TargetNo.Equals(Me.myEditAbbr.AbbrNo) Then
                    forwardingLink = True
                End If
            End If

            Dim strMsg As String = ""
            ' The warning lists each linked feature on its own line below the heading. Answering
            ' No returns with the dialog open.
            If groupAbbrLink Or programKeyLink Or tsiLink Or forwardingLink Then
                ' 変更先のデータが紐づいている.
                strMsg = CResource.GetResource("Message_LinkedAbbr", "", "") & System.Environment.NewLine
                If groupAbbrLink Then
                    strMsg = strMsg & System.Environment.NewLine & CResource.GetResource("SendMode_GroupAbbr", "", "")
                End If
                If programKeyLink Then
                    strMsg = strMsg & System.Environment.NewLine & CResource.GetResource("TreeItem_ProgramKeySetting", "", "")
                End If
                If tsiLink Then
                    strMsg = strMsg & System.Environment.NewLine & CResource.GetResource("LinkAbbrTsi", "", "")
                End If
                If forwardingLink Then
                    strMsg = strMsg & System.Environment.NewLine & CResource.GetResource("LinkAbbrForwarding", "", "")
                End If
                If Me.myMessageBox.ShowYesNoMsgNatural(strMsg) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If
        'INSERT_END

        'INSERT_START
        Dim bInput As Boolean
        bInput = False
        ' A second entry of the number is asked for only for Fax and SipFax, and only when the
        ' device requires it.
        If Me.myDeviceInfo.DeviceDataB02.DeviceAdminSetting.PermanentSetting.Fax.FunctionInfo.IsInputTwiceRegistration Then
            If (Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax") Then
                bInput = True
            ElseIf (Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = "Fax") Then
                bInput = True
            End If
        End If

        If bInput Then
            Dim strPhoneNumber As String
            If (Me.myEditAbbr.SendConfiguration.AddressInfo.SendMode = "SipFax") Then
                strPhoneNumber = Me.myEditAbbr.SendConfiguration.AddressInfo.SipFaxMode.PhoneNumber
            Else
                strPhoneNumber = Me.myEditAbbr.SendConfiguration.AddressInfo.FaxMode.PhoneNumber
            End If
            Dim fFaxNoInputTwice As New GUI.Setting.Address.UserControl.FFaxNoInputTwice(strPhoneNumber, Me.myParameterInfo, _
                                      "/data/ABU2_addressEdit.html#Two")
            ' Only Cancel keeps the edit dialog open. Any other result goes on to close it with
            ' OK.
            Dim dlgInputTwiceResult As DialogResult = fFaxNoInputTwice.ShowDialog()
            fFaxNoInputTwice.Dispose()
            If dlgInputTwiceResult = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        'INSERT_END

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    'INSERT_START 2009.11.20
    Private Sub FSingleEdit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 goes through the Cancel button, so it closes the dialog the same way as Cancel.
        If e.Alt() Then
            Select Case e.KeyCode()
                Case Keys.F4
                    Me.btnCancel.PerformClick()
            End Select
        End If
    End Sub

#Region "Set Focus"
    ''' <summary>
    ''' Validate Error時にFocusを設定する
    ''' </summary>
    ''' <param name="strErrorResource"></param>
    ''' <remarks></remarks>
    Private Sub SetFocusErrorControl(ByVal strErrorResource As String)
        ' This switches on the shared Define.Validater.ErrorItem_ABBR, not on strErrorResource.
        ' The validator must have set that value before this is called, and strErrorResource is
        ' used only for the message.
        Select Case Define.Validater.ErrorItem_ABBR
            Case ABBR.Name
                Me.txtName.Focus()
            Case ABBR.Furigana
                Me.txtFurigana.Focus()
            Case ABBR.SearchKey
                Me.cmbSearchKey.Focus()
            Case ABBR.WellUse
                chkWellUse_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_EmailMode_ToInfo
                Me.ctlEmail.txtAddress.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_User
                Me.ctlFtp.txtUserID.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Password
                Me.ctlFtp.txtPassword.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Folder
                Me.ctlFtp.txtFilePath.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Address
                Me.ctlFtp.txtHost.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_PortNo
                Me.ctlFtp.txtPortNo.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Proxy
                Me.ctlFtp.chkProxy_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Anonymous
                Me.ctlFtp.chkAnonymous_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FtpServerMode_Passive
                Me.ctlFtp.chkPassive_Acs.Focus()
                'INSERT_START 2019.10.09
            Case ABBR.SendConfiguration_AddressInfo_SmbMode_Host
                Me.ctlSmb.txtHost.Focus()
            Case ABBR.SendConfiguration_AddressInfo_SmbMode_User
                Me.ctlSmb.txtUserID.Focus()
            Case ABBR.SendConfiguration_AddressInfo_SmbMode_Password
                Me.ctlSmb.txtPassword.Focus()
            Case ABBR.SendConfiguration_AddressInfo_SmbMode_Folder
                Me.ctlSmb.txtFilePath.Focus()
                'INSERT_END 2019.10.09
            Case ABBR.SendConfiguration_AddressInfo_BoxMode_Name, _
                ABBR.SendConfiguration_AddressInfo_BoxMode_BoxID
                ' A box error focuses the browse button when the box is chosen from the list, and
                ' the box text field otherwise.
                If Me.ctlBox.rdoSelectList_Acs.Checked Then
                    Me.ctlBox.btnBrowse_AcsD.Focus()
                Else
                    Me.ctlBox.txtBox.Focus()
                End If
            Case ABBR.SendConfiguration_AddressInfo_BoxMode_Password
                Me.ctlBox.txtPassword.Focus()
            Case ABBR.SendConfiguration_AddressInfo_FaxMode_PhoneNumber
                Me.ctlFax.txtNumber.Focus()
            Case ABBR.FaxConfiguration_FaxCommonMode_FaxCapability
                Me.ctlFax.chkG3_Acs.Focus()
            Case ABBR.FaxConfiguration_FaxCommonMode_V34Modem
                Me.ctlFax.rdoV34_Acs.Focus()
            Case ABBR.FaxConfiguration_FaxCommonMode_Ecm
                Me.ctlFax.rdoECM_Acs.Focus()
            Case ABBR.FaxConfiguration_FaxCommonMode_Overseas
                Me.ctlFax.chkComm_Acs.Focus()
            Case ABBR.FaxConfiguration_FaxCommonMode_Check
                Me.ctlFax.chkCheck_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IfaxMode_ToInfo
                Me.ctlIfax.txtAddress.Focus()
            Case ABBR.SendConfiguration_AddressInfo_SipFaxMode_PhoneNumber
                Me.ctlSipFax.txtPhoneNumber.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IpAddressFaxMode_Address
                Me.ctlIpAddrFax.txtHost.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IpAddressFaxMode_PortNo
                Me.ctlIpAddrFax.txtPortNumber.Focus()
                'INSERT_START 2020.05.12
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_Address
                Me.ctlWebDav.txtHost.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_Folder
                Me.ctlWebDav.txtFilePath.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_Password
                Me.ctlWebDav.txtPassword.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_PortNo
                Me.ctlWebDav.txtPortNo.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_Proxy
                Me.ctlWebDav.chkProxy_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_Ssl
                Me.ctlWebDav.chkSsl_Acs.Focus()
            Case ABBR.SendConfiguration_AddressInfo_WebDavMode_User
                Me.ctlWebDav.txtUserID.Focus()
                'INSERT_END 2020.05.12
                'INSERT_START 2014.Nov.27 for TypeC
            Case ABBR.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_IPAddressURI
                Me.ctlIPFaxT38.txtIPAddressURI.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IPFaxT38_ConnectionMode
                Me.ctlIPFaxT38.cmbConnectionMode.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IPFaxT38_DirectMethod_PortNumber
                Me.ctlIPFaxT38.txtPortNumber.Focus()
                'INSERT_START 2020.02.20 Coexistence of SIP_HTTPS
            Case ABBR.SendConfiguration_AddressInfo_IPFaxT38_LineSetting
                Me.ctlIPFaxT38.cmbLineSetting.Focus()
            Case ABBR.SendConfiguration_AddressInfo_IPFaxT38_SipServerMethod_SipUserName
                Me.ctlIPFaxT38.txtSipUserName.Focus()
                'INSERT_END 2020.02.20 Coexistence of SIP_HTTPS
                'INSERT_END for TypeC
            ' Language and SendMode errors move the focus nowhere. Every unlisted item falls to
            ' Case Else and focuses OK.
            Case ABBR.SendConfiguration_AddressInfo_SendMode
            Case Else
                Me.btnOK.Focus()
        End Select
        ' The message box is shown after the focus is set, so the faulty field is active when the
        ' user closes it.
        Me.myMessageBox.ShowErrorMsgBackDetail(strErrorResource, Define.Validater.ErrorFormatPatternValue)
    End Sub
#End Region

#Region "ヘルプ"
    Private Sub lnkHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        CFormUtility.DoShowHelp(Me, HelpProvider1)
    End Sub
#End Region

    'INSERT_START Refer

    Private Sub btnSetRefer_AcsD_Click(sender As System.Object, e As System.EventArgs) Handles btnSetRefer_AcsD.Click
        ' The dialog starts from the current working copy. Cancel keeps myReferLicence as it was.
        Dim fReferList As New GUI.Setting.Address.UserControl.FSelectRefer(Me.myDeviceInfo, Me.myReferLicence, Me.myParameterInfo, _
                                        "/data/ABU2_addressEdit.html#DetailAddressReffer")
        Try
            If fReferList.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.myReferLicence = fReferList.ReferData

                Me.dispReffer()
            End If

        Finally
            ' Forms shown with ShowDialog are not disposed when they close, so this is done here
            ' whatever the result.
            fReferList.Dispose()
        End Try
    End Sub

    Private Sub dispReffer()
        Dim strReferName As String = ""

        If Me.myReferLicence.UseReferLicence = "Group" Then
            strReferName = CResource.GetResource("Referlicence_Name_Group_Address", "", "")
            ' ReferGroupNo is 1-based. Example: "3" reads ReferLicenceGroupList(2). A non-numeric
            ' or out-of-range number throws. The resource string takes the number as {0} and the
            ' group name as {1}.
            strReferName = String.Format(strReferName, Me.myReferLicence.ReferGroupNo, Me.myDeviceInfo.DeviceData.DeviceAdminSetting.PermanentSetting.ReferLicenceSetting.ReferLicenceGroupList(Convert.ToInt32(Me.myReferLicence.ReferGroupNo) - 1).ReferGroupName)
        Else
            strReferName = CResource.GetResource("Referlicence_Name_Level", "", "")
            ' Any value other than "Group" is shown as a level.
            strReferName = String.Format(strReferName, Me.myReferLicence.ReferPossibleLevel)
        End If

        Me.lblReferName.Text = strReferName
    End Sub

    'INSERT_END

    'INSERT_START icon
    Private Function hexStringToByteArray(ByVal hexString As String) As Byte()

        ' Two hex digits make one byte, so an odd length returns Nothing. An empty string gives an
        ' empty array.
        If hexString.Length Mod 2 <> 0 Then
            Return Nothing
        End If

        ' The length is even here, so the Double division is exact. Example: "0AFF" gives cnt 2.
        Dim cnt As Integer = Convert.ToInt32(hexString.Length / 2)
        Dim byteArray(0 To cnt - 1) As Byte

        For i As Integer = 0 To cnt - 1
            ' Each pair is parsed as hex. Example: "0AFF" yields &H0A and &HFF. A non-hex pair
            ' makes Byte.Parse throw.
            byteArray(i) = Byte.Parse(hexString.Substring(i * 2, 2), Globalization.NumberStyles.AllowHexSpecifier)
        Next i
        Return byteArray

    End Function
    'INSERT_END icon

    Private Function IsSmbFileSharingBoxCount() As Boolean
        ' This counts user boxes with automatic conversion, plus box-mode address and program key
        ' entries with automatic conversion whose EditFlag is Different or Equality. For a VLAN
        ' call the entries come from the VLAN data, but the user boxes always come from
        ' DeviceData.
        Dim BoxCount As Integer = 0
        For Each box As DataObjectV719.Device.Box.CBoxInfo In Me.myDeviceInfo.DeviceData.DeviceBox.UserBoxList
            If box.IsGenFormatAutoCnv Then
                BoxCount += 1
            End If
        Next
        If myIsVLANCall Then
            For Each VLANAbbr As DataObjectV719.Device.Address.CAbbr In Me.myDeviceInfo.DeviceDataVLAN.Address.AbbrCollection
                If (VLANAbbr.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Different Or VLANAbbr.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Equality) AndAlso _
                    (VLANAbbr.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso VLANAbbr.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv) Then
                    BoxCount += 1
                End If
            Next
            For Each VLANPKey As DataObjectV719.Device.Address.CProgramKey In Me.myDeviceInfo.DeviceDataVLAN.Address.ProgramKeyCollection
                If (VLANPKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Different Or VLANPKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Equality) AndAlso _
                    (VLANPKey.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso VLANPKey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv) Then
                    BoxCount += 1
                End If
            Next

        Else
            For Each abbrItem As DataObjectV719.Device.Address.CAbbr In Me.myDeviceInfo.DeviceData.Address.AbbrCollection
                If (abbrItem.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Different Or abbrItem.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Equality) AndAlso _
                    (abbrItem.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso abbrItem.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv) Then
                    BoxCount += 1
                End If
            Next
            For Each PKey As DataObjectV719.Device.Address.CProgramKey In Me.myDeviceInfo.DeviceData.Address.ProgramKeyCollection
                If (PKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Different Or PKey.EditFlag = DataObjectV719.Device.Common.CEnumDefine.EEditFlag.Equality) AndAlso _
                    (PKey.SendConfiguration.AddressInfo.SendMode.Equals("Box") AndAlso PKey.SendConfiguration.AddressInfo.BoxMode.IsGenFormatAutoCnv) Then
                    BoxCount += 1
                End If
            Next
        End If

        ' 300 or more is the cut-off. Example: 250 boxes and 50 entries give 300, which returns
        ' False. The result is taken once during InitControl and is not recomputed while the
        ' dialog is open.
        If BoxCount >= 300 Then
            Return False
        End If

        Return True
    End Function

End Class
End Namespace
