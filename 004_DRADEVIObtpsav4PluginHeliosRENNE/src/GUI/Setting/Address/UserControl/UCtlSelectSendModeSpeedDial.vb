' Counterpart of plugin 001's file of the same name, on V719 data.
Imports DRADEVIO.bt.psa.v4.DataObjectV719.Device.Common
Imports DRADEVIO.bt.psa.v4.Plugin.HeliosRENNEVOPh21MRPlugin.GUI.UserComponent

Namespace GUI.Setting.Address.UserControl
Public Class UCtlSelectSendModeSpeedDial

#Region "Member"
    ''' <summary>
    ''' All flags are set once in the constructor. ObjectToGUI, GUIToObject and InitControl read
    ''' them to decide which send modes are loaded, saved, prepared and shown.
    ''' </summary>
    Private myIsSparrowDevice As Boolean
    Private myIsSparrow_1_2_SFP_Device As Boolean
    Private myIsSparrow_2_AIO_Device As Boolean
    Private myIsSparrow_MFP_Device As Boolean
    Private myIsSparrowBKDevice As Boolean
    ''' <summary>
    ''' Together with the Sparrow 2 AIO flag, this flag and the next one block only the IP fax T.38
    ''' mode.
    ''' </summary>
    Private myIsDenebDevice As Boolean
    Private myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device As Boolean
    Private myIsSparrowHDevice As Boolean

    ''' <summary>
    ''' Gates Box and Internet fax and picks the layout rows for SMB, FTP and WebDAV in InitControl.
    ''' </summary>
    Private myIsHddInstalled As Boolean
    ''' <summary>
    ''' Paired with the Falcon flags, the two market flags form the exclusion test repeated below:
    ''' (area 2 and (BK3 or Falcon 3)) or (China area 2 and myIsFalcon25And3Device).
    ''' </summary>
    Private myIsOthersMarketArea2 As Boolean
    Private myIsOthersChinaMarketArea2 As Boolean

    Private myIsFalconBK3Device As Boolean
    Private myIsFalcon3Device As Boolean
    Private myIsFalcon25And3Device As Boolean
#End Region

#Region "Constructor"

    ''' <summary>
    ''' MyBase.New runs the base control constructor first. Every flag is then stored before
    ''' InitializeComponent creates the buttons.
    ''' </summary>
    Public Sub New(ByVal IsSparrowDevice As Boolean, _
                   ByVal IsSparrow_1_2_SFP_Device As Boolean, _
                   ByVal IsSparrow_2_AIO_Device As Boolean, _
                   ByVal IsSparrow_MFP_Device As Boolean, _
                   ByVal IsSparrowBKDevice As Boolean, _
                   ByVal IsDenebDevice As Boolean, _
                   ByVal IsHeliosRENNEVO_IPFaxT38_Unsupported_Device As Boolean, _
                   ByVal IsSparrowHDevice As Boolean, _
                   ByVal IsHddInstalled As Boolean, _
                   ByVal IsOthersMarketArea2 As Boolean, _
                   ByVal IsOthersChinaMarketArea2 As Boolean, _
                   ByVal IsFalconBK3Device As Boolean, _
                   ByVal IsFalcon3Device As Boolean, _
                   ByVal IsFalcon25And3Device As Boolean)
        MyBase.New()

        myIsSparrowDevice = IsSparrowDevice
        myIsSparrow_1_2_SFP_Device = IsSparrow_1_2_SFP_Device
        myIsSparrow_2_AIO_Device = IsSparrow_2_AIO_Device
        myIsSparrow_MFP_Device = IsSparrow_MFP_Device
        myIsSparrowBKDevice = IsSparrowBKDevice
        myIsSparrowHDevice = IsSparrowHDevice

        myIsDenebDevice = IsDenebDevice
        myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device = IsHeliosRENNEVO_IPFaxT38_Unsupported_Device
        myIsHddInstalled = IsHddInstalled
        myIsOthersMarketArea2 = IsOthersMarketArea2
        myIsOthersChinaMarketArea2 = IsOthersChinaMarketArea2

        myIsFalconBK3Device = IsFalconBK3Device

        myIsFalcon3Device = IsFalcon3Device

        myIsFalcon25And3Device = IsFalcon25And3Device

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "Event Function"

    Public Delegate Sub SendModeEventHandler(ByVal sendModeType As CEnumDefine.SendModeType)

    Public Event SendModeChanged As SendModeEventHandler

    ''' <summary>
    ''' Raises SendModeChanged only for a button that has just become checked, so switching between
    ''' two buttons of one group produces a single event.
    ''' </summary>
    Private Sub DoCheckChangedEvent(ByVal blnChecked As Boolean, _
                                    ByVal objSendModeType As CEnumDefine.SendModeType)

        If blnChecked Then
            RaiseEvent SendModeChanged(objSendModeType)
        End If

    End Sub

#End Region

#Region "Link Function"

    ''' <summary>
    ''' Checks the radio button named by strSendMode. Any string without a case below, or a mode
    ''' blocked by the device or market flags, leaves the buttons as they were.
    ''' </summary>
    Public Sub ObjectToGUI(ByVal strSendMode As String)

        Select Case strSendMode
            Case "Email"
                rdoEmail_Acs.Checked = True

            Case "Ftp"
                rdoFtp_Acs.Checked = True

            Case "Smb"
                rdoSmb_Acs.Checked = True

            Case "Fax"
                ' In VB AndAlso binds tighter than OrElse, so this reads as (area 2 and (BK3 or
                ' Falcon 3)) or (China area 2 and myIsFalcon25And3Device). Example: with area 2
                ' True and Falcon 3 True, the empty branch is taken and Fax stays unchecked.
                If myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                   myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device Then
                    ' These sendmodes are disabled for Falcon BK3 model
                Else
                    rdoFax_Acs.Checked = True
                End If

            Case "Box"
                ' Box is loaded only when a hard disk is installed.
                If myIsHddInstalled Then
                    rdoBox_Acs.Checked = True
                End If

            Case "Ifax"
                ' Internet fax needs the hard disk first and then a passing market exclusion test.
                If myIsHddInstalled Then
                    If myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                       myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device Then
                        ' These sendmodes are disabled for Falcon BK3 model
                    Else
                        rdoIfax_Acs.Checked = True
                    End If
                End If

            Case "SipFax"
                ' SIP fax is checked on load with no device test; the Sparrow test applies only
                ' when saving in GUIToObject.
                rdoSipFax_Acs.Checked = True

            Case "IPAddressFax"
                ' IP address fax adds plain Sparrow and Sparrow BK devices to the market
                ' exclusion.
                If myIsSparrowDevice OrElse myIsSparrowBKDevice OrElse _
                   (myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device)) OrElse _
                   (myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device) Then
                    ' These sendmodes are disabled for Normal Sparrow and Sparrow BK model and Falcon BK3 model
                Else
                    rdoIPAddressFax_Acs.Checked = True
                End If

            Case "IPFaxT38"
                ' T.38 is tested in two steps: first the market exclusion, then the Sparrow 2 AIO,
                ' Deneb and unsupported-device flags. The button is checked only when neither step
                ' matches.
                If myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                   myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device Then
                    ' These sendmodes are disabled for Falcon BK3 model
                ElseIf myIsSparrow_2_AIO_Device OrElse myIsDenebDevice OrElse myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                    'Sparrow 2 AIO, Rainbow 1.25 and Rainbow Mono Light Key do not support
                Else
                    rdoIPFaxT38_Acs.Checked = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Writes the string for the first checked button in the order below. strSendMode is ByRef and
    ''' is left untouched when no branch applies, for example a checked Fax button under the market
    ''' exclusion.
    ''' </summary>
    Public Sub GUIToObject(ByRef strSendMode As String)

        If rdoEmail_Acs.Checked = True Then
            strSendMode = "Email"
        ElseIf rdoFtp_Acs.Checked = True Then
            strSendMode = "Ftp"
        ElseIf rdoSmb_Acs.Checked = True Then
            strSendMode = "Smb"
        ElseIf rdoFax_Acs.Checked = True AndAlso _
            Not (myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                 myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device) Then
            ' These sendmodes are disabled for Falcon BK3 model
            strSendMode = "Fax"
        ElseIf myIsHddInstalled AndAlso rdoBox_Acs.Checked Then
            strSendMode = "Box"
        ElseIf rdoIfax_Acs.Checked AndAlso myIsHddInstalled AndAlso _
            Not (myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                 myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device) Then
            ' These sendmodes are disabled for Falcon BK3 model
            strSendMode = "Ifax"
        ElseIf Not myIsSparrowDevice AndAlso Not myIsSparrowBKDevice AndAlso rdoSipFax_Acs.Checked Then
            strSendMode = "SipFax"
        ElseIf rdoIPAddressFax_Acs.Checked AndAlso Not myIsSparrowDevice AndAlso Not myIsSparrowBKDevice AndAlso _
            Not ((myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device)) OrElse _
                 (myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device)) Then
            ' These sendmodes are disabled for Falcon BK3 model
            strSendMode = "IPAddressFax"
        ElseIf rdoWebDav_Acs.Checked Then
            strSendMode = "WebDav"
        ElseIf Not myIsSparrow_2_AIO_Device AndAlso Not myIsDenebDevice AndAlso Not myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device AndAlso rdoIPFaxT38_Acs.Checked Then
            'Sparrow 2 AIO, Rainbow 1.25 and Rainbow Mono Light Key do not support
            If myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
                myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device Then
                ' These sendmodes are disabled for Falcon BK3 model
            Else
                strSendMode = "IPFaxT38"
            End If
        End If

    End Sub

#End Region

#Region "Public Function"
    ''' <summary>初期化処理</summary>
    ''' <param name="objToolTip">コントロールに設定するツールチップ</param>
    Public Sub InitControl(ByRef objToolTip As ToolTip)

        'rdoEmail_Acs
        CRadioButton.InitControl(rdoEmail_Acs, objToolTip)

        ' When the market exclusion matches, Fax, IP address fax, Internet fax and T.38 are all
        ' skipped together. Otherwise each one is further gated by its own device flag.
        If myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device) OrElse _
           myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device Then
            ' These sendmodes are disabled for Falcon BK3 model
        Else
            'rdoFax_Acs
            CRadioButton.InitControl(rdoFax_Acs, objToolTip)

            If Not myIsSparrowDevice AndAlso Not myIsSparrowBKDevice Then
                'rdoIPAddressFax_Acs
                CRadioButton.InitControl(rdoIPAddressFax_Acs, objToolTip)
            End If

            If myIsHddInstalled Then
                'rdoIfax_Acs
                CRadioButton.InitControl(rdoIfax_Acs, objToolTip)
            End If

            If Not myIsSparrow_2_AIO_Device AndAlso Not myIsDenebDevice AndAlso Not myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
                'rdoIPFaxT38_Acs
                'Sparrow 2 AIO, Rainbow 1.25 and Rainbow Mono Light Key do not support
                CRadioButton.InitControl(rdoIPFaxT38_Acs, objToolTip)
            End If
        End If

        'rdoFtp_Acs
        CRadioButton.InitControl(rdoFtp_Acs, objToolTip)

        'rdoSmb_Acs
        CRadioButton.InitControl(rdoSmb_Acs, objToolTip)

        If Not myIsSparrowDevice AndAlso Not myIsSparrowBKDevice Then
            'rdoSipFax_Acs
            CRadioButton.InitControl(rdoSipFax_Acs, objToolTip)
        End If

        If myIsHddInstalled Then
            CRadioButton.InitControl(rdoBox_Acs, objToolTip)
        End If

        ' Box fax is always initialized, even though it is hidden a few lines below.
        CRadioButton.InitControl(rdoBoxFax_Acs, objToolTip)

        CRadioButton.InitControl(rdoWebDav_Acs, objToolTip)

        '-------------------------------------------------------------------
        rdoBoxFax_Acs.Visible = False

        If myIsSparrowDevice OrElse myIsSparrowBKDevice Then
            rdoSipFax_Acs.Visible = False
        End If

        ' Hides T.38 under exactly the conditions that block it in ObjectToGUI and GUIToObject:
        ' the market exclusion, or any of the Sparrow 2 AIO, Deneb and unsupported-device flags.
        If (myIsOthersMarketArea2 AndAlso (myIsFalconBK3Device OrElse myIsFalcon3Device)) OrElse _
           (myIsOthersChinaMarketArea2 AndAlso myIsFalcon25And3Device) OrElse _
           myIsSparrow_2_AIO_Device OrElse myIsDenebDevice OrElse myIsHeliosRENNEVO_IPFaxT38_Unsupported_Device Then
            rdoIPFaxT38_Acs.Visible = False
        End If

        ' With a hard disk the SMB, FTP and WebDAV buttons sit at x 220 and y 52, 78 and 104.
        ' Without one they move up one 26-pixel step to y 26, 52 and 78.
        If myIsHddInstalled Then
            rdoSmb_Acs.Location = New Point(220, 52)
            rdoFtp_Acs.Location = New Point(220, 78)
            rdoWebDav_Acs.Location = New Point(220, 104)
        Else
            rdoSmb_Acs.Location = New Point(220, 26)
            rdoFtp_Acs.Location = New Point(220, 52)
            rdoWebDav_Acs.Location = New Point(220, 78)
        End If
        '-------------------------------------------------------------------

    End Sub
#End Region

    ''' <summary>
    ''' Handlers in this control are wired with Handles clauses and use the ST_ prefixed enum
    ''' members, for example Box to ST_Box.
    ''' </summary>
    Private Sub rdoBox_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoBox_Acs.CheckedChanged

        DoCheckChangedEvent(rdoBox_Acs.Checked, CEnumDefine.SendModeType.ST_Box)

    End Sub

    Private Sub rdoBoxFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoBoxFax_Acs.CheckedChanged

        ' Returns at once, so checking the box-fax button never raises SendModeChanged.
        Return

    End Sub

    Private Sub rdoEmail_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoEmail_Acs.CheckedChanged

        DoCheckChangedEvent(rdoEmail_Acs.Checked, CEnumDefine.SendModeType.ST_Email)

    End Sub

    Private Sub rdoFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFax_Acs.CheckedChanged

        DoCheckChangedEvent(rdoFax_Acs.Checked, CEnumDefine.SendModeType.ST_Fax)

    End Sub

    Private Sub rdoFtp_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoFtp_Acs.CheckedChanged

        DoCheckChangedEvent(rdoFtp_Acs.Checked, CEnumDefine.SendModeType.ST_FTP)

    End Sub

    Private Sub rdoIfax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIfax_Acs.CheckedChanged

        ' Internet fax is reported as ST_InternetFaxDirect.
        DoCheckChangedEvent(rdoIfax_Acs.Checked, CEnumDefine.SendModeType.ST_InternetFaxDirect)

    End Sub

    Private Sub rdoIPAddressFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIPAddressFax_Acs.CheckedChanged

        DoCheckChangedEvent(rdoIPAddressFax_Acs.Checked, CEnumDefine.SendModeType.ST_IPAddressFax)

    End Sub

    Private Sub rdoSipFax_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSipFax_Acs.CheckedChanged

        DoCheckChangedEvent(rdoSipFax_Acs.Checked, CEnumDefine.SendModeType.ST_SipFax)

    End Sub

    Private Sub rdoSmb_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoSmb_Acs.CheckedChanged

        DoCheckChangedEvent(rdoSmb_Acs.Checked, CEnumDefine.SendModeType.ST_SMB)

    End Sub

    Private Sub rdoWebDav_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoWebDav_Acs.CheckedChanged

        DoCheckChangedEvent(rdoWebDav_Acs.Checked, CEnumDefine.SendModeType.ST_WebDav)

    End Sub

    Private Sub rdoIPFaxT38_Acs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoIPFaxT38_Acs.CheckedChanged

        ' T.38 maps to ST_IPFaxT38 and, like the others, raises the event only when the button
        ' becomes checked.
        DoCheckChangedEvent(rdoIPFaxT38_Acs.Checked, CEnumDefine.SendModeType.ST_IPFaxT38)

    End Sub

#Region "Add for HeliosRENNEVO_IPFaxT38_UnSupported"
    ''' <summary>
    ''' The Enabled properties assign through the property name in the getter and pass straight
    ''' through to one button each. They make no flag checks and never touch Visible.
    ''' </summary>
    Public Property IfaxEnabled() As Boolean
        Get
            IfaxEnabled = Me.rdoIfax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoIfax_Acs.Enabled = Value
        End Set
    End Property

    Public Property SipFaxEnabled() As Boolean
        Get
            SipFaxEnabled = Me.rdoSipFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoSipFax_Acs.Enabled = Value
        End Set
    End Property

    Public Property IPAddressFaxEnabled() As Boolean
        Get
            IPAddressFaxEnabled = Me.rdoIPAddressFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoIPAddressFax_Acs.Enabled = Value
        End Set
    End Property

    Public Property BoxFaxEnabled() As Boolean
        Get
            BoxFaxEnabled = Me.rdoBoxFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoBoxFax_Acs.Enabled = Value
        End Set
    End Property

    Public Property BoxEnabled() As Boolean
        Get
            BoxEnabled = Me.rdoBox_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoBox_Acs.Enabled = Value
        End Set
    End Property

    Public Property SmbEnabled() As Boolean
        Get
            SmbEnabled = Me.rdoSmb_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoSmb_Acs.Enabled = Value
        End Set
    End Property

    Public Property FtpEnabled() As Boolean
        Get
            FtpEnabled = Me.rdoFtp_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoFtp_Acs.Enabled = Value
        End Set
    End Property

    Public Property FaxEnabled() As Boolean
        Get
            FaxEnabled = Me.rdoFax_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoFax_Acs.Enabled = Value
        End Set
    End Property

    Public Property EmailEnabled() As Boolean
        Get
            EmailEnabled = Me.rdoEmail_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoEmail_Acs.Enabled = Value
        End Set
    End Property

    Public Property WebDavEnabled() As Boolean
        Get
            WebDavEnabled = Me.rdoWebDav_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoWebDav_Acs.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting this to True does not show the T.38 button if InitControl hid it.
    ''' </summary>
    Public Property IPFaxT38Enabled() As Boolean
        Get
            IPFaxT38Enabled = Me.rdoIPFaxT38_Acs.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Me.rdoIPFaxT38_Acs.Enabled = Value
        End Set
    End Property

#End Region

End Class
End Namespace
